Public Class ClockForm

    ''' <summary>
    ''' CheckButtonのClickイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub CheckButton_Click(sender As Object, e As EventArgs) _
        Handles CheckButton.Click

        ' dddd gives the full weekday name in the current culture.
        DateLabel.Text = DateTime.Today.ToString("yyyy年M月d日（dddd）")
        ' H has no leading zero but mm and ss do, so 9:05:07 shows as 9時05分07秒.
        TimeLabel.Text = Date.Now.ToString("H時mm分ss秒")

    End Sub

    ''' <summary>
    ''' ExitButtonのClickイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub ExitButton_Click(sender As Object, e As EventArgs) _
        Handles ExitButton.Click

        Application.Exit()

    End Sub

    ''' <summary>
    ''' CheckButtonのMouseEnterイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub CheckButton_MouseEnter(sender As Object, e As EventArgs) _
        Handles CheckButton.MouseEnter

        CheckButton.ForeColor = Color.Red

    End Sub

    ''' <summary>
    ''' CheckButtonのMouseLeaveイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub CheckButton_MouseLeave(sender As Object, e As EventArgs) _
        Handles CheckButton.MouseLeave

        ' Resets to Black rather than the designer's ForeColor.
        CheckButton.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Timer1コントロールのTickイベントハンドラ
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) _
        Handles Timer1.Tick

        ' Runs every 500 ms because the designer sets Interval to 500, so the seconds never skip.
        ' Keep these formats identical to CheckButton_Click.
        DateLabel.Text = DateTime.Today.ToString("yyyy年M月d日（dddd）")
        TimeLabel.Text = Date.Now.ToString("H時mm分ss秒")

    End Sub

End Class
