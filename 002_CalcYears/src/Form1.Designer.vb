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
        Me.PresentValueLabel1 = New System.Windows.Forms.Label()
        Me.PresentValueBox = New System.Windows.Forms.NumericUpDown()
        Me.PresentValueLabel2 = New System.Windows.Forms.Label()
        Me.FutureValueLabel1 = New System.Windows.Forms.Label()
        Me.FutureValueBox = New System.Windows.Forms.NumericUpDown()
        Me.FutureValueLabel2 = New System.Windows.Forms.Label()
        Me.RateLabel1 = New System.Windows.Forms.Label()
        Me.RateBox = New System.Windows.Forms.NumericUpDown()
        Me.RateLabel2 = New System.Windows.Forms.Label()
        Me.YearsLabel = New System.Windows.Forms.Label()
        Me.YearsBox = New System.Windows.Forms.TextBox()
        Me.CalcButton = New System.Windows.Forms.Button()
        CType(Me.PresentValueBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FutureValueBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PresentValueLabel1
        '
        Me.PresentValueLabel1.AutoSize = True
        Me.PresentValueLabel1.Location = New System.Drawing.Point(12, 14)
        Me.PresentValueLabel1.Name = "PresentValueLabel1"
        Me.PresentValueLabel1.Size = New System.Drawing.Size(50, 12)
        Me.PresentValueLabel1.TabIndex = 0
        Me.PresentValueLabel1.Text = "元金(&P)："
        '
        'PresentValueBox
        '
        Me.PresentValueBox.Location = New System.Drawing.Point(88, 12)
        Me.PresentValueBox.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.PresentValueBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PresentValueBox.Name = "PresentValueBox"
        Me.PresentValueBox.Size = New System.Drawing.Size(97, 19)
        Me.PresentValueBox.TabIndex = 1
        Me.PresentValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PresentValueBox.ThousandsSeparator = True
        Me.PresentValueBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PresentValueLabel2
        '
        Me.PresentValueLabel2.AutoSize = True
        Me.PresentValueLabel2.Location = New System.Drawing.Point(187, 14)
        Me.PresentValueLabel2.Name = "PresentValueLabel2"
        Me.PresentValueLabel2.Size = New System.Drawing.Size(17, 12)
        Me.PresentValueLabel2.TabIndex = 9
        Me.PresentValueLabel2.Text = "円"
        '
        'FutureValueLabel1
        '
        Me.FutureValueLabel1.AutoSize = True
        Me.FutureValueLabel1.Location = New System.Drawing.Point(12, 39)
        Me.FutureValueLabel1.Name = "FutureValueLabel1"
        Me.FutureValueLabel1.Size = New System.Drawing.Size(74, 12)
        Me.FutureValueLabel1.TabIndex = 2
        Me.FutureValueLabel1.Text = "元利合計(&F)："
        '
        'FutureValueBox
        '
        Me.FutureValueBox.Location = New System.Drawing.Point(88, 37)
        Me.FutureValueBox.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.FutureValueBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FutureValueBox.Name = "FutureValueBox"
        Me.FutureValueBox.Size = New System.Drawing.Size(97, 19)
        Me.FutureValueBox.TabIndex = 3
        Me.FutureValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FutureValueBox.ThousandsSeparator = True
        Me.FutureValueBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'FutureValueLabel2
        '
        Me.FutureValueLabel2.AutoSize = True
        Me.FutureValueLabel2.Location = New System.Drawing.Point(188, 39)
        Me.FutureValueLabel2.Name = "FutureValueLabel2"
        Me.FutureValueLabel2.Size = New System.Drawing.Size(17, 12)
        Me.FutureValueLabel2.TabIndex = 10
        Me.FutureValueLabel2.Text = "円"
        '
        'RateLabel1
        '
        Me.RateLabel1.AutoSize = True
        Me.RateLabel1.Location = New System.Drawing.Point(12, 64)
        Me.RateLabel1.Name = "RateLabel1"
        Me.RateLabel1.Size = New System.Drawing.Size(51, 12)
        Me.RateLabel1.TabIndex = 4
        Me.RateLabel1.Text = "年利(&R)："
        '
        'RateBox
        '
        Me.RateBox.DecimalPlaces = 2
        Me.RateBox.Location = New System.Drawing.Point(88, 62)
        Me.RateBox.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.RateBox.Name = "RateBox"
        Me.RateBox.Size = New System.Drawing.Size(97, 19)
        Me.RateBox.TabIndex = 5
        Me.RateBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RateBox.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'RateLabel2
        '
        Me.RateLabel2.AutoSize = True
        Me.RateLabel2.Location = New System.Drawing.Point(188, 64)
        Me.RateLabel2.Name = "RateLabel2"
        Me.RateLabel2.Size = New System.Drawing.Size(17, 12)
        Me.RateLabel2.TabIndex = 11
        Me.RateLabel2.Text = "％"
        '
        'YearsLabel
        '
        Me.YearsLabel.AutoSize = True
        Me.YearsLabel.Location = New System.Drawing.Point(12, 98)
        Me.YearsLabel.Name = "YearsLabel"
        Me.YearsLabel.Size = New System.Drawing.Size(93, 12)
        Me.YearsLabel.TabIndex = 6
        Me.YearsLabel.Text = "必要な運用年数："
        '
        'YearsBox
        '
        Me.YearsBox.Location = New System.Drawing.Point(111, 95)
        Me.YearsBox.Name = "YearsBox"
        Me.YearsBox.ReadOnly = True
        Me.YearsBox.Size = New System.Drawing.Size(74, 19)
        Me.YearsBox.TabIndex = 7
        Me.YearsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CalcButton
        '
        Me.CalcButton.Location = New System.Drawing.Point(212, 12)
        Me.CalcButton.Name = "CalcButton"
        Me.CalcButton.Size = New System.Drawing.Size(73, 23)
        Me.CalcButton.TabIndex = 8
        Me.CalcButton.Text = "計算"
        Me.CalcButton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(297, 126)
        Me.Controls.Add(Me.CalcButton)
        Me.Controls.Add(Me.YearsBox)
        Me.Controls.Add(Me.YearsLabel)
        Me.Controls.Add(Me.RateLabel2)
        Me.Controls.Add(Me.RateBox)
        Me.Controls.Add(Me.RateLabel1)
        Me.Controls.Add(Me.FutureValueLabel2)
        Me.Controls.Add(Me.FutureValueBox)
        Me.Controls.Add(Me.FutureValueLabel1)
        Me.Controls.Add(Me.PresentValueLabel2)
        Me.Controls.Add(Me.PresentValueBox)
        Me.Controls.Add(Me.PresentValueLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "運用年数の計算"
        CType(Me.PresentValueBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FutureValueBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PresentValueLabel1 As System.Windows.Forms.Label
    Friend WithEvents PresentValueBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents PresentValueLabel2 As System.Windows.Forms.Label
    Friend WithEvents FutureValueLabel1 As System.Windows.Forms.Label
    Friend WithEvents FutureValueBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents FutureValueLabel2 As System.Windows.Forms.Label
    Friend WithEvents RateLabel1 As System.Windows.Forms.Label
    Friend WithEvents RateBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents RateLabel2 As System.Windows.Forms.Label
    Friend WithEvents YearsLabel As System.Windows.Forms.Label
    Friend WithEvents YearsBox As System.Windows.Forms.TextBox
    Friend WithEvents CalcButton As System.Windows.Forms.Button

End Class
