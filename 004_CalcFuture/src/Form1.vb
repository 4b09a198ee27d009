''' <summary>
''' Computes compound future value on click from principal, years and percent rate, then shows it
''' rounded to whole yen with comma grouping.
''' </summary>
Public Class Form1

    Private Sub CalcButton_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles CalcButton.Click
        Dim present, rate, future As Decimal
        Dim years As Decimal

        '元金、年数、年利を取得する
        present = PresentValueBox.Value
        years = YearsBox.Value
        ' Rate is a percent, so 10000 at 5 for 2 years gives 10000 × 1.05^2 = 11025.
        rate = RateBox.Value

        '将来の価値
        future = present * (1 + rate / 100) ^ years

        '計算結果を画面に表示
        FutureValueBox.Text = Math.Round(future, 0, _
                                         MidpointRounding.AwayFromZero). _
                                         ToString("#,##0") & " 円"
    End Sub

End Class
