' A Windows Forms printing sample where the page setup, print and preview dialogs all work on
' PrintDocument1, whose PrintPage handler draws one greeting with a short rule beneath it at the
' margin corner. Page setup keeps margins within the printer's hard margins, and printing shifts
' the origin so paper output matches the preview.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Public Class Form1
    Private Sub PageSetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupButton.Click
        Dim ps As PageSettings = PrintDocument1.DefaultPageSettings
        PageSetupDialog1.MinMargins.Left = CInt(ps.HardMarginX)
        PageSetupDialog1.MinMargins.Top = CInt(ps.HardMarginY)
        ' The right and bottom minimums are the paper left over after the printable width or
        ' height and the left or top hard margin.
        PageSetupDialog1.MinMargins.Right = CInt(ps.PaperSize.Width - ps.PrintableArea.Width - ps.HardMarginX)
        PageSetupDialog1.MinMargins.Bottom = CInt(ps.PaperSize.Height - ps.PrintableArea.Height - ps.HardMarginY)
        ps = Nothing

        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Dim result As DialogResult
        result = PrintDialog1.ShowDialog()

        If result = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Only real printing is shifted back by the hard margins; the preview is drawn unshifted.
        If PrintDocument1.PrintController.IsPreview = False Then
            '印刷の場合、useprintableorigin="True"とハードウェア原点を原点にする場合
            e.Graphics.TranslateTransform( _
                PrintDocument1.DefaultPageSettings.HardMarginX * -1, _
                PrintDocument1.DefaultPageSettings.HardMarginY * -1)
        End If

        Dim fnt As New Font("ＭＳ ゴシック", 10)

        e.Graphics.DrawString("こんにちは", fnt, Brushes.Black, _
                              e.MarginBounds.Left, e.MarginBounds.Top)

        e.Graphics.DrawLine(Pens.Black, _
                            e.MarginBounds.Left, e.MarginBounds.Top + 15.748032F, _
                            e.MarginBounds.Left + 78.74016F, _
                            e.MarginBounds.Top + 15.748032F)
        ' A new font is made for each page, so it is freed after drawing.
        fnt.Dispose()
    End Sub

    Private Sub PrintPreviewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewButton.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub
End Class
