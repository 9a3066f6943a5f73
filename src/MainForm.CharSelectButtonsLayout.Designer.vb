Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Char1SelectBtnTopTxt.Tag = CType("0", Object)
        Me.Char1SelectBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char1SelectBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char1SelectBtnLeftTxt.Name = "Char1SelectBtnLeftTxt"
        Me.Char1SelectBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char1SelectBtnLeftTxt.TabIndex = 1
        Me.Char1SelectBtnLeftTxt.Tag = CType("0", Object)
        '
        'Char1SelectBtnTopLabel
        '
        Me.Char1SelectBtnTopLabel.AutoSize = True
        Me.Char1SelectBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char1SelectBtnTopLabel.Name = "Char1SelectBtnTopLabel"
        Me.Char1SelectBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char1SelectBtnTopLabel.TabIndex = 2
        Me.Char1SelectBtnTopLabel.Text = "Y座標："
        '
        'Char1SelectBtnLeftLabel
        '
        Me.Char1SelectBtnLeftLabel.AutoSize = True
        Me.Char1SelectBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char1SelectBtnLeftLabel.Name = "Char1SelectBtnLeftLabel"
        Me.Char1SelectBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char1SelectBtnLeftLabel.TabIndex = 0
        Me.Char1SelectBtnLeftLabel.Text = "X座標："
        '
        'Char1SelectBtnImgSetBtn
        '
        Me.Char1SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 11)
        Me.Char1SelectBtnImgSetBtn.Name = "Char1SelectBtnImgSetBtn"
        Me.Char1SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1SelectBtnImgSetBtn.TabIndex = 2
        Me.Char1SelectBtnImgSetBtn.Tag = CType("0", Object)
        Me.Char1SelectBtnImgSetBtn.Text = "設定..."
        Me.Char1SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char1SelectBtnImgTxt
        '
        Me.Char1SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1SelectBtnImgTxt.Location = New System.Drawing.Point(87, 14)
        Me.Char1SelectBtnImgTxt.Name = "Char1SelectBtnImgTxt"
        Me.Char1SelectBtnImgTxt.ReadOnly = True
        Me.Char1SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char1SelectBtnImgTxt.TabIndex = 1
        '
        'Char1SelectBtnImgLabel
        '
        Me.Char1SelectBtnImgLabel.AutoSize = True
        Me.Char1SelectBtnImgLabel.Location = New System.Drawing.Point(6, 17)
        Me.Char1SelectBtnImgLabel.Name = "Char1SelectBtnImgLabel"
        Me.Char1SelectBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char1SelectBtnImgLabel.TabIndex = 0
        Me.Char1SelectBtnImgLabel.Text = "ボタンイメージ："
        '
        'Char2SelectBtnPage
        '
        Me.Char2SelectBtnPage.Controls.Add(Me.Ro_Char2SelectBtnImgSetBtn)
        Me.Char2SelectBtnPage.Controls.Add(Me.Char2SelectBtnImgSetBtn)
        Me.Char2SelectBtnPage.Controls.Add(Me.Ro_Char2SelectBtnImgTxt)
        Me.Char2SelectBtnPage.Controls.Add(Me.Ro_Char2SelectBtnImgLabel)
        Me.Char2SelectBtnPage.Controls.Add(Me.Char2SelectBtnSizeField)
        Me.Char2SelectBtnPage.Controls.Add(Me.Char2SelectBtnPosField)
        Me.Char2SelectBtnPage.Controls.Add(Me.Char2SelectBtnImgTxt)
        Me.Char2SelectBtnPage.Controls.Add(Me.Char2SelectBtnImgLabel)
        Me.Char2SelectBtnPage.Location = New System.Drawing.Point(4, 40)
        Me.Char2SelectBtnPage.Name = "Char2SelectBtnPage"
        Me.Char2SelectBtnPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Char2SelectBtnPage.Size = New System.Drawing.Size(226, 134)
        Me.Char2SelectBtnPage.TabIndex = 1
        Me.Char2SelectBtnPage.Text = "キャラクター2"
        Me.Char2SelectBtnPage.UseVisualStyleBackColor = True
        '
        'Ro_Char2SelectBtnImgSetBtn
        '
        Me.Ro_Char2SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 35)
        Me.Ro_Char2SelectBtnImgSetBtn.Name = "Ro_Char2SelectBtnImgSetBtn"
        Me.Ro_Char2SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_Char2SelectBtnImgSetBtn.TabIndex = 15
        Me.Ro_Char2SelectBtnImgSetBtn.Tag = CType("1", Object)
        Me.Ro_Char2SelectBtnImgSetBtn.Text = "設定..."
        Me.Ro_Char2SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char2SelectBtnImgSetBtn
        '
        Me.Char2SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 10)
        Me.Char2SelectBtnImgSetBtn.Name = "Char2SelectBtnImgSetBtn"
        Me.Char2SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2SelectBtnImgSetBtn.TabIndex = 14
        Me.Char2SelectBtnImgSetBtn.Tag = CType("1", Object)
        Me.Char2SelectBtnImgSetBtn.Text = "設定..."
        Me.Char2SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Ro_Char2SelectBtnImgTxt
        '
        Me.Ro_Char2SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_Char2SelectBtnImgTxt.Location = New System.Drawing.Point(87, 37)
        Me.Ro_Char2SelectBtnImgTxt.Name = "Ro_Char2SelectBtnImgTxt"
        Me.Ro_Char2SelectBtnImgTxt.ReadOnly = True
        Me.Ro_Char2SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Ro_Char2SelectBtnImgTxt.TabIndex = 11
        '
        'Ro_Char2SelectBtnImgLabel
        '
        Me.Ro_Char2SelectBtnImgLabel.AutoSize = True
        Me.Ro_Char2SelectBtnImgLabel.Location = New System.Drawing.Point(6, 40)
        Me.Ro_Char2SelectBtnImgLabel.Name = "Ro_Char2SelectBtnImgLabel"
        Me.Ro_Char2SelectBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_Char2SelectBtnImgLabel.TabIndex = 10
        Me.Ro_Char2SelectBtnImgLabel.Text = "ロールオーバー："
        '
        'Char2SelectBtnSizeField
        '
        Me.Char2SelectBtnSizeField.Controls.Add(Me.CS_InfoLabel1)
        Me.Char2SelectBtnSizeField.Location = New System.Drawing.Point(115, 62)
        Me.Char2SelectBtnSizeField.Name = "Char2SelectBtnSizeField"
        Me.Char2SelectBtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char2SelectBtnSizeField.TabIndex = 13
        Me.Char2SelectBtnSizeField.TabStop = False
        Me.Char2SelectBtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel1
        '
        Me.CS_InfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel1.Location = New System.Drawing.Point(8, 18)
        Me.CS_InfoLabel1.Name = "CS_InfoLabel1"
        Me.CS_InfoLabel1.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel1.Size = New System.Drawing.Size(90, 34)
        Me.CS_InfoLabel1.TabIndex = 0
        Me.CS_InfoLabel1.Text = "キャラクター1と共通"
        '
        'Char2SelectBtnPosField
        '
        Me.Char2SelectBtnPosField.Controls.Add(Me.Char2SelectBtnTopTxt)
        Me.Char2SelectBtnPosField.Controls.Add(Me.Char2SelectBtnLeftTxt)
        Me.Char2SelectBtnPosField.Controls.Add(Me.Char2SelectBtnTopLabel)
        Me.Char2SelectBtnPosField.Controls.Add(Me.Char2SelectBtnLeftLabel)
        Me.Char2SelectBtnPosField.Location = New System.Drawing.Point(4, 62)
        Me.Char2SelectBtnPosField.Name = "Char2SelectBtnPosField"
        Me.Char2SelectBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char2SelectBtnPosField.TabIndex = 12
        Me.Char2SelectBtnPosField.TabStop = False
        Me.Char2SelectBtnPosField.Text = "表示位置"
        '
        'Char2SelectBtnTopTxt
        '
        Me.Char2SelectBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char2SelectBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char2SelectBtnTopTxt.Name = "Char2SelectBtnTopTxt"
        Me.Char2SelectBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char2SelectBtnTopTxt.TabIndex = 3
        Me.Char2SelectBtnTopTxt.Tag = CType("1", Object)
        '
        'Char2SelectBtnLeftTxt
        '
        Me.Char2SelectBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char2SelectBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char2SelectBtnLeftTxt.Name = "Char2SelectBtnLeftTxt"
        Me.Char2SelectBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char2SelectBtnLeftTxt.TabIndex = 1
        Me.Char2SelectBtnLeftTxt.Tag = CType("1", Object)
        '
        'Char2SelectBtnTopLabel
        '
        Me.Char2SelectBtnTopLabel.AutoSize = True
        Me.Char2SelectBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char2SelectBtnTopLabel.Name = "Char2SelectBtnTopLabel"
        Me.Char2SelectBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char2SelectBtnTopLabel.TabIndex = 2
        Me.Char2SelectBtnTopLabel.Text = "Y座標："
        '
        'Char2SelectBtnLeftLabel
        '
        Me.Char2SelectBtnLeftLabel.AutoSize = True
        Me.Char2SelectBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char2SelectBtnLeftLabel.Name = "Char2SelectBtnLeftLabel"
        Me.Char2SelectBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char2SelectBtnLeftLabel.TabIndex = 0
        Me.Char2SelectBtnLeftLabel.Text = "X座標："
        '
        'Char2SelectBtnImgTxt
        '
        Me.Char2SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2SelectBtnImgTxt.Location = New System.Drawing.Point(87, 14)
        Me.Char2SelectBtnImgTxt.Name = "Char2SelectBtnImgTxt"
        Me.Char2SelectBtnImgTxt.ReadOnly = True
        Me.Char2SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char2SelectBtnImgTxt.TabIndex = 9
        '
        'Char2SelectBtnImgLabel
        '
        Me.Char2SelectBtnImgLabel.AutoSize = True
        Me.Char2SelectBtnImgLabel.Location = New System.Drawing.Point(6, 17)
        Me.Char2SelectBtnImgLabel.Name = "Char2SelectBtnImgLabel"
        Me.Char2SelectBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char2SelectBtnImgLabel.TabIndex = 8
        Me.Char2SelectBtnImgLabel.Text = "ボタンイメージ："
        '
        'Char3SelectBtnPage
        '
        Me.Char3SelectBtnPage.Controls.Add(Me.Ro_Char3SelectBtnImgSetBtn)
        Me.Char3SelectBtnPage.Controls.Add(Me.Ro_Char3SelectBtnImgTxt)
        Me.Char3SelectBtnPage.Controls.Add(Me.Ro_Char3SelectBtnImgLabel)
        Me.Char3SelectBtnPage.Controls.Add(Me.Char3SelectBtnSizeField)
        Me.Char3SelectBtnPage.Controls.Add(Me.Char3SelectBtnPosField)
        Me.Char3SelectBtnPage.Controls.Add(Me.Char3SelectBtnImgSetBtn)
        Me.Char3SelectBtnPage.Controls.Add(Me.Char3SelectBtnImgTxt)
        Me.Char3SelectBtnPage.Controls.Add(Me.Char3SelectBtnImgLabel)
        Me.Char3SelectBtnPage.Location = New System.Drawing.Point(4, 40)
        Me.Char3SelectBtnPage.Name = "Char3SelectBtnPage"
        Me.Char3SelectBtnPage.Size = New System.Drawing.Size(226, 134)
        Me.Char3SelectBtnPage.TabIndex = 2
        Me.Char3SelectBtnPage.Text = "キャラクター3"
        Me.Char3SelectBtnPage.UseVisualStyleBackColor = True
        '
        'Ro_Char3SelectBtnImgSetBtn
        '
        Me.Ro_Char3SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 35)
        Me.Ro_Char3SelectBtnImgSetBtn.Name = "Ro_Char3SelectBtnImgSetBtn"
        Me.Ro_Char3SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_Char3SelectBtnImgSetBtn.TabIndex = 13
        Me.Ro_Char3SelectBtnImgSetBtn.Tag = CType("2", Object)
        Me.Ro_Char3SelectBtnImgSetBtn.Text = "設定..."
        Me.Ro_Char3SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Ro_Char3SelectBtnImgTxt
        '
        Me.Ro_Char3SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_Char3SelectBtnImgTxt.Location = New System.Drawing.Point(87, 37)
        Me.Ro_Char3SelectBtnImgTxt.Name = "Ro_Char3SelectBtnImgTxt"
        Me.Ro_Char3SelectBtnImgTxt.ReadOnly = True
        Me.Ro_Char3SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Ro_Char3SelectBtnImgTxt.TabIndex = 12
        '
        'Ro_Char3SelectBtnImgLabel
        '
        Me.Ro_Char3SelectBtnImgLabel.AutoSize = True
        Me.Ro_Char3SelectBtnImgLabel.Location = New System.Drawing.Point(6, 40)
        Me.Ro_Char3SelectBtnImgLabel.Name = "Ro_Char3SelectBtnImgLabel"
        Me.Ro_Char3SelectBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_Char3SelectBtnImgLabel.TabIndex = 11
        Me.Ro_Char3SelectBtnImgLabel.Text = "ロールオーバー："
        '
        'Char3SelectBtnSizeField
        '
        Me.Char3SelectBtnSizeField.Controls.Add(Me.CS_InfoLabel2)
        Me.Char3SelectBtnSizeField.Location = New System.Drawing.Point(115, 62)
        Me.Char3SelectBtnSizeField.Name = "Char3SelectBtnSizeField"
        Me.Char3SelectBtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char3SelectBtnSizeField.TabIndex = 15
        Me.Char3SelectBtnSizeField.TabStop = False
        Me.Char3SelectBtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel2
        '
        Me.CS_InfoLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel2.Location = New System.Drawing.Point(8, 18)
        Me.CS_InfoLabel2.Name = "CS_InfoLabel2"
        Me.CS_InfoLabel2.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel2.Size = New System.Drawing.Size(90, 34)
        Me.CS_InfoLabel2.TabIndex = 0
        Me.CS_InfoLabel2.Text = "キャラクター1と共通"
        '
        'Char3SelectBtnPosField
        '
        Me.Char3SelectBtnPosField.Controls.Add(Me.Char3SelectBtnTopTxt)
        Me.Char3SelectBtnPosField.Controls.Add(Me.Char3SelectBtnLeftTxt)
        Me.Char3SelectBtnPosField.Controls.Add(Me.Char3SelectBtnTopLabel)
        Me.Char3SelectBtnPosField.Controls.Add(Me.Char3SelectBtnLeftLabel)
        Me.Char3SelectBtnPosField.Location = New System.Drawing.Point(4, 62)
        Me.Char3SelectBtnPosField.Name = "Char3SelectBtnPosField"
        Me.Char3SelectBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char3SelectBtnPosField.TabIndex = 14
        Me.Char3SelectBtnPosField.TabStop = False
        Me.Char3SelectBtnPosField.Text = "表示位置"
        '
        'Char3SelectBtnTopTxt
        '
        Me.Char3SelectBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char3SelectBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char3SelectBtnTopTxt.Name = "Char3SelectBtnTopTxt"
        Me.Char3SelectBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char3SelectBtnTopTxt.TabIndex = 3
        Me.Char3SelectBtnTopTxt.Tag = CType("2", Object)
        '
        'Char3SelectBtnLeftTxt
        '
        Me.Char3SelectBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char3SelectBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char3SelectBtnLeftTxt.Name = "Char3SelectBtnLeftTxt"
        Me.Char3SelectBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char3SelectBtnLeftTxt.TabIndex = 1
        Me.Char3SelectBtnLeftTxt.Tag = CType("2", Object)
        '
        'Char3SelectBtnTopLabel
        '
        Me.Char3SelectBtnTopLabel.AutoSize = True
        Me.Char3SelectBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char3SelectBtnTopLabel.Name = "Char3SelectBtnTopLabel"
        Me.Char3SelectBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char3SelectBtnTopLabel.TabIndex = 2
        Me.Char3SelectBtnTopLabel.Text = "Y座標："
        '
        'Char3SelectBtnLeftLabel
        '
        Me.Char3SelectBtnLeftLabel.AutoSize = True
        Me.Char3SelectBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char3SelectBtnLeftLabel.Name = "Char3SelectBtnLeftLabel"
        Me.Char3SelectBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char3SelectBtnLeftLabel.TabIndex = 0
        Me.Char3SelectBtnLeftLabel.Text = "X座標："
        '
        'Char3SelectBtnImgSetBtn
        '
        Me.Char3SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 10)
        Me.Char3SelectBtnImgSetBtn.Name = "Char3SelectBtnImgSetBtn"
        Me.Char3SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3SelectBtnImgSetBtn.TabIndex = 10
        Me.Char3SelectBtnImgSetBtn.Tag = CType("2", Object)
        Me.Char3SelectBtnImgSetBtn.Text = "設定..."
        Me.Char3SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char3SelectBtnImgTxt
        '
        Me.Char3SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3SelectBtnImgTxt.Location = New System.Drawing.Point(87, 14)
        Me.Char3SelectBtnImgTxt.Name = "Char3SelectBtnImgTxt"
        Me.Char3SelectBtnImgTxt.ReadOnly = True
        Me.Char3SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char3SelectBtnImgTxt.TabIndex = 9
        '
        'Char3SelectBtnImgLabel
        '
        Me.Char3SelectBtnImgLabel.AutoSize = True
        Me.Char3SelectBtnImgLabel.Location = New System.Drawing.Point(6, 17)
        Me.Char3SelectBtnImgLabel.Name = "Char3SelectBtnImgLabel"
        Me.Char3SelectBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char3SelectBtnImgLabel.TabIndex = 8
        Me.Char3SelectBtnImgLabel.Text = "ボタンイメージ："
        '
        'Char4SelectBtnPage
        '
        Me.Char4SelectBtnPage.Controls.Add(Me.Ro_Char4SelectBtnImgSetBtn)
        Me.Char4SelectBtnPage.Controls.Add(Me.Ro_Char4SelectBtnImgTxt)
        Me.Char4SelectBtnPage.Controls.Add(Me.Ro_Char4SelectBtnImgLabel)
        Me.Char4SelectBtnPage.Controls.Add(Me.Char4SelectBtnSizeField)
        Me.Char4SelectBtnPage.Controls.Add(Me.Char4SelectBtnPosField)
        Me.Char4SelectBtnPage.Controls.Add(Me.Char4SelectBtnImgSetBtn)
        Me.Char4SelectBtnPage.Controls.Add(Me.Char4SelectBtnImgTxt)
        Me.Char4SelectBtnPage.Controls.Add(Me.Char4SelectBtnImgLabel)
        Me.Char4SelectBtnPage.Location = New System.Drawing.Point(4, 40)
        Me.Char4SelectBtnPage.Name = "Char4SelectBtnPage"
        Me.Char4SelectBtnPage.Size = New System.Drawing.Size(226, 134)
        Me.Char4SelectBtnPage.TabIndex = 3
        Me.Char4SelectBtnPage.Text = "キャラクター4"
        Me.Char4SelectBtnPage.UseVisualStyleBackColor = True
        '
        'Ro_Char4SelectBtnImgSetBtn
        '
        Me.Ro_Char4SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 35)
        Me.Ro_Char4SelectBtnImgSetBtn.Name = "Ro_Char4SelectBtnImgSetBtn"
        Me.Ro_Char4SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_Char4SelectBtnImgSetBtn.TabIndex = 21
        Me.Ro_Char4SelectBtnImgSetBtn.Tag = CType("3", Object)
        Me.Ro_Char4SelectBtnImgSetBtn.Text = "設定..."
        Me.Ro_Char4SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Ro_Char4SelectBtnImgTxt
        '
        Me.Ro_Char4SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_Char4SelectBtnImgTxt.Location = New System.Drawing.Point(87, 37)
        Me.Ro_Char4SelectBtnImgTxt.Name = "Ro_Char4SelectBtnImgTxt"
        Me.Ro_Char4SelectBtnImgTxt.ReadOnly = True
        Me.Ro_Char4SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Ro_Char4SelectBtnImgTxt.TabIndex = 20
        '
        'Ro_Char4SelectBtnImgLabel
        '
        Me.Ro_Char4SelectBtnImgLabel.AutoSize = True
        Me.Ro_Char4SelectBtnImgLabel.Location = New System.Drawing.Point(6, 40)
        Me.Ro_Char4SelectBtnImgLabel.Name = "Ro_Char4SelectBtnImgLabel"
        Me.Ro_Char4SelectBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_Char4SelectBtnImgLabel.TabIndex = 19
        Me.Ro_Char4SelectBtnImgLabel.Text = "ロールオーバー："
        '
        'Char4SelectBtnSizeField
        '
        Me.Char4SelectBtnSizeField.Controls.Add(Me.CS_InfoLabel3)
        Me.Char4SelectBtnSizeField.Location = New System.Drawing.Point(115, 62)
        Me.Char4SelectBtnSizeField.Name = "Char4SelectBtnSizeField"
        Me.Char4SelectBtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char4SelectBtnSizeField.TabIndex = 23
        Me.Char4SelectBtnSizeField.TabStop = False
        Me.Char4SelectBtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel3
        '
        Me.CS_InfoLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel3.Location = New System.Drawing.Point(8, 18)
        Me.CS_InfoLabel3.Name = "CS_InfoLabel3"
        Me.CS_InfoLabel3.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel3.Size = New System.Drawing.Size(90, 34)
        Me.CS_InfoLabel3.TabIndex = 0
        Me.CS_InfoLabel3.Text = "キャラクター1と共通"
        '
        'Char4SelectBtnPosField
        '
        Me.Char4SelectBtnPosField.Controls.Add(Me.Char4SelectBtnTopTxt)
        Me.Char4SelectBtnPosField.Controls.Add(Me.Char4SelectBtnLeftTxt)
        Me.Char4SelectBtnPosField.Controls.Add(Me.Char4SelectBtnTopLabel)
        Me.Char4SelectBtnPosField.Controls.Add(Me.Char4SelectBtnLeftLabel)
        Me.Char4SelectBtnPosField.Location = New System.Drawing.Point(4, 62)
        Me.Char4SelectBtnPosField.Name = "Char4SelectBtnPosField"
        Me.Char4SelectBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char4SelectBtnPosField.TabIndex = 22
        Me.Char4SelectBtnPosField.TabStop = False
        Me.Char4SelectBtnPosField.Text = "表示位置"
        '
        'Char4SelectBtnTopTxt
        '
        Me.Char4SelectBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char4SelectBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char4SelectBtnTopTxt.Name = "Char4SelectBtnTopTxt"
        Me.Char4SelectBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char4SelectBtnTopTxt.TabIndex = 3
        Me.Char4SelectBtnTopTxt.Tag = CType("3", Object)
        '
        'Char4SelectBtnLeftTxt
        '
        Me.Char4SelectBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char4SelectBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char4SelectBtnLeftTxt.Name = "Char4SelectBtnLeftTxt"
        Me.Char4SelectBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char4SelectBtnLeftTxt.TabIndex = 1
        Me.Char4SelectBtnLeftTxt.Tag = CType("3", Object)
        '
        'Char4SelectBtnTopLabel
        '
        Me.Char4SelectBtnTopLabel.AutoSize = True
        Me.Char4SelectBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char4SelectBtnTopLabel.Name = "Char4SelectBtnTopLabel"
        Me.Char4SelectBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char4SelectBtnTopLabel.TabIndex = 2
        Me.Char4SelectBtnTopLabel.Text = "Y座標："
        '
        'Char4SelectBtnLeftLabel
        '
        Me.Char4SelectBtnLeftLabel.AutoSize = True
        Me.Char4SelectBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char4SelectBtnLeftLabel.Name = "Char4SelectBtnLeftLabel"
        Me.Char4SelectBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char4SelectBtnLeftLabel.TabIndex = 0
        Me.Char4SelectBtnLeftLabel.Text = "X座標："
        '
        'Char4SelectBtnImgSetBtn
        '
        Me.Char4SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 10)
        Me.Char4SelectBtnImgSetBtn.Name = "Char4SelectBtnImgSetBtn"
        Me.Char4SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char4SelectBtnImgSetBtn.TabIndex = 18
        Me.Char4SelectBtnImgSetBtn.Tag = CType("3", Object)
        Me.Char4SelectBtnImgSetBtn.Text = "設定..."
        Me.Char4SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char4SelectBtnImgTxt
        '
        Me.Char4SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char4SelectBtnImgTxt.Location = New System.Drawing.Point(87, 14)
        Me.Char4SelectBtnImgTxt.Name = "Char4SelectBtnImgTxt"
        Me.Char4SelectBtnImgTxt.ReadOnly = True
        Me.Char4SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char4SelectBtnImgTxt.TabIndex = 17
        '
        'Char4SelectBtnImgLabel
        '
        Me.Char4SelectBtnImgLabel.AutoSize = True
        Me.Char4SelectBtnImgLabel.Location = New System.Drawing.Point(6, 17)
        Me.Char4SelectBtnImgLabel.Name = "Char4SelectBtnImgLabel"
        Me.Char4SelectBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char4SelectBtnImgLabel.TabIndex = 16
        Me.Char4SelectBtnImgLabel.Text = "ボタンイメージ："
        '
        'Char5SelectBtnPage
        '
        Me.Char5SelectBtnPage.Controls.Add(Me.Ro_Char5SelectBtnImgSetBtn)
        Me.Char5SelectBtnPage.Controls.Add(Me.Ro_Char5SelectBtnImgTxt)
        Me.Char5SelectBtnPage.Controls.Add(Me.Ro_Char5SelectBtnImgLabel)
        Me.Char5SelectBtnPage.Controls.Add(Me.Char5SelectBtnSizeField)
        Me.Char5SelectBtnPage.Controls.Add(Me.Char5SelectBtnPosField)
        Me.Char5SelectBtnPage.Controls.Add(Me.Char5SelectBtnImgSetBtn)
        Me.Char5SelectBtnPage.Controls.Add(Me.Char5SelectBtnImgTxt)
        Me.Char5SelectBtnPage.Controls.Add(Me.Char5SelectBtnImgLabel)
        Me.Char5SelectBtnPage.Location = New System.Drawing.Point(4, 40)
        Me.Char5SelectBtnPage.Name = "Char5SelectBtnPage"
        Me.Char5SelectBtnPage.Size = New System.Drawing.Size(226, 134)
        Me.Char5SelectBtnPage.TabIndex = 4
        Me.Char5SelectBtnPage.Text = "キャラクター5"
        Me.Char5SelectBtnPage.UseVisualStyleBackColor = True
        '
        'Ro_Char5SelectBtnImgSetBtn
        '
        Me.Ro_Char5SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 35)
        Me.Ro_Char5SelectBtnImgSetBtn.Name = "Ro_Char5SelectBtnImgSetBtn"
        Me.Ro_Char5SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_Char5SelectBtnImgSetBtn.TabIndex = 21
        Me.Ro_Char5SelectBtnImgSetBtn.Tag = CType("4", Object)
        Me.Ro_Char5SelectBtnImgSetBtn.Text = "設定..."
        Me.Ro_Char5SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Ro_Char5SelectBtnImgTxt
        '
        Me.Ro_Char5SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_Char5SelectBtnImgTxt.Location = New System.Drawing.Point(87, 37)
        Me.Ro_Char5SelectBtnImgTxt.Name = "Ro_Char5SelectBtnImgTxt"
        Me.Ro_Char5SelectBtnImgTxt.ReadOnly = True
        Me.Ro_Char5SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Ro_Char5SelectBtnImgTxt.TabIndex = 20
        '
        'Ro_Char5SelectBtnImgLabel
        '
        Me.Ro_Char5SelectBtnImgLabel.AutoSize = True
        Me.Ro_Char5SelectBtnImgLabel.Location = New System.Drawing.Point(6, 40)
        Me.Ro_Char5SelectBtnImgLabel.Name = "Ro_Char5SelectBtnImgLabel"
        Me.Ro_Char5SelectBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_Char5SelectBtnImgLabel.TabIndex = 19
        Me.Ro_Char5SelectBtnImgLabel.Text = "ロールオーバー："
        '
        'Char5SelectBtnSizeField
        '
        Me.Char5SelectBtnSizeField.Controls.Add(Me.CS_InfoLabel4)
        Me.Char5SelectBtnSizeField.Location = New System.Drawing.Point(115, 62)
        Me.Char5SelectBtnSizeField.Name = "Char5SelectBtnSizeField"
        Me.Char5SelectBtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char5SelectBtnSizeField.TabIndex = 23
        Me.Char5SelectBtnSizeField.TabStop = False
        Me.Char5SelectBtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel4
        '
        Me.CS_InfoLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel4.Location = New System.Drawing.Point(8, 18)
        Me.CS_InfoLabel4.Name = "CS_InfoLabel4"
        Me.CS_InfoLabel4.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel4.Size = New System.Drawing.Size(90, 34)
        Me.CS_InfoLabel4.TabIndex = 0
        Me.CS_InfoLabel4.Text = "キャラクター1と共通"
        '
        'Char5SelectBtnPosField
        '
        Me.Char5SelectBtnPosField.Controls.Add(Me.Char5SelectBtnTopTxt)
        Me.Char5SelectBtnPosField.Controls.Add(Me.Char5SelectBtnLeftTxt)
        Me.Char5SelectBtnPosField.Controls.Add(Me.Char5SelectBtnTopLabel)
        Me.Char5SelectBtnPosField.Controls.Add(Me.Char5SelectBtnLeftLabel)
        Me.Char5SelectBtnPosField.Location = New System.Drawing.Point(4, 62)
        Me.Char5SelectBtnPosField.Name = "Char5SelectBtnPosField"
        Me.Char5SelectBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char5SelectBtnPosField.TabIndex = 22
        Me.Char5SelectBtnPosField.TabStop = False
        Me.Char5SelectBtnPosField.Text = "表示位置"
        '
        'Char5SelectBtnTopTxt
        '
        Me.Char5SelectBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char5SelectBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char5SelectBtnTopTxt.Name = "Char5SelectBtnTopTxt"
        Me.Char5SelectBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char5SelectBtnTopTxt.TabIndex = 3
        Me.Char5SelectBtnTopTxt.Tag = CType("4", Object)
        '
        'Char5SelectBtnLeftTxt
        '
        Me.Char5SelectBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char5SelectBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char5SelectBtnLeftTxt.Name = "Char5SelectBtnLeftTxt"
        Me.Char5SelectBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char5SelectBtnLeftTxt.TabIndex = 1
        Me.Char5SelectBtnLeftTxt.Tag = CType("4", Object)
        '
        'Char5SelectBtnTopLabel
        '
        Me.Char5SelectBtnTopLabel.AutoSize = True
        Me.Char5SelectBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char5SelectBtnTopLabel.Name = "Char5SelectBtnTopLabel"
        Me.Char5SelectBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char5SelectBtnTopLabel.TabIndex = 2
        Me.Char5SelectBtnTopLabel.Text = "Y座標："
        '
        'Char5SelectBtnLeftLabel
        '
        Me.Char5SelectBtnLeftLabel.AutoSize = True
        Me.Char5SelectBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char5SelectBtnLeftLabel.Name = "Char5SelectBtnLeftLabel"
        Me.Char5SelectBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char5SelectBtnLeftLabel.TabIndex = 0
        Me.Char5SelectBtnLeftLabel.Text = "X座標："
        '
        'Char5SelectBtnImgSetBtn
        '
        Me.Char5SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 10)
        Me.Char5SelectBtnImgSetBtn.Name = "Char5SelectBtnImgSetBtn"
        Me.Char5SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char5SelectBtnImgSetBtn.TabIndex = 18
        Me.Char5SelectBtnImgSetBtn.Tag = CType("4", Object)
        Me.Char5SelectBtnImgSetBtn.Text = "設定..."
        Me.Char5SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char5SelectBtnImgTxt
        '
        Me.Char5SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char5SelectBtnImgTxt.Location = New System.Drawing.Point(87, 14)
        Me.Char5SelectBtnImgTxt.Name = "Char5SelectBtnImgTxt"
        Me.Char5SelectBtnImgTxt.ReadOnly = True
        Me.Char5SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char5SelectBtnImgTxt.TabIndex = 17
        '
        'Char5SelectBtnImgLabel
        '
        Me.Char5SelectBtnImgLabel.AutoSize = True
        Me.Char5SelectBtnImgLabel.Location = New System.Drawing.Point(6, 17)
        Me.Char5SelectBtnImgLabel.Name = "Char5SelectBtnImgLabel"
        Me.Char5SelectBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char5SelectBtnImgLabel.TabIndex = 16
        Me.Char5SelectBtnImgLabel.Text = "ボタンイメージ："
        '
        'Char6SelectBtnPage
        '
        Me.Char6SelectBtnPage.Controls.Add(Me.Ro_Char6SelectBtnImgSetBtn)
        Me.Char6SelectBtnPage.Controls.Add(Me.Ro_Char6SelectBtnImgTxt)
        Me.Char6SelectBtnPage.Controls.Add(Me.Ro_Char6SelectBtnImgLabel)
        Me.Char6SelectBtnPage.Controls.Add(Me.Char6SelectBtnSizeField)
        Me.Char6SelectBtnPage.Controls.Add(Me.Char6SelectBtnPosField)
        Me.Char6SelectBtnPage.Controls.Add(Me.Char6SelectBtnImgSetBtn)
        Me.Char6SelectBtnPage.Controls.Add(Me.Char6SelectBtnImgTxt)
        Me.Char6SelectBtnPage.Controls.Add(Me.Char6SelectBtnImgLabel)
        Me.Char6SelectBtnPage.Location = New System.Drawing.Point(4, 40)
        Me.Char6SelectBtnPage.Name = "Char6SelectBtnPage"
        Me.Char6SelectBtnPage.Size = New System.Drawing.Size(226, 134)
        Me.Char6SelectBtnPage.TabIndex = 5
        Me.Char6SelectBtnPage.Text = "キャラクター6"
        Me.Char6SelectBtnPage.UseVisualStyleBackColor = True
        '
        'Ro_Char6SelectBtnImgSetBtn
        '
        Me.Ro_Char6SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 35)
        Me.Ro_Char6SelectBtnImgSetBtn.Name = "Ro_Char6SelectBtnImgSetBtn"
        Me.Ro_Char6SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_Char6SelectBtnImgSetBtn.TabIndex = 21
        Me.Ro_Char6SelectBtnImgSetBtn.Tag = CType("5", Object)
        Me.Ro_Char6SelectBtnImgSetBtn.Text = "設定..."
        Me.Ro_Char6SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Ro_Char6SelectBtnImgTxt
        '
        Me.Ro_Char6SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_Char6SelectBtnImgTxt.Location = New System.Drawing.Point(87, 37)
        Me.Ro_Char6SelectBtnImgTxt.Name = "Ro_Char6SelectBtnImgTxt"
        Me.Ro_Char6SelectBtnImgTxt.ReadOnly = True
        Me.Ro_Char6SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Ro_Char6SelectBtnImgTxt.TabIndex = 20
        '
        'Ro_Char6SelectBtnImgLabel
        '
        Me.Ro_Char6SelectBtnImgLabel.AutoSize = True
        Me.Ro_Char6SelectBtnImgLabel.Location = New System.Drawing.Point(6, 40)
        Me.Ro_Char6SelectBtnImgLabel.Name = "Ro_Char6SelectBtnImgLabel"
        Me.Ro_Char6SelectBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_Char6SelectBtnImgLabel.TabIndex = 19
        Me.Ro_Char6SelectBtnImgLabel.Text = "ロールオーバー："
        '
        'Char6SelectBtnSizeField
        '
        Me.Char6SelectBtnSizeField.Controls.Add(Me.CS_InfoLabel5)
        Me.Char6SelectBtnSizeField.Location = New System.Drawing.Point(115, 62)
        Me.Char6SelectBtnSizeField.Name = "Char6SelectBtnSizeField"
        Me.Char6SelectBtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char6SelectBtnSizeField.TabIndex = 23
        Me.Char6SelectBtnSizeField.TabStop = False
        Me.Char6SelectBtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel5
        '
        Me.CS_InfoLabel5.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel5.Location = New System.Drawing.Point(8, 18)
        Me.CS_InfoLabel5.Name = "CS_InfoLabel5"
        Me.CS_InfoLabel5.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel5.Size = New System.Drawing.Size(90, 34)
        Me.CS_InfoLabel5.TabIndex = 0
        Me.CS_InfoLabel5.Text = "キャラクター1と共通"
        '
        'Char6SelectBtnPosField
        '
        Me.Char6SelectBtnPosField.Controls.Add(Me.Char6SelectBtnTopTxt)
        Me.Char6SelectBtnPosField.Controls.Add(Me.Char6SelectBtnLeftTxt)
        Me.Char6SelectBtnPosField.Controls.Add(Me.Char6SelectBtnTopLabel)
        Me.Char6SelectBtnPosField.Controls.Add(Me.Char6SelectBtnLeftLabel)
        Me.Char6SelectBtnPosField.Location = New System.Drawing.Point(4, 62)
        Me.Char6SelectBtnPosField.Name = "Char6SelectBtnPosField"
        Me.Char6SelectBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char6SelectBtnPosField.TabIndex = 22
        Me.Char6SelectBtnPosField.TabStop = False
        Me.Char6SelectBtnPosField.Text = "表示位置"
        '
        'Char6SelectBtnTopTxt
        '
        Me.Char6SelectBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char6SelectBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char6SelectBtnTopTxt.Name = "Char6SelectBtnTopTxt"
        Me.Char6SelectBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char6SelectBtnTopTxt.TabIndex = 3
        Me.Char6SelectBtnTopTxt.Tag = CType("5", Object)
        '
        'Char6SelectBtnLeftTxt
        '
        Me.Char6SelectBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char6SelectBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char6SelectBtnLeftTxt.Name = "Char6SelectBtnLeftTxt"
        Me.Char6SelectBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char6SelectBtnLeftTxt.TabIndex = 1
        Me.Char6SelectBtnLeftTxt.Tag = CType("5", Object)
        '
        'Char6SelectBtnTopLabel
        '
        Me.Char6SelectBtnTopLabel.AutoSize = True
        Me.Char6SelectBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char6SelectBtnTopLabel.Name = "Char6SelectBtnTopLabel"
        Me.Char6SelectBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char6SelectBtnTopLabel.TabIndex = 2
        Me.Char6SelectBtnTopLabel.Text = "Y座標："
        '
        'Char6SelectBtnLeftLabel
        '
        Me.Char6SelectBtnLeftLabel.AutoSize = True
        Me.Char6SelectBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char6SelectBtnLeftLabel.Name = "Char6SelectBtnLeftLabel"
        Me.Char6SelectBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char6SelectBtnLeftLabel.TabIndex = 0
        Me.Char6SelectBtnLeftLabel.Text = "X座標："
        '
        'Char6SelectBtnImgSetBtn
        '
        Me.Char6SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 10)
        Me.Char6SelectBtnImgSetBtn.Name = "Char6SelectBtnImgSetBtn"
        Me.Char6SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char6SelectBtnImgSetBtn.TabIndex = 18
        Me.Char6SelectBtnImgSetBtn.Tag = CType("5", Object)
        Me.Char6SelectBtnImgSetBtn.Text = "設定..."
        Me.Char6SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char6SelectBtnImgTxt
        '
        Me.Char6SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char6SelectBtnImgTxt.Location = New System.Drawing.Point(87, 14)
        Me.Char6SelectBtnImgTxt.Name = "Char6SelectBtnImgTxt"
        Me.Char6SelectBtnImgTxt.ReadOnly = True
        Me.Char6SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char6SelectBtnImgTxt.TabIndex = 17
        '
        'Char6SelectBtnImgLabel
        '
        Me.Char6SelectBtnImgLabel.AutoSize = True
        Me.Char6SelectBtnImgLabel.Location = New System.Drawing.Point(6, 17)
        Me.Char6SelectBtnImgLabel.Name = "Char6SelectBtnImgLabel"
        Me.Char6SelectBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char6SelectBtnImgLabel.TabIndex = 16
        Me.Char6SelectBtnImgLabel.Text = "ボタンイメージ："
        '
        'CS_BasicSettingField
        '
        Me.CS_BasicSettingField.Controls.Add(Me.SelectBtn_UnVisibleCheck)
        Me.CS_BasicSettingField.Controls.Add(Me.SelectBtn_MonoEffectCheck)
        Me.CS_BasicSettingField.Controls.Add(Me.InfoWnd_UnEnabledCheck)
        Me.CS_BasicSettingField.Controls.Add(Me.InfoPic_UnEnabledCheck)
        Me.CS_BasicSettingField.Controls.Add(Me.SelectForm_UnEnabledCheck)
        Me.CS_BasicSettingField.Location = New System.Drawing.Point(9, 3)
        Me.CS_BasicSettingField.Name = "CS_BasicSettingField"
        Me.CS_BasicSettingField.Size = New System.Drawing.Size(244, 132)
        Me.CS_BasicSettingField.TabIndex = 0
        Me.CS_BasicSettingField.TabStop = False
        Me.CS_BasicSettingField.Text = "基本設定"
        '
        'SelectBtn_UnVisibleCheck
        '
        Me.SelectBtn_UnVisibleCheck.AutoSize = True
        Me.SelectBtn_UnVisibleCheck.Location = New System.Drawing.Point(14, 108)
        Me.SelectBtn_UnVisibleCheck.Name = "SelectBtn_UnVisibleCheck"
        Me.SelectBtn_UnVisibleCheck.Size = New System.Drawing.Size(224, 16)
        Me.SelectBtn_UnVisibleCheck.TabIndex = 4
        Me.SelectBtn_UnVisibleCheck.Text = "キャラクター決定時に選択ボタンを消去する"
        Me.SelectBtn_UnVisibleCheck.UseVisualStyleBackColor = True
        '
        'SelectBtn_MonoEffectCheck
        '
        Me.SelectBtn_MonoEffectCheck.AutoSize = True
        Me.SelectBtn_MonoEffectCheck.Location = New System.Drawing.Point(14, 86)
        Me.SelectBtn_MonoEffectCheck.Name = "SelectBtn_MonoEffectCheck"
        Me.SelectBtn_MonoEffectCheck.Size = New System.Drawing.Size(183, 16)
        Me.SelectBtn_MonoEffectCheck.TabIndex = 3
        Me.SelectBtn_MonoEffectCheck.Text = "未選択ボタンをモノトーン表示する"
        Me.SelectBtn_MonoEffectCheck.UseVisualStyleBackColor = True
        '
        'InfoWnd_UnEnabledCheck
        '
        Me.InfoWnd_UnEnabledCheck.AutoSize = True
        Me.InfoWnd_UnEnabledCheck.Location = New System.Drawing.Point(14, 64)
        Me.InfoWnd_UnEnabledCheck.Name = "InfoWnd_UnEnabledCheck"
        Me.InfoWnd_UnEnabledCheck.Size = New System.Drawing.Size(185, 16)
        Me.InfoWnd_UnEnabledCheck.TabIndex = 2
        Me.InfoWnd_UnEnabledCheck.Text = "メッセージウィンドウを非表示にする"
        Me.InfoWnd_UnEnabledCheck.UseVisualStyleBackColor = True
        '
        'InfoPic_UnEnabledCheck
        '
        Me.InfoPic_UnEnabledCheck.AutoSize = True
        Me.InfoPic_UnEnabledCheck.Location = New System.Drawing.Point(14, 42)
        Me.InfoPic_UnEnabledCheck.Name = "InfoPic_UnEnabledCheck"
        Me.InfoPic_UnEnabledCheck.Size = New System.Drawing.Size(220, 16)
        Me.InfoPic_UnEnabledCheck.TabIndex = 1
        Me.InfoPic_UnEnabledCheck.Text = "キャラクター紹介グラフィックを非表示にする"
        Me.InfoPic_UnEnabledCheck.UseVisualStyleBackColor = True
        '
        'SelectForm_UnEnabledCheck
        '
        Me.SelectForm_UnEnabledCheck.AutoSize = True
        Me.SelectForm_UnEnabledCheck.Location = New System.Drawing.Point(14, 21)
        Me.SelectForm_UnEnabledCheck.Name = "SelectForm_UnEnabledCheck"
        Me.SelectForm_UnEnabledCheck.Size = New System.Drawing.Size(197, 16)
        Me.SelectForm_UnEnabledCheck.TabIndex = 0
        Me.SelectForm_UnEnabledCheck.Text = "キャラクター選択画面を非表示にする"
        Me.SelectForm_UnEnabledCheck.UseVisualStyleBackColor = True
        '
        'SelectBackGroundField
        '
        Me.SelectBackGroundField.Controls.Add(Me.CS_DummyField1)
        Me.SelectBackGroundField.Controls.Add(Me.SelectBgImgSetBtn)
        Me.SelectBackGroundField.Controls.Add(Me.SelectBgImgTxt)
        Me.SelectBackGroundField.Controls.Add(Me.SelectBgImgLabel)
        Me.SelectBackGroundField.Controls.Add(Me.SelectBgColorField)
        Me.SelectBackGroundField.Location = New System.Drawing.Point(9, 141)
        Me.SelectBackGroundField.Name = "SelectBackGroundField"
        Me.SelectBackGroundField.Size = New System.Drawing.Size(244, 92)
        Me.SelectBackGroundField.TabIndex = 1
        Me.SelectBackGroundField.TabStop = False
        Me.SelectBackGroundField.Text = "背景"
        '
        'CS_DummyField1
        '
        Me.CS_DummyField1.Location = New System.Drawing.Point(184, 39)
        Me.CS_DummyField1.Name = "CS_DummyField1"
        Me.CS_DummyField1.Size = New System.Drawing.Size(53, 46)
        Me.CS_DummyField1.TabIndex = 4
        Me.CS_DummyField1.TabStop = False
        '
        'SelectBgImgSetBtn
        '
        Me.SelectBgImgSetBtn.Location = New System.Drawing.Point(189, 14)
        Me.SelectBgImgSetBtn.Name = "SelectBgImgSetBtn"
        Me.SelectBgImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.SelectBgImgSetBtn.TabIndex = 2
        Me.SelectBgImgSetBtn.Text = "設定..."
        Me.SelectBgImgSetBtn.UseVisualStyleBackColor = True
        '
        'SelectBgImgTxt
        '
        Me.SelectBgImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.SelectBgImgTxt.Location = New System.Drawing.Point(88, 16)
        Me.SelectBgImgTxt.Name = "SelectBgImgTxt"
        Me.SelectBgImgTxt.ReadOnly = True
        Me.SelectBgImgTxt.Size = New System.Drawing.Size(95, 19)
        Me.SelectBgImgTxt.TabIndex = 1
        '
        'SelectBgImgLabel
        '
        Me.SelectBgImgLabel.AutoSize = True
        Me.SelectBgImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.SelectBgImgLabel.Name = "SelectBgImgLabel"
        Me.SelectBgImgLabel.Size = New System.Drawing.Size(72, 12)
        Me.SelectBgImgLabel.TabIndex = 0
        Me.SelectBgImgLabel.Text = "背景イメージ："
        '
        'SelectBgColorField
        '
        Me.SelectBgColorField.Controls.Add(Me.SelectBgColorSetBtn)
        Me.SelectBgColorField.Controls.Add(Me.SelectBgColorTransparentSetBtn)
        Me.SelectBgColorField.Controls.Add(Me.SelectBgColorLabel)
        Me.SelectBgColorField.Location = New System.Drawing.Point(7, 39)
        Me.SelectBgColorField.Name = "SelectBgColorField"
        Me.SelectBgColorField.Size = New System.Drawing.Size(171, 47)
        Me.SelectBgColorField.TabIndex = 3
        Me.SelectBgColorField.TabStop = False
        Me.SelectBgColorField.Text = "背景色"
        '
        'SelectBgColorSetBtn
        '
        Me.SelectBgColorSetBtn.Location = New System.Drawing.Point(63, 16)
        Me.SelectBgColorSetBtn.Name = "SelectBgColorSetBtn"
        Me.SelectBgColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.SelectBgColorSetBtn.TabIndex = 1
        Me.SelectBgColorSetBtn.Text = "変更..."
        Me.SelectBgColorSetBtn.UseVisualStyleBackColor = True
        '
        'SelectBgColorTransparentSetBtn
        '
        Me.SelectBgColorTransparentSetBtn.Location = New System.Drawing.Point(113, 16)
        Me.SelectBgColorTransparentSetBtn.Name = "SelectBgColorTransparentSetBtn"
        Me.SelectBgColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        Me.SelectBgColorTransparentSetBtn.TabIndex = 2
        Me.SelectBgColorTransparentSetBtn.Text = "透過色"
        Me.SelectBgColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'SelectBgColorLabel
        '
        Me.SelectBgColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.SelectBgColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SelectBgColorLabel.Location = New System.Drawing.Point(8, 20)
        Me.SelectBgColorLabel.Name = "SelectBgColorLabel"
        Me.SelectBgColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.SelectBgColorLabel.TabIndex = 0
        '
        'SelectSoundField
        '
        Me.SelectSoundField.Controls.Add(Me.InfoVoiceField)
        Me.SelectSoundField.Controls.Add(Me.SelectSESetBtn)
        Me.SelectSoundField.Controls.Add(Me.SelectSETxt)
    End Sub

End Class
