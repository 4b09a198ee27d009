Imports System.IO
Imports System.Text

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Files are saved and opened here, and the folder is deleted with them in Dispose.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly Form As New WindowsApplication1.Form1

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    Private Sub Click(button As String)
        Find(Of Button)(Form, button).PerformClick()
    End Sub

    ''' <summary>
    ''' Fills all four fields, deriving the address from the name, then clicks Update, which either
    ''' appends a record or overwrites the shown one.
    ''' </summary>
    Private Sub Register(name As String, birthday As Date)
        Find(Of TextBox)(Form, "NameBox").Text = name
        Find(Of TextBox)(Form, "AddressBox").Text = name & "の住所"
        Find(Of TextBox)(Form, "TelBox").Text = "03-0000-0000"
        Find(Of DateTimePicker)(Form, "BirthdayBox").Value = birthday
        Click("UpdateButton")
    End Sub

    ''' <summary>The number label and the shown name.</summary>
    Private Function Shown() As String
        ' Gives, for example, "登録 2/3 伊藤": the label text and the name box joined by a space.
        Return Find(Of Label)(Form, "NumberLabel").Text & " " & Find(Of TextBox)(Form, "NameBox").Text
    End Function

    ''' <summary>
    ''' Leaves the third record shown, at 3/3.
    ''' </summary>
    Private Sub RegisterThree()
        Register("安部", #1/2/1970#)
        Click("NewButton")
        Register("伊藤", #3/4/1980#)
        Click("NewButton")
        Register("上野", #5/6/1990#)
    End Sub

    ''' <summary>
    ''' Answers the file dialog with the path and returns the form's caption, which names the file
    ''' on success.
    ''' </summary>
    Private Function Choose(button As String, file As String) As String
        Answer(Sub() Click(button),
               Sub(dialog) ChooseFile(dialog, file))
        Return Form.Text
    End Function

    <Fact>
    Public Sub RegisterAppendsANewRecordAndOverwritesAShownOne()
        Register("安部", #1/2/1970#)
        Assert.Equal("登録 1/1 安部", Shown())
        Click("NewButton")
        ' New clears the fields, but the count stays at 1/1 until Update appends.
        Assert.Equal("登録 1/1 ", Shown())
        Assert.Equal("", Find(Of TextBox)(Form, "TelBox").Text)
        Register("伊藤", #3/4/1980#)
        Assert.Equal("登録 2/2 伊藤", Shown())
        ' Update while record 2 is shown overwrites it, so the count stays at 2.
        Register("伊藤二", #3/4/1980#)
        Assert.Equal("登録 2/2 伊藤二", Shown())
        Click("BackButton")
        Click("NextButton")
        Assert.Equal("登録 2/2 伊藤二", Shown())
        ' New then Back returns to record 1, and the Update below overwrites it rather than
        ' appending.
        Click("NewButton")
        Click("BackButton")
        Register("安部二", #1/2/1970#)
        Assert.Equal("登録 1/2 安部二", Shown())
    End Sub

    <Fact>
    Public Sub BackAndNextStopAtTheFirstAndLast()
        RegisterThree()
        ' Next at the last record stays put.
        Click("NextButton")
        Assert.Equal("登録 3/3 上野", Shown())
        Click("BackButton")
        Assert.Equal("登録 2/3 伊藤", Shown())
        Assert.Equal(#3/4/1980#, Find(Of DateTimePicker)(Form, "BirthdayBox").Value)
        Click("BackButton")
        Click("BackButton")
        Assert.Equal("登録 1/3 安部", Shown())
    End Sub

    <Fact>
    Public Sub DeleteShowsTheNextRecordUntilNoneAreLeft()
        RegisterThree()
        ' Goes back to record 2. Deleting it shows the following record, deleting the last record
        ' shows the one before, and Delete with none left changes nothing.
        Click("BackButton")
        Click("DeleteButton")
        Assert.Equal("登録 2/2 上野", Shown())
        Click("DeleteButton")
        Assert.Equal("登録 1/1 安部", Shown())
        Click("DeleteButton")
        Assert.Equal("登録 0/0 ", Shown())
        Click("DeleteButton")
        Assert.Equal("登録 0/0 ", Shown())
    End Sub

    <Fact>
    Public Sub DeleteInNewInputModeDropsTheInput()
        RegisterThree()
        Click("NewButton")
        Find(Of TextBox)(Form, "NameBox").Text = "江藤"
        ' Delete in new-input mode discards the typed name and returns to the last record without
        ' removing one.
        Click("DeleteButton")
        Assert.Equal("登録 3/3 上野", Shown())
    End Sub

    <Fact>
    Public Sub SaveThenOpenRoundTripsTheRecords()
        RegisterThree()
        ' Overwrites the third record with a name that holds a comma, to check quoting on both
        ' save and open.
        Register("上野,修三", #5/6/1990#)
        Dim file = Path.Combine(Folder, "db.txt")
        Assert.Equal("簡易住所録 - " & file, Choose("SaveButton", file))
        ' Fields that contain commas are quoted, and dates are written as yyyy/MM/dd.
        Assert.Equal({"安部,安部の住所,03-0000-0000,1970/01/02",
                      "伊藤,伊藤の住所,03-0000-0000,1980/03/04",
                      """上野,修三"",""上野,修三の住所"",03-0000-0000,1990/05/06"}, System.IO.File.ReadAllLines(file, Encoding.Default))

        ' Deleting first leaves two records in memory, so 3/3 after Open shows that the records
        ' came from the file.
        Click("DeleteButton")
        Choose("OpenButton", file)
        Assert.Equal("登録 1/3 安部", Shown())
        Click("NextButton")
        Click("NextButton")
        Assert.Equal("登録 3/3 上野,修三", Shown())
        Assert.Equal("上野,修三の住所", Find(Of TextBox)(Form, "AddressBox").Text)
        Assert.Equal(#5/6/1990#, Find(Of DateTimePicker)(Form, "BirthdayBox").Value)
    End Sub

    <Fact>
    Public Sub SaveWithNoRecordsShowsAMessage()
        Dim message As String = Nothing
        ' With no records, Save shows only a message, so one answer is queued and no file dialog
        ' is expected.
        Answer(Sub() Click("SaveButton"), Sub(box) message = CloseMessage(box))
        Assert.Equal("何も登録されていないので保存できません。", message)
    End Sub

    <Fact>
    Public Sub OpeningAnEmptyFileLeavesNoRecords()
        RegisterThree()
        Dim file = Path.Combine(Folder, "empty.txt")
        System.IO.File.WriteAllText(file, "")
        ' An empty file opens without error and replaces the three records with none.
        Assert.Equal("簡易住所録 - " & file, Choose("OpenButton", file))
        Assert.Equal("登録 0/0 ", Shown())
    End Sub

    <Fact>
    Public Sub OpeningABadLineShowsAMessageAndResets()
        RegisterThree()
        Dim file = Path.Combine(Folder, "bad.txt")
        ' The second line has only two fields, so Open fails. The first, valid line is not kept
        ' either, and the caption drops the file name.
        System.IO.File.WriteAllText(file, "安部,住所,03,1970/01/02" & vbCrLf & "伊藤,住所" & vbCrLf, Encoding.Default)
        Dim message As String = Nothing
        Answer(Sub() Click("OpenButton"),
               Sub(dialog) ChooseFile(dialog, file),
               Sub(box) message = CloseMessage(box))
        Assert.StartsWith("次のエラーが発生したため開けません。", message)
        Assert.Equal("簡易住所録", Form.Text)
        Assert.Equal("登録 0/0 ", Shown())
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1AndExitEndsIt()
        AssertStartsOn(Of WindowsApplication1.Form1)(Sub(f) Find(Of Button)(f, "ExitButton").PerformClick())
    End Sub

End Class
