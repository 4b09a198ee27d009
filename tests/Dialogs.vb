Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the dialogs that a click opens, as a user would: a WinForms Timer finds each new
''' window among Application.OpenForms and hands it, in order, to the next answer.
''' </summary>
Public Module Dialogs

    Public Sub Answer(click As Action, ParamArray answers() As Action(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim failure As Exception = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso Not known.Contains(x))
                               If f Is Nothing Then Return
                               known.Add(f)
                               If pending.Count = 0 Then
                                   failure = New InvalidOperationException("Unexpected window: " & f.Text)
                                   f.Close()
                                   Return
                               End If
                               ' Answered from the message loop, so that a dialog it opens in turn is answered too.
                               Dim answerIt = pending.Dequeue()
                               f.BeginInvoke(Sub()
                                                 Try
                                                     answerIt(f)
                                                 Catch ex As Exception
                                                     failure = ex
                                                     f.Close()
                                                 End Try
                                             End Sub)
                           End Sub
        t.Start()
        Try
            click()
        Finally
            t.Dispose()
        End Try
        If failure IsNot Nothing Then Throw failure
        Assert.Empty(pending)
    End Sub

    ''' <summary>The text of a message box, which is then closed.</summary>
    Public Function CloseMessage(box As Form) As String
        Dim text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        box.DialogResult = DialogResult.OK
        Return text
    End Function

    ''' <summary>Types the path into a file dialog's name box and presses its Open or Save button.</summary>
    Public Sub ChooseFile(dialog As Form, path As String)
        dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        DirectCast(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Starts the program as Mono does, by its entry point, waits for its main window and closes it
    ''' (or ends it the given way); the program must then end.
    ''' </summary>
    Public Sub AssertStartsOn(Of T As Form)(Optional [end] As Action(Of T) = Nothing)
        Dim main As T = Nothing
        Dim known = Application.OpenForms.OfType(Of T)().ToList()
        Dim program As New Threading.Thread(Sub() GetType(T).Assembly.EntryPoint.Invoke(Nothing, If(GetType(T).Assembly.EntryPoint.GetParameters().Length = 0, Nothing, {New String() {}})))
        program.Start()
        Dim until = Date.Now.AddSeconds(20)
        While main Is Nothing AndAlso Date.Now < until
            Threading.Thread.Sleep(100)
            main = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) Not known.Contains(f))
        End While
        Assert.NotNull(main)
        main.Invoke(If([end], Sub(f As T) f.Close()), main)
        Assert.True(program.Join(10000))
    End Sub

    Public Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

End Module
