<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuestionEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuestionEditForm))
        Me.QuestionEditField = New System.Windows.Forms.GroupBox
        Me.QuestionLabel = New System.Windows.Forms.Label
        Me.QuestionTxt = New System.Windows.Forms.TextBox
        Me.KanaLabel = New System.Windows.Forms.Label
        Me.KanaTxt = New System.Windows.Forms.TextBox
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.QuestionEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuestionEditField
        '
        Me.QuestionEditField.Controls.Add(Me.QuestionLabel)
        Me.QuestionEditField.Controls.Add(Me.QuestionTxt)
        Me.QuestionEditField.Controls.Add(Me.KanaLabel)
        Me.QuestionEditField.Controls.Add(Me.KanaTxt)
        Me.QuestionEditField.Location = New System.Drawing.Point(5, 3)
        Me.QuestionEditField.Name = "QuestionEditField"
        Me.QuestionEditField.Size = New System.Drawing.Size(270, 75)
        Me.QuestionEditField.TabIndex = 0
        Me.QuestionEditField.TabStop = False
        '
        'QuestionLabel
        '
        Me.QuestionLabel.AutoSize = True
        Me.QuestionLabel.Location = New System.Drawing.Point(15, 46)
        Me.QuestionLabel.Name = "QuestionLabel"
        Me.QuestionLabel.Size = New System.Drawing.Size(35, 12)
        Me.QuestionLabel.TabIndex = 2
        Me.QuestionLabel.Text = "問題："
        '
        'QuestionTxt
        '
        Me.QuestionTxt.Location = New System.Drawing.Point(56, 43)
        Me.QuestionTxt.Name = "QuestionTxt"
        Me.QuestionTxt.Size = New System.Drawing.Size(199, 19)
        Me.QuestionTxt.TabIndex = 3
        '
        'KanaLabel
        '
        Me.KanaLabel.AutoSize = True
        Me.KanaLabel.Location = New System.Drawing.Point(15, 21)
        Me.KanaLabel.Name = "KanaLabel"
        Me.KanaLabel.Size = New System.Drawing.Size(31, 12)
        Me.KanaLabel.TabIndex = 0
        Me.KanaLabel.Text = "かな："
        '
        'KanaTxt
        '
        Me.KanaTxt.Location = New System.Drawing.Point(56, 18)
        Me.KanaTxt.Name = "KanaTxt"
        Me.KanaTxt.Size = New System.Drawing.Size(199, 19)
        Me.KanaTxt.TabIndex = 1
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(159, 87)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Enabled = False
        Me.OkBtn.Location = New System.Drawing.Point(51, 87)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'QuestionEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 123)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.QuestionEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QuestionEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "問題設定"
        Me.QuestionEditField.ResumeLayout(False)
        Me.QuestionEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QuestionEditField As System.Windows.Forms.GroupBox
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents QuestionLabel As System.Windows.Forms.Label
    Friend WithEvents QuestionTxt As System.Windows.Forms.TextBox
    Friend WithEvents KanaLabel As System.Windows.Forms.Label
    Friend WithEvents KanaTxt As System.Windows.Forms.TextBox
End Class
