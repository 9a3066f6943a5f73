<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryCharSetForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EntryCharSetForm))
        Me.EntryCharEditField = New System.Windows.Forms.GroupBox
        Me.EntryTypeEditField = New System.Windows.Forms.GroupBox
        Me.EntryTypeCmb = New System.Windows.Forms.ComboBox
        Me.CharNameEditField = New System.Windows.Forms.GroupBox
        Me.CharNameTxt = New System.Windows.Forms.TextBox
        Me.AddEntryReqEditField = New System.Windows.Forms.GroupBox
        Me.AddEntryReqCharLabel = New System.Windows.Forms.Label
        Me.AddEntryReqCharDelBtn = New System.Windows.Forms.Button
        Me.AddEntryReqCharCmb = New System.Windows.Forms.ComboBox
        Me.AvailableCharListField = New System.Windows.Forms.GroupBox
        Me.AvailableCharList = New System.Windows.Forms.ListBox
        Me.LogicalOpt_OR = New System.Windows.Forms.RadioButton
        Me.LogicalOpt_AND = New System.Windows.Forms.RadioButton
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.EntryCharEditField.SuspendLayout()
        Me.EntryTypeEditField.SuspendLayout()
        Me.CharNameEditField.SuspendLayout()
        Me.AddEntryReqEditField.SuspendLayout()
        Me.AvailableCharListField.SuspendLayout()
        Me.SuspendLayout()
        '
        'EntryCharEditField
        '
        Me.EntryCharEditField.Controls.Add(Me.EntryTypeEditField)
        Me.EntryCharEditField.Controls.Add(Me.CharNameEditField)
        Me.EntryCharEditField.Controls.Add(Me.AddEntryReqEditField)
        Me.EntryCharEditField.Location = New System.Drawing.Point(5, 3)
        Me.EntryCharEditField.Name = "EntryCharEditField"
        Me.EntryCharEditField.Size = New System.Drawing.Size(323, 284)
        Me.EntryCharEditField.TabIndex = 0
        Me.EntryCharEditField.TabStop = False
        '
        'EntryTypeEditField
        '
        Me.EntryTypeEditField.Controls.Add(Me.EntryTypeCmb)
        Me.EntryTypeEditField.Location = New System.Drawing.Point(206, 16)
        Me.EntryTypeEditField.Name = "EntryTypeEditField"
        Me.EntryTypeEditField.Size = New System.Drawing.Size(110, 48)
        Me.EntryTypeEditField.TabIndex = 1
        Me.EntryTypeEditField.TabStop = False
        Me.EntryTypeEditField.Text = "登録種別"
        '
        'EntryTypeCmb
        '
        Me.EntryTypeCmb.FormattingEnabled = True
        Me.EntryTypeCmb.Items.AddRange(New Object() {"未登録", "初期登録", "追加登録"})
        Me.EntryTypeCmb.Location = New System.Drawing.Point(15, 18)
        Me.EntryTypeCmb.Name = "EntryTypeCmb"
        Me.EntryTypeCmb.Size = New System.Drawing.Size(78, 20)
        Me.EntryTypeCmb.TabIndex = 0
        '
        'CharNameEditField
        '
        Me.CharNameEditField.Controls.Add(Me.CharNameTxt)
        Me.CharNameEditField.Location = New System.Drawing.Point(7, 16)
        Me.CharNameEditField.Name = "CharNameEditField"
        Me.CharNameEditField.Size = New System.Drawing.Size(193, 48)
        Me.CharNameEditField.TabIndex = 0
        Me.CharNameEditField.TabStop = False
        Me.CharNameEditField.Text = "キャラクター名"
        '
        'CharNameTxt
        '
        Me.CharNameTxt.Location = New System.Drawing.Point(16, 18)
        Me.CharNameTxt.Name = "CharNameTxt"
        Me.CharNameTxt.Size = New System.Drawing.Size(163, 19)
        Me.CharNameTxt.TabIndex = 0
        '
        'AddEntryReqEditField
        '
        Me.AddEntryReqEditField.Controls.Add(Me.AddEntryReqCharLabel)
        Me.AddEntryReqEditField.Controls.Add(Me.AddEntryReqCharDelBtn)
        Me.AddEntryReqEditField.Controls.Add(Me.AddEntryReqCharCmb)
        Me.AddEntryReqEditField.Controls.Add(Me.AvailableCharListField)
        Me.AddEntryReqEditField.Controls.Add(Me.LogicalOpt_OR)
        Me.AddEntryReqEditField.Controls.Add(Me.LogicalOpt_AND)
        Me.AddEntryReqEditField.Location = New System.Drawing.Point(7, 72)
        Me.AddEntryReqEditField.Name = "AddEntryReqEditField"
        Me.AddEntryReqEditField.Size = New System.Drawing.Size(309, 206)
        Me.AddEntryReqEditField.TabIndex = 2
        Me.AddEntryReqEditField.TabStop = False
        Me.AddEntryReqEditField.Text = "追加登録条件"
        '
        'AddEntryReqCharLabel
        '
        Me.AddEntryReqCharLabel.AutoSize = True
        Me.AddEntryReqCharLabel.Location = New System.Drawing.Point(14, 68)
        Me.AddEntryReqCharLabel.Name = "AddEntryReqCharLabel"
        Me.AddEntryReqCharLabel.Size = New System.Drawing.Size(87, 12)
        Me.AddEntryReqCharLabel.TabIndex = 2
        Me.AddEntryReqCharLabel.Text = "指定キャラクター："
        '
        'AddEntryReqCharDelBtn
        '
        Me.AddEntryReqCharDelBtn.Location = New System.Drawing.Point(252, 63)
        Me.AddEntryReqCharDelBtn.Name = "AddEntryReqCharDelBtn"
        Me.AddEntryReqCharDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.AddEntryReqCharDelBtn.TabIndex = 4
        Me.AddEntryReqCharDelBtn.Text = "削除"
        Me.AddEntryReqCharDelBtn.UseVisualStyleBackColor = True
        '
        'AddEntryReqCharCmb
        '
        Me.AddEntryReqCharCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddEntryReqCharCmb.FormattingEnabled = True
        Me.AddEntryReqCharCmb.Location = New System.Drawing.Point(107, 65)
        Me.AddEntryReqCharCmb.Name = "AddEntryReqCharCmb"
        Me.AddEntryReqCharCmb.Size = New System.Drawing.Size(139, 20)
        Me.AddEntryReqCharCmb.TabIndex = 3
        '
        'AvailableCharListField
        '
        Me.AvailableCharListField.Controls.Add(Me.AvailableCharList)
        Me.AvailableCharListField.Location = New System.Drawing.Point(7, 102)
        Me.AvailableCharListField.Name = "AvailableCharListField"
        Me.AvailableCharListField.Size = New System.Drawing.Size(295, 98)
        Me.AvailableCharListField.TabIndex = 5
        Me.AvailableCharListField.TabStop = False
        Me.AvailableCharListField.Text = "指定可能なキャラクター一覧"
        '
        'AvailableCharList
        '
        Me.AvailableCharList.FormattingEnabled = True
        Me.AvailableCharList.ItemHeight = 12
        Me.AvailableCharList.Location = New System.Drawing.Point(12, 20)
        Me.AvailableCharList.Name = "AvailableCharList"
        Me.AvailableCharList.Size = New System.Drawing.Size(163, 64)
        Me.AvailableCharList.TabIndex = 0
        '
        'LogicalOpt_OR
        '
        Me.LogicalOpt_OR.AutoSize = True
        Me.LogicalOpt_OR.Location = New System.Drawing.Point(16, 40)
        Me.LogicalOpt_OR.Name = "LogicalOpt_OR"
        Me.LogicalOpt_OR.Size = New System.Drawing.Size(272, 16)
        Me.LogicalOpt_OR.TabIndex = 1
        Me.LogicalOpt_OR.TabStop = True
        Me.LogicalOpt_OR.Text = "指定キャラクターのうち、いずれか1人をクリアする（OR）"
        Me.LogicalOpt_OR.UseVisualStyleBackColor = True
        '
        'LogicalOpt_AND
        '
        Me.LogicalOpt_AND.AutoSize = True
        Me.LogicalOpt_AND.Location = New System.Drawing.Point(16, 18)
        Me.LogicalOpt_AND.Name = "LogicalOpt_AND"
        Me.LogicalOpt_AND.Size = New System.Drawing.Size(208, 16)
        Me.LogicalOpt_AND.TabIndex = 0
        Me.LogicalOpt_AND.TabStop = True
        Me.LogicalOpt_AND.Text = "指定キャラクターを全てクリアする（AND）"
        Me.LogicalOpt_AND.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(211, 297)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(54, 297)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'EntryCharSetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 333)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.EntryCharEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EntryCharSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "キャラクター登録 （キャラクター1）"
        Me.EntryCharEditField.ResumeLayout(False)
        Me.EntryTypeEditField.ResumeLayout(False)
        Me.CharNameEditField.ResumeLayout(False)
        Me.CharNameEditField.PerformLayout()
        Me.AddEntryReqEditField.ResumeLayout(False)
        Me.AddEntryReqEditField.PerformLayout()
        Me.AvailableCharListField.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EntryCharEditField As System.Windows.Forms.GroupBox
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents AddEntryReqEditField As System.Windows.Forms.GroupBox
    Friend WithEvents AddEntryReqCharLabel As System.Windows.Forms.Label
    Friend WithEvents AddEntryReqCharDelBtn As System.Windows.Forms.Button
    Friend WithEvents AddEntryReqCharCmb As System.Windows.Forms.ComboBox
    Friend WithEvents AvailableCharListField As System.Windows.Forms.GroupBox
    Friend WithEvents AvailableCharList As System.Windows.Forms.ListBox
    Friend WithEvents LogicalOpt_OR As System.Windows.Forms.RadioButton
    Friend WithEvents LogicalOpt_AND As System.Windows.Forms.RadioButton
    Friend WithEvents CharNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EntryTypeEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EntryTypeCmb As System.Windows.Forms.ComboBox
    Friend WithEvents CharNameTxt As System.Windows.Forms.TextBox
End Class
