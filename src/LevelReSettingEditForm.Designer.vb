<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LevelReSettingEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LevelReSettingEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.QuestionNameSetBtn = New System.Windows.Forms.Button
        Me.QuestionNameTxt = New System.Windows.Forms.TextBox
        Me.QuestionNameLabel = New System.Windows.Forms.Label
        Me.LevelEditField = New System.Windows.Forms.GroupBox
        Me.InputLimitTimeLabel2 = New System.Windows.Forms.Label
        Me.InputLimitTimeTxt = New System.Windows.Forms.NumericUpDown
        Me.InputLimitTimeLabel1 = New System.Windows.Forms.Label
        Me.TypeMissSubTimeLabel2 = New System.Windows.Forms.Label
        Me.TypeMissSubTimeTxt = New System.Windows.Forms.NumericUpDown
        Me.TypeMissSubTimeLabel1 = New System.Windows.Forms.Label
        Me.LevelEditField.SuspendLayout()
        CType(Me.InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(147, 126)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(39, 126)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'QuestionNameSetBtn
        '
        Me.QuestionNameSetBtn.Location = New System.Drawing.Point(189, 18)
        Me.QuestionNameSetBtn.Name = "QuestionNameSetBtn"
        Me.QuestionNameSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.QuestionNameSetBtn.TabIndex = 2
        Me.QuestionNameSetBtn.Tag = "0"
        Me.QuestionNameSetBtn.Text = "設定..."
        Me.QuestionNameSetBtn.UseVisualStyleBackColor = True
        '
        'QuestionNameTxt
        '
        Me.QuestionNameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.QuestionNameTxt.Location = New System.Drawing.Point(48, 20)
        Me.QuestionNameTxt.Name = "QuestionNameTxt"
        Me.QuestionNameTxt.ReadOnly = True
        Me.QuestionNameTxt.Size = New System.Drawing.Size(136, 19)
        Me.QuestionNameTxt.TabIndex = 1
        Me.QuestionNameTxt.Tag = "0"
        '
        'QuestionNameLabel
        '
        Me.QuestionNameLabel.AutoSize = True
        Me.QuestionNameLabel.Location = New System.Drawing.Point(12, 23)
        Me.QuestionNameLabel.Name = "QuestionNameLabel"
        Me.QuestionNameLabel.Size = New System.Drawing.Size(35, 12)
        Me.QuestionNameLabel.TabIndex = 0
        Me.QuestionNameLabel.Text = "問題："
        '
        'LevelEditField
        '
        Me.LevelEditField.Controls.Add(Me.InputLimitTimeLabel2)
        Me.LevelEditField.Controls.Add(Me.InputLimitTimeTxt)
        Me.LevelEditField.Controls.Add(Me.InputLimitTimeLabel1)
        Me.LevelEditField.Controls.Add(Me.TypeMissSubTimeLabel2)
        Me.LevelEditField.Controls.Add(Me.TypeMissSubTimeTxt)
        Me.LevelEditField.Controls.Add(Me.TypeMissSubTimeLabel1)
        Me.LevelEditField.Controls.Add(Me.QuestionNameSetBtn)
        Me.LevelEditField.Controls.Add(Me.QuestionNameTxt)
        Me.LevelEditField.Controls.Add(Me.QuestionNameLabel)
        Me.LevelEditField.Location = New System.Drawing.Point(5, 3)
        Me.LevelEditField.Name = "LevelEditField"
        Me.LevelEditField.Size = New System.Drawing.Size(245, 110)
        Me.LevelEditField.TabIndex = 0
        Me.LevelEditField.TabStop = False
        '
        'InputLimitTimeLabel2
        '
        Me.InputLimitTimeLabel2.AutoSize = True
        Me.InputLimitTimeLabel2.Location = New System.Drawing.Point(220, 80)
        Me.InputLimitTimeLabel2.Name = "InputLimitTimeLabel2"
        Me.InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.InputLimitTimeLabel2.TabIndex = 8
        Me.InputLimitTimeLabel2.Text = "ms"
        '
        'InputLimitTimeTxt
        '
        Me.InputLimitTimeTxt.Location = New System.Drawing.Point(173, 78)
        Me.InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.InputLimitTimeTxt.Name = "InputLimitTimeTxt"
        Me.InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.InputLimitTimeTxt.TabIndex = 7
        Me.InputLimitTimeTxt.Tag = "0"
        Me.InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'InputLimitTimeLabel1
        '
        Me.InputLimitTimeLabel1.AutoSize = True
        Me.InputLimitTimeLabel1.Location = New System.Drawing.Point(12, 80)
        Me.InputLimitTimeLabel1.Name = "InputLimitTimeLabel1"
        Me.InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
        Me.InputLimitTimeLabel1.TabIndex = 6
        Me.InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
        '
        'TypeMissSubTimeLabel2
        '
        Me.TypeMissSubTimeLabel2.AutoSize = True
        Me.TypeMissSubTimeLabel2.Location = New System.Drawing.Point(174, 53)
        Me.TypeMissSubTimeLabel2.Name = "TypeMissSubTimeLabel2"
        Me.TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.TypeMissSubTimeLabel2.TabIndex = 5
        Me.TypeMissSubTimeLabel2.Text = "ms"
        '
        'TypeMissSubTimeTxt
        '
        Me.TypeMissSubTimeTxt.Location = New System.Drawing.Point(127, 51)
        Me.TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TypeMissSubTimeTxt.Name = "TypeMissSubTimeTxt"
        Me.TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.TypeMissSubTimeTxt.TabIndex = 4
        Me.TypeMissSubTimeTxt.Tag = "0"
        Me.TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'TypeMissSubTimeLabel1
        '
        Me.TypeMissSubTimeLabel1.AutoSize = True
        Me.TypeMissSubTimeLabel1.Location = New System.Drawing.Point(12, 53)
        Me.TypeMissSubTimeLabel1.Name = "TypeMissSubTimeLabel1"
        Me.TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
        Me.TypeMissSubTimeLabel1.TabIndex = 3
        Me.TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
        '
        'LevelReSettingEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 163)
        Me.Controls.Add(Me.LevelEditField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LevelReSettingEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "難易度設定"
        Me.LevelEditField.ResumeLayout(False)
        Me.LevelEditField.PerformLayout()
        CType(Me.InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents QuestionNameSetBtn As System.Windows.Forms.Button
    Friend WithEvents QuestionNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents QuestionNameLabel As System.Windows.Forms.Label
    Friend WithEvents LevelEditField As System.Windows.Forms.GroupBox
    Friend WithEvents InputLimitTimeLabel2 As System.Windows.Forms.Label
    Friend WithEvents InputLimitTimeTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents InputLimitTimeLabel1 As System.Windows.Forms.Label
    Friend WithEvents TypeMissSubTimeLabel2 As System.Windows.Forms.Label
    Friend WithEvents TypeMissSubTimeTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TypeMissSubTimeLabel1 As System.Windows.Forms.Label
End Class
