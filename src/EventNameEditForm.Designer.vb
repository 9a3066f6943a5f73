<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventNameEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EventNameEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.EventNameEditField = New System.Windows.Forms.GroupBox
        Me.EventNameLabel = New System.Windows.Forms.Label
        Me.EventNameTxt = New System.Windows.Forms.TextBox
        Me.EventNameEditField.SuspendLayout()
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
        'EventNameEditField
        '
        Me.EventNameEditField.Controls.Add(Me.EventNameLabel)
        Me.EventNameEditField.Controls.Add(Me.EventNameTxt)
        Me.EventNameEditField.Location = New System.Drawing.Point(5, 3)
        Me.EventNameEditField.Name = "EventNameEditField"
        Me.EventNameEditField.Size = New System.Drawing.Size(250, 51)
        Me.EventNameEditField.TabIndex = 0
        Me.EventNameEditField.TabStop = False
        '
        'EventNameLabel
        '
        Me.EventNameLabel.AutoSize = True
        Me.EventNameLabel.Location = New System.Drawing.Point(10, 21)
        Me.EventNameLabel.Name = "EventNameLabel"
        Me.EventNameLabel.Size = New System.Drawing.Size(59, 12)
        Me.EventNameLabel.TabIndex = 0
        Me.EventNameLabel.Text = "イベント名："
        '
        'EventNameTxt
        '
        Me.EventNameTxt.Location = New System.Drawing.Point(75, 18)
        Me.EventNameTxt.Name = "EventNameTxt"
        Me.EventNameTxt.Size = New System.Drawing.Size(160, 19)
        Me.EventNameTxt.TabIndex = 1
        '
        'EventNameEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(261, 99)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.EventNameEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EventNameEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "イベント設定"
        Me.EventNameEditField.ResumeLayout(False)
        Me.EventNameEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents EventNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EventNameLabel As System.Windows.Forms.Label
    Friend WithEvents EventNameTxt As System.Windows.Forms.TextBox
End Class
