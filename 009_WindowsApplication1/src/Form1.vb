''' <summary>
''' Holds one contact record in memory, fills it with fixed values when the form loads, and copies
''' its fields into the four display controls each time the show button is clicked.
''' </summary>
Public Class Form1

  Private Structure DBField
    Dim Name As String
    Dim Address As String
    Dim Tel As String
    Dim Birthday As Date
  End Structure

  ''' <summary>
  ''' A value-type field, so the record exists from construction with empty fields until Load
  ''' assigns them.
  ''' </summary>
  Private DB As DBField

  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    DB.Name = "山田"
    DB.Address = "東京都世田谷区×××"
    DB.Tel = "03-XXXX-XXXX"
    DB.Birthday = #7/10/1978#
  End Sub

  Private Sub ShowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowButton.Click
    NameBox.Text = DB.Name
    AddressBox.Text = DB.Address
    TelBox.Text = DB.Tel
    BirthdayBox.Value = DB.Birthday
  End Sub

End Class
