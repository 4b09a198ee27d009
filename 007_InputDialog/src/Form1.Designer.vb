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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.ZipLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.TelLabel = New System.Windows.Forms.Label()
        Me.MailLabel = New System.Windows.Forms.Label()
        Me.OfficeLabel = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.ZipBox = New System.Windows.Forms.TextBox()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.TelBox = New System.Windows.Forms.TextBox()
        Me.MailBox = New System.Windows.Forms.TextBox()
        Me.OfficeBox = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(12, 15)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(35, 12)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "氏名："
        '
        'ZipLabel
        '
        Me.ZipLabel.AutoSize = True
        Me.ZipLabel.Location = New System.Drawing.Point(12, 40)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(23, 12)
        Me.ZipLabel.TabIndex = 2
        Me.ZipLabel.Text = "〒："
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(12, 65)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(35, 12)
        Me.AddressLabel.TabIndex = 4
        Me.AddressLabel.Text = "住所："
        '
        'TelLabel
        '
        Me.TelLabel.AutoSize = True
        Me.TelLabel.Location = New System.Drawing.Point(12, 90)
        Me.TelLabel.Name = "TelLabel"
        Me.TelLabel.Size = New System.Drawing.Size(59, 12)
        Me.TelLabel.TabIndex = 6
        Me.TelLabel.Text = "電話番号："
        '
        'MailLabel
        '
        Me.MailLabel.AutoSize = True
        Me.MailLabel.Location = New System.Drawing.Point(12, 115)
        Me.MailLabel.Name = "MailLabel"
        Me.MailLabel.Size = New System.Drawing.Size(39, 12)
        Me.MailLabel.TabIndex = 8
        Me.MailLabel.Text = "メール："
        '
        'OfficeLabel
        '
        Me.OfficeLabel.AutoSize = True
        Me.OfficeLabel.Location = New System.Drawing.Point(12, 140)
        Me.OfficeLabel.Name = "OfficeLabel"
        Me.OfficeLabel.Size = New System.Drawing.Size(59, 12)
        Me.OfficeLabel.TabIndex = 10
        Me.OfficeLabel.Text = "勤務先名："
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(74, 12)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(124, 19)
        Me.NameBox.TabIndex = 1
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(74, 37)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(62, 19)
        Me.ZipBox.TabIndex = 3
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(74, 62)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(246, 19)
        Me.AddressBox.TabIndex = 5
        '
        'TelBox
        '
        Me.TelBox.Location = New System.Drawing.Point(74, 87)
        Me.TelBox.Name = "TelBox"
        Me.TelBox.Size = New System.Drawing.Size(100, 19)
        Me.TelBox.TabIndex = 7
        '
        'MailBox
        '
        Me.MailBox.Location = New System.Drawing.Point(74, 112)
        Me.MailBox.Name = "MailBox"
        Me.MailBox.Size = New System.Drawing.Size(165, 19)
        Me.MailBox.TabIndex = 9
        '
        'OfficeBox
        '
        Me.OfficeBox.Location = New System.Drawing.Point(74, 137)
        Me.OfficeBox.Name = "OfficeBox"
        Me.OfficeBox.Size = New System.Drawing.Size(165, 19)
        Me.OfficeBox.TabIndex = 11
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(245, 174)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 12
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 209)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.OfficeBox)
        Me.Controls.Add(Me.MailBox)
        Me.Controls.Add(Me.TelBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.OfficeLabel)
        Me.Controls.Add(Me.MailLabel)
        Me.Controls.Add(Me.TelLabel)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.ZipLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "会員の登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents TelLabel As System.Windows.Forms.Label
    Friend WithEvents MailLabel As System.Windows.Forms.Label
    Friend WithEvents OfficeLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents TelBox As System.Windows.Forms.TextBox
    Friend WithEvents MailBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficeBox As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button

End Class
