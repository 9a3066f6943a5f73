Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
		'GO_ImagePanel
		'
		Me.GO_ImagePanel.BackColor = System.Drawing.SystemColors.Control
		Me.GO_ImagePanel.Controls.Add(Me.TempGameOverPic)
		Me.GO_ImagePanel.Controls.Add(Me.GameOverPic)
		Me.GO_ImagePanel.Location = New System.Drawing.Point(10, 6)
		Me.GO_ImagePanel.Name = "GO_ImagePanel"
		Me.GO_ImagePanel.Size = New System.Drawing.Size(480, 480)
		Me.GO_ImagePanel.TabIndex = 0
		'
		'TempGameOverPic
		'
		Me.TempGameOverPic.BackColor = System.Drawing.Color.Transparent
		Me.TempGameOverPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TempGameOverPic.Location = New System.Drawing.Point(3, 3)
		Me.TempGameOverPic.Name = "TempGameOverPic"
		Me.TempGameOverPic.Size = New System.Drawing.Size(30, 30)
		Me.TempGameOverPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.TempGameOverPic.TabIndex = 120
		Me.TempGameOverPic.TabStop = False
		Me.TempGameOverPic.Visible = False
		'
		'GameOverPic
		'
		Me.GameOverPic.BackColor = System.Drawing.Color.Transparent
		Me.GameOverPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.GameOverPic.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GameOverPic.Location = New System.Drawing.Point(0, 0)
		Me.GameOverPic.Name = "GameOverPic"
		Me.GameOverPic.Size = New System.Drawing.Size(480, 480)
		Me.GameOverPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.GameOverPic.TabIndex = 11
		Me.GameOverPic.TabStop = False
		'
		'GO_PropertyField
		'
		Me.GO_PropertyField.Controls.Add(Me.GO_PropertyPanel)
		Me.GO_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GO_PropertyField.Location = New System.Drawing.Point(0, 0)
		Me.GO_PropertyField.Name = "GO_PropertyField"
		Me.GO_PropertyField.Size = New System.Drawing.Size(286, 536)
		Me.GO_PropertyField.TabIndex = 0
		Me.GO_PropertyField.TabStop = False
		Me.GO_PropertyField.Text = "プロパティ"
		'
		'GO_PropertyPanel
		'
		Me.GO_PropertyPanel.AutoScroll = True
		Me.GO_PropertyPanel.Controls.Add(Me.GameOverBGMField)
		Me.GO_PropertyPanel.Controls.Add(Me.GameOverGraphicsField)
		Me.GO_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GO_PropertyPanel.Location = New System.Drawing.Point(3, 15)
		Me.GO_PropertyPanel.Name = "GO_PropertyPanel"
		Me.GO_PropertyPanel.Size = New System.Drawing.Size(280, 518)
		Me.GO_PropertyPanel.TabIndex = 0
		'
		'GameOverBGMField
		'
		Me.GameOverBGMField.Controls.Add(Me.GameOverBGMSetBtn)
		Me.GameOverBGMField.Controls.Add(Me.GameOverBGMTxt)
		Me.GameOverBGMField.Location = New System.Drawing.Point(9, 309)
		Me.GameOverBGMField.Name = "GameOverBGMField"
		Me.GameOverBGMField.Size = New System.Drawing.Size(244, 46)
		Me.GameOverBGMField.TabIndex = 1
		Me.GameOverBGMField.TabStop = False
		Me.GameOverBGMField.Text = "BGM"
		'
		'GameOverBGMSetBtn
		'
		Me.GameOverBGMSetBtn.Location = New System.Drawing.Point(182, 17)
		Me.GameOverBGMSetBtn.Name = "GameOverBGMSetBtn"
		Me.GameOverBGMSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GameOverBGMSetBtn.TabIndex = 1
		Me.GameOverBGMSetBtn.Text = "設定..."
		Me.GameOverBGMSetBtn.UseVisualStyleBackColor = True
		'
		'GameOverBGMTxt
		'
		Me.GameOverBGMTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GameOverBGMTxt.Location = New System.Drawing.Point(103, 19)
		Me.GameOverBGMTxt.Name = "GameOverBGMTxt"
		Me.GameOverBGMTxt.ReadOnly = True
		Me.GameOverBGMTxt.Size = New System.Drawing.Size(73, 19)
		Me.GameOverBGMTxt.TabIndex = 0
		'
		'GameOverGraphicsField
		'
		Me.GameOverGraphicsField.Controls.Add(Me.GameOverOptionField)
		Me.GameOverGraphicsField.Controls.Add(Me.GO_CharGraphicsField)
		Me.GameOverGraphicsField.Controls.Add(Me.GO_CommonGraphicsField)
		Me.GameOverGraphicsField.Location = New System.Drawing.Point(9, 3)
		Me.GameOverGraphicsField.Name = "GameOverGraphicsField"
		Me.GameOverGraphicsField.Size = New System.Drawing.Size(244, 300)
		Me.GameOverGraphicsField.TabIndex = 0
		Me.GameOverGraphicsField.TabStop = False
		Me.GameOverGraphicsField.Text = "ゲームオーバーグラフィック"
		'
		'GameOverOptionField
		'
		Me.GameOverOptionField.Controls.Add(Me.GameOverOptCheck)
		Me.GameOverOptionField.Location = New System.Drawing.Point(7, 18)
		Me.GameOverOptionField.Name = "GameOverOptionField"
		Me.GameOverOptionField.Size = New System.Drawing.Size(230, 47)
		Me.GameOverOptionField.TabIndex = 0
		Me.GameOverOptionField.TabStop = False
		Me.GameOverOptionField.Text = "オプション"
		'
		'GameOverOptCheck
		'
		Me.GameOverOptCheck.AutoSize = True
		Me.GameOverOptCheck.Location = New System.Drawing.Point(10, 18)
		Me.GameOverOptCheck.Name = "GameOverOptCheck"
		Me.GameOverOptCheck.Size = New System.Drawing.Size(196, 16)
		Me.GameOverOptCheck.TabIndex = 0
		Me.GameOverOptCheck.Text = "キャラクター別にグラフィックを設定する"
		Me.GameOverOptCheck.UseVisualStyleBackColor = True
		'
		'GO_CharGraphicsField
		'
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char6ImgPrev)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char5ImgPrev)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char4ImgPrev)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char6ImgSetBtn)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char6ImgTxt)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char5ImgSetBtn)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char5ImgTxt)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char4ImgSetBtn)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char4ImgTxt)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char3ImgPrev)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char2ImgPrev)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char1ImgPrev)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char3ImgSetBtn)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char3ImgTxt)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char2ImgSetBtn)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char2ImgTxt)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char1ImgSetBtn)
		Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char1ImgTxt)
		Me.GO_CharGraphicsField.Enabled = False
		Me.GO_CharGraphicsField.Location = New System.Drawing.Point(7, 124)
		Me.GO_CharGraphicsField.Name = "GO_CharGraphicsField"
		Me.GO_CharGraphicsField.Size = New System.Drawing.Size(230, 169)
		Me.GO_CharGraphicsField.TabIndex = 2
		Me.GO_CharGraphicsField.TabStop = False
		Me.GO_CharGraphicsField.Text = "キャラクター別グラフィック"
		'
		'GO_Char6ImgPrev
		'
		Me.GO_Char6ImgPrev.AutoSize = True
		Me.GO_Char6ImgPrev.Location = New System.Drawing.Point(6, 141)
		Me.GO_Char6ImgPrev.Name = "GO_Char6ImgPrev"
		Me.GO_Char6ImgPrev.Size = New System.Drawing.Size(87, 16)
		Me.GO_Char6ImgPrev.TabIndex = 15
		Me.GO_Char6ImgPrev.TabStop = True
		Me.GO_Char6ImgPrev.Tag = "5"
		Me.GO_Char6ImgPrev.Text = "キャラクター6："
		Me.GO_Char6ImgPrev.UseVisualStyleBackColor = True
		'
		'GO_Char5ImgPrev
		'
		Me.GO_Char5ImgPrev.AutoSize = True
		Me.GO_Char5ImgPrev.Location = New System.Drawing.Point(6, 116)
		Me.GO_Char5ImgPrev.Name = "GO_Char5ImgPrev"
		Me.GO_Char5ImgPrev.Size = New System.Drawing.Size(87, 16)
		Me.GO_Char5ImgPrev.TabIndex = 12
		Me.GO_Char5ImgPrev.TabStop = True
		Me.GO_Char5ImgPrev.Tag = "4"
		Me.GO_Char5ImgPrev.Text = "キャラクター5："
		Me.GO_Char5ImgPrev.UseVisualStyleBackColor = True
		'
		'GO_Char4ImgPrev
		'
		Me.GO_Char4ImgPrev.AutoSize = True
		Me.GO_Char4ImgPrev.Location = New System.Drawing.Point(6, 92)
		Me.GO_Char4ImgPrev.Name = "GO_Char4ImgPrev"
		Me.GO_Char4ImgPrev.Size = New System.Drawing.Size(87, 16)
		Me.GO_Char4ImgPrev.TabIndex = 9
		Me.GO_Char4ImgPrev.TabStop = True
		Me.GO_Char4ImgPrev.Tag = "3"
		Me.GO_Char4ImgPrev.Text = "キャラクター4："
		Me.GO_Char4ImgPrev.UseVisualStyleBackColor = True
		'
		'GO_Char6ImgSetBtn
		'
		Me.GO_Char6ImgSetBtn.Location = New System.Drawing.Point(172, 137)
		Me.GO_Char6ImgSetBtn.Name = "GO_Char6ImgSetBtn"
		Me.GO_Char6ImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_Char6ImgSetBtn.TabIndex = 17
		Me.GO_Char6ImgSetBtn.Tag = "5"
		Me.GO_Char6ImgSetBtn.Text = "設定..."
		Me.GO_Char6ImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_Char6ImgTxt
		'
		Me.GO_Char6ImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_Char6ImgTxt.Location = New System.Drawing.Point(93, 140)
		Me.GO_Char6ImgTxt.Name = "GO_Char6ImgTxt"
		Me.GO_Char6ImgTxt.ReadOnly = True
		Me.GO_Char6ImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_Char6ImgTxt.TabIndex = 16
		Me.GO_Char6ImgTxt.Tag = ""
		'
		'GO_Char5ImgSetBtn
		'
		Me.GO_Char5ImgSetBtn.Location = New System.Drawing.Point(172, 113)
		Me.GO_Char5ImgSetBtn.Name = "GO_Char5ImgSetBtn"
		Me.GO_Char5ImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_Char5ImgSetBtn.TabIndex = 14
		Me.GO_Char5ImgSetBtn.Tag = "4"
		Me.GO_Char5ImgSetBtn.Text = "設定..."
		Me.GO_Char5ImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_Char5ImgTxt
		'
		Me.GO_Char5ImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_Char5ImgTxt.Location = New System.Drawing.Point(93, 116)
		Me.GO_Char5ImgTxt.Name = "GO_Char5ImgTxt"
		Me.GO_Char5ImgTxt.ReadOnly = True
		Me.GO_Char5ImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_Char5ImgTxt.TabIndex = 13
		Me.GO_Char5ImgTxt.Tag = ""
		'
		'GO_Char4ImgSetBtn
		'
		Me.GO_Char4ImgSetBtn.Location = New System.Drawing.Point(172, 89)
		Me.GO_Char4ImgSetBtn.Name = "GO_Char4ImgSetBtn"
		Me.GO_Char4ImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_Char4ImgSetBtn.TabIndex = 11
		Me.GO_Char4ImgSetBtn.Tag = "3"
		Me.GO_Char4ImgSetBtn.Text = "設定..."
		Me.GO_Char4ImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_Char4ImgTxt
		'
		Me.GO_Char4ImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_Char4ImgTxt.Location = New System.Drawing.Point(93, 92)
		Me.GO_Char4ImgTxt.Name = "GO_Char4ImgTxt"
		Me.GO_Char4ImgTxt.ReadOnly = True
		Me.GO_Char4ImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_Char4ImgTxt.TabIndex = 10
		Me.GO_Char4ImgTxt.Tag = ""
		'
		'GO_Char3ImgPrev
		'
		Me.GO_Char3ImgPrev.AutoSize = True
		Me.GO_Char3ImgPrev.Location = New System.Drawing.Point(6, 68)
		Me.GO_Char3ImgPrev.Name = "GO_Char3ImgPrev"
		Me.GO_Char3ImgPrev.Size = New System.Drawing.Size(87, 16)
		Me.GO_Char3ImgPrev.TabIndex = 6
		Me.GO_Char3ImgPrev.TabStop = True
		Me.GO_Char3ImgPrev.Tag = "2"
		Me.GO_Char3ImgPrev.Text = "キャラクター3："
		Me.GO_Char3ImgPrev.UseVisualStyleBackColor = True
		'
		'GO_Char2ImgPrev
		'
		Me.GO_Char2ImgPrev.AutoSize = True
		Me.GO_Char2ImgPrev.Location = New System.Drawing.Point(6, 44)
		Me.GO_Char2ImgPrev.Name = "GO_Char2ImgPrev"
		Me.GO_Char2ImgPrev.Size = New System.Drawing.Size(87, 16)
		Me.GO_Char2ImgPrev.TabIndex = 3
		Me.GO_Char2ImgPrev.TabStop = True
		Me.GO_Char2ImgPrev.Tag = "1"
		Me.GO_Char2ImgPrev.Text = "キャラクター2："
		Me.GO_Char2ImgPrev.UseVisualStyleBackColor = True
		'
		'GO_Char1ImgPrev
		'
		Me.GO_Char1ImgPrev.AutoSize = True
		Me.GO_Char1ImgPrev.Location = New System.Drawing.Point(6, 20)
		Me.GO_Char1ImgPrev.Name = "GO_Char1ImgPrev"
		Me.GO_Char1ImgPrev.Size = New System.Drawing.Size(87, 16)
		Me.GO_Char1ImgPrev.TabIndex = 0
		Me.GO_Char1ImgPrev.TabStop = True
		Me.GO_Char1ImgPrev.Tag = "0"
		Me.GO_Char1ImgPrev.Text = "キャラクター1："
		Me.GO_Char1ImgPrev.UseVisualStyleBackColor = True
		'
		'GO_Char3ImgSetBtn
		'
		Me.GO_Char3ImgSetBtn.Location = New System.Drawing.Point(172, 65)
		Me.GO_Char3ImgSetBtn.Name = "GO_Char3ImgSetBtn"
		Me.GO_Char3ImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_Char3ImgSetBtn.TabIndex = 8
		Me.GO_Char3ImgSetBtn.Tag = "2"
		Me.GO_Char3ImgSetBtn.Text = "設定..."
		Me.GO_Char3ImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_Char3ImgTxt
		'
		Me.GO_Char3ImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_Char3ImgTxt.Location = New System.Drawing.Point(93, 68)
		Me.GO_Char3ImgTxt.Name = "GO_Char3ImgTxt"
		Me.GO_Char3ImgTxt.ReadOnly = True
		Me.GO_Char3ImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_Char3ImgTxt.TabIndex = 7
		Me.GO_Char3ImgTxt.Tag = ""
		'
		'GO_Char2ImgSetBtn
		'
		Me.GO_Char2ImgSetBtn.Location = New System.Drawing.Point(172, 41)
		Me.GO_Char2ImgSetBtn.Name = "GO_Char2ImgSetBtn"
		Me.GO_Char2ImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_Char2ImgSetBtn.TabIndex = 5
		Me.GO_Char2ImgSetBtn.Tag = "1"
		Me.GO_Char2ImgSetBtn.Text = "設定..."
		Me.GO_Char2ImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_Char2ImgTxt
		'
		Me.GO_Char2ImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_Char2ImgTxt.Location = New System.Drawing.Point(93, 44)
		Me.GO_Char2ImgTxt.Name = "GO_Char2ImgTxt"
		Me.GO_Char2ImgTxt.ReadOnly = True
		Me.GO_Char2ImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_Char2ImgTxt.TabIndex = 4
		Me.GO_Char2ImgTxt.Tag = ""
		'
		'GO_Char1ImgSetBtn
		'
		Me.GO_Char1ImgSetBtn.Location = New System.Drawing.Point(172, 17)
		Me.GO_Char1ImgSetBtn.Name = "GO_Char1ImgSetBtn"
		Me.GO_Char1ImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_Char1ImgSetBtn.TabIndex = 2
		Me.GO_Char1ImgSetBtn.Tag = "0"
		Me.GO_Char1ImgSetBtn.Text = "設定..."
		Me.GO_Char1ImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_Char1ImgTxt
		'
		Me.GO_Char1ImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_Char1ImgTxt.Location = New System.Drawing.Point(93, 20)
		Me.GO_Char1ImgTxt.Name = "GO_Char1ImgTxt"
		Me.GO_Char1ImgTxt.ReadOnly = True
		Me.GO_Char1ImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_Char1ImgTxt.TabIndex = 1
		Me.GO_Char1ImgTxt.Tag = ""
		'
		'GO_CommonGraphicsField
		'
		Me.GO_CommonGraphicsField.Controls.Add(Me.GO_CommonImgSetBtn)
		Me.GO_CommonGraphicsField.Controls.Add(Me.GO_CommonImgTxt)
		Me.GO_CommonGraphicsField.Location = New System.Drawing.Point(7, 71)
		Me.GO_CommonGraphicsField.Name = "GO_CommonGraphicsField"
		Me.GO_CommonGraphicsField.Size = New System.Drawing.Size(230, 47)
		Me.GO_CommonGraphicsField.TabIndex = 1
		Me.GO_CommonGraphicsField.TabStop = False
		Me.GO_CommonGraphicsField.Text = "共通グラフィック"
		'
		'GO_CommonImgSetBtn
		'
		Me.GO_CommonImgSetBtn.Location = New System.Drawing.Point(172, 18)
		Me.GO_CommonImgSetBtn.Name = "GO_CommonImgSetBtn"
		Me.GO_CommonImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.GO_CommonImgSetBtn.TabIndex = 1
		Me.GO_CommonImgSetBtn.Text = "設定..."
		Me.GO_CommonImgSetBtn.UseVisualStyleBackColor = True
		'
		'GO_CommonImgTxt
		'
		Me.GO_CommonImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.GO_CommonImgTxt.Location = New System.Drawing.Point(93, 20)
		Me.GO_CommonImgTxt.Name = "GO_CommonImgTxt"
		Me.GO_CommonImgTxt.ReadOnly = True
		Me.GO_CommonImgTxt.Size = New System.Drawing.Size(73, 19)
		Me.GO_CommonImgTxt.TabIndex = 0
		'
		'StaffrollPage
		'
		Me.StaffrollPage.Controls.Add(Me.SR_EditField)
		Me.StaffrollPage.Controls.Add(Me.SR_PropertyField)
		Me.StaffrollPage.Location = New System.Drawing.Point(4, 22)
		Me.StaffrollPage.Name = "StaffrollPage"
		Me.StaffrollPage.Size = New System.Drawing.Size(796, 536)
		Me.StaffrollPage.TabIndex = 8
		Me.StaffrollPage.Text = "スタッフロール"
		Me.StaffrollPage.UseVisualStyleBackColor = True
		'
		'SR_EditField
		'
		Me.SR_EditField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.SR_EditField.Controls.Add(Me.StaffrollSettingField)
		Me.SR_EditField.Controls.Add(Me.StaffrollEditTxt)
		Me.SR_EditField.Location = New System.Drawing.Point(0, 0)
		Me.SR_EditField.Name = "SR_EditField"
		Me.SR_EditField.Size = New System.Drawing.Size(499, 533)
		Me.SR_EditField.TabIndex = 0
		Me.SR_EditField.TabStop = False
		Me.SR_EditField.Text = "エディット"
		'
		'StaffrollSettingField
		'
		Me.StaffrollSettingField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.StaffrollSettingField.Controls.Add(Me.StaffrollPrevBtn)
		Me.StaffrollSettingField.Controls.Add(Me.SR_FormFeedInsBtn)
		Me.StaffrollSettingField.Location = New System.Drawing.Point(395, 11)
		Me.StaffrollSettingField.Name = "StaffrollSettingField"
		Me.StaffrollSettingField.Size = New System.Drawing.Size(97, 89)
		Me.StaffrollSettingField.TabIndex = 1
		Me.StaffrollSettingField.TabStop = False
		'
		'StaffrollPrevBtn
		'
		Me.StaffrollPrevBtn.Location = New System.Drawing.Point(8, 52)
		Me.StaffrollPrevBtn.Name = "StaffrollPrevBtn"
		Me.StaffrollPrevBtn.Size = New System.Drawing.Size(79, 23)
		Me.StaffrollPrevBtn.TabIndex = 1
		Me.StaffrollPrevBtn.Text = "プレビュー"
		Me.StaffrollPrevBtn.UseVisualStyleBackColor = True
		'
		'SR_FormFeedInsBtn
		'
		Me.SR_FormFeedInsBtn.Location = New System.Drawing.Point(8, 18)
		Me.SR_FormFeedInsBtn.Name = "SR_FormFeedInsBtn"
		Me.SR_FormFeedInsBtn.Size = New System.Drawing.Size(79, 23)
		Me.SR_FormFeedInsBtn.TabIndex = 0
		Me.SR_FormFeedInsBtn.Text = "改ページ挿入"
		Me.SR_FormFeedInsBtn.UseVisualStyleBackColor = True
		'
		'StaffrollEditTxt
		'
		Me.StaffrollEditTxt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.StaffrollEditTxt.Location = New System.Drawing.Point(12, 18)
		Me.StaffrollEditTxt.Multiline = True
		Me.StaffrollEditTxt.Name = "StaffrollEditTxt"
		Me.StaffrollEditTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.StaffrollEditTxt.Size = New System.Drawing.Size(375, 505)
		Me.StaffrollEditTxt.TabIndex = 0
		'
		'SR_PropertyField
		'
		Me.SR_PropertyField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.SR_PropertyField.Controls.Add(Me.StaffrollPrevImgField)
		Me.SR_PropertyField.Controls.Add(Me.StaffrollBGMField)
		Me.SR_PropertyField.Controls.Add(Me.StaffrollModeField)
		Me.SR_PropertyField.Location = New System.Drawing.Point(505, 0)
		Me.SR_PropertyField.Name = "SR_PropertyField"
		Me.SR_PropertyField.Size = New System.Drawing.Size(288, 533)
		Me.SR_PropertyField.TabIndex = 1
		Me.SR_PropertyField.TabStop = False
		Me.SR_PropertyField.Text = "プロパティ"
		'
		'StaffrollPrevImgField
		'
		Me.StaffrollPrevImgField.Controls.Add(Me.StaffrollPrevImgSetBtn)
		Me.StaffrollPrevImgField.Controls.Add(Me.StaffrollPrevImgTxt)
		Me.StaffrollPrevImgField.Location = New System.Drawing.Point(146, 92)
		Me.StaffrollPrevImgField.Name = "StaffrollPrevImgField"
		Me.StaffrollPrevImgField.Size = New System.Drawing.Size(134, 46)
		Me.StaffrollPrevImgField.TabIndex = 2
		Me.StaffrollPrevImgField.TabStop = False
		Me.StaffrollPrevImgField.Text = "プレビュー用イメージ"
		'
		'StaffrollPrevImgSetBtn
		'
		Me.StaffrollPrevImgSetBtn.Location = New System.Drawing.Point(76, 15)
		Me.StaffrollPrevImgSetBtn.Name = "StaffrollPrevImgSetBtn"
		Me.StaffrollPrevImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.StaffrollPrevImgSetBtn.TabIndex = 1
		Me.StaffrollPrevImgSetBtn.Text = "設定..."
		Me.StaffrollPrevImgSetBtn.UseVisualStyleBackColor = True
		'
		'StaffrollPrevImgTxt
		'
		Me.StaffrollPrevImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.StaffrollPrevImgTxt.Location = New System.Drawing.Point(12, 17)
		Me.StaffrollPrevImgTxt.Name = "StaffrollPrevImgTxt"
		Me.StaffrollPrevImgTxt.ReadOnly = True
		Me.StaffrollPrevImgTxt.Size = New System.Drawing.Size(58, 19)
		Me.StaffrollPrevImgTxt.TabIndex = 0
		'
		'StaffrollBGMField
		'
		Me.StaffrollBGMField.Controls.Add(Me.StaffrollBGMSetBtn)
		Me.StaffrollBGMField.Controls.Add(Me.StaffrollBGMTxt)
		Me.StaffrollBGMField.Location = New System.Drawing.Point(7, 92)
		Me.StaffrollBGMField.Name = "StaffrollBGMField"
		Me.StaffrollBGMField.Size = New System.Drawing.Size(133, 46)
		Me.StaffrollBGMField.TabIndex = 1
		Me.StaffrollBGMField.TabStop = False
		Me.StaffrollBGMField.Text = "BGM"
		'
		'StaffrollBGMSetBtn
		'
		Me.StaffrollBGMSetBtn.Location = New System.Drawing.Point(76, 15)
		Me.StaffrollBGMSetBtn.Name = "StaffrollBGMSetBtn"
		Me.StaffrollBGMSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.StaffrollBGMSetBtn.TabIndex = 1
		Me.StaffrollBGMSetBtn.Text = "設定..."
		Me.StaffrollBGMSetBtn.UseVisualStyleBackColor = True
		'
		'StaffrollBGMTxt
		'
		Me.StaffrollBGMTxt.BackColor = System.Drawing.SystemColors.Window
		Me.StaffrollBGMTxt.Location = New System.Drawing.Point(12, 17)
		Me.StaffrollBGMTxt.Name = "StaffrollBGMTxt"
		Me.StaffrollBGMTxt.ReadOnly = True
		Me.StaffrollBGMTxt.Size = New System.Drawing.Size(58, 19)
		Me.StaffrollBGMTxt.TabIndex = 0
		'
		'StaffrollModeField
		'
		Me.StaffrollModeField.Controls.Add(Me.StaffrollMode2)
		Me.StaffrollModeField.Controls.Add(Me.StaffrollMode1)
		Me.StaffrollModeField.Location = New System.Drawing.Point(7, 18)
		Me.StaffrollModeField.Name = "StaffrollModeField"
		Me.StaffrollModeField.Size = New System.Drawing.Size(273, 68)
		Me.StaffrollModeField.TabIndex = 0
		Me.StaffrollModeField.TabStop = False
		Me.StaffrollModeField.Text = "スタッフロールモード"
		'
		'StaffrollMode2
		'
		Me.StaffrollMode2.AutoSize = True
		Me.StaffrollMode2.Location = New System.Drawing.Point(12, 40)
		Me.StaffrollMode2.Name = "StaffrollMode2"
		Me.StaffrollMode2.Size = New System.Drawing.Size(203, 16)
		Me.StaffrollMode2.TabIndex = 1
		Me.StaffrollMode2.TabStop = True
		Me.StaffrollMode2.Text = "背景グラフィックをブラックアウトして表示"
		Me.StaffrollMode2.UseVisualStyleBackColor = True
		'
		'StaffrollMode1
		'
		Me.StaffrollMode1.AutoSize = True
		Me.StaffrollMode1.Location = New System.Drawing.Point(12, 18)
		Me.StaffrollMode1.Name = "StaffrollMode1"
		Me.StaffrollMode1.Size = New System.Drawing.Size(254, 16)
		Me.StaffrollMode1.TabIndex = 0
		Me.StaffrollMode1.TabStop = True
		Me.StaffrollMode1.Text = "背景グラフィックをセピア色にフェードアウトして表示"
		Me.StaffrollMode1.UseVisualStyleBackColor = True
		'
		'QuestionEditPage
		'
		Me.QuestionEditPage.Controls.Add(Me.FileManagementField)
		Me.QuestionEditPage.Controls.Add(Me.QuestionEditField)
		Me.QuestionEditPage.Controls.Add(Me.QuestionNameEditField)
		Me.QuestionEditPage.Controls.Add(Me.RomanSettingField)
		Me.QuestionEditPage.Location = New System.Drawing.Point(4, 22)
		Me.QuestionEditPage.Name = "QuestionEditPage"
		Me.QuestionEditPage.Size = New System.Drawing.Size(796, 536)
		Me.QuestionEditPage.TabIndex = 12
		Me.QuestionEditPage.Text = "問題作成"
		Me.QuestionEditPage.UseVisualStyleBackColor = True
		'
		'FileManagementField
		'
		Me.FileManagementField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.FileManagementField.Controls.Add(Me.FileManagementLabel)
		Me.FileManagementField.Controls.Add(Me.QuestionFileSaveBtn)
		Me.FileManagementField.Controls.Add(Me.QuestionFileRestoreBtn)
		Me.FileManagementField.Location = New System.Drawing.Point(2, 446)
		Me.FileManagementField.Name = "FileManagementField"
		Me.FileManagementField.Size = New System.Drawing.Size(220, 87)
		Me.FileManagementField.TabIndex = 2
		Me.FileManagementField.TabStop = False
		Me.FileManagementField.Text = "ファイル管理"
		'
		'FileManagementLabel
		'
		Me.FileManagementLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FileManagementLabel.Location = New System.Drawing.Point(15, 20)
		Me.FileManagementLabel.Name = "FileManagementLabel"
		Me.FileManagementLabel.Size = New System.Drawing.Size(187, 29)
		Me.FileManagementLabel.TabIndex = 0
		Me.FileManagementLabel.Text = "問題データをプロジェクトファイル以外のファイルに保存＆復元します"
		'
		'QuestionFileSaveBtn
		'
		Me.QuestionFileSaveBtn.Location = New System.Drawing.Point(105, 55)
		Me.QuestionFileSaveBtn.Name = "QuestionFileSaveBtn"
		Me.QuestionFileSaveBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionFileSaveBtn.TabIndex = 1
		Me.QuestionFileSaveBtn.Text = "保存"
		Me.QuestionFileSaveBtn.UseVisualStyleBackColor = True
		'
		'QuestionFileRestoreBtn
		'
		Me.QuestionFileRestoreBtn.Location = New System.Drawing.Point(156, 55)
		Me.QuestionFileRestoreBtn.Name = "QuestionFileRestoreBtn"
		Me.QuestionFileRestoreBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionFileRestoreBtn.TabIndex = 2
		Me.QuestionFileRestoreBtn.Text = "復元"
		Me.QuestionFileRestoreBtn.UseVisualStyleBackColor = True
		'
		'QuestionEditField
		'
		Me.QuestionEditField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.QuestionEditField.Controls.Add(Me.QuestionMoveField)
		Me.QuestionEditField.Controls.Add(Me.QuestionEditBtn)
		Me.QuestionEditField.Controls.Add(Me.QuestionDelBtn)
		Me.QuestionEditField.Controls.Add(Me.QuestionAddBtn)
		Me.QuestionEditField.Controls.Add(Me.QuestionList)
		Me.QuestionEditField.Location = New System.Drawing.Point(228, 5)
		Me.QuestionEditField.Name = "QuestionEditField"
		Me.QuestionEditField.Size = New System.Drawing.Size(565, 528)
		Me.QuestionEditField.TabIndex = 3
		Me.QuestionEditField.TabStop = False
		Me.QuestionEditField.Text = "問題"
		'
		'QuestionMoveField
		'
		Me.QuestionMoveField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.QuestionMoveField.Controls.Add(Me.QuestionDownBtn)
		Me.QuestionMoveField.Controls.Add(Me.QuestionUpBtn)
		Me.QuestionMoveField.Location = New System.Drawing.Point(422, 470)
		Me.QuestionMoveField.Name = "QuestionMoveField"
		Me.QuestionMoveField.Size = New System.Drawing.Size(117, 52)
		Me.QuestionMoveField.TabIndex = 4
		Me.QuestionMoveField.TabStop = False
		Me.QuestionMoveField.Text = "移動"
		'
		'QuestionDownBtn
		'
		Me.QuestionDownBtn.Location = New System.Drawing.Point(62, 18)
		Me.QuestionDownBtn.Name = "QuestionDownBtn"
		Me.QuestionDownBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionDownBtn.TabIndex = 1
		Me.QuestionDownBtn.Tag = ""
		Me.QuestionDownBtn.Text = "▼"
		Me.QuestionDownBtn.UseVisualStyleBackColor = True
		'
		'QuestionUpBtn
		'
		Me.QuestionUpBtn.Location = New System.Drawing.Point(11, 18)
		Me.QuestionUpBtn.Name = "QuestionUpBtn"
		Me.QuestionUpBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionUpBtn.TabIndex = 0
		Me.QuestionUpBtn.Tag = ""
		Me.QuestionUpBtn.Text = "▲"
		Me.QuestionUpBtn.UseVisualStyleBackColor = True
		'
		'QuestionEditBtn
		'
		Me.QuestionEditBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.QuestionEditBtn.Location = New System.Drawing.Point(320, 488)
		Me.QuestionEditBtn.Name = "QuestionEditBtn"
		Me.QuestionEditBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionEditBtn.TabIndex = 2
		Me.QuestionEditBtn.Tag = ""
		Me.QuestionEditBtn.Text = "編集"
		Me.QuestionEditBtn.UseVisualStyleBackColor = True
		'
		'QuestionDelBtn
		'
		Me.QuestionDelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.QuestionDelBtn.Location = New System.Drawing.Point(371, 488)
		Me.QuestionDelBtn.Name = "QuestionDelBtn"
		Me.QuestionDelBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionDelBtn.TabIndex = 3
		Me.QuestionDelBtn.Tag = ""
		Me.QuestionDelBtn.Text = "削除"
		Me.QuestionDelBtn.UseVisualStyleBackColor = True
		'
		'QuestionAddBtn
		'
		Me.QuestionAddBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.QuestionAddBtn.Location = New System.Drawing.Point(269, 488)
		Me.QuestionAddBtn.Name = "QuestionAddBtn"
		Me.QuestionAddBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionAddBtn.TabIndex = 1
		Me.QuestionAddBtn.Tag = ""
		Me.QuestionAddBtn.Text = "追加"
		Me.QuestionAddBtn.UseVisualStyleBackColor = True
		'
		'QuestionList
		'
		Me.QuestionList.AllowUserToAddRows = False
		Me.QuestionList.AllowUserToDeleteRows = False
		Me.QuestionList.AllowUserToResizeColumns = False
		Me.QuestionList.AllowUserToResizeRows = False
		Me.QuestionList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left) _
		            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.QuestionList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.QuestionList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.QuestionList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QuestionList_Kana, Me.QuestionList_Question, Me.QuestionList_Roman})
		Me.QuestionList.Location = New System.Drawing.Point(15, 20)
		Me.QuestionList.MultiSelect = False
		Me.QuestionList.Name = "QuestionList"
		Me.QuestionList.ReadOnly = True
		Me.QuestionList.RowHeadersVisible = False
		Me.QuestionList.RowTemplate.Height = 21
		Me.QuestionList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.QuestionList.Size = New System.Drawing.Size(534, 441)
		Me.QuestionList.StandardTab = True
		Me.QuestionList.TabIndex = 0
		Me.QuestionList.Tag = ""
		'
		'QuestionList_Kana
		'
		Me.QuestionList_Kana.FillWeight = 77.19129!
		Me.QuestionList_Kana.HeaderText = "かな"
		Me.QuestionList_Kana.Name = "QuestionList_Kana"
		Me.QuestionList_Kana.ReadOnly = True
		Me.QuestionList_Kana.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'QuestionList_Question
		'
		Me.QuestionList_Question.FillWeight = 78.05969!
		Me.QuestionList_Question.HeaderText = "問題"
		Me.QuestionList_Question.Name = "QuestionList_Question"
		Me.QuestionList_Question.ReadOnly = True
		Me.QuestionList_Question.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'QuestionList_Roman
		'
		Me.QuestionList_Roman.FillWeight = 78.21805!
		Me.QuestionList_Roman.HeaderText = "ローマ字"
		Me.QuestionList_Roman.Name = "QuestionList_Roman"
		Me.QuestionList_Roman.ReadOnly = True
		Me.QuestionList_Roman.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'QuestionNameEditField
		'
		Me.QuestionNameEditField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.QuestionNameEditField.Controls.Add(Me.QuestionNameEditBtn)
		Me.QuestionNameEditField.Controls.Add(Me.QuestionNameMoveField)
		Me.QuestionNameEditField.Controls.Add(Me.QuestionNameDelBtn)
		Me.QuestionNameEditField.Controls.Add(Me.QuestionNameAddBtn)
		Me.QuestionNameEditField.Controls.Add(Me.QuestionNameList)
		Me.QuestionNameEditField.Location = New System.Drawing.Point(2, 5)
		Me.QuestionNameEditField.Name = "QuestionNameEditField"
		Me.QuestionNameEditField.Size = New System.Drawing.Size(220, 194)
		Me.QuestionNameEditField.TabIndex = 0
		Me.QuestionNameEditField.TabStop = False
		Me.QuestionNameEditField.Text = "問題名"
		'
		'QuestionNameEditBtn
		'
		Me.QuestionNameEditBtn.Location = New System.Drawing.Point(156, 49)
		Me.QuestionNameEditBtn.Name = "QuestionNameEditBtn"
		Me.QuestionNameEditBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionNameEditBtn.TabIndex = 2
		Me.QuestionNameEditBtn.Tag = ""
		Me.QuestionNameEditBtn.Text = "編集"
		Me.QuestionNameEditBtn.UseVisualStyleBackColor = True
		'
		'QuestionNameMoveField
		'
		Me.QuestionNameMoveField.Controls.Add(Me.QuestionNameDownBtn)
		Me.QuestionNameMoveField.Controls.Add(Me.QuestionNameUpBtn)
		Me.QuestionNameMoveField.Location = New System.Drawing.Point(145, 107)
		Me.QuestionNameMoveField.Name = "QuestionNameMoveField"
		Me.QuestionNameMoveField.Size = New System.Drawing.Size(66, 81)
		Me.QuestionNameMoveField.TabIndex = 4
		Me.QuestionNameMoveField.TabStop = False
		Me.QuestionNameMoveField.Tag = ""
		Me.QuestionNameMoveField.Text = "移動"
		'
		'QuestionNameDownBtn
		'
		Me.QuestionNameDownBtn.Location = New System.Drawing.Point(11, 47)
		Me.QuestionNameDownBtn.Name = "QuestionNameDownBtn"
		Me.QuestionNameDownBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionNameDownBtn.TabIndex = 1
		Me.QuestionNameDownBtn.Tag = ""
		Me.QuestionNameDownBtn.Text = "▼"
		Me.QuestionNameDownBtn.UseVisualStyleBackColor = True
		'
		'QuestionNameUpBtn
		'
		Me.QuestionNameUpBtn.Location = New System.Drawing.Point(11, 18)
		Me.QuestionNameUpBtn.Name = "QuestionNameUpBtn"
		Me.QuestionNameUpBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionNameUpBtn.TabIndex = 0
		Me.QuestionNameUpBtn.Tag = ""
		Me.QuestionNameUpBtn.Text = "▲"
		Me.QuestionNameUpBtn.UseVisualStyleBackColor = True
		'
		'QuestionNameDelBtn
		'
		Me.QuestionNameDelBtn.Location = New System.Drawing.Point(156, 78)
		Me.QuestionNameDelBtn.Name = "QuestionNameDelBtn"
		Me.QuestionNameDelBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionNameDelBtn.TabIndex = 3
		Me.QuestionNameDelBtn.Tag = ""
		Me.QuestionNameDelBtn.Text = "削除"
		Me.QuestionNameDelBtn.UseVisualStyleBackColor = True
		'
		'QuestionNameAddBtn
		'
		Me.QuestionNameAddBtn.Location = New System.Drawing.Point(156, 20)
		Me.QuestionNameAddBtn.Name = "QuestionNameAddBtn"
		Me.QuestionNameAddBtn.Size = New System.Drawing.Size(45, 23)
		Me.QuestionNameAddBtn.TabIndex = 1
		Me.QuestionNameAddBtn.Tag = ""
		Me.QuestionNameAddBtn.Text = "追加"
		Me.QuestionNameAddBtn.UseVisualStyleBackColor = True
		'
		'QuestionNameList
		'
		Me.QuestionNameList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.QuestionNameList.FormattingEnabled = True
		Me.QuestionNameList.ItemHeight = 12
		Me.QuestionNameList.Location = New System.Drawing.Point(15, 20)
		Me.QuestionNameList.Name = "QuestionNameList"
		Me.QuestionNameList.Size = New System.Drawing.Size(118, 160)
		Me.QuestionNameList.TabIndex = 0
		'
		'RomanSettingField
		'
		Me.RomanSettingField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Lx)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Tya)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Zya)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Sya)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_N)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Hu)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Tu)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Ti)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Zi)
		Me.RomanSettingField.Controls.Add(Me.RomanOptLabel_Si)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Lx)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Tya)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Zya)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Sya)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_N)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Hu)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Tu)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Ti)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Zi)
		Me.RomanSettingField.Controls.Add(Me.RomanOptCmb_Si)
		Me.RomanSettingField.Location = New System.Drawing.Point(2, 205)
		Me.RomanSettingField.Name = "RomanSettingField"
		Me.RomanSettingField.Size = New System.Drawing.Size(220, 235)
		Me.RomanSettingField.TabIndex = 1
		Me.RomanSettingField.TabStop = False
		Me.RomanSettingField.Text = "ローマ字設定"
		'
		'RomanOptLabel_Lx
		'
		Me.RomanOptLabel_Lx.Location = New System.Drawing.Point(160, 20)
		Me.RomanOptLabel_Lx.Name = "RomanOptLabel_Lx"
		Me.RomanOptLabel_Lx.Size = New System.Drawing.Size(42, 12)
		Me.RomanOptLabel_Lx.TabIndex = 6
		Me.RomanOptLabel_Lx.Text = "小文字"
		Me.RomanOptLabel_Lx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Tya
		'
		Me.RomanOptLabel_Tya.Location = New System.Drawing.Point(16, 188)
		Me.RomanOptLabel_Tya.Name = "RomanOptLabel_Tya"
		Me.RomanOptLabel_Tya.Size = New System.Drawing.Size(120, 12)
		Me.RomanOptLabel_Tya.TabIndex = 18
		Me.RomanOptLabel_Tya.Text = "ちゃ　　　　ちゅ　　　　ちょ"
		Me.RomanOptLabel_Tya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Zya
		'
		Me.RomanOptLabel_Zya.Location = New System.Drawing.Point(16, 146)
		Me.RomanOptLabel_Zya.Name = "RomanOptLabel_Zya"
		Me.RomanOptLabel_Zya.Size = New System.Drawing.Size(120, 12)
		Me.RomanOptLabel_Zya.TabIndex = 16
		Me.RomanOptLabel_Zya.Text = "じゃ　　　　じゅ　　　　じょ"
		Me.RomanOptLabel_Zya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Sya
		'
		Me.RomanOptLabel_Sya.Location = New System.Drawing.Point(16, 104)
		Me.RomanOptLabel_Sya.Name = "RomanOptLabel_Sya"
		Me.RomanOptLabel_Sya.Size = New System.Drawing.Size(120, 12)
		Me.RomanOptLabel_Sya.TabIndex = 14
		Me.RomanOptLabel_Sya.Text = "しゃ　　　　しゅ　　　　しょ"
		Me.RomanOptLabel_Sya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_N
		'
		Me.RomanOptLabel_N.Location = New System.Drawing.Point(112, 62)
		Me.RomanOptLabel_N.Name = "RomanOptLabel_N"
		Me.RomanOptLabel_N.Size = New System.Drawing.Size(25, 12)
		Me.RomanOptLabel_N.TabIndex = 12
		Me.RomanOptLabel_N.Text = "ん"
		Me.RomanOptLabel_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Hu
		'
		Me.RomanOptLabel_Hu.Location = New System.Drawing.Point(64, 62)
		Me.RomanOptLabel_Hu.Name = "RomanOptLabel_Hu"
		Me.RomanOptLabel_Hu.Size = New System.Drawing.Size(25, 12)
		Me.RomanOptLabel_Hu.TabIndex = 10
		Me.RomanOptLabel_Hu.Text = "ふ"
		Me.RomanOptLabel_Hu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Tu
		'
		Me.RomanOptLabel_Tu.Location = New System.Drawing.Point(16, 62)
		Me.RomanOptLabel_Tu.Name = "RomanOptLabel_Tu"
		Me.RomanOptLabel_Tu.Size = New System.Drawing.Size(25, 12)
		Me.RomanOptLabel_Tu.TabIndex = 8
		Me.RomanOptLabel_Tu.Text = "つ"
		Me.RomanOptLabel_Tu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Ti
		'
		Me.RomanOptLabel_Ti.Location = New System.Drawing.Point(112, 20)
		Me.RomanOptLabel_Ti.Name = "RomanOptLabel_Ti"
		Me.RomanOptLabel_Ti.Size = New System.Drawing.Size(25, 12)
		Me.RomanOptLabel_Ti.TabIndex = 4
		Me.RomanOptLabel_Ti.Text = "ち"
		Me.RomanOptLabel_Ti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Zi
		'
		Me.RomanOptLabel_Zi.Location = New System.Drawing.Point(64, 20)
		Me.RomanOptLabel_Zi.Name = "RomanOptLabel_Zi"
		Me.RomanOptLabel_Zi.Size = New System.Drawing.Size(25, 12)
		Me.RomanOptLabel_Zi.TabIndex = 2
		Me.RomanOptLabel_Zi.Text = "じ"
		Me.RomanOptLabel_Zi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptLabel_Si
		'
		Me.RomanOptLabel_Si.Location = New System.Drawing.Point(16, 20)
		Me.RomanOptLabel_Si.Name = "RomanOptLabel_Si"
		Me.RomanOptLabel_Si.Size = New System.Drawing.Size(25, 12)
		Me.RomanOptLabel_Si.TabIndex = 0
		Me.RomanOptLabel_Si.Text = "し"
		Me.RomanOptLabel_Si.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RomanOptCmb_Lx
		'
		Me.RomanOptCmb_Lx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RomanOptCmb_Lx.FormattingEnabled = True
		Me.RomanOptCmb_Lx.Items.AddRange(New Object() {"l", "x"})
		Me.RomanOptCmb_Lx.Location = New System.Drawing.Point(162, 35)
		Me.RomanOptCmb_Lx.Name = "RomanOptCmb_Lx"
		Me.RomanOptCmb_Lx.Size = New System.Drawing.Size(40, 20)
		Me.RomanOptCmb_Lx.TabIndex = 7
		'
		'RomanOptCmb_Tya
		'
		Me.RomanOptCmb_Tya.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RomanOptCmb_Tya.FormattingEnabled = True
		Me.RomanOptCmb_Tya.Items.AddRange(New Object() {"tya　　　 tyu　 　　 tyo", "cha　　　 chu　　　 cho", "cya　　　 cyu　　　 cyo"})
		Me.RomanOptCmb_Tya.Location = New System.Drawing.Point(18, 203)
		Me.RomanOptCmb_Tya.Name = "RomanOptCmb_Tya"
		Me.RomanOptCmb_Tya.Size = New System.Drawing.Size(136, 20)
		Me.RomanOptCmb_Tya.TabIndex = 19
		'
		'RomanOptCmb_Zya
		'
		Me.RomanOptCmb_Zya.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RomanOptCmb_Zya.FormattingEnabled = True
		Me.RomanOptCmb_Zya.Items.AddRange(New Object() {"zya　　　 zyu　　　 zyo", "ja　　　　 ju　　　　 jo", "jya　　　　jyu　　　 jyo"})
		Me.RomanOptCmb_Zya.Location = New System.Drawing.Point(18, 161)
		Me.RomanOptCmb_Zya.Name = "RomanOptCmb_Zya"
		Me.RomanOptCmb_Zya.Size = New System.Drawing.Size(136, 20)
		Me.RomanOptCmb_Zya.TabIndex = 17
		'
		'RomanOptCmb_Sya
		'
		Me.RomanOptCmb_Sya.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RomanOptCmb_Sya.FormattingEnabled = True
		Me.RomanOptCmb_Sya.Items.AddRange(New Object() {"sya　　　 syu　　　 syo", "sha　　　 shu　　　 sho"})
		Me.RomanOptCmb_Sya.Location = New System.Drawing.Point(18, 119)
		Me.RomanOptCmb_Sya.Name = "RomanOptCmb_Sya"
		Me.RomanOptCmb_Sya.Size = New System.Drawing.Size(136, 20)
		Me.RomanOptCmb_Sya.TabIndex = 15
		'
		'RomanOptCmb_N
		'
		Me.RomanOptCmb_N.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RomanOptCmb_N.FormattingEnabled = True
		Me.RomanOptCmb_N.Items.AddRange(New Object() {"n", "nn"})
		Me.RomanOptCmb_N.Location = New System.Drawing.Point(114, 77)
		Me.RomanOptCmb_N.Name = "RomanOptCmb_N"
		Me.RomanOptCmb_N.Size = New System.Drawing.Size(40, 20)
		Me.RomanOptCmb_N.TabIndex = 13
		'
		'RomanOptCmb_Hu
		'
		Me.RomanOptCmb_Hu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RomanOptCmb_Hu.FormattingEnabled = True
		Me.RomanOptCmb_Hu.Items.AddRange(New Object() {"hu", "fu"})
		Me.RomanOptCmb_Hu.Location = New System.Drawing.Point(66, 77)
	End Sub

End Class
