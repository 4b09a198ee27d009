''' <summary>
''' When the button is clicked, works out how many years the present value needs to compound to the
''' future value, then shows the count.
''' </summary>
Public Class Form1

    Private Sub CalcButton_Click(sender As System.Object, e As System.EventArgs) Handles CalcButton.Click
        Dim pv As Decimal = PresentValueBox.Value
        Dim fv As Decimal = FutureValueBox.Value
        Dim r As Decimal = RateBox.Value

        ' Solves pv*(1+r/100)^n = fv; 100 to 200 yen at 10% gives about 7.27.
        Dim n As Decimal = Math.Log(fv / pv, 1 + r / 100)

        ' Halves round away from zero, so 2.125 shows as 2.13 rather than 2.12.
        YearsBox.Text = Math.Round(n, 2, MidpointRounding.AwayFromZero).ToString("0.00") & " 年"

    End Sub

End Class
