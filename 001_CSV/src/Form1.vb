''' <summary>
''' Keeps a small in-memory list of records (name, postal code, address, phone) and saves it to, or
''' loads it from, a comma-separated text file at D:\DB.txt. Loading the form fills the array with
''' three fixed records. The write button overwrites the file with one line per record. The read
''' button parses each line and appends the record to the same array. Both buttons use Shift_JIS,
''' and any error is shown in a message box instead of propagating.
''' </summary>
Public Class Form1

    Private Structure DBField
        Dim Name As String
        Dim Zip As String
        Dim Address As String
        Dim Tel As String
    End Structure

    ''' <summary>
    ''' Stays Nothing until Form1_Load sizes it; every later growth happens through ReDim Preserve.
    ''' </summary>
    Private DB() As DBField

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Bound 2 gives three elements, indexes 0 to 2.
        ReDim Preserve DB(2)
        DB(0).Name = "安部直人"
        DB(0).Zip = "227-0062"
        DB(0).Address = "神奈川県横浜市青葉区青葉台"
        DB(0).Tel = "045-999-9999"
        DB(1).Name = "伊藤瞳"
        DB(1).Zip = "157-0066"
        DB(1).Address = "東京都世田谷区成城"
        DB(1).Tel = "03-999-9999"
        DB(2).Name = "上野修三"
        DB(2).Zip = "214-0038"
        DB(2).Address = "神奈川県川崎市多摩区生田"
        DB(2).Tel = "044-999-9999"
    End Sub

    Private Sub WriteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteButton.Click
        Dim sw As System.IO.StreamWriter = Nothing

        Try
            ' False truncates any existing file, so each write replaces the previous contents.
            sw = New System.IO.StreamWriter("D:\DB.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))

            Dim lastIndex As Integer
            ' With no array, lastIndex is -1 and the loop body never runs, leaving an empty file.
            If DB Is Nothing Then
                lastIndex = -1
            Else
                lastIndex = DB.GetUpperBound(0)
            End If
            For l As Integer = 0 To lastIndex
                With DB(l)
                    ' This field order (Name, Zip, Address, Tel) sets the column positions that
                    ' ReadButton reads back.
                    sw.Write(.Name + ",")
                    sw.Write(.Zip + ",")
                    sw.Write(.Address + ",")
                    sw.WriteLine(.Tel)
                End With
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Write")
        Finally
            ' sw is still Nothing when the constructor itself threw, so the stream is closed only
            ' if it was opened.
            If sw IsNot Nothing Then
                sw.Close()
                sw.Dispose()
            End If
        End Try

    End Sub

    Private Sub ReadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadButton.Click
        Dim sr As System.IO.StreamReader = Nothing
        Dim str() As System.String

        Try
            sr = New System.IO.StreamReader("D:\DB.txt", System.Text.Encoding.GetEncoding("shift_jis"))

            While Not sr.EndOfStream
                Dim Idx As Integer
                If DB Is Nothing Then
                    Idx = 0
                Else
                    ' New records go after existing ones: reading after the form loads gives 3 + n
                    ' records, not n.
                    Idx = DB.GetUpperBound(0) + 1
                End If

                'データの追加
                ' A line with fewer than four fields throws here and stops reading. Records read
                ' earlier stay; DB grows only once the whole record has been read.
                str = sr.ReadLine.Split(","c)
                Dim Rec As DBField
                With Rec
                    .Name = str(0)
                    .Zip = str(1)
                    .Address = str(2)
                    .Tel = str(3)
                End With
                ReDim Preserve DB(Idx)
                DB(Idx) = Rec
            End While

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Read")
        Finally
            If sr IsNot Nothing Then
                sr.Close()
                sr.Dispose()
            End If

        End Try
    End Sub
End Class
