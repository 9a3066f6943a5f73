<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventReqEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EventReqEditForm))
        Me.EventReqEditField = New System.Windows.Forms.GroupBox
        Me.EventReq_EventNameEditField = New System.Windows.Forms.GroupBox
        Me.EventReq_EventNameLabel = New System.Windows.Forms.Label
        Me.EventReq_EventNameTxt = New System.Windows.Forms.TextBox
        Me.EventReq_LifeEditField = New System.Windows.Forms.GroupBox
        Me.EventReq_LifeLabel = New System.Windows.Forms.Label
        Me.EventReq_LifeTxt = New System.Windows.Forms.NumericUpDown
        Me.EventReq_EventListField = New System.Windows.Forms.GroupBox
        Me.EventReq_EventList = New System.Windows.Forms.ListBox
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.EventReqEditField.SuspendLayout()
        Me.EventReq_EventNameEditField.SuspendLayout()
        Me.EventReq_LifeEditField.SuspendLayout()
        CType(Me.EventReq_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EventReq_EventListField.SuspendLayout()
        Me.SuspendLayout()
        '
        'EventReqEditField
        '
        Me.EventReqEditField.Controls.Add(Me.EventReq_EventNameEditField)
        Me.EventReqEditField.Controls.Add(Me.EventReq_LifeEditField)
        Me.EventReqEditField.Controls.Add(Me.EventReq_EventListField)
        Me.EventReqEditField.Location = New System.Drawing.Point(5, 3)
        Me.EventReqEditField.Name = "EventReqEditField"
        Me.EventReqEditField.Size = New System.Drawing.Size(379, 127)
        Me.EventReqEditField.TabIndex = 0
        Me.EventReqEditField.TabStop = False
        '
        'EventReq_EventNameEditField
        '
        Me.EventReq_EventNameEditField.Controls.Add(Me.EventReq_EventNameLabel)
        Me.EventReq_EventNameEditField.Controls.Add(Me.EventReq_EventNameTxt)
        Me.EventReq_EventNameEditField.Location = New System.Drawing.Point(7, 70)
        Me.EventReq_EventNameEditField.Name = "EventReq_EventNameEditField"
        Me.EventReq_EventNameEditField.Size = New System.Drawing.Size(212, 51)
        Me.EventReq_EventNameEditField.TabIndex = 1
        Me.EventReq_EventNameEditField.TabStop = False
        Me.EventReq_EventNameEditField.Text = "指定イベント"
        '
        'EventReq_EventNameLabel
        '
        Me.EventReq_EventNameLabel.AutoSize = True
        Me.EventReq_EventNameLabel.Location = New System.Drawing.Point(14, 21)
        Me.EventReq_EventNameLabel.Name = "EventReq_EventNameLabel"
        Me.EventReq_EventNameLabel.Size = New System.Drawing.Size(59, 12)
        Me.EventReq_EventNameLabel.TabIndex = 0
        Me.EventReq_EventNameLabel.Text = "イベント名："
        '
        'EventReq_EventNameTxt
        '
        Me.EventReq_EventNameTxt.Location = New System.Drawing.Point(79, 18)
        Me.EventReq_EventNameTxt.Name = "EventReq_EventNameTxt"
        Me.EventReq_EventNameTxt.Size = New System.Drawing.Size(120, 19)
        Me.EventReq_EventNameTxt.TabIndex = 1
        '
        'EventReq_LifeEditField
        '
        Me.EventReq_LifeEditField.Controls.Add(Me.EventReq_LifeLabel)
        Me.EventReq_LifeEditField.Controls.Add(Me.EventReq_LifeTxt)
        Me.EventReq_LifeEditField.Location = New System.Drawing.Point(7, 16)
        Me.EventReq_LifeEditField.Name = "EventReq_LifeEditField"
        Me.EventReq_LifeEditField.Size = New System.Drawing.Size(212, 48)
        Me.EventReq_LifeEditField.TabIndex = 0
        Me.EventReq_LifeEditField.TabStop = False
        Me.EventReq_LifeEditField.Text = "ライフ数"
        '
        'EventReq_LifeLabel
        '
        Me.EventReq_LifeLabel.AutoSize = True
        Me.EventReq_LifeLabel.Location = New System.Drawing.Point(62, 20)
        Me.EventReq_LifeLabel.Name = "EventReq_LifeLabel"
        Me.EventReq_LifeLabel.Size = New System.Drawing.Size(142, 12)
        Me.EventReq_LifeLabel.TabIndex = 1
        Me.EventReq_LifeLabel.Text = "以下で指定イベント呼び出し"
        '
        'EventReq_LifeTxt
        '
        Me.EventReq_LifeTxt.Location = New System.Drawing.Point(16, 18)
        Me.EventReq_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.EventReq_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EventReq_LifeTxt.Name = "EventReq_LifeTxt"
        Me.EventReq_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.EventReq_LifeTxt.TabIndex = 0
        Me.EventReq_LifeTxt.Tag = "0"
        Me.EventReq_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'EventReq_EventListField
        '
        Me.EventReq_EventListField.Controls.Add(Me.EventReq_EventList)
        Me.EventReq_EventListField.Location = New System.Drawing.Point(225, 16)
        Me.EventReq_EventListField.Name = "EventReq_EventListField"
        Me.EventReq_EventListField.Size = New System.Drawing.Size(147, 105)
        Me.EventReq_EventListField.TabIndex = 2
        Me.EventReq_EventListField.TabStop = False
        Me.EventReq_EventListField.Text = "指定可能なイベント一覧"
        '
        'EventReq_EventList
        '
        Me.EventReq_EventList.FormattingEnabled = True
        Me.EventReq_EventList.ItemHeight = 12
        Me.EventReq_EventList.Location = New System.Drawing.Point(9, 20)
        Me.EventReq_EventList.Name = "EventReq_EventList"
        Me.EventReq_EventList.Size = New System.Drawing.Size(130, 76)
        Me.EventReq_EventList.TabIndex = 0
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(230, 139)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Enabled = False
        Me.OkBtn.Location = New System.Drawing.Point(101, 139)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'EventReqEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 175)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.EventReqEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EventReqEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "イベント発生条件設定"
        Me.EventReqEditField.ResumeLayout(False)
        Me.EventReq_EventNameEditField.ResumeLayout(False)
        Me.EventReq_EventNameEditField.PerformLayout()
        Me.EventReq_LifeEditField.ResumeLayout(False)
        Me.EventReq_LifeEditField.PerformLayout()
        CType(Me.EventReq_LifeTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventReq_EventListField.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EventReqEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EventReq_EventListField As System.Windows.Forms.GroupBox
    Friend WithEvents EventReq_EventList As System.Windows.Forms.ListBox
    Friend WithEvents EventReq_EventNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EventReq_EventNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents EventReq_LifeEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EventReq_LifeLabel As System.Windows.Forms.Label
    Friend WithEvents EventReq_LifeTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents EventReq_EventNameLabel As System.Windows.Forms.Label
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
End Class
