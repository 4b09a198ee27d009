''' <summary>
''' Main window that keeps the registration and inquiry buttons disabled until a modal login dialog
''' returns OK, then shows the login name and opens either dialog modally, disposing each dialog
''' when it closes.
''' </summary>
Public Class MainForm
    '会員数
    Public LoginCount As Integer = 1


    'ロード
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'メニューバーを無効

        RegistrationButton.Enabled = False

        InquiryButton.Enabled = False

    End Sub

    'ログインボタンをクリック
    Private Sub LoginButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginButton.Click

        'ログインフォームをインスタンス
        Dim lf As New LoginForm


        ' Only an OK result changes state, so a cancelled login after a successful one leaves the
        ' buttons enabled; the count starts at 1, so it reads 2 after the first login.
        If lf.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'ログイン名を反映
            LoginNameLabel.Text = lf.LoginNameBox.Text

            'メニューバーを有効
            RegistrationButton.Enabled = True
            InquiryButton.Enabled = True

            '会員数をカウントアップ
            LoginCount += 1

        End If

        'フォームをリセット
        lf.Dispose()

    End Sub

    Private Sub RegistrationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationButton.Click

        Dim rf As New InputDialog.Form1

        ' ShowDialog blocks until the dialog closes, so Dispose runs only afterward.
        rf.ShowDialog()

        rf.Dispose()

    End Sub

    Private Sub InquiryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InquiryButton.Click

        Dim qf As New Form1

        qf.ShowDialog()

        qf.Dispose()

    End Sub
End Class
