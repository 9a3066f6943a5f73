<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DefQuestionSetForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DefQuestionSetForm))
        Me.QuestionNameEditField = New System.Windows.Forms.GroupBox
        Me.QuestionNameTxt = New System.Windows.Forms.TextBox
        Me.QuestionNameListField = New System.Windows.Forms.GroupBox
        Me.QuestionNameList = New System.Windows.Forms.ListBox
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.DefQuestionEditField = New System.Windows.Forms.GroupBox
        Me.QuestionNameEditField.SuspendLayout()
        Me.QuestionNameListField.SuspendLayout()
        Me.DefQuestionEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuestionNameEditField
        '
        Me.QuestionNameEditField.Controls.Add(Me.QuestionNameTxt)
        Me.QuestionNameEditField.Location = New System.Drawing.Point(7, 16)
        Me.QuestionNameEditField.Name = "QuestionNameEditField"
        Me.QuestionNameEditField.Size = New System.Drawing.Size(204, 51)
        Me.QuestionNameEditField.TabIndex = 0
        Me.QuestionNameEditField.TabStop = False
        Me.QuestionNameEditField.Text = "問題名"
        '
        'QuestionNameTxt
        '
        Me.QuestionNameTxt.Location = New System.Drawing.Point(16, 18)
        Me.QuestionNameTxt.Name = "QuestionNameTxt"
        Me.QuestionNameTxt.Size = New System.Drawing.Size(170, 19)
        Me.QuestionNameTxt.TabIndex = 0
        '
        'QuestionNameListField
        '
        Me.QuestionNameListField.Controls.Add(Me.QuestionNameList)
        Me.QuestionNameListField.Location = New System.Drawing.Point(7, 73)
        Me.QuestionNameListField.Name = "QuestionNameListField"
        Me.QuestionNameListField.Size = New System.Drawing.Size(204, 98)
        Me.QuestionNameListField.TabIndex = 1
        Me.QuestionNameListField.TabStop = False
        Me.QuestionNameListField.Text = "指定可能な問題一覧"
        '
        'QuestionNameList
        '
        Me.QuestionNameList.FormattingEnabled = True
        Me.QuestionNameList.ItemHeight = 12
        Me.QuestionNameList.Location = New System.Drawing.Point(16, 20)
        Me.QuestionNameList.Name = "QuestionNameList"
        Me.QuestionNameList.Size = New System.Drawing.Size(170, 64)
        Me.QuestionNameList.TabIndex = 0
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(130, 188)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(28, 188)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'DefQuestionEditField
        '
        Me.DefQuestionEditField.Controls.Add(Me.QuestionNameEditField)
        Me.DefQuestionEditField.Controls.Add(Me.QuestionNameListField)
        Me.DefQuestionEditField.Location = New System.Drawing.Point(5, 3)
        Me.DefQuestionEditField.Name = "DefQuestionEditField"
        Me.DefQuestionEditField.Size = New System.Drawing.Size(218, 177)
        Me.DefQuestionEditField.TabIndex = 0
        Me.DefQuestionEditField.TabStop = False
        '
        'DefQuestionSetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 221)
        Me.Controls.Add(Me.DefQuestionEditField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DefQuestionSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "難易度（問題）設定"
        Me.QuestionNameEditField.ResumeLayout(False)
        Me.QuestionNameEditField.PerformLayout()
        Me.QuestionNameListField.ResumeLayout(False)
        Me.DefQuestionEditField.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QuestionNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents QuestionNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents QuestionNameListField As System.Windows.Forms.GroupBox
    Friend WithEvents QuestionNameList As System.Windows.Forms.ListBox
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents DefQuestionEditField As System.Windows.Forms.GroupBox
End Class
