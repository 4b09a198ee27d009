Imports System.IO
Imports System.Text

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly Form As New Notepad.Form1
    ''' <summary>
    ''' Shift_JIS is used both to write the test input and to check the bytes the form writes.
    ''' </summary>
    Private ReadOnly ShiftJis As Encoding = Encoding.GetEncoding("shift_jis")

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub ReadShowsThePathAndTheShiftJisText()
        Dim file = Path.Combine(Folder, "memo.txt")
        ' The file is written in Shift_JIS, so the Japanese text reads back intact only if the
        ' form decodes it with that encoding.
        System.IO.File.WriteAllText(file, "こんにちは" & vbCrLf & "世界", ShiftJis)
        Answer(Sub() Find(Of Button)(Form, "ReadButton").PerformClick(),
               Sub(dialog) ChooseFile(dialog, file))
        Assert.Equal(file, Find(Of TextBox)(Form, "FileNameBox").Text)
        Assert.Equal("こんにちは" & vbCrLf & "世界", Find(Of TextBox)(Form, "DocumentBox").Text)
    End Sub

    <Fact>
    Public Sub WriteOverwritesTheFileWithShiftJis()
        Dim file = Path.Combine(Folder, "memo.txt")
        ' The old text is longer than the new, so comparing exact bytes below checks that the file
        ' was truncated, encoded in Shift_JIS and written without a byte order mark.
        System.IO.File.WriteAllText(file, "古い内容がもっと長く続きます")
        Find(Of TextBox)(Form, "DocumentBox").Text = "新しい内容"
        Answer(Sub() Find(Of Button)(Form, "WriteButton").PerformClick(),
               Sub(dialog) ChooseFile(dialog, file),
               Sub(overwrite) overwrite.DialogResult = DialogResult.Yes)
        Assert.Equal(ShiftJis.GetBytes("新しい内容"), System.IO.File.ReadAllBytes(file))
    End Sub

    <Fact>
    Public Sub AFileThatCannotBeReadShowsTheReadMessage()
        Dim file = Path.Combine(Folder, "locked.txt")
        System.IO.File.WriteAllText(file, "x")
        ' FileShare.None locks the file until End Using, so the form's read fails.
        Using System.IO.File.Open(file, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Dim caption As String = Nothing
            Answer(Sub() Find(Of Button)(Form, "ReadButton").PerformClick(),
                   Sub(dialog) ChooseFile(dialog, file),
                   Sub(box) caption = box.Text & CloseMessage(box))
            Assert.StartsWith("Read", caption)
        End Using
    End Sub

    <Fact>
    Public Sub AFailedWriteShowsTheWriteMessage()
        Dim file = Path.Combine(Folder, "locked.txt")
        System.IO.File.WriteAllText(file, "x")
        ' The same lock makes the write fail after the overwrite has been confirmed.
        Using System.IO.File.Open(file, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Dim caption As String = Nothing
            Answer(Sub() Find(Of Button)(Form, "WriteButton").PerformClick(),
                   Sub(dialog) ChooseFile(dialog, file),
                   Sub(overwrite) overwrite.DialogResult = DialogResult.Yes,
                   Sub(box) caption = box.Text & CloseMessage(box))
            Assert.StartsWith("Write", caption)
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1()
        AssertStartsOn(Of Notepad.Form1)()
    End Sub

End Class
