''' <summary>
''' Sets 10,000 yen for 10 years at 5% and expects 16,289 円, since 10,000 × 1.05^10 is about
''' 16,288.95, which rounds up; it also checks that the program starts on Form1.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub CalcShowsTheFutureValue()
        Using form As New CalcFuture.Form1
            form.Show()
            Find(Of NumericUpDown)(form, "PresentValueBox").Value = 10000
            Find(Of NumericUpDown)(form, "YearsBox").Value = 10
            Find(Of NumericUpDown)(form, "RateBox").Value = 5
            Find(Of Button)(form, "CalcButton").PerformClick()
            Assert.Equal("16,289 円", Find(Of TextBox)(form, "FutureValueBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1()
        AssertStartsOn(Of CalcFuture.Form1)()
    End Sub

End Class
