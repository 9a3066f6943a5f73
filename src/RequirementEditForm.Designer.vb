<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RequirementEditForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RequirementEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.DestLabelNameEditField = New System.Windows.Forms.GroupBox
        Me.DestLabelNameLabel = New System.Windows.Forms.Label
        Me.DestLabelListField = New System.Windows.Forms.GroupBox
        Me.DestLabelList = New System.Windows.Forms.ListBox
        Me.DestLabelNameTxt = New System.Windows.Forms.TextBox
        Me.OkBtn = New System.Windows.Forms.Button
        Me.RequirementEditField = New System.Windows.Forms.GroupBox
        Me.RequirementLabel = New System.Windows.Forms.Label
        Me.ReqDelBtn = New System.Windows.Forms.Button
        Me.RequirementCmb = New System.Windows.Forms.ComboBox
        Me.ReqLabelListField = New System.Windows.Forms.GroupBox
        Me.ReqLabelList = New System.Windows.Forms.ListBox
        Me.ReqEventList = New System.Windows.Forms.ListBox
        Me.LogicalOpt_OR = New System.Windows.Forms.RadioButton
        Me.LogicalOpt_AND = New System.Windows.Forms.RadioButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.DestLabelNameEditField.SuspendLayout()
        Me.DestLabelListField.SuspendLayout()
        Me.RequirementEditField.SuspendLayout()
        Me.ReqLabelListField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(305, 256)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 3
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'DestLabelNameEditField
        '
        Me.DestLabelNameEditField.Controls.Add(Me.DestLabelNameLabel)
        Me.DestLabelNameEditField.Controls.Add(Me.DestLabelListField)
        Me.DestLabelNameEditField.Controls.Add(Me.DestLabelNameTxt)
        Me.DestLabelNameEditField.Location = New System.Drawing.Point(326, 7)
        Me.DestLabelNameEditField.Name = "DestLabelNameEditField"
        Me.DestLabelNameEditField.Size = New System.Drawing.Size(169, 240)
        Me.DestLabelNameEditField.TabIndex = 1
        Me.DestLabelNameEditField.TabStop = False
        Me.DestLabelNameEditField.Text = "分岐先"
        '
        'DestLabelNameLabel
        '
        Me.DestLabelNameLabel.AutoSize = True
        Me.DestLabelNameLabel.Location = New System.Drawing.Point(13, 21)
        Me.DestLabelNameLabel.Name = "DestLabelNameLabel"
        Me.DestLabelNameLabel.Size = New System.Drawing.Size(51, 12)
        Me.DestLabelNameLabel.TabIndex = 0
        Me.DestLabelNameLabel.Text = "ラベル名："
        '
        'DestLabelListField
        '
        Me.DestLabelListField.Controls.Add(Me.DestLabelList)
        Me.DestLabelListField.Location = New System.Drawing.Point(6, 53)
        Me.DestLabelListField.Name = "DestLabelListField"
        Me.DestLabelListField.Size = New System.Drawing.Size(157, 181)
        Me.DestLabelListField.TabIndex = 2
        Me.DestLabelListField.TabStop = False
        Me.DestLabelListField.Text = "指定可能なラベル一覧"
        '
        'DestLabelList
        '
        Me.DestLabelList.FormattingEnabled = True
        Me.DestLabelList.ItemHeight = 12
        Me.DestLabelList.Location = New System.Drawing.Point(9, 20)
        Me.DestLabelList.Name = "DestLabelList"
        Me.DestLabelList.Size = New System.Drawing.Size(139, 148)
        Me.DestLabelList.TabIndex = 0
        '
        'DestLabelNameTxt
        '
        Me.DestLabelNameTxt.Location = New System.Drawing.Point(62, 18)
        Me.DestLabelNameTxt.Name = "DestLabelNameTxt"
        Me.DestLabelNameTxt.Size = New System.Drawing.Size(92, 19)
        Me.DestLabelNameTxt.TabIndex = 1
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(132, 256)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 2
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'RequirementEditField
        '
        Me.RequirementEditField.Controls.Add(Me.RequirementLabel)
        Me.RequirementEditField.Controls.Add(Me.ReqDelBtn)
        Me.RequirementEditField.Controls.Add(Me.RequirementCmb)
        Me.RequirementEditField.Controls.Add(Me.ReqLabelListField)
        Me.RequirementEditField.Controls.Add(Me.LogicalOpt_OR)
        Me.RequirementEditField.Controls.Add(Me.LogicalOpt_AND)
        Me.RequirementEditField.Location = New System.Drawing.Point(7, 7)
        Me.RequirementEditField.Name = "RequirementEditField"
        Me.RequirementEditField.Size = New System.Drawing.Size(313, 240)
        Me.RequirementEditField.TabIndex = 0
        Me.RequirementEditField.TabStop = False
        Me.RequirementEditField.Text = "分岐条件"
        '
        'RequirementLabel
        '
        Me.RequirementLabel.AutoSize = True
        Me.RequirementLabel.Location = New System.Drawing.Point(14, 68)
        Me.RequirementLabel.Name = "RequirementLabel"
        Me.RequirementLabel.Size = New System.Drawing.Size(63, 12)
        Me.RequirementLabel.TabIndex = 2
        Me.RequirementLabel.Text = "指定ラベル："
        '
        'ReqDelBtn
        '
        Me.ReqDelBtn.Location = New System.Drawing.Point(252, 63)
        Me.ReqDelBtn.Name = "ReqDelBtn"
        Me.ReqDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.ReqDelBtn.TabIndex = 4
        Me.ReqDelBtn.Text = "削除"
        Me.ReqDelBtn.UseVisualStyleBackColor = True
        '
        'RequirementCmb
        '
        Me.RequirementCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RequirementCmb.FormattingEnabled = True
        Me.RequirementCmb.Location = New System.Drawing.Point(77, 65)
        Me.RequirementCmb.Name = "RequirementCmb"
        Me.RequirementCmb.Size = New System.Drawing.Size(169, 20)
        Me.RequirementCmb.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.RequirementCmb, "以下のリストからラベルを指定してください")
        '
        'ReqLabelListField
        '
        Me.ReqLabelListField.Controls.Add(Me.ReqLabelList)
        Me.ReqLabelListField.Controls.Add(Me.ReqEventList)
        Me.ReqLabelListField.Location = New System.Drawing.Point(6, 102)
        Me.ReqLabelListField.Name = "ReqLabelListField"
        Me.ReqLabelListField.Size = New System.Drawing.Size(301, 132)
        Me.ReqLabelListField.TabIndex = 5
        Me.ReqLabelListField.TabStop = False
        Me.ReqLabelListField.Text = "指定可能なイベント＆ラベル一覧"
        '
        'ReqLabelList
        '
        Me.ReqLabelList.FormattingEnabled = True
        Me.ReqLabelList.ItemHeight = 12
        Me.ReqLabelList.Location = New System.Drawing.Point(151, 20)
        Me.ReqLabelList.Name = "ReqLabelList"
        Me.ReqLabelList.Size = New System.Drawing.Size(139, 100)
        Me.ReqLabelList.TabIndex = 1
        '
        'ReqEventList
        '
        Me.ReqEventList.FormattingEnabled = True
        Me.ReqEventList.ItemHeight = 12
        Me.ReqEventList.Location = New System.Drawing.Point(10, 20)
        Me.ReqEventList.Name = "ReqEventList"
        Me.ReqEventList.Size = New System.Drawing.Size(135, 100)
        Me.ReqEventList.TabIndex = 0
        '
        'LogicalOpt_OR
        '
        Me.LogicalOpt_OR.AutoSize = True
        Me.LogicalOpt_OR.Location = New System.Drawing.Point(16, 40)
        Me.LogicalOpt_OR.Name = "LogicalOpt_OR"
        Me.LogicalOpt_OR.Size = New System.Drawing.Size(291, 16)
        Me.LogicalOpt_OR.TabIndex = 1
        Me.LogicalOpt_OR.TabStop = True
        Me.LogicalOpt_OR.Text = "指定ラベルのイベントのうち、いずれか1つを閲覧する（OR）"
        Me.LogicalOpt_OR.UseVisualStyleBackColor = True
        '
        'LogicalOpt_AND
        '
        Me.LogicalOpt_AND.AutoSize = True
        Me.LogicalOpt_AND.Location = New System.Drawing.Point(16, 18)
        Me.LogicalOpt_AND.Name = "LogicalOpt_AND"
        Me.LogicalOpt_AND.Size = New System.Drawing.Size(230, 16)
        Me.LogicalOpt_AND.TabIndex = 0
        Me.LogicalOpt_AND.TabStop = True
        Me.LogicalOpt_AND.Text = "指定ラベルのイベントを全て閲覧する（AND）"
        Me.LogicalOpt_AND.UseVisualStyleBackColor = True
        '
        'RequirementEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 290)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.DestLabelNameEditField)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.RequirementEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RequirementEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "条件設定"
        Me.DestLabelNameEditField.ResumeLayout(False)
        Me.DestLabelNameEditField.PerformLayout()
        Me.DestLabelListField.ResumeLayout(False)
        Me.RequirementEditField.ResumeLayout(False)
        Me.RequirementEditField.PerformLayout()
        Me.ReqLabelListField.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents DestLabelNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents DestLabelListField As System.Windows.Forms.GroupBox
    Friend WithEvents DestLabelList As System.Windows.Forms.ListBox
    Friend WithEvents DestLabelNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents RequirementEditField As System.Windows.Forms.GroupBox
    Friend WithEvents ReqDelBtn As System.Windows.Forms.Button
    Friend WithEvents RequirementCmb As System.Windows.Forms.ComboBox
    Friend WithEvents ReqLabelListField As System.Windows.Forms.GroupBox
    Friend WithEvents ReqLabelList As System.Windows.Forms.ListBox
    Friend WithEvents ReqEventList As System.Windows.Forms.ListBox
    Friend WithEvents LogicalOpt_OR As System.Windows.Forms.RadioButton
    Friend WithEvents LogicalOpt_AND As System.Windows.Forms.RadioButton
    Friend WithEvents RequirementLabel As System.Windows.Forms.Label
    Friend WithEvents DestLabelNameLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
