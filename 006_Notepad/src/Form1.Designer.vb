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
        Me.FileNameBox = New System.Windows.Forms.TextBox()
        Me.DocumentBox = New System.Windows.Forms.TextBox()
        Me.WriteButton = New System.Windows.Forms.Button()
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'FileNameBox
        '
        Me.FileNameBox.Location = New System.Drawing.Point(13, 13)
        Me.FileNameBox.Name = "FileNameBox"
        Me.FileNameBox.ReadOnly = True
        Me.FileNameBox.Size = New System.Drawing.Size(216, 19)
        Me.FileNameBox.TabIndex = 0
        '
        'DocumentBox
        '
        Me.DocumentBox.Location = New System.Drawing.Point(13, 48)
        Me.DocumentBox.Multiline = True
        Me.DocumentBox.Name = "DocumentBox"
        Me.DocumentBox.Size = New System.Drawing.Size(378, 86)
        Me.DocumentBox.TabIndex = 2
        '
        'WriteButton
        '
        Me.WriteButton.Location = New System.Drawing.Point(316, 9)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(75, 23)
        Me.WriteButton.TabIndex = 1
        Me.WriteButton.Text = "書き込み"
        Me.WriteButton.UseVisualStyleBackColor = True
        '
        'ReadButton
        '
        Me.ReadButton.Location = New System.Drawing.Point(235, 9)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(75, 23)
        Me.ReadButton.TabIndex = 3
        Me.ReadButton.Text = "読み取り"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "txt"
        Me.OpenFileDialog1.Filter = "テキストファイル（*.txt）|*.txt|すべてのファイル(*.*）|*.*"
        Me.OpenFileDialog1.Title = "Notepadを開く"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "テキストファイル（*.txt）|*.txt|すべてのファイル(*.*）|*.*"
        Me.SaveFileDialog1.Title = "名前を付けてNotepadを保存"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 146)
        Me.Controls.Add(Me.ReadButton)
        Me.Controls.Add(Me.DocumentBox)
        Me.Controls.Add(Me.WriteButton)
        Me.Controls.Add(Me.FileNameBox)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DocumentBox As System.Windows.Forms.TextBox
    Friend WithEvents WriteButton As System.Windows.Forms.Button
    Friend WithEvents ReadButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
