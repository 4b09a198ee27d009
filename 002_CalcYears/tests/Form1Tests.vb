''' <summary>
''' Sets a present value of 100, a future value of 200 and a 10% rate, and expects 7.27 years, since
''' 1.1 to the power 7.27 is about 2; it also checks that the program starts on Form1.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub CalcShowsTheYearsToReachTheFutureValue()
        Using form As New CalcYears.Form1
            form.Show()
            Find(Of NumericUpDown)(form, "PresentValueBox").Value = 100
            Find(Of NumericUpDown)(form, "FutureValueBox").Value = 200
            Find(Of NumericUpDown)(form, "RateBox").Value = 10
            Find(Of Button)(form, "CalcButton").PerformClick()
            Assert.Equal("7.27 年", Find(Of TextBox)(form, "YearsBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnForm1()
        AssertStartsOn(Of CalcYears.Form1)()
    End Sub

End Class
