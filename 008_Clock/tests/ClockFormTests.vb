''' <summary>
''' Checks the clock form. The check button and the timer each fill the date label with today's date
''' and the time label with an h時mm分ss秒 time. The check button turns red under the mouse and black
''' after it leaves, and the entry point opens the clock, which its exit button ends.
''' </summary>
Public Class ClockFormTests
    Implements IDisposable

    Private ReadOnly Form As New Clock.ClockForm

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Sub AssertShowsNow()
        Assert.Equal(Date.Today.ToString("yyyy年M月d日（dddd）"), Find(Of Label)(Form, "DateLabel").Text)
        Assert.Matches("^\d{1,2}時\d{2}分\d{2}秒$", Find(Of Label)(Form, "TimeLabel").Text)
    End Sub

    <Fact>
    Public Sub CheckShowsTheDateAndTime()
        Find(Of Button)(Form, "CheckButton").PerformClick()
        AssertShowsNow()
    End Sub

    <Fact>
    Public Sub TheTimerFillsTheLabels()
        Dim until = Date.Now.AddSeconds(5)
        ' The Windows Forms timer ticks only through this thread's message loop, so DoEvents pumps
        ' the loop until the placeholder is replaced or 5 seconds pass.
        While Find(Of Label)(Form, "TimeLabel").Text = "いまの時刻は？" AndAlso Date.Now < until
            Application.DoEvents()
        End While
        AssertShowsNow()
    End Sub

    <Fact>
    Public Sub TheButtonTurnsRedUnderTheMouse()
        Dim button = Find(Of Button)(Form, "CheckButton")
        ' OnMouseEnter is protected, so reflection raises the event without a real mouse.
        Dim raise = GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        raise.Invoke(button, {EventArgs.Empty})
        Assert.Equal(Color.Red, button.ForeColor)
        GetType(Control).GetMethod("OnMouseLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Assert.Equal(Color.Black, button.ForeColor)
    End Sub

    <Fact>
    Public Sub TheProgramStartsOnTheClockAndExitEndsIt()
        AssertStartsOn(Of Clock.ClockForm)(Sub(f) Find(Of Button)(f, "ExitButton").PerformClick())
    End Sub

End Class
