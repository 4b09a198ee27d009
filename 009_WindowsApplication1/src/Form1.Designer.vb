<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
  Inherits System.Windows.Forms.Form

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.TelLabel = New System.Windows.Forms.Label
        Me.TelBox = New System.Windows.Forms.TextBox
        Me.BirthdayLabel = New System.Windows.Forms.Label
        Me.BirthdayBox = New System.Windows.Forms.DateTimePicker
        Me.ShowButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(12, 15)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(35, 12)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "名前："
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(77, 12)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(123, 19)
        Me.NameBox.TabIndex = 1
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(12, 40)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(35, 12)
        Me.AddressLabel.TabIndex = 2
        Me.AddressLabel.Text = "住所："
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(77, 37)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(240, 19)
        Me.AddressBox.TabIndex = 3
        '
        'TelLabel
        '
        Me.TelLabel.AutoSize = True
        Me.TelLabel.Location = New System.Drawing.Point(12, 65)
        Me.TelLabel.Name = "TelLabel"
        Me.TelLabel.Size = New System.Drawing.Size(59, 12)
        Me.TelLabel.TabIndex = 4
        Me.TelLabel.Text = "電話番号："
        '
        'TelBox
        '
        Me.TelBox.Location = New System.Drawing.Point(77, 62)
        Me.TelBox.Name = "TelBox"
        Me.TelBox.Size = New System.Drawing.Size(123, 19)
        Me.TelBox.TabIndex = 5
        '
        'BirthdayLabel
        '
        Me.BirthdayLabel.AutoSize = True
        Me.BirthdayLabel.Location = New System.Drawing.Point(12, 92)
        Me.BirthdayLabel.Name = "BirthdayLabel"
        Me.BirthdayLabel.Size = New System.Drawing.Size(47, 12)
        Me.BirthdayLabel.TabIndex = 6
        Me.BirthdayLabel.Text = "誕生日："
        '
        'BirthdayBox
        '
        Me.BirthdayBox.Location = New System.Drawing.Point(77, 87)
        Me.BirthdayBox.Name = "BirthdayBox"
        Me.BirthdayBox.Size = New System.Drawing.Size(123, 19)
        Me.BirthdayBox.TabIndex = 7
        '
        'ShowButton
        '
        Me.ShowButton.Location = New System.Drawing.Point(242, 109)
        Me.ShowButton.Name = "ShowButton"
        Me.ShowButton.Size = New System.Drawing.Size(75, 23)
        Me.ShowButton.TabIndex = 8
        Me.ShowButton.Text = "表示"
        Me.ShowButton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 144)
        Me.Controls.Add(Me.ShowButton)
        Me.Controls.Add(Me.BirthdayBox)
        Me.Controls.Add(Me.BirthdayLabel)
        Me.Controls.Add(Me.TelBox)
        Me.Controls.Add(Me.TelLabel)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents TelLabel As System.Windows.Forms.Label
    Friend WithEvents TelBox As System.Windows.Forms.TextBox
  Friend WithEvents BirthdayLabel As System.Windows.Forms.Label
  Friend WithEvents BirthdayBox As System.Windows.Forms.DateTimePicker
  Friend WithEvents ShowButton As System.Windows.Forms.Button
End Class
