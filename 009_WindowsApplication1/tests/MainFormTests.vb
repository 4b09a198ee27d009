''' <summary>
''' Drives the menu form. LogIn clicks LoginButton, types a name into the dialog that opens, and
''' presses OK or cancel. A cancelled login leaves the menu buttons disabled but still counts in
''' LoginCount; an OK login shows the name and enables Registration and Inquiry, which the later
''' tests need before they open the input form or the member form.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly Menu As New WindowsApplication1.MainForm

    Public Sub New()
        Menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Dispose()
    End Sub

    Private Sub LogIn(name As String, button As String)
        Answer(Sub() Find(Of Button)(Menu, "LoginButton").PerformClick(),
               Sub(login)
                   Find(Of TextBox)(login, "LoginNameBox").Text = name
                   Find(Of Button)(login, button).PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInShowsTheNameAndEnablesTheMenu()
        ' Cancelled attempts count too: LoginCount reaches 1 even though the menu stays locked.
        LogIn("佐藤", "CancelButton1")
        Assert.Equal("ログインしてください。", Find(Of Label)(Menu, "LoginNameLabel").Text)
        Assert.False(Find(Of Button)(Menu, "RegistrationButton").Enabled)
        Assert.Equal(1, Menu.LoginCount)

        LogIn("佐藤", "OKButton")
        Assert.Equal("佐藤", Find(Of Label)(Menu, "LoginNameLabel").Text)
        Assert.True(Find(Of Button)(Menu, "RegistrationButton").Enabled)
        Assert.True(Find(Of Button)(Menu, "InquiryButton").Enabled)
        Assert.Equal(2, Menu.LoginCount)
    End Sub

    <Fact>
    Public Sub RegistrationOpensTheInputFormAndChecksItsBoxes()
        LogIn("佐藤", "OKButton")
        Dim form As Form = Nothing
        Dim message As String = Nothing
        Dim color As Color
        ' The first answer keeps the opened form so that the second answer, which handles the
        ' message box raised by OK, can read NameBox's colour and then close the form.
        Answer(Sub() Find(Of Button)(Menu, "RegistrationButton").PerformClick(),
               Sub(registration)
                   form = registration
                   Find(Of Button)(registration, "OKButton").PerformClick()
               End Sub,
               Sub(box)
                   message = CloseMessage(box)
                   ' NameBox is empty in the freshly opened form, so it is expected to be pink.
                   color = Find(Of TextBox)(form, "NameBox").BackColor
                   form.Close()
               End Sub)
        Assert.IsType(Of InputDialog.Form1)(form)
        Assert.Equal("空欄があります。色の付いた個所を入力してください。", message)
        Assert.Equal(Color.Pink, color)
    End Sub

    <Fact>
    Public Sub InquiryOpensTheMemberForm()
        LogIn("佐藤", "OKButton")
        Dim shown As String = Nothing
        Answer(Sub() Find(Of Button)(Menu, "InquiryButton").PerformClick(),
               Sub(inquiry)
                   Find(Of Button)(inquiry, "ShowButton").PerformClick()
                   ' Show fills in fixed member data, and the birthday is formatted as yyyy-MM-dd
                   ' so the comparison below does not depend on culture.
                   shown = String.Join(" ", {"NameBox", "AddressBox", "TelBox"}.Select(Function(n) Find(Of TextBox)(inquiry, n).Text)) &
                           " " & Find(Of DateTimePicker)(inquiry, "BirthdayBox").Value.ToString("yyyy-MM-dd")
                   inquiry.Close()
               End Sub)
        Assert.Equal("山田 東京都世田谷区××× 03-XXXX-XXXX 1978-07-10", shown)
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnTheMenu()
        AssertStartsOn(Of WindowsApplication1.MainForm)()
    End Sub

End Class
