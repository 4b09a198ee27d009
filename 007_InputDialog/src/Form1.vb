''' <summary>
''' Validates the registration form when OK is clicked: empty visible, enabled text boxes turn pink
''' and filled ones white, then focus moves to the first empty box with a warning, or a completion
''' message appears.
''' </summary>
Public Class Form1

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        If CheckData(New Control() {NameBox, ZipBox, AddressBox, TelBox, MailBox, OfficeBox}) Then
            MessageBox.Show("入力完了。", "会員の登録", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Function CheckData(ByRef ctrls() As Control)
        Dim firstCtrl As Control = Nothing
        ' Walking backwards leaves firstCtrl on the earliest empty box in array order; if ZipBox
        ' and TelBox are empty, ZipBox overwrites TelBox.
        For i As Integer = ctrls.GetUpperBound(0) To 0 Step -1
            If TypeOf (ctrls(i)) Is TextBox Then
                Dim tb As TextBox = DirectCast(ctrls(i), TextBox)

                ' Hidden or disabled boxes keep their colour and never block completion.
                If tb.Visible And tb.Enabled Then
                    If tb.Text = "" Then
                        tb.BackColor = Color.Pink
                        firstCtrl = ctrls(i)
                    Else
                        tb.BackColor = Color.White
                    End If
                End If

                tb = Nothing
            End If
        Next i

        If (firstCtrl IsNot Nothing) Then
            MessageBox.Show("空欄があります。色の付いた個所を入力してください。", "会員の登録", MessageBoxButtons.OK, MessageBoxIcon.Information)
            firstCtrl.Select()
            Return False
        Else
            Return True
        End If
    End Function
End Class
