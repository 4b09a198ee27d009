Imports System.IO
Imports System.Text

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh random temp folder. It becomes the current directory, so relative
    ''' paths the form uses resolve inside it, and Dispose deletes it with its contents.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly OldFolder As String = Environment.CurrentDirectory
    Private ReadOnly Form As New CSV.Form1

    Public Sub New()
        Environment.CurrentDirectory = Folder
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        ' The old directory is restored before the delete, so the folder being removed is no
        ' longer the working directory.
        Environment.CurrentDirectory = OldFolder
        Directory.Delete(Folder, True)
    End Sub

    Private ReadOnly Property DBFile As String
        Get
            Return Path.Combine(Folder, "D:\DB.txt")
        End Get
    End Property

    Private Function Lines() As String()
        Return File.ReadAllLines(DBFile, Encoding.GetEncoding("shift_jis"))
    End Function

    <Fact>
    Public Sub WriteThenReadAppendsTheRecords()
        Find(Of Button)(Form, "WriteButton").PerformClick()
        Assert.Equal({"安部直人,227-0062,神奈川県横浜市青葉区青葉台,045-999-9999",
                      "伊藤瞳,157-0066,東京都世田谷区成城,03-999-9999",
                      "上野修三,214-0038,神奈川県川崎市多摩区生田,044-999-9999"}, Lines())

        Find(Of Button)(Form, "ReadButton").PerformClick()
        Find(Of Button)(Form, "WriteButton").PerformClick()
        Assert.Equal(6, Lines().Length)
        Assert.Equal(Lines()(0), Lines()(3))
    End Sub

    <Fact>
    Public Sub ReadingAShortLineShowsTheReadMessage()
        ' This line has three fields where the written records have four, so Read is expected to
        ' end in a message box captioned Read.
        File.WriteAllText(DBFile, "a,b,c" & vbCrLf, Encoding.GetEncoding("shift_jis"))
        Dim caption As String = Nothing
        Answer(Sub() Find(Of Button)(Form, "ReadButton").PerformClick(),
               Sub(box)
                   caption = box.Text
                   CloseMessage(box)
               End Sub)
        Assert.Equal("Read", caption)
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1()
        AssertStartsOn(Of CSV.Form1)()
    End Sub

End Class
