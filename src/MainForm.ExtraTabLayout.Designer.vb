Partial Class MainForm
	Inherits System.Windows.Forms.Form

		<System.Diagnostics.DebuggerStepThrough()> _
		Private Sub InitializeComponentPart18()
			Me.MC6_WinFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.MC6_WinFaceImgSetBtn.TabIndex = 5
			Me.MC6_WinFaceImgSetBtn.Tag = "5"
			Me.MC6_WinFaceImgSetBtn.Text = "設定..."
			Me.MC6_WinFaceImgSetBtn.UseVisualStyleBackColor = true
			Me.MC6_WinFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_WinFaceImgTxt.Location = New System.Drawing.Point(63, 45)
			Me.MC6_WinFaceImgTxt.Name = "MC6_WinFaceImgTxt"
			Me.MC6_WinFaceImgTxt.ReadOnly = true
			Me.MC6_WinFaceImgTxt.Size = New System.Drawing.Size(102, 19)
			Me.MC6_WinFaceImgTxt.TabIndex = 4
			Me.MC6_WinFaceImgTxt.Tag = "5"
			Me.MC6_WinFaceImgLabel.AutoSize = true
			Me.MC6_WinFaceImgLabel.Location = New System.Drawing.Point(15, 48)
			Me.MC6_WinFaceImgLabel.Name = "MC6_WinFaceImgLabel"
			Me.MC6_WinFaceImgLabel.Size = New System.Drawing.Size(44, 12)
			Me.MC6_WinFaceImgLabel.TabIndex = 3
			Me.MC6_WinFaceImgLabel.Text = "フェイス："
			Me.MC6_WinImgSetBtn.Location = New System.Drawing.Point(171, 18)
			Me.MC6_WinImgSetBtn.Name = "MC6_WinImgSetBtn"
			Me.MC6_WinImgSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.MC6_WinImgSetBtn.TabIndex = 2
			Me.MC6_WinImgSetBtn.Tag = "5"
			Me.MC6_WinImgSetBtn.Text = "設定..."
			Me.MC6_WinImgSetBtn.UseVisualStyleBackColor = true
			Me.MC6_WinImgTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_WinImgTxt.Location = New System.Drawing.Point(63, 20)
			Me.MC6_WinImgTxt.Name = "MC6_WinImgTxt"
			Me.MC6_WinImgTxt.ReadOnly = true
			Me.MC6_WinImgTxt.Size = New System.Drawing.Size(102, 19)
			Me.MC6_WinImgTxt.TabIndex = 1
			Me.MC6_WinImgTxt.Tag = "5"
			Me.MC6_WinImgLabel.AutoSize = true
			Me.MC6_WinImgLabel.Location = New System.Drawing.Point(15, 23)
			Me.MC6_WinImgLabel.Name = "MC6_WinImgLabel"
			Me.MC6_WinImgLabel.Size = New System.Drawing.Size(37, 12)
			Me.MC6_WinImgLabel.TabIndex = 0
			Me.MC6_WinImgLabel.Text = "メイン："
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_InputLimitTimeLabel2)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_InputLimitTimeTxt)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_InputLimitTimeLabel1)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_TypeMissSubTimeLabel2)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_TypeMissSubTimeTxt)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_TypeMissSubTimeLabel1)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_DefQuestionSetBtn)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_DefQuestionTxt)
			Me.MC6_LevelSettingField.Controls.Add(Me.MC6_DefQuestionLabel)
			Me.MC6_LevelSettingField.Location = New System.Drawing.Point(7, 200)
			Me.MC6_LevelSettingField.Name = "MC6_LevelSettingField"
			Me.MC6_LevelSettingField.Size = New System.Drawing.Size(243, 112)
			Me.MC6_LevelSettingField.TabIndex = 1
			Me.MC6_LevelSettingField.TabStop = false
			Me.MC6_LevelSettingField.Text = "難易度設定"
			Me.MC6_InputLimitTimeLabel2.AutoSize = true
			Me.MC6_InputLimitTimeLabel2.Location = New System.Drawing.Point(218, 80)
			Me.MC6_InputLimitTimeLabel2.Name = "MC6_InputLimitTimeLabel2"
			Me.MC6_InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
			Me.MC6_InputLimitTimeLabel2.TabIndex = 8
			Me.MC6_InputLimitTimeLabel2.Text = "ms"
			Me.MC6_InputLimitTimeTxt.Location = New System.Drawing.Point(171, 78)
			Me.MC6_InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
			Me.MC6_InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
			Me.MC6_InputLimitTimeTxt.Name = "MC6_InputLimitTimeTxt"
			Me.MC6_InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
			Me.MC6_InputLimitTimeTxt.TabIndex = 7
			Me.MC6_InputLimitTimeTxt.Tag = "5"
			Me.MC6_InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
			Me.MC6_InputLimitTimeLabel1.AutoSize = true
			Me.MC6_InputLimitTimeLabel1.Location = New System.Drawing.Point(10, 80)
			Me.MC6_InputLimitTimeLabel1.Name = "MC6_InputLimitTimeLabel1"
			Me.MC6_InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
			Me.MC6_InputLimitTimeLabel1.TabIndex = 6
			Me.MC6_InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
			Me.MC6_TypeMissSubTimeLabel2.AutoSize = true
			Me.MC6_TypeMissSubTimeLabel2.Location = New System.Drawing.Point(172, 54)
			Me.MC6_TypeMissSubTimeLabel2.Name = "MC6_TypeMissSubTimeLabel2"
			Me.MC6_TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
			Me.MC6_TypeMissSubTimeLabel2.TabIndex = 5
			Me.MC6_TypeMissSubTimeLabel2.Text = "ms"
			Me.MC6_TypeMissSubTimeTxt.Location = New System.Drawing.Point(125, 52)
			Me.MC6_TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
			Me.MC6_TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
			Me.MC6_TypeMissSubTimeTxt.Name = "MC6_TypeMissSubTimeTxt"
			Me.MC6_TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
			Me.MC6_TypeMissSubTimeTxt.TabIndex = 4
			Me.MC6_TypeMissSubTimeTxt.Tag = "5"
			Me.MC6_TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
			Me.MC6_TypeMissSubTimeLabel1.AutoSize = true
			Me.MC6_TypeMissSubTimeLabel1.Location = New System.Drawing.Point(10, 54)
			Me.MC6_TypeMissSubTimeLabel1.Name = "MC6_TypeMissSubTimeLabel1"
			Me.MC6_TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
			Me.MC6_TypeMissSubTimeLabel1.TabIndex = 3
			Me.MC6_TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
			Me.MC6_DefQuestionSetBtn.Location = New System.Drawing.Point(187, 20)
			Me.MC6_DefQuestionSetBtn.Name = "MC6_DefQuestionSetBtn"
			Me.MC6_DefQuestionSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.MC6_DefQuestionSetBtn.TabIndex = 2
			Me.MC6_DefQuestionSetBtn.Tag = "5"
			Me.MC6_DefQuestionSetBtn.Text = "設定..."
			Me.MC6_DefQuestionSetBtn.UseVisualStyleBackColor = true
			Me.MC6_DefQuestionTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_DefQuestionTxt.Location = New System.Drawing.Point(46, 22)
			Me.MC6_DefQuestionTxt.Name = "MC6_DefQuestionTxt"
			Me.MC6_DefQuestionTxt.ReadOnly = true
			Me.MC6_DefQuestionTxt.Size = New System.Drawing.Size(136, 19)
			Me.MC6_DefQuestionTxt.TabIndex = 1
			Me.MC6_DefQuestionTxt.Tag = "5"
			Me.MC6_DefQuestionLabel.AutoSize = true
			Me.MC6_DefQuestionLabel.Location = New System.Drawing.Point(10, 25)
			Me.MC6_DefQuestionLabel.Name = "MC6_DefQuestionLabel"
			Me.MC6_DefQuestionLabel.Size = New System.Drawing.Size(35, 12)
			Me.MC6_DefQuestionLabel.TabIndex = 0
			Me.MC6_DefQuestionLabel.Text = "問題："
			Me.MC6_PrevField.Controls.Add(Me.MC6_PrevBtn)
			Me.MC6_PrevField.Location = New System.Drawing.Point(7, 1402)
			Me.MC6_PrevField.Name = "MC6_PrevField"
			Me.MC6_PrevField.Size = New System.Drawing.Size(136, 60)
			Me.MC6_PrevField.TabIndex = 5
			Me.MC6_PrevField.TabStop = false
			Me.MC6_PrevField.Text = "ゲームプレビュー"
			Me.MC6_PrevBtn.Location = New System.Drawing.Point(32, 22)
			Me.MC6_PrevBtn.Name = "MC6_PrevBtn"
			Me.MC6_PrevBtn.Size = New System.Drawing.Size(72, 23)
			Me.MC6_PrevBtn.TabIndex = 0
			Me.MC6_PrevBtn.Tag = "5"
			Me.MC6_PrevBtn.Text = "プレビュー"
			Me.MC6_PrevBtn.UseVisualStyleBackColor = true
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_BGMSetBtn)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_BGMTxt)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_BGMLabel)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_C_LifeLabel2)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_C_LifeTxt)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_C_LifeLabel1)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_C_NameTxt)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_C_NameLabel)
			Me.MC6_BasicSettingField.Controls.Add(Me.MC6_DefaultGraphicsField)
			Me.MC6_BasicSettingField.Location = New System.Drawing.Point(7, 3)
			Me.MC6_BasicSettingField.Name = "MC6_BasicSettingField"
			Me.MC6_BasicSettingField.Size = New System.Drawing.Size(243, 191)
			Me.MC6_BasicSettingField.TabIndex = 0
			Me.MC6_BasicSettingField.TabStop = false
			Me.MC6_BasicSettingField.Text = "基本設定"
			Me.MC6_BGMSetBtn.Location = New System.Drawing.Point(188, 158)
			Me.MC6_BGMSetBtn.Name = "MC6_BGMSetBtn"
			Me.MC6_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.MC6_BGMSetBtn.TabIndex = 8
			Me.MC6_BGMSetBtn.Tag = "5"
			Me.MC6_BGMSetBtn.Text = "設定..."
			Me.MC6_BGMSetBtn.UseVisualStyleBackColor = true
			Me.MC6_BGMTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_BGMTxt.Location = New System.Drawing.Point(50, 160)
			Me.MC6_BGMTxt.Name = "MC6_BGMTxt"
			Me.MC6_BGMTxt.ReadOnly = true
			Me.MC6_BGMTxt.Size = New System.Drawing.Size(132, 19)
			Me.MC6_BGMTxt.TabIndex = 7
			Me.MC6_BGMTxt.Tag = "5"
			Me.MC6_BGMLabel.AutoSize = true
			Me.MC6_BGMLabel.Location = New System.Drawing.Point(10, 163)
			Me.MC6_BGMLabel.Name = "MC6_BGMLabel"
			Me.MC6_BGMLabel.Size = New System.Drawing.Size(36, 12)
			Me.MC6_BGMLabel.TabIndex = 6
			Me.MC6_BGMLabel.Text = "BGM："
			Me.MC6_C_LifeLabel2.AutoSize = true
			Me.MC6_C_LifeLabel2.Location = New System.Drawing.Point(101, 47)
			Me.MC6_C_LifeLabel2.Name = "MC6_C_LifeLabel2"
			Me.MC6_C_LifeLabel2.Size = New System.Drawing.Size(137, 12)
			Me.MC6_C_LifeLabel2.TabIndex = 4
			Me.MC6_C_LifeLabel2.Text = "※指定可能範囲 (1～999)"
			Me.MC6_C_LifeTxt.Location = New System.Drawing.Point(59, 45)
			Me.MC6_C_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
			Me.MC6_C_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
			Me.MC6_C_LifeTxt.Name = "MC6_C_LifeTxt"
			Me.MC6_C_LifeTxt.Size = New System.Drawing.Size(40, 19)
			Me.MC6_C_LifeTxt.TabIndex = 3
			Me.MC6_C_LifeTxt.Tag = "5"
			Me.MC6_C_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
			Me.MC6_C_LifeLabel1.AutoSize = true
			Me.MC6_C_LifeLabel1.Location = New System.Drawing.Point(10, 47)
			Me.MC6_C_LifeLabel1.Name = "MC6_C_LifeLabel1"
			Me.MC6_C_LifeLabel1.Size = New System.Drawing.Size(48, 12)
			Me.MC6_C_LifeLabel1.TabIndex = 2
			Me.MC6_C_LifeLabel1.Text = "ライフ数："
			Me.MC6_C_NameTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_C_NameTxt.Location = New System.Drawing.Point(87, 20)
			Me.MC6_C_NameTxt.Name = "MC6_C_NameTxt"
			Me.MC6_C_NameTxt.Size = New System.Drawing.Size(148, 19)
			Me.MC6_C_NameTxt.TabIndex = 1
			Me.MC6_C_NameTxt.Tag = "5"
			Me.MC6_C_NameLabel.AutoSize = true
			Me.MC6_C_NameLabel.Location = New System.Drawing.Point(10, 23)
			Me.MC6_C_NameLabel.Name = "MC6_C_NameLabel"
			Me.MC6_C_NameLabel.Size = New System.Drawing.Size(75, 12)
			Me.MC6_C_NameLabel.TabIndex = 0
			Me.MC6_C_NameLabel.Text = "キャラクター名："
			Me.MC6_DefaultGraphicsField.Controls.Add(Me.MC6_DefFaceImgSetBtn)
			Me.MC6_DefaultGraphicsField.Controls.Add(Me.MC6_DefFaceImgTxt)
			Me.MC6_DefaultGraphicsField.Controls.Add(Me.MC6_DefFaceImgLabel)
			Me.MC6_DefaultGraphicsField.Controls.Add(Me.MC6_DefaultImgSetBtn)
			Me.MC6_DefaultGraphicsField.Controls.Add(Me.MC6_DefaultImgTxt)
			Me.MC6_DefaultGraphicsField.Controls.Add(Me.MC6_DefaultImgLabel)
			Me.MC6_DefaultGraphicsField.Location = New System.Drawing.Point(7, 76)
			Me.MC6_DefaultGraphicsField.Name = "MC6_DefaultGraphicsField"
			Me.MC6_DefaultGraphicsField.Size = New System.Drawing.Size(229, 75)
			Me.MC6_DefaultGraphicsField.TabIndex = 5
			Me.MC6_DefaultGraphicsField.TabStop = false
			Me.MC6_DefaultGraphicsField.Text = "初期（標準）グラフィック"
			Me.MC6_DefFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
			Me.MC6_DefFaceImgSetBtn.Name = "MC6_DefFaceImgSetBtn"
			Me.MC6_DefFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.MC6_DefFaceImgSetBtn.TabIndex = 5
			Me.MC6_DefFaceImgSetBtn.Tag = "5"
			Me.MC6_DefFaceImgSetBtn.Text = "設定..."
			Me.MC6_DefFaceImgSetBtn.UseVisualStyleBackColor = true
			Me.MC6_DefFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_DefFaceImgTxt.Location = New System.Drawing.Point(63, 45)
			Me.MC6_DefFaceImgTxt.Name = "MC6_DefFaceImgTxt"
			Me.MC6_DefFaceImgTxt.ReadOnly = true
			Me.MC6_DefFaceImgTxt.Size = New System.Drawing.Size(104, 19)
			Me.MC6_DefFaceImgTxt.TabIndex = 4
			Me.MC6_DefFaceImgTxt.Tag = "5"
			Me.MC6_DefFaceImgLabel.AutoSize = true
			Me.MC6_DefFaceImgLabel.Location = New System.Drawing.Point(15, 48)
			Me.MC6_DefFaceImgLabel.Name = "MC6_DefFaceImgLabel"
			Me.MC6_DefFaceImgLabel.Size = New System.Drawing.Size(44, 12)
			Me.MC6_DefFaceImgLabel.TabIndex = 3
			Me.MC6_DefFaceImgLabel.Text = "フェイス："
			Me.MC6_DefaultImgSetBtn.Location = New System.Drawing.Point(173, 18)
			Me.MC6_DefaultImgSetBtn.Name = "MC6_DefaultImgSetBtn"
			Me.MC6_DefaultImgSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.MC6_DefaultImgSetBtn.TabIndex = 2
			Me.MC6_DefaultImgSetBtn.Tag = "5"
			Me.MC6_DefaultImgSetBtn.Text = "設定..."
			Me.MC6_DefaultImgSetBtn.UseVisualStyleBackColor = true
			Me.MC6_DefaultImgTxt.BackColor = System.Drawing.SystemColors.Window
			Me.MC6_DefaultImgTxt.Location = New System.Drawing.Point(63, 20)
			Me.MC6_DefaultImgTxt.Name = "MC6_DefaultImgTxt"
			Me.MC6_DefaultImgTxt.ReadOnly = true
			Me.MC6_DefaultImgTxt.Size = New System.Drawing.Size(104, 19)
			Me.MC6_DefaultImgTxt.TabIndex = 1
			Me.MC6_DefaultImgTxt.Tag = "5"
			Me.MC6_DefaultImgLabel.AutoSize = true
			Me.MC6_DefaultImgLabel.Location = New System.Drawing.Point(15, 23)
			Me.MC6_DefaultImgLabel.Name = "MC6_DefaultImgLabel"
			Me.MC6_DefaultImgLabel.Size = New System.Drawing.Size(37, 12)
			Me.MC6_DefaultImgLabel.TabIndex = 0
			Me.MC6_DefaultImgLabel.Text = "メイン："
			Me.ExtraFormPage.Controls.Add(Me.EX_SplitContainer)
			Me.ExtraFormPage.Location = New System.Drawing.Point(4, 22)
			Me.ExtraFormPage.Name = "ExtraFormPage"
			Me.ExtraFormPage.Size = New System.Drawing.Size(796, 536)
			Me.ExtraFormPage.TabIndex = 13
			Me.ExtraFormPage.Text = "おまけ（アルバム）画面"
			Me.ExtraFormPage.UseVisualStyleBackColor = true
			Me.EX_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
			Me.EX_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
			Me.EX_SplitContainer.Location = New System.Drawing.Point(0, 0)
			Me.EX_SplitContainer.Name = "EX_SplitContainer"
			Me.EX_SplitContainer.Panel1.Controls.Add(Me.EX_ImageField)
			Me.EX_SplitContainer.Panel2.Controls.Add(Me.EX_PropertyField)
			Me.EX_SplitContainer.Size = New System.Drawing.Size(796, 536)
			Me.EX_SplitContainer.SplitterDistance = 506
			Me.EX_SplitContainer.TabIndex = 0
			Me.EX_ImageField.Controls.Add(Me.EX_ImgFieldPanel)
			Me.EX_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
			Me.EX_ImageField.Location = New System.Drawing.Point(0, 0)
			Me.EX_ImageField.Name = "EX_ImageField"
			Me.EX_ImageField.Size = New System.Drawing.Size(506, 536)
			Me.EX_ImageField.TabIndex = 0
			Me.EX_ImageField.TabStop = false
			Me.EX_ImageField.Text = "イメージ"
			Me.EX_ImgFieldPanel.AutoScroll = true
			Me.EX_ImgFieldPanel.Controls.Add(Me.EX_ImagePanel)
			Me.EX_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
			Me.EX_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
			Me.EX_ImgFieldPanel.Name = "EX_ImgFieldPanel"
			Me.EX_ImgFieldPanel.Size = New System.Drawing.Size(500, 518)
			Me.EX_ImgFieldPanel.TabIndex = 0
			Me.EX_ImagePanel.AutoScroll = true
			Me.EX_ImagePanel.BackColor = System.Drawing.SystemColors.Control
			Me.EX_ImagePanel.Controls.Add(Me.NextPageLinkLabel)
			Me.EX_ImagePanel.Controls.Add(Me.PrevPageLinkLabel)
			Me.EX_ImagePanel.Controls.Add(Me.MonoBlindPic)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic9)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic8)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic7)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic6)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic5)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic4)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic3)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic2)
			Me.EX_ImagePanel.Controls.Add(Me.ThumbnailPic1)
			Me.EX_ImagePanel.Controls.Add(Me.BlindPic)
			Me.EX_ImagePanel.Controls.Add(Me.TempExtraBgPic)
			Me.EX_ImagePanel.Controls.Add(Me.SelectPageLabel)
			Me.EX_ImagePanel.Controls.Add(Me.ExtraBgPic)
			Me.EX_ImagePanel.Location = New System.Drawing.Point(10, 6)
			Me.EX_ImagePanel.Name = "EX_ImagePanel"
			Me.EX_ImagePanel.Size = New System.Drawing.Size(480, 480)
			Me.EX_ImagePanel.TabIndex = 0
			Me.NextPageLinkLabel.AutoSize = true
			Me.NextPageLinkLabel.BackColor = System.Drawing.Color.Transparent
			Me.NextPageLinkLabel.Cursor = System.Windows.Forms.Cursors.Hand
			Me.NextPageLinkLabel.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
			Me.NextPageLinkLabel.ForeColor = System.Drawing.Color.Blue
			Me.NextPageLinkLabel.Location = New System.Drawing.Point(286, 439)
			Me.NextPageLinkLabel.Name = "NextPageLinkLabel"
			Me.NextPageLinkLabel.Size = New System.Drawing.Size(46, 12)
			Me.NextPageLinkLabel.TabIndex = 2
			Me.NextPageLinkLabel.Text = "NEXT>>"
			Me.PrevPageLinkLabel.AutoSize = true
			Me.PrevPageLinkLabel.BackColor = System.Drawing.Color.Transparent
			Me.PrevPageLinkLabel.Cursor = System.Windows.Forms.Cursors.Hand
			Me.PrevPageLinkLabel.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
			Me.PrevPageLinkLabel.ForeColor = System.Drawing.Color.Blue
			Me.PrevPageLinkLabel.Location = New System.Drawing.Point(148, 439)
			Me.PrevPageLinkLabel.Name = "PrevPageLinkLabel"
			Me.PrevPageLinkLabel.Size = New System.Drawing.Size(47, 12)
			Me.PrevPageLinkLabel.TabIndex = 0
			Me.PrevPageLinkLabel.Text = "<<PREV"
			Me.MonoBlindPic.BackColor = System.Drawing.Color.Transparent
			Me.MonoBlindPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.MonoBlindPic.Location = New System.Drawing.Point(75, 3)
			Me.MonoBlindPic.Name = "MonoBlindPic"
			Me.MonoBlindPic.Size = New System.Drawing.Size(30, 30)
			Me.MonoBlindPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.MonoBlindPic.TabIndex = 158
			Me.MonoBlindPic.TabStop = false
			Me.MonoBlindPic.Visible = false
			Me.ThumbnailPic9.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic9.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic9.Location = New System.Drawing.Point(314, 310)
			Me.ThumbnailPic9.Name = "ThumbnailPic9"
			Me.ThumbnailPic9.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic9.TabIndex = 157
			Me.ThumbnailPic9.TabStop = false
			Me.ThumbnailPic8.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic8.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic8.Location = New System.Drawing.Point(187, 310)
			Me.ThumbnailPic8.Name = "ThumbnailPic8"
			Me.ThumbnailPic8.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic8.TabIndex = 156
			Me.ThumbnailPic8.TabStop = false
			Me.ThumbnailPic7.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic7.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic7.Location = New System.Drawing.Point(60, 310)
			Me.ThumbnailPic7.Name = "ThumbnailPic7"
			Me.ThumbnailPic7.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic7.TabIndex = 155
			Me.ThumbnailPic7.TabStop = false
			Me.ThumbnailPic6.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic6.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic6.Location = New System.Drawing.Point(314, 185)
			Me.ThumbnailPic6.Name = "ThumbnailPic6"
			Me.ThumbnailPic6.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic6.TabIndex = 154
			Me.ThumbnailPic6.TabStop = false
			Me.ThumbnailPic5.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic5.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic5.Location = New System.Drawing.Point(187, 185)
			Me.ThumbnailPic5.Name = "ThumbnailPic5"
			Me.ThumbnailPic5.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic5.TabIndex = 153
			Me.ThumbnailPic5.TabStop = false
			Me.ThumbnailPic4.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic4.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic4.Location = New System.Drawing.Point(60, 185)
			Me.ThumbnailPic4.Name = "ThumbnailPic4"
			Me.ThumbnailPic4.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic4.TabIndex = 152
			Me.ThumbnailPic4.TabStop = false
			Me.ThumbnailPic3.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic3.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic3.Location = New System.Drawing.Point(314, 60)
			Me.ThumbnailPic3.Name = "ThumbnailPic3"
			Me.ThumbnailPic3.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic3.TabIndex = 151
			Me.ThumbnailPic3.TabStop = false
			Me.ThumbnailPic2.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic2.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic2.Location = New System.Drawing.Point(187, 60)
			Me.ThumbnailPic2.Name = "ThumbnailPic2"
			Me.ThumbnailPic2.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic2.TabIndex = 150
			Me.ThumbnailPic2.TabStop = false
			Me.ThumbnailPic1.BackColor = System.Drawing.Color.Transparent
			Me.ThumbnailPic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ThumbnailPic1.Cursor = System.Windows.Forms.Cursors.Hand
			Me.ThumbnailPic1.Location = New System.Drawing.Point(60, 60)
			Me.ThumbnailPic1.Name = "ThumbnailPic1"
			Me.ThumbnailPic1.Size = New System.Drawing.Size(105, 105)
			Me.ThumbnailPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ThumbnailPic1.TabIndex = 149
			Me.ThumbnailPic1.TabStop = false
			Me.BlindPic.BackColor = System.Drawing.Color.Transparent
			Me.BlindPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.BlindPic.Location = New System.Drawing.Point(39, 3)
			Me.BlindPic.Name = "BlindPic"
			Me.BlindPic.Size = New System.Drawing.Size(30, 30)
			Me.BlindPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.BlindPic.TabIndex = 144
			Me.BlindPic.TabStop = false
			Me.BlindPic.Visible = false
			Me.TempExtraBgPic.BackColor = System.Drawing.Color.Transparent
			Me.TempExtraBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.TempExtraBgPic.Location = New System.Drawing.Point(3, 3)
			Me.TempExtraBgPic.Name = "TempExtraBgPic"
			Me.TempExtraBgPic.Size = New System.Drawing.Size(30, 30)
			Me.TempExtraBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.TempExtraBgPic.TabIndex = 143
			Me.TempExtraBgPic.TabStop = false
			Me.TempExtraBgPic.Visible = false
			Me.SelectPageLabel.AutoSize = true
			Me.SelectPageLabel.BackColor = System.Drawing.Color.Transparent
			Me.SelectPageLabel.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
			Me.SelectPageLabel.Location = New System.Drawing.Point(222, 439)
			Me.SelectPageLabel.Name = "SelectPageLabel"
			Me.SelectPageLabel.Size = New System.Drawing.Size(36, 12)
			Me.SelectPageLabel.TabIndex = 1
			Me.SelectPageLabel.Text = "1 / 1"
			Me.ExtraBgPic.BackColor = System.Drawing.Color.Transparent
			Me.ExtraBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.ExtraBgPic.Dock = System.Windows.Forms.DockStyle.Fill
			Me.ExtraBgPic.Location = New System.Drawing.Point(0, 0)
			Me.ExtraBgPic.Name = "ExtraBgPic"
			Me.ExtraBgPic.Size = New System.Drawing.Size(480, 480)
			Me.ExtraBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
			Me.ExtraBgPic.TabIndex = 11
			Me.ExtraBgPic.TabStop = false
			Me.EX_PropertyField.Controls.Add(Me.EX_PropertyPanel)
			Me.EX_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
			Me.EX_PropertyField.Location = New System.Drawing.Point(0, 0)
			Me.EX_PropertyField.Name = "EX_PropertyField"
			Me.EX_PropertyField.Size = New System.Drawing.Size(286, 536)
			Me.EX_PropertyField.TabIndex = 0
			Me.EX_PropertyField.TabStop = false
			Me.EX_PropertyField.Text = "プロパティ"
			Me.EX_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
						Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
			Me.EX_PropertyPanel.AutoScroll = true
			Me.EX_PropertyPanel.Controls.Add(Me.ExtraPrevField)
			Me.EX_PropertyPanel.Controls.Add(Me.ExtraSoundField)
			Me.EX_PropertyPanel.Controls.Add(Me.ExtraFontField)
			Me.EX_PropertyPanel.Controls.Add(Me.ThumbnailField)
			Me.EX_PropertyPanel.Controls.Add(Me.ExtraBackGroundField)
			Me.EX_PropertyPanel.Controls.Add(Me.ExtraOptionField)
			Me.EX_PropertyPanel.Location = New System.Drawing.Point(3, 15)
			Me.EX_PropertyPanel.Name = "EX_PropertyPanel"
			Me.EX_PropertyPanel.Size = New System.Drawing.Size(280, 518)
			Me.EX_PropertyPanel.TabIndex = 0
			Me.ExtraPrevField.Controls.Add(Me.EX_InfoLabel)
			Me.ExtraPrevField.Controls.Add(Me.ExtraPrevBtn)
			Me.ExtraPrevField.Location = New System.Drawing.Point(9, 794)
			Me.ExtraPrevField.Name = "ExtraPrevField"
			Me.ExtraPrevField.Size = New System.Drawing.Size(244, 60)
			Me.ExtraPrevField.TabIndex = 5
			Me.ExtraPrevField.TabStop = false
			Me.ExtraPrevField.Text = "プレビュー"
			Me.EX_InfoLabel.BackColor = System.Drawing.Color.Transparent
			Me.EX_InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
			Me.EX_InfoLabel.Location = New System.Drawing.Point(109, 15)
			Me.EX_InfoLabel.Name = "EX_InfoLabel"
			Me.EX_InfoLabel.Padding = New System.Windows.Forms.Padding(3)
			Me.EX_InfoLabel.Size = New System.Drawing.Size(122, 34)
			Me.EX_InfoLabel.TabIndex = 1
			Me.EX_InfoLabel.Text = "イベントは発生しません"
			Me.ExtraPrevBtn.Location = New System.Drawing.Point(19, 22)
			Me.ExtraPrevBtn.Name = "ExtraPrevBtn"
			Me.ExtraPrevBtn.Size = New System.Drawing.Size(72, 23)
			Me.ExtraPrevBtn.TabIndex = 0
			Me.ExtraPrevBtn.Tag = ""
			Me.ExtraPrevBtn.Text = "プレビュー"
			Me.ExtraPrevBtn.UseVisualStyleBackColor = true
			Me.ExtraSoundField.Controls.Add(Me.ExtraSESetBtn)
			Me.ExtraSoundField.Controls.Add(Me.ExtraSETxt)
			Me.ExtraSoundField.Controls.Add(Me.ExtraSELabel)
			Me.ExtraSoundField.Controls.Add(Me.ExtraBGMSetBtn)
			Me.ExtraSoundField.Controls.Add(Me.ExtraBGMTxt)
			Me.ExtraSoundField.Controls.Add(Me.ExtraBGMLabel)
			Me.ExtraSoundField.Location = New System.Drawing.Point(9, 717)
			Me.ExtraSoundField.Name = "ExtraSoundField"
			Me.ExtraSoundField.Size = New System.Drawing.Size(244, 71)
			Me.ExtraSoundField.TabIndex = 4
			Me.ExtraSoundField.TabStop = false
			Me.ExtraSoundField.Text = "サウンド"
			Me.ExtraSESetBtn.Location = New System.Drawing.Point(189, 40)
			Me.ExtraSESetBtn.Name = "ExtraSESetBtn"
			Me.ExtraSESetBtn.Size = New System.Drawing.Size(47, 23)
			Me.ExtraSESetBtn.TabIndex = 5
			Me.ExtraSESetBtn.Text = "設定..."
			Me.ExtraSESetBtn.UseVisualStyleBackColor = true
			Me.ExtraSETxt.BackColor = System.Drawing.SystemColors.Window
			Me.ExtraSETxt.Location = New System.Drawing.Point(107, 42)
			Me.ExtraSETxt.Name = "ExtraSETxt"
			Me.ExtraSETxt.ReadOnly = true
			Me.ExtraSETxt.Size = New System.Drawing.Size(76, 19)
			Me.ExtraSETxt.TabIndex = 4
			Me.ExtraSELabel.AutoSize = true
			Me.ExtraSELabel.Location = New System.Drawing.Point(12, 45)
			Me.ExtraSELabel.Name = "ExtraSELabel"
			Me.ExtraSELabel.Size = New System.Drawing.Size(89, 12)
			Me.ExtraSELabel.TabIndex = 3
			Me.ExtraSELabel.Text = "効果音（クリック）："
			Me.ExtraBGMSetBtn.Location = New System.Drawing.Point(189, 16)
			Me.ExtraBGMSetBtn.Name = "ExtraBGMSetBtn"
			Me.ExtraBGMSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.ExtraBGMSetBtn.TabIndex = 2
			Me.ExtraBGMSetBtn.Text = "設定..."
			Me.ExtraBGMSetBtn.UseVisualStyleBackColor = true
			Me.ExtraBGMTxt.BackColor = System.Drawing.SystemColors.Window
			Me.ExtraBGMTxt.Location = New System.Drawing.Point(107, 18)
			Me.ExtraBGMTxt.Name = "ExtraBGMTxt"
			Me.ExtraBGMTxt.ReadOnly = true
			Me.ExtraBGMTxt.Size = New System.Drawing.Size(76, 19)
			Me.ExtraBGMTxt.TabIndex = 1
			Me.ExtraBGMLabel.AutoSize = true
			Me.ExtraBGMLabel.Location = New System.Drawing.Point(10, 21)
			Me.ExtraBGMLabel.Name = "ExtraBGMLabel"
			Me.ExtraBGMLabel.Size = New System.Drawing.Size(36, 12)
			Me.ExtraBGMLabel.TabIndex = 0
			Me.ExtraBGMLabel.Text = "BGM："
			Me.ExtraFontField.Controls.Add(Me.ExtraFontColorField)
			Me.ExtraFontField.Location = New System.Drawing.Point(9, 157)
			Me.ExtraFontField.Name = "ExtraFontField"
			Me.ExtraFontField.Size = New System.Drawing.Size(244, 148)
			Me.ExtraFontField.TabIndex = 2
			Me.ExtraFontField.TabStop = false
			Me.ExtraFontField.Text = "フォント"
			Me.ExtraFontColorField.Controls.Add(Me.EX_DummyField2)
			Me.ExtraFontColorField.Controls.Add(Me.SelectPageColorField)
			Me.ExtraFontColorField.Controls.Add(Me.LinkColorField)
			Me.ExtraFontColorField.Location = New System.Drawing.Point(7, 18)
			Me.ExtraFontColorField.Name = "ExtraFontColorField"
			Me.ExtraFontColorField.Size = New System.Drawing.Size(230, 124)
			Me.ExtraFontColorField.TabIndex = 0
			Me.ExtraFontColorField.TabStop = false
			Me.ExtraFontColorField.Text = "文字色"
			Me.EX_DummyField2.Location = New System.Drawing.Point(147, 18)
			Me.EX_DummyField2.Name = "EX_DummyField2"
			Me.EX_DummyField2.Size = New System.Drawing.Size(76, 100)
			Me.EX_DummyField2.TabIndex = 2
			Me.EX_DummyField2.TabStop = false
			Me.SelectPageColorField.Controls.Add(Me.SelectPageColorSetBtn)
			Me.SelectPageColorField.Controls.Add(Me.SelectPageColorLabel)
			Me.SelectPageColorField.Location = New System.Drawing.Point(7, 71)
			Me.SelectPageColorField.Name = "SelectPageColorField"
			Me.SelectPageColorField.Size = New System.Drawing.Size(134, 47)
			Me.SelectPageColorField.TabIndex = 1
			Me.SelectPageColorField.TabStop = false
			Me.SelectPageColorField.Text = "選択ページ文字色"
			Me.SelectPageColorSetBtn.Location = New System.Drawing.Point(68, 16)
			Me.SelectPageColorSetBtn.Name = "SelectPageColorSetBtn"
			Me.SelectPageColorSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.SelectPageColorSetBtn.TabIndex = 1
			Me.SelectPageColorSetBtn.Text = "変更..."
			Me.SelectPageColorSetBtn.UseVisualStyleBackColor = true
			Me.SelectPageColorLabel.BackColor = System.Drawing.Color.Transparent
			Me.SelectPageColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
			Me.SelectPageColorLabel.Location = New System.Drawing.Point(12, 20)
			Me.SelectPageColorLabel.Name = "SelectPageColorLabel"
			Me.SelectPageColorLabel.Size = New System.Drawing.Size(50, 16)
			Me.SelectPageColorLabel.TabIndex = 0
			Me.LinkColorField.Controls.Add(Me.LinkColorSetBtn)
			Me.LinkColorField.Controls.Add(Me.LinkColorLabel)
			Me.LinkColorField.Location = New System.Drawing.Point(7, 18)
			Me.LinkColorField.Name = "LinkColorField"
			Me.LinkColorField.Size = New System.Drawing.Size(134, 47)
			Me.LinkColorField.TabIndex = 0
			Me.LinkColorField.TabStop = false
			Me.LinkColorField.Text = "リンク文字色"
			Me.LinkColorSetBtn.Location = New System.Drawing.Point(68, 16)
			Me.LinkColorSetBtn.Name = "LinkColorSetBtn"
			Me.LinkColorSetBtn.Size = New System.Drawing.Size(47, 23)
			Me.LinkColorSetBtn.TabIndex = 1
			Me.LinkColorSetBtn.Text = "変更..."
			Me.LinkColorSetBtn.UseVisualStyleBackColor = true
			Me.LinkColorLabel.BackColor = System.Drawing.Color.Transparent
			Me.LinkColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
			Me.LinkColorLabel.Location = New System.Drawing.Point(12, 20)
			Me.LinkColorLabel.Name = "LinkColorLabel"
			Me.LinkColorLabel.Size = New System.Drawing.Size(50, 16)
			Me.LinkColorLabel.TabIndex = 0
			Me.ThumbnailField.Controls.Add(Me.ThumbnailTab)
			Me.ThumbnailField.Controls.Add(Me.BlindImgSetBtn)
			Me.ThumbnailField.Controls.Add(Me.BlindImgTxt)
			Me.ThumbnailField.Controls.Add(Me.BlindImgLabel)
			Me.ThumbnailField.Location = New System.Drawing.Point(9, 311)
			Me.ThumbnailField.Name = "ThumbnailField"
			Me.ThumbnailField.Size = New System.Drawing.Size(244, 400)
			Me.ThumbnailField.TabIndex = 3
			Me.ThumbnailField.TabStop = false
			Me.ThumbnailField.Text = "サムネイル"
			Me.ThumbnailTab.Controls.Add(Me.Char1ThumbnailPage)
			Me.ThumbnailTab.Controls.Add(Me.Char2ThumbnailPage)
			Me.ThumbnailTab.Controls.Add(Me.Char3ThumbnailPage)
			Me.ThumbnailTab.Controls.Add(Me.Char4ThumbnailPage)
			Me.ThumbnailTab.Controls.Add(Me.Char5ThumbnailPage)
			Me.ThumbnailTab.Controls.Add(Me.Char6ThumbnailPage)
			Me.ThumbnailTab.Location = New System.Drawing.Point(6, 48)
			Me.ThumbnailTab.Multiline = true
			Me.ThumbnailTab.Name = "ThumbnailTab"
			Me.ThumbnailTab.SelectedIndex = 0
			Me.ThumbnailTab.Size = New System.Drawing.Size(234, 346)
			Me.ThumbnailTab.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
			Me.ThumbnailTab.TabIndex = 3
			Me.Char1ThumbnailPage.Controls.Add(Me.Char1ThumbnailMoveField)
			Me.Char1ThumbnailPage.Controls.Add(Me.Char1ThumbnailDelBtn)
			Me.Char1ThumbnailPage.Controls.Add(Me.Char1ThumbnailEditBtn)
			Me.Char1ThumbnailPage.Controls.Add(Me.Char1ThumbnailAddBtn)
			Me.Char1ThumbnailPage.Controls.Add(Me.Char1ThumbnailList)
			Me.Char1ThumbnailPage.Location = New System.Drawing.Point(4, 40)
			Me.Char1ThumbnailPage.Name = "Char1ThumbnailPage"
			Me.Char1ThumbnailPage.Padding = New System.Windows.Forms.Padding(3)
			Me.Char1ThumbnailPage.Size = New System.Drawing.Size(226, 302)
			Me.Char1ThumbnailPage.TabIndex = 0
			Me.Char1ThumbnailPage.Text = "キャラクター1"
			Me.Char1ThumbnailPage.UseVisualStyleBackColor = true
			Me.Char1ThumbnailMoveField.Controls.Add(Me.Char1ThumbnailDownBtn)
			Me.Char1ThumbnailMoveField.Controls.Add(Me.Char1ThumbnailUpBtn)
			Me.Char1ThumbnailMoveField.Location = New System.Drawing.Point(156, 219)
			Me.Char1ThumbnailMoveField.Name = "Char1ThumbnailMoveField"
			Me.Char1ThumbnailMoveField.Size = New System.Drawing.Size(65, 81)
			Me.Char1ThumbnailMoveField.TabIndex = 4
			Me.Char1ThumbnailMoveField.TabStop = false
			Me.Char1ThumbnailMoveField.Tag = ""
			Me.Char1ThumbnailMoveField.Text = "移動"
			Me.Char1ThumbnailDownBtn.Location = New System.Drawing.Point(10, 47)
			Me.Char1ThumbnailDownBtn.Name = "Char1ThumbnailDownBtn"
			Me.Char1ThumbnailDownBtn.Size = New System.Drawing.Size(45, 23)
			Me.Char1ThumbnailDownBtn.TabIndex = 1
			Me.Char1ThumbnailDownBtn.Tag = "0"
			Me.Char1ThumbnailDownBtn.Text = "▼"
			Me.Char1ThumbnailDownBtn.UseVisualStyleBackColor = true
			Me.Char1ThumbnailUpBtn.Location = New System.Drawing.Point(10, 18)
			Me.Char1ThumbnailUpBtn.Name = "Char1ThumbnailUpBtn"
			Me.Char1ThumbnailUpBtn.Size = New System.Drawing.Size(45, 23)
			Me.Char1ThumbnailUpBtn.TabIndex = 0
			Me.Char1ThumbnailUpBtn.Tag = "0"
			Me.Char1ThumbnailUpBtn.Text = "▲"
			Me.Char1ThumbnailUpBtn.UseVisualStyleBackColor = true
			Me.Char1ThumbnailDelBtn.Location = New System.Drawing.Point(105, 237)
			Me.Char1ThumbnailDelBtn.Name = "Char1ThumbnailDelBtn"
			Me.Char1ThumbnailDelBtn.Size = New System.Drawing.Size(45, 23)
			Me.Char1ThumbnailDelBtn.TabIndex = 3
			Me.Char1ThumbnailDelBtn.Tag = "0"
			Me.Char1ThumbnailDelBtn.Text = "削除"
			Me.Char1ThumbnailDelBtn.UseVisualStyleBackColor = true
			Me.Char1ThumbnailEditBtn.Location = New System.Drawing.Point(54, 237)
			Me.Char1ThumbnailEditBtn.Name = "Char1ThumbnailEditBtn"
			Me.Char1ThumbnailEditBtn.Size = New System.Drawing.Size(45, 23)
			Me.Char1ThumbnailEditBtn.TabIndex = 2
			Me.Char1ThumbnailEditBtn.Tag = "0"
			Me.Char1ThumbnailEditBtn.Text = "編集"
			Me.Char1ThumbnailEditBtn.UseVisualStyleBackColor = true
			Me.Char1ThumbnailAddBtn.Location = New System.Drawing.Point(3, 237)
			Me.Char1ThumbnailAddBtn.Name = "Char1ThumbnailAddBtn"
			Me.Char1ThumbnailAddBtn.Size = New System.Drawing.Size(45, 23)
			Me.Char1ThumbnailAddBtn.TabIndex = 1
			Me.Char1ThumbnailAddBtn.Tag = "0"
			Me.Char1ThumbnailAddBtn.Text = "追加"
			Me.Char1ThumbnailAddBtn.UseVisualStyleBackColor = true
			Me.Char1ThumbnailList.AllowUserToAddRows = false
			Me.Char1ThumbnailList.AllowUserToDeleteRows = false
			Me.Char1ThumbnailList.AllowUserToResizeColumns = false
			Me.Char1ThumbnailList.AllowUserToResizeRows = false
			Me.Char1ThumbnailList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
			Me.Char1ThumbnailList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
			Me.Char1ThumbnailList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Char1ThumbnailList_Img, Me.Char1ThumbnailList_Img_FileName, Me.Char1ThumbnailList_LabelName})
			Me.Char1ThumbnailList.Location = New System.Drawing.Point(0, 4)
			Me.Char1ThumbnailList.MultiSelect = false
			Me.Char1ThumbnailList.Name = "Char1ThumbnailList"
			Me.Char1ThumbnailList.ReadOnly = true
			Me.Char1ThumbnailList.RowHeadersVisible = false
			Me.Char1ThumbnailList.RowTemplate.Height = 21
			Me.Char1ThumbnailList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
			Me.Char1ThumbnailList.Size = New System.Drawing.Size(224, 210)
			Me.Char1ThumbnailList.StandardTab = true
			Me.Char1ThumbnailList.TabIndex = 0
			Me.Char1ThumbnailList.Tag = "0"
			Me.Char1ThumbnailList_Img.HeaderText = "イメージ（ファイルパス）"
			Me.Char1ThumbnailList_Img.Name = "Char1ThumbnailList_Img"
			Me.Char1ThumbnailList_Img.ReadOnly = true
			Me.Char1ThumbnailList_Img.Visible = false
			Me.Char1ThumbnailList_Img_FileName.FillWeight = 71.06599!
			Me.Char1ThumbnailList_Img_FileName.HeaderText = "イメージ"
			Me.Char1ThumbnailList_Img_FileName.Name = "Char1ThumbnailList_Img_FileName"
			Me.Char1ThumbnailList_Img_FileName.ReadOnly = true
			Me.Char1ThumbnailList_Img_FileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
			Me.Char1ThumbnailList_LabelName.FillWeight = 128.934!
		End Sub
	End Class
