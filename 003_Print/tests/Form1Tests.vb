Imports System.Drawing.Printing
Imports System.IO

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Form As New Print.Form1
    ''' <summary>
    ''' PDF output is looked for in a PDF folder under the user profile, so the print test needs a
    ''' printer that saves its files there.
    ''' </summary>
    Private ReadOnly PdfFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>The stand-in printer's PDFs written since the given time.</summary>
    Private Function PdfsSince(start As Date) As IEnumerable(Of String)
        ' A missing folder counts as no files, and the time filter keeps only the PDFs written
        ' since the given start.
        Return If(Directory.Exists(PdfFolder), Directory.GetFiles(PdfFolder, "*.pdf"), New String() {}).Where(Function(f) File.GetLastWriteTime(f) >= start)
    End Function

    <Fact>
    Public Sub PageSetupTakesItsMinimumMarginsFromThePrinter()
        Dim dialogShown As Boolean
        Answer(Sub() Find(Of Button)(Form, "PageSetupButton").PerformClick(),
               Sub(dialog)
                   dialogShown = True
                   ' Cancel closes the dialog unchanged; the check below reads MinMargins
                   ' afterwards.
                   dialog.DialogResult = DialogResult.Cancel
               End Sub)
        Dim ps As PageSettings = Form.PrintDocument1.DefaultPageSettings
        ' Margins takes left, right, top and bottom. The left minimum is the hard margin and the
        ' right is whatever the printable area leaves; for example, paper 850 wide with 800
        ' printable and a hard margin of 25 gives 25 and 25.
        Dim expected As New Margins(CInt(ps.HardMarginX), CInt(ps.PaperSize.Width - ps.PrintableArea.Width - ps.HardMarginX),
                                    CInt(ps.HardMarginY), CInt(ps.PaperSize.Height - ps.PrintableArea.Height - ps.HardMarginY))
        Assert.True(dialogShown)
        Assert.Equal(expected, Form.PageSetupDialog1.MinMargins)
    End Sub

    <Fact>
    Public Sub PrintWithOKMakesAPdfAndCancelPrintsNothing()
        Dim printed As Integer
        ' BeginPrint counts the print jobs that start, so the cancelled dialog must leave it at
        ' zero.
        AddHandler Form.PrintDocument1.BeginPrint, Sub() printed += 1
        Answer(Sub() Find(Of Button)(Form, "PrintButton").PerformClick(),
               Sub(dialog) DirectCast(dialog.CancelButton, Button).PerformClick())
        Assert.Equal(0, printed)

        ' Backdated one second so that a PDF whose timestamp lands just before this point still
        ' counts.
        Dim start = Date.Now.AddSeconds(-1)
        Answer(Sub() Find(Of Button)(Form, "PrintButton").PerformClick(),
               Sub(dialog) DirectCast(dialog.AcceptButton, Button).PerformClick())
        Assert.Equal(1, printed)
        ' The PDF can appear after the click returns, so the test polls every 200 ms for up to 30
        ' seconds.
        Dim until = Date.Now.AddSeconds(30)
        While Not PdfsSince(start).Any() AndAlso Date.Now < until
            Threading.Thread.Sleep(200)
        End While
        Assert.Single(PdfsSince(start))
    End Sub

    <Fact>
    Public Sub PreviewShowsThePage()
        Dim inked As Integer
        Answer(Sub() Find(Of Button)(Form, "PrintPreviewButton").PerformClick(),
               Sub(preview)
                   Dim control = preview.Controls.OfType(Of PrintPreviewControl)().Single()
                   Using picture As New Bitmap(control.Width, control.Height)
                       control.DrawToBitmap(picture, New Rectangle(0, 0, control.Width, control.Height))
                       ' The top-left pixel is taken as the preview's background; pixels that
                       ' differ from it and from white count as ink.
                       Dim background = picture.GetPixel(0, 0).ToArgb()
                       For x = 0 To picture.Width - 1
                           For y = 0 To picture.Height - 1
                               Dim pixel = picture.GetPixel(x, y).ToArgb()
                               If pixel <> background AndAlso pixel <> Color.White.ToArgb() Then inked += 1
                           Next
                       Next
                   End Using
                   preview.Close()
               End Sub)
        ' At least one inked pixel shows the page was drawn, and the bound of 2000 caps how much
        ' was drawn.
        Assert.InRange(inked, 1, 2000)
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1()
        AssertStartsOn(Of Print.Form1)()
    End Sub

End Class
