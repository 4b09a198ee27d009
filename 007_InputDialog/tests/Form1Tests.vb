''' <summary>
''' Checks the member form's test for empty boxes. The constructor fills all six boxes with "x",
''' each test blanks some of them, and ClickOK presses OK and returns the message box's caption and
''' text. Empty boxes turn pink and the first of them gets focus; filling them restores white, and
''' boxes that are disabled or hidden are skipped.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Form As New InputDialog.Form1
    ''' <summary>
    ''' The order matters: the colour list compared below follows it, and ZipBox is the first box
    ''' that gets blanked.
    ''' </summary>
    Private ReadOnly Boxes() As String = {"NameBox", "ZipBox", "AddressBox", "TelBox", "MailBox", "OfficeBox"}

    Public Sub New()
        Form.Show()
        For Each name In Boxes
            Find(Of TextBox)(Form, name).Text = "x"
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function ClickOK() As String
        Dim message As String = Nothing
        Answer(Sub() Find(Of Button)(Form, "OKButton").PerformClick(),
               Sub(box) message = box.Text & ":" & CloseMessage(box))
        Return message
    End Function

    <Fact>
    Public Sub EmptyBoxesTurnPinkAndTheFirstGetsFocus()
        Find(Of TextBox)(Form, "ZipBox").Text = ""
        Find(Of TextBox)(Form, "TelBox").Text = ""
        Assert.Equal("会員の登録:空欄があります。色の付いた個所を入力してください。", ClickOK())
        Assert.Equal({Color.White, Color.Pink, Color.White, Color.Pink, Color.White, Color.White},
                     Boxes.Select(Function(n) Find(Of TextBox)(Form, n).BackColor))
        Assert.Same(Find(Of TextBox)(Form, "ZipBox"), Form.ActiveControl)

        Find(Of TextBox)(Form, "ZipBox").Text = "1"
        Find(Of TextBox)(Form, "TelBox").Text = "2"
        Assert.Equal("会員の登録:入力完了。", ClickOK())
        Assert.Equal(Color.White, Find(Of TextBox)(Form, "ZipBox").BackColor)
    End Sub

    <Fact>
    Public Sub HiddenOrDisabledBoxesNeverBlock()
        Find(Of TextBox)(Form, "MailBox").Text = ""
        Find(Of TextBox)(Form, "MailBox").Enabled = False
        Find(Of TextBox)(Form, "OfficeBox").Text = ""
        Find(Of TextBox)(Form, "OfficeBox").Visible = False
        Assert.Equal("会員の登録:入力完了。", ClickOK())
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1()
        AssertStartsOn(Of InputDialog.Form1)()
    End Sub

End Class
