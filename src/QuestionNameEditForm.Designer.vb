<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuestionNameEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuestionNameEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.QuestionNameLabel = New System.Windows.Forms.Label
        Me.OkBtn = New System.Windows.Forms.Button
        Me.QuestionNameEditField = New System.Windows.Forms.GroupBox
        Me.QuestionNameTxt = New System.Windows.Forms.TextBox
        Me.QuestionNameEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(148, 64)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'QuestionNameLabel
        '
        Me.QuestionNameLabel.AutoSize = True
        Me.QuestionNameLabel.Location = New System.Drawing.Point(10, 21)
        Me.QuestionNameLabel.Name = "QuestionNameLabel"
        Me.QuestionNameLabel.Size = New System.Drawing.Size(47, 12)
        Me.QuestionNameLabel.TabIndex = 0
        Me.QuestionNameLabel.Text = "問題名："
        '
        'OkBtn
        '
        Me.OkBtn.Enabled = False
        Me.OkBtn.Location = New System.Drawing.Point(38, 64)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'QuestionNameEditField
        '
        Me.QuestionNameEditField.Controls.Add(Me.QuestionNameLabel)
        Me.QuestionNameEditField.Controls.Add(Me.QuestionNameTxt)
        Me.QuestionNameEditField.Location = New System.Drawing.Point(5, 3)
        Me.QuestionNameEditField.Name = "QuestionNameEditField"
        Me.QuestionNameEditField.Size = New System.Drawing.Size(250, 51)
        Me.QuestionNameEditField.TabIndex = 0
        Me.QuestionNameEditField.TabStop = False
        '
        'QuestionNameTxt
        '
        Me.QuestionNameTxt.Location = New System.Drawing.Point(67, 18)
        Me.QuestionNameTxt.Name = "QuestionNameTxt"
        Me.QuestionNameTxt.Size = New System.Drawing.Size(168, 19)
        Me.QuestionNameTxt.TabIndex = 1
        '
        'QuestionNameEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(261, 99)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.QuestionNameEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QuestionNameEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "問題名設定"
        Me.QuestionNameEditField.ResumeLayout(False)
        Me.QuestionNameEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents QuestionNameLabel As System.Windows.Forms.Label
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents QuestionNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents QuestionNameTxt As System.Windows.Forms.TextBox
End Class
