<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.LoginNameLabel = New System.Windows.Forms.Label()
        Me.LoginButton = New System.Windows.Forms.Button()
        Me.RegistrationButton = New System.Windows.Forms.Button()
        Me.InquiryButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LoginNameLabel
        '
        Me.LoginNameLabel.AutoSize = True
        Me.LoginNameLabel.Location = New System.Drawing.Point(13, 13)
        Me.LoginNameLabel.Name = "LoginNameLabel"
        Me.LoginNameLabel.Size = New System.Drawing.Size(100, 12)
        Me.LoginNameLabel.TabIndex = 0
        Me.LoginNameLabel.Text = "ログインしてください。"
        '
        'LoginButton
        '
        Me.LoginButton.Location = New System.Drawing.Point(12, 37)
        Me.LoginButton.Name = "LoginButton"
        Me.LoginButton.Size = New System.Drawing.Size(75, 47)
        Me.LoginButton.TabIndex = 1
        Me.LoginButton.Text = "ログイン"
        Me.LoginButton.UseVisualStyleBackColor = True
        '
        'RegistrationButton
        '
        Me.RegistrationButton.Location = New System.Drawing.Point(93, 37)
        Me.RegistrationButton.Name = "RegistrationButton"
        Me.RegistrationButton.Size = New System.Drawing.Size(75, 47)
        Me.RegistrationButton.TabIndex = 2
        Me.RegistrationButton.Text = "会員の登録"
        Me.RegistrationButton.UseVisualStyleBackColor = True
        '
        'InquiryButton
        '
        Me.InquiryButton.Location = New System.Drawing.Point(174, 37)
        Me.InquiryButton.Name = "InquiryButton"
        Me.InquiryButton.Size = New System.Drawing.Size(75, 47)
        Me.InquiryButton.TabIndex = 3
        Me.InquiryButton.Text = "会員の照会"
        Me.InquiryButton.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 94)
        Me.Controls.Add(Me.InquiryButton)
        Me.Controls.Add(Me.RegistrationButton)
        Me.Controls.Add(Me.LoginButton)
        Me.Controls.Add(Me.LoginNameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "メニュー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LoginNameLabel As System.Windows.Forms.Label
    Friend WithEvents LoginButton As System.Windows.Forms.Button
    Friend WithEvents RegistrationButton As System.Windows.Forms.Button
    Friend WithEvents InquiryButton As System.Windows.Forms.Button

End Class
