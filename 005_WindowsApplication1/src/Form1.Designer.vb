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
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.TelLabel = New System.Windows.Forms.Label()
        Me.TelBox = New System.Windows.Forms.TextBox()
        Me.BirthdayLabel = New System.Windows.Forms.Label()
        Me.BirthdayBox = New System.Windows.Forms.DateTimePicker()
        Me.NewButton = New System.Windows.Forms.Button()
        Me.UpdateButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.DBOpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.DBSaveDialog = New System.Windows.Forms.SaveFileDialog()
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
        'NewButton
        '
        Me.NewButton.Location = New System.Drawing.Point(80, 134)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(75, 23)
        Me.NewButton.TabIndex = 11
        Me.NewButton.Text = "新規入力"
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'UpdateButton
        '
        Me.UpdateButton.Location = New System.Drawing.Point(161, 134)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(75, 23)
        Me.UpdateButton.TabIndex = 12
        Me.UpdateButton.Text = "登録"
        Me.UpdateButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(242, 134)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(75, 23)
        Me.DeleteButton.TabIndex = 13
        Me.DeleteButton.Text = "削除"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'OpenButton
        '
        Me.OpenButton.Location = New System.Drawing.Point(339, 12)
        Me.OpenButton.Name = "OpenButton"
        Me.OpenButton.Size = New System.Drawing.Size(75, 23)
        Me.OpenButton.TabIndex = 14
        Me.OpenButton.Text = "開く"
        Me.OpenButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(339, 41)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 15
        Me.SaveButton.Text = "保存"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.Location = New System.Drawing.Point(219, 105)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(46, 23)
        Me.BackButton.TabIndex = 9
        Me.BackButton.Text = "<"
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(271, 105)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(46, 23)
        Me.NextButton.TabIndex = 10
        Me.NextButton.Text = ">"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'NumberLabel
        '
        Me.NumberLabel.AutoSize = True
        Me.NumberLabel.Location = New System.Drawing.Point(217, 92)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(51, 12)
        Me.NumberLabel.TabIndex = 8
        Me.NumberLabel.Text = "登録 0/0"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(339, 70)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 16
        Me.ExitButton.Text = "終了"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'DBOpenDialog
        '
        Me.DBOpenDialog.DefaultExt = "txt"
        Me.DBOpenDialog.Filter = "テキスト（*.txt）|*.txt"
        Me.DBOpenDialog.Title = "簡易住所録を開く"
        '
        'DBSaveDialog
        '
        Me.DBSaveDialog.DefaultExt = "txt"
        Me.DBSaveDialog.Filter = "テキスト（*.txt）|*.txt"
        Me.DBSaveDialog.Title = "簡易住所録を保存する"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 167)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.NumberLabel)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.UpdateButton)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.BirthdayBox)
        Me.Controls.Add(Me.BirthdayLabel)
        Me.Controls.Add(Me.TelBox)
        Me.Controls.Add(Me.TelLabel)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Name = "Form1"
        Me.Text = "簡易住所録"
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
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents UpdateButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents DBOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DBSaveDialog As System.Windows.Forms.SaveFileDialog

End Class
