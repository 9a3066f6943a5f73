<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.SelectEditField = New System.Windows.Forms.GroupBox
        Me.SelectLabelCmb3 = New System.Windows.Forms.ComboBox
        Me.SelectLabel3Label = New System.Windows.Forms.Label
        Me.SelectTxt3 = New System.Windows.Forms.TextBox
        Me.SelectNo3Label = New System.Windows.Forms.Label
        Me.SelectLabelCmb2 = New System.Windows.Forms.ComboBox
        Me.SelectLabel2Label = New System.Windows.Forms.Label
        Me.SelectTxt2 = New System.Windows.Forms.TextBox
        Me.SelectNo2Label = New System.Windows.Forms.Label
        Me.SelectLabelCmb1 = New System.Windows.Forms.ComboBox
        Me.SelectLabel1Label = New System.Windows.Forms.Label
        Me.SelectTxt1 = New System.Windows.Forms.TextBox
        Me.SelectNo1Label = New System.Windows.Forms.Label
        Me.SelectEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(212, 118)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(96, 118)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'SelectEditField
        '
        Me.SelectEditField.Controls.Add(Me.SelectLabelCmb3)
        Me.SelectEditField.Controls.Add(Me.SelectLabel3Label)
        Me.SelectEditField.Controls.Add(Me.SelectTxt3)
        Me.SelectEditField.Controls.Add(Me.SelectNo3Label)
        Me.SelectEditField.Controls.Add(Me.SelectLabelCmb2)
        Me.SelectEditField.Controls.Add(Me.SelectLabel2Label)
        Me.SelectEditField.Controls.Add(Me.SelectTxt2)
        Me.SelectEditField.Controls.Add(Me.SelectNo2Label)
        Me.SelectEditField.Controls.Add(Me.SelectLabelCmb1)
        Me.SelectEditField.Controls.Add(Me.SelectLabel1Label)
        Me.SelectEditField.Controls.Add(Me.SelectTxt1)
        Me.SelectEditField.Controls.Add(Me.SelectNo1Label)
        Me.SelectEditField.Location = New System.Drawing.Point(5, 3)
        Me.SelectEditField.Name = "SelectEditField"
        Me.SelectEditField.Size = New System.Drawing.Size(372, 105)
        Me.SelectEditField.TabIndex = 0
        Me.SelectEditField.TabStop = False
        Me.SelectEditField.Text = "選択肢"
        '
        'SelectLabelCmb3
        '
        Me.SelectLabelCmb3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectLabelCmb3.FormattingEnabled = True
        Me.SelectLabelCmb3.Location = New System.Drawing.Point(256, 72)
        Me.SelectLabelCmb3.Name = "SelectLabelCmb3"
        Me.SelectLabelCmb3.Size = New System.Drawing.Size(105, 20)
        Me.SelectLabelCmb3.TabIndex = 11
        '
        'SelectLabel3Label
        '
        Me.SelectLabel3Label.AutoSize = True
        Me.SelectLabel3Label.Location = New System.Drawing.Point(211, 75)
        Me.SelectLabel3Label.Name = "SelectLabel3Label"
        Me.SelectLabel3Label.Size = New System.Drawing.Size(41, 12)
        Me.SelectLabel3Label.TabIndex = 10
        Me.SelectLabel3Label.Text = "ラベル："
        '
        'SelectTxt3
        '
        Me.SelectTxt3.Location = New System.Drawing.Point(33, 72)
        Me.SelectTxt3.Name = "SelectTxt3"
        Me.SelectTxt3.Size = New System.Drawing.Size(170, 19)
        Me.SelectTxt3.TabIndex = 9
        '
        'SelectNo3Label
        '
        Me.SelectNo3Label.AutoSize = True
        Me.SelectNo3Label.Location = New System.Drawing.Point(12, 75)
        Me.SelectNo3Label.Name = "SelectNo3Label"
        Me.SelectNo3Label.Size = New System.Drawing.Size(17, 12)
        Me.SelectNo3Label.TabIndex = 8
        Me.SelectNo3Label.Text = "3："
        '
        'SelectLabelCmb2
        '
        Me.SelectLabelCmb2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectLabelCmb2.FormattingEnabled = True
        Me.SelectLabelCmb2.Location = New System.Drawing.Point(256, 45)
        Me.SelectLabelCmb2.Name = "SelectLabelCmb2"
        Me.SelectLabelCmb2.Size = New System.Drawing.Size(105, 20)
        Me.SelectLabelCmb2.TabIndex = 7
        '
        'SelectLabel2Label
        '
        Me.SelectLabel2Label.AutoSize = True
        Me.SelectLabel2Label.Location = New System.Drawing.Point(211, 48)
        Me.SelectLabel2Label.Name = "SelectLabel2Label"
        Me.SelectLabel2Label.Size = New System.Drawing.Size(41, 12)
        Me.SelectLabel2Label.TabIndex = 6
        Me.SelectLabel2Label.Text = "ラベル："
        '
        'SelectTxt2
        '
        Me.SelectTxt2.Location = New System.Drawing.Point(33, 45)
        Me.SelectTxt2.Name = "SelectTxt2"
        Me.SelectTxt2.Size = New System.Drawing.Size(170, 19)
        Me.SelectTxt2.TabIndex = 5
        '
        'SelectNo2Label
        '
        Me.SelectNo2Label.AutoSize = True
        Me.SelectNo2Label.Location = New System.Drawing.Point(12, 48)
        Me.SelectNo2Label.Name = "SelectNo2Label"
        Me.SelectNo2Label.Size = New System.Drawing.Size(17, 12)
        Me.SelectNo2Label.TabIndex = 4
        Me.SelectNo2Label.Text = "2："
        '
        'SelectLabelCmb1
        '
        Me.SelectLabelCmb1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectLabelCmb1.FormattingEnabled = True
        Me.SelectLabelCmb1.Location = New System.Drawing.Point(256, 18)
        Me.SelectLabelCmb1.Name = "SelectLabelCmb1"
        Me.SelectLabelCmb1.Size = New System.Drawing.Size(105, 20)
        Me.SelectLabelCmb1.TabIndex = 3
        '
        'SelectLabel1Label
        '
        Me.SelectLabel1Label.AutoSize = True
        Me.SelectLabel1Label.Location = New System.Drawing.Point(211, 21)
        Me.SelectLabel1Label.Name = "SelectLabel1Label"
        Me.SelectLabel1Label.Size = New System.Drawing.Size(41, 12)
        Me.SelectLabel1Label.TabIndex = 2
        Me.SelectLabel1Label.Text = "ラベル："
        '
        'SelectTxt1
        '
        Me.SelectTxt1.Location = New System.Drawing.Point(33, 18)
        Me.SelectTxt1.Name = "SelectTxt1"
        Me.SelectTxt1.Size = New System.Drawing.Size(170, 19)
        Me.SelectTxt1.TabIndex = 1
        '
        'SelectNo1Label
        '
        Me.SelectNo1Label.AutoSize = True
        Me.SelectNo1Label.Location = New System.Drawing.Point(12, 21)
        Me.SelectNo1Label.Name = "SelectNo1Label"
        Me.SelectNo1Label.Size = New System.Drawing.Size(17, 12)
        Me.SelectNo1Label.TabIndex = 0
        Me.SelectNo1Label.Text = "1："
        '
        'SelectEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 151)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.SelectEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "選択肢設定"
        Me.SelectEditField.ResumeLayout(False)
        Me.SelectEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents SelectEditField As System.Windows.Forms.GroupBox
    Friend WithEvents SelectLabelCmb3 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectLabel3Label As System.Windows.Forms.Label
    Friend WithEvents SelectTxt3 As System.Windows.Forms.TextBox
    Friend WithEvents SelectNo3Label As System.Windows.Forms.Label
    Friend WithEvents SelectLabelCmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectLabel2Label As System.Windows.Forms.Label
    Friend WithEvents SelectTxt2 As System.Windows.Forms.TextBox
    Friend WithEvents SelectNo2Label As System.Windows.Forms.Label
    Friend WithEvents SelectLabelCmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectLabel1Label As System.Windows.Forms.Label
    Friend WithEvents SelectTxt1 As System.Windows.Forms.TextBox
    Friend WithEvents SelectNo1Label As System.Windows.Forms.Label
End Class
