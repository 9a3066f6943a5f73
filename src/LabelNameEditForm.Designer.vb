<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelNameEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LabelNameEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.LabelNameEditField = New System.Windows.Forms.GroupBox
        Me.LabelNameLabel = New System.Windows.Forms.Label
        Me.LabelNameTxt = New System.Windows.Forms.TextBox
        Me.LabelNameEditField.SuspendLayout()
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
        'LabelNameEditField
        '
        Me.LabelNameEditField.Controls.Add(Me.LabelNameLabel)
        Me.LabelNameEditField.Controls.Add(Me.LabelNameTxt)
        Me.LabelNameEditField.Location = New System.Drawing.Point(5, 3)
        Me.LabelNameEditField.Name = "LabelNameEditField"
        Me.LabelNameEditField.Size = New System.Drawing.Size(250, 51)
        Me.LabelNameEditField.TabIndex = 0
        Me.LabelNameEditField.TabStop = False
        '
        'LabelNameLabel
        '
        Me.LabelNameLabel.AutoSize = True
        Me.LabelNameLabel.Location = New System.Drawing.Point(10, 21)
        Me.LabelNameLabel.Name = "LabelNameLabel"
        Me.LabelNameLabel.Size = New System.Drawing.Size(59, 12)
        Me.LabelNameLabel.TabIndex = 0
        Me.LabelNameLabel.Text = "ラベル名："
        '
        'LabelNameTxt
        '
        Me.LabelNameTxt.Location = New System.Drawing.Point(75, 18)
        Me.LabelNameTxt.Name = "LabelNameTxt"
        Me.LabelNameTxt.Size = New System.Drawing.Size(160, 19)
        Me.LabelNameTxt.TabIndex = 1
        '
        'LabelNameEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(261, 99)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.LabelNameEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LabelNameEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ラベル設定"
        Me.LabelNameEditField.ResumeLayout(False)
        Me.LabelNameEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents LabelNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNameLabel As System.Windows.Forms.Label
    Friend WithEvents LabelNameTxt As System.Windows.Forms.TextBox
End Class
