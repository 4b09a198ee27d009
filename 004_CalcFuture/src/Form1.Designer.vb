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
        Me.YearsLabel1 = New System.Windows.Forms.Label()
        Me.YearsBox = New System.Windows.Forms.NumericUpDown()
        Me.YearsLabel2 = New System.Windows.Forms.Label()
        Me.RateLabel1 = New System.Windows.Forms.Label()
        Me.RateBox = New System.Windows.Forms.NumericUpDown()
        Me.RateLabel2 = New System.Windows.Forms.Label()
        Me.FutureValueLabel = New System.Windows.Forms.Label()
        Me.FutureValueBox = New System.Windows.Forms.TextBox()
        Me.CalcButton = New System.Windows.Forms.Button()
        CType(Me.PresentValueBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YearsBox, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PresentValueBox.Location = New System.Drawing.Point(68, 12)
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
        Me.PresentValueLabel2.Location = New System.Drawing.Point(167, 14)
        Me.PresentValueLabel2.Name = "PresentValueLabel2"
        Me.PresentValueLabel2.Size = New System.Drawing.Size(17, 12)
        Me.PresentValueLabel2.TabIndex = 9
        Me.PresentValueLabel2.Text = "円"
        '
        'YearsLabel1
        '
        Me.YearsLabel1.AutoSize = True
        Me.YearsLabel1.Location = New System.Drawing.Point(12, 39)
        Me.YearsLabel1.Name = "YearsLabel1"
        Me.YearsLabel1.Size = New System.Drawing.Size(50, 12)
        Me.YearsLabel1.TabIndex = 2
        Me.YearsLabel1.Text = "年数(&Y)："
        '
        'YearsBox
        '
        Me.YearsBox.Location = New System.Drawing.Point(68, 37)
        Me.YearsBox.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.YearsBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.YearsBox.Name = "YearsBox"
        Me.YearsBox.Size = New System.Drawing.Size(97, 19)
        Me.YearsBox.TabIndex = 3
        Me.YearsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.YearsBox.ThousandsSeparator = True
        Me.YearsBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'YearsLabel2
        '
        Me.YearsLabel2.AutoSize = True
        Me.YearsLabel2.Location = New System.Drawing.Point(168, 39)
        Me.YearsLabel2.Name = "YearsLabel2"
        Me.YearsLabel2.Size = New System.Drawing.Size(17, 12)
        Me.YearsLabel2.TabIndex = 10
        Me.YearsLabel2.Text = "年"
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
        Me.RateBox.Location = New System.Drawing.Point(68, 62)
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
        Me.RateLabel2.Location = New System.Drawing.Point(168, 64)
        Me.RateLabel2.Name = "RateLabel2"
        Me.RateLabel2.Size = New System.Drawing.Size(17, 12)
        Me.RateLabel2.TabIndex = 11
        Me.RateLabel2.Text = "％"
        '
        'FutureValueLabel
        '
        Me.FutureValueLabel.AutoSize = True
        Me.FutureValueLabel.Location = New System.Drawing.Point(12, 98)
        Me.FutureValueLabel.Name = "FutureValueLabel"
        Me.FutureValueLabel.Size = New System.Drawing.Size(105, 12)
        Me.FutureValueLabel.TabIndex = 6
        Me.FutureValueLabel.Text = "満期時の元利合計："
        '
        'FutureValueBox
        '
        Me.FutureValueBox.Location = New System.Drawing.Point(123, 95)
        Me.FutureValueBox.Name = "FutureValueBox"
        Me.FutureValueBox.ReadOnly = True
        Me.FutureValueBox.Size = New System.Drawing.Size(97, 19)
        Me.FutureValueBox.TabIndex = 7
        Me.FutureValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Controls.Add(Me.FutureValueBox)
        Me.Controls.Add(Me.FutureValueLabel)
        Me.Controls.Add(Me.RateLabel2)
        Me.Controls.Add(Me.RateBox)
        Me.Controls.Add(Me.RateLabel1)
        Me.Controls.Add(Me.YearsLabel2)
        Me.Controls.Add(Me.YearsBox)
        Me.Controls.Add(Me.YearsLabel1)
        Me.Controls.Add(Me.PresentValueLabel2)
        Me.Controls.Add(Me.PresentValueBox)
        Me.Controls.Add(Me.PresentValueLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "元利合計の計算"
        CType(Me.PresentValueBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YearsBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PresentValueLabel1 As System.Windows.Forms.Label
    Friend WithEvents PresentValueBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents PresentValueLabel2 As System.Windows.Forms.Label
    Friend WithEvents YearsLabel1 As System.Windows.Forms.Label
    Friend WithEvents YearsBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearsLabel2 As System.Windows.Forms.Label
    Friend WithEvents RateLabel1 As System.Windows.Forms.Label
    Friend WithEvents RateBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents RateLabel2 As System.Windows.Forms.Label
    Friend WithEvents FutureValueLabel As System.Windows.Forms.Label
    Friend WithEvents FutureValueBox As System.Windows.Forms.TextBox
    Friend WithEvents CalcButton As System.Windows.Forms.Button

End Class
