''' <summary>
''' Loads a file into DocumentBox and saves DocumentBox back to a file, each through a file dialog;
''' both directions use Shift_JIS, and FileNameBox shows the last chosen path.
''' </summary>
Public Class Form1

    Private Sub ReadButton_Click(sender As Object, e As EventArgs) Handles ReadButton.Click
        Dim result As DialogResult = OpenFileDialog1.ShowDialog ’ダイアログ表示
        ' Cancelling the dialog leaves both text boxes unchanged.
        If result = Windows.Forms.DialogResult.OK Then
            Try
                Dim filename As String = OpenFileDialog1.FileName ’ファイル名代入 
                ' The path is shown before reading, so on a failed read it stays displayed while
                ' DocumentBox keeps its old text.
                FileNameBox.Text = filename ’ファイル名をテキストボックスに表示
                ’ファイル内容をテキストボックスに
                DocumentBox.Text = My.Computer.FileSystem.ReadAllText(filename, System.Text.Encoding.GetEncoding(“shift_jis”))
            Catch ex As Exception ’例外処理
                MessageBox.Show(ex.Message, “Read”) ’エラーメッセージボックス表示
            End Try
        End If
    End Sub

    Private Sub WriteButton_Click(sender As Object, e As EventArgs) Handles WriteButton.Click
        Dim result As DialogResult = Me.SaveFileDialog1.ShowDialog() ’ダイアログ表示
        If result = Windows.Forms.DialogResult.OK Then
            Try
                Dim filename As String = SaveFileDialog1.FileName
                ' Passing False to WriteAllText overwrites an existing file instead of appending.
                FileNameBox.Text = filename
                ’テキストボックスの内容をファイルに書き込み
                My.Computer.FileSystem.WriteAllText(filename, DocumentBox.Text, False, System.Text.Encoding.GetEncoding(“shift_jis”))
            Catch ex As Exception ’例外処理
                MessageBox.Show(ex.Message, “Write”) ’エラーメッセージボックス表示
            End Try
        End If
    End Sub

End Class
