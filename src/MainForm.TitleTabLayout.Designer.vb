Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TempTittlePic
        '
        Me.TempTittlePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempTittlePic.TabIndex = 19
        Me.TempTittlePic.TabStop = false
        Me.TempTittlePic.Visible = false
        '
        'ExtraPic
        '
        Me.ExtraPic.BackColor = System.Drawing.Color.Transparent
        Me.ExtraPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExtraPic.Location = New System.Drawing.Point(349, 400)
        Me.ExtraPic.Name = "ExtraPic"
        Me.ExtraPic.Size = New System.Drawing.Size(100, 35)
        Me.ExtraPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtraPic.TabIndex = 18
        Me.ExtraPic.TabStop = false
        Me.ExtraPic.Tag = ""
        Me.ExtraPic.Visible = false
        '
        'ExitPic
        '
        Me.ExitPic.BackColor = System.Drawing.Color.Transparent
        Me.ExitPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitPic.Location = New System.Drawing.Point(349, 340)
        Me.ExitPic.Name = "ExitPic"
        Me.ExitPic.Size = New System.Drawing.Size(100, 35)
        Me.ExitPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExitPic.TabIndex = 17
        Me.ExitPic.TabStop = false
        Me.ExitPic.Tag = ""
        Me.ExitPic.Visible = false
        '
        'StartPic
        '
        Me.StartPic.BackColor = System.Drawing.Color.Transparent
        Me.StartPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartPic.Location = New System.Drawing.Point(349, 280)
        Me.StartPic.Name = "StartPic"
        Me.StartPic.Size = New System.Drawing.Size(100, 35)
        Me.StartPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartPic.TabIndex = 16
        Me.StartPic.TabStop = false
        Me.StartPic.Tag = ""
        Me.StartPic.Visible = false
        '
        'ExtraBtnPic
        '
        Me.ExtraBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ExtraBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.ExtraBtnPic.Location = New System.Drawing.Point(349, 400)
        Me.ExtraBtnPic.Name = "ExtraBtnPic"
        Me.ExtraBtnPic.Size = New System.Drawing.Size(100, 35)
        Me.ExtraBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtraBtnPic.TabIndex = 15
        Me.ExtraBtnPic.TabStop = false
        Me.ExtraBtnPic.Tag = ""
        Me.ExtraBtnPic.Visible = false
        '
        'ExitBtnPic
        '
        Me.ExitBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ExitBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.ExitBtnPic.Location = New System.Drawing.Point(349, 340)
        Me.ExitBtnPic.Name = "ExitBtnPic"
        Me.ExitBtnPic.Size = New System.Drawing.Size(100, 35)
        Me.ExitBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExitBtnPic.TabIndex = 12
        Me.ExitBtnPic.TabStop = false
        Me.ExitBtnPic.Tag = ""
        '
        'StartBtnPic
        '
        Me.StartBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.StartBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.StartBtnPic.Location = New System.Drawing.Point(349, 280)
        Me.StartBtnPic.Name = "StartBtnPic"
        Me.StartBtnPic.Size = New System.Drawing.Size(100, 35)
        Me.StartBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartBtnPic.TabIndex = 10
        Me.StartBtnPic.TabStop = false
        Me.StartBtnPic.Tag = ""
        '
        'TittlePic
        '
        Me.TittlePic.BackColor = System.Drawing.Color.Transparent
        Me.TittlePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TittlePic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TittlePic.Location = New System.Drawing.Point(0, 0)
        Me.TittlePic.Name = "TittlePic"
        Me.TittlePic.Size = New System.Drawing.Size(480, 480)
        Me.TittlePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TittlePic.TabIndex = 14
        Me.TittlePic.TabStop = false
        '
        'TempTittleBtnPic
        '
        Me.TempTittleBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempTittleBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempTittleBtnPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempTittleBtnPic.Location = New System.Drawing.Point(0, 0)
        Me.TempTittleBtnPic.Name = "TempTittleBtnPic"
        Me.TempTittleBtnPic.Size = New System.Drawing.Size(480, 480)
        Me.TempTittleBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempTittleBtnPic.TabIndex = 20
        Me.TempTittleBtnPic.TabStop = false
        Me.TempTittleBtnPic.Visible = false
        '
        'T_PropertyField
        '
        Me.T_PropertyField.Controls.Add(Me.T_PropertyPanel)
        Me.T_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.T_PropertyField.Name = "T_PropertyField"
        Me.T_PropertyField.Size = New System.Drawing.Size(286, 536)
        Me.T_PropertyField.TabIndex = 0
        Me.T_PropertyField.TabStop = false
        Me.T_PropertyField.Text = "プロパティ"
        '
        'T_PropertyPanel
        '
        Me.T_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.T_PropertyPanel.AutoScroll = true
        Me.T_PropertyPanel.Controls.Add(Me.MsgSpeedField)
        Me.T_PropertyPanel.Controls.Add(Me.ExtraBtnField)
        Me.T_PropertyPanel.Controls.Add(Me.ScreenSettingField)
        Me.T_PropertyPanel.Controls.Add(Me.SoundVolumeField)
        Me.T_PropertyPanel.Controls.Add(Me.ExitBtnField)
        Me.T_PropertyPanel.Controls.Add(Me.StartBtnField)
        Me.T_PropertyPanel.Controls.Add(Me.T_BasicInfoField)
        Me.T_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.T_PropertyPanel.Name = "T_PropertyPanel"
        Me.T_PropertyPanel.Size = New System.Drawing.Size(280, 518)
        Me.T_PropertyPanel.TabIndex = 0
        '
        'MsgSpeedField
        '
        Me.MsgSpeedField.Controls.Add(Me.T_DummyField3)
        Me.MsgSpeedField.Controls.Add(Me.LowLabel)
        Me.MsgSpeedField.Controls.Add(Me.HighLabel)
        Me.MsgSpeedField.Controls.Add(Me.MsgSpeedControl)
        Me.MsgSpeedField.Location = New System.Drawing.Point(9, 1204)
        Me.MsgSpeedField.Name = "MsgSpeedField"
        Me.MsgSpeedField.Size = New System.Drawing.Size(244, 74)
        Me.MsgSpeedField.TabIndex = 5
        Me.MsgSpeedField.TabStop = false
        Me.MsgSpeedField.Text = "メッセージ表示速度 （初期値）"
        '
        'T_DummyField3
        '
        Me.T_DummyField3.Location = New System.Drawing.Point(151, 11)
        Me.T_DummyField3.Name = "T_DummyField3"
        Me.T_DummyField3.Size = New System.Drawing.Size(86, 56)
        Me.T_DummyField3.TabIndex = 3
        Me.T_DummyField3.TabStop = false
        '
        'LowLabel
        '
        Me.LowLabel.AutoSize = true
        Me.LowLabel.BackColor = System.Drawing.Color.Transparent
        Me.LowLabel.Location = New System.Drawing.Point(118, 40)
        Me.LowLabel.Name = "LowLabel"
        Me.LowLabel.Size = New System.Drawing.Size(27, 12)
        Me.LowLabel.TabIndex = 2
        Me.LowLabel.Text = "遅い"
        '
        'HighLabel
        '
        Me.HighLabel.AutoSize = true
        Me.HighLabel.BackColor = System.Drawing.Color.Transparent
        Me.HighLabel.Location = New System.Drawing.Point(7, 40)
        Me.HighLabel.Name = "HighLabel"
        Me.HighLabel.Size = New System.Drawing.Size(27, 12)
        Me.HighLabel.TabIndex = 0
        Me.HighLabel.Text = "速い"
        '
        'MsgSpeedControl
        '
        Me.MsgSpeedControl.BackColor = System.Drawing.Color.White
        Me.MsgSpeedControl.LargeChange = 1
        Me.MsgSpeedControl.Location = New System.Drawing.Point(16, 18)
        Me.MsgSpeedControl.Name = "MsgSpeedControl"
        Me.MsgSpeedControl.Size = New System.Drawing.Size(107, 45)
        Me.MsgSpeedControl.TabIndex = 1
        '
        'ExtraBtnField
        '
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnSizeField)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnPosField)
        Me.ExtraBtnField.Controls.Add(Me.Ro_ExtraBtnImgSetBtn)
        Me.ExtraBtnField.Controls.Add(Me.Ro_ExtraBtnImgTxt)
        Me.ExtraBtnField.Controls.Add(Me.Ro_ExtraBtnImgLabel)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnImgSetBtn)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnImgTxt)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnImgLabel)
        Me.ExtraBtnField.Enabled = false
        Me.ExtraBtnField.Location = New System.Drawing.Point(9, 895)
        Me.ExtraBtnField.Name = "ExtraBtnField"
        Me.ExtraBtnField.Size = New System.Drawing.Size(244, 141)
        Me.ExtraBtnField.TabIndex = 3
        Me.ExtraBtnField.TabStop = false
        Me.ExtraBtnField.Text = "おまけ（アルバム）ボタン"
        '
        'ExtraBtnSizeField
        '
        Me.ExtraBtnSizeField.Controls.Add(Me.T_InfoLabel2)
        Me.ExtraBtnSizeField.Location = New System.Drawing.Point(118, 66)
        Me.ExtraBtnSizeField.Name = "ExtraBtnSizeField"
        Me.ExtraBtnSizeField.Size = New System.Drawing.Size(119, 68)
        Me.ExtraBtnSizeField.TabIndex = 7
        Me.ExtraBtnSizeField.TabStop = false
        Me.ExtraBtnSizeField.Text = "表示サイズ"
        '
        'T_InfoLabel2
        '
        Me.T_InfoLabel2.BackColor = System.Drawing.Color.Transparent
        Me.T_InfoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T_InfoLabel2.Location = New System.Drawing.Point(8, 21)
        Me.T_InfoLabel2.Name = "T_InfoLabel2"
        Me.T_InfoLabel2.Padding = New System.Windows.Forms.Padding(3)
        Me.T_InfoLabel2.Size = New System.Drawing.Size(105, 34)
        Me.T_InfoLabel2.TabIndex = 0
        Me.T_InfoLabel2.Text = "ゲーム開始ボタンと共通"
        '
        'ExtraBtnPosField
        '
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnTopTxt)
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnLeftTxt)
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnTopLabel)
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnLeftLabel)
        Me.ExtraBtnPosField.Location = New System.Drawing.Point(7, 66)
        Me.ExtraBtnPosField.Name = "ExtraBtnPosField"
        Me.ExtraBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.ExtraBtnPosField.TabIndex = 6
        Me.ExtraBtnPosField.TabStop = false
        Me.ExtraBtnPosField.Text = "表示位置"
        '
        'ExtraBtnTopTxt
        '
        Me.ExtraBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.ExtraBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExtraBtnTopTxt.Name = "ExtraBtnTopTxt"
        Me.ExtraBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExtraBtnTopTxt.TabIndex = 3
        '
        'ExtraBtnLeftTxt
        '
        Me.ExtraBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.ExtraBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExtraBtnLeftTxt.Name = "ExtraBtnLeftTxt"
        Me.ExtraBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExtraBtnLeftTxt.TabIndex = 1
        '
        'ExtraBtnTopLabel
        '
        Me.ExtraBtnTopLabel.AutoSize = true
        Me.ExtraBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.ExtraBtnTopLabel.Name = "ExtraBtnTopLabel"
        Me.ExtraBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExtraBtnTopLabel.TabIndex = 2
        Me.ExtraBtnTopLabel.Text = "Y座標："
        '
        'ExtraBtnLeftLabel
        '
        Me.ExtraBtnLeftLabel.AutoSize = true
        Me.ExtraBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.ExtraBtnLeftLabel.Name = "ExtraBtnLeftLabel"
        Me.ExtraBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExtraBtnLeftLabel.TabIndex = 0
        Me.ExtraBtnLeftLabel.Text = "X座標："
        '
        'Ro_ExtraBtnImgSetBtn
        '
        Me.Ro_ExtraBtnImgSetBtn.Location = New System.Drawing.Point(191, 39)
        Me.Ro_ExtraBtnImgSetBtn.Name = "Ro_ExtraBtnImgSetBtn"
        Me.Ro_ExtraBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_ExtraBtnImgSetBtn.TabIndex = 5
        Me.Ro_ExtraBtnImgSetBtn.Text = "設定..."
        Me.Ro_ExtraBtnImgSetBtn.UseVisualStyleBackColor = true
        '
        'Ro_ExtraBtnImgTxt
        '
        Me.Ro_ExtraBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_ExtraBtnImgTxt.Location = New System.Drawing.Point(91, 41)
        Me.Ro_ExtraBtnImgTxt.Name = "Ro_ExtraBtnImgTxt"
        Me.Ro_ExtraBtnImgTxt.ReadOnly = true
        Me.Ro_ExtraBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.Ro_ExtraBtnImgTxt.TabIndex = 4
        '
        'Ro_ExtraBtnImgLabel
        '
        Me.Ro_ExtraBtnImgLabel.AutoSize = true
        Me.Ro_ExtraBtnImgLabel.Location = New System.Drawing.Point(10, 44)
        Me.Ro_ExtraBtnImgLabel.Name = "Ro_ExtraBtnImgLabel"
        Me.Ro_ExtraBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_ExtraBtnImgLabel.TabIndex = 3
        Me.Ro_ExtraBtnImgLabel.Text = "ロールオーバー："
        '
        'ExtraBtnImgSetBtn
        '
        Me.ExtraBtnImgSetBtn.Location = New System.Drawing.Point(191, 15)
        Me.ExtraBtnImgSetBtn.Name = "ExtraBtnImgSetBtn"
        Me.ExtraBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ExtraBtnImgSetBtn.TabIndex = 2
        Me.ExtraBtnImgSetBtn.Text = "設定..."
        Me.ExtraBtnImgSetBtn.UseVisualStyleBackColor = true
        '
        'ExtraBtnImgTxt
        '
        Me.ExtraBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ExtraBtnImgTxt.Location = New System.Drawing.Point(91, 18)
        Me.ExtraBtnImgTxt.Name = "ExtraBtnImgTxt"
        Me.ExtraBtnImgTxt.ReadOnly = true
        Me.ExtraBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.ExtraBtnImgTxt.TabIndex = 1
        '
        'ExtraBtnImgLabel
        '
        Me.ExtraBtnImgLabel.AutoSize = true
        Me.ExtraBtnImgLabel.Location = New System.Drawing.Point(10, 21)
        Me.ExtraBtnImgLabel.Name = "ExtraBtnImgLabel"
        Me.ExtraBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.ExtraBtnImgLabel.TabIndex = 0
        Me.ExtraBtnImgLabel.Text = "ボタンイメージ："
        '
        'ScreenSettingField
        '
        Me.ScreenSettingField.Controls.Add(Me.ScreenSizeField)
        Me.ScreenSettingField.Controls.Add(Me.ScreenRatioField)
        Me.ScreenSettingField.Location = New System.Drawing.Point(9, 1284)
        Me.ScreenSettingField.Name = "ScreenSettingField"
        Me.ScreenSettingField.Size = New System.Drawing.Size(244, 113)
        Me.ScreenSettingField.TabIndex = 6
        Me.ScreenSettingField.TabStop = false
        Me.ScreenSettingField.Text = "画面設定"
        '
        'ScreenSizeField
        '
        Me.ScreenSizeField.Controls.Add(Me.ScreenSize3)
        Me.ScreenSizeField.Controls.Add(Me.ScreenSize2)
        Me.ScreenSizeField.Controls.Add(Me.ScreenSize1)
        Me.ScreenSizeField.Location = New System.Drawing.Point(91, 18)
        Me.ScreenSizeField.Name = "ScreenSizeField"
        Me.ScreenSizeField.Size = New System.Drawing.Size(146, 89)
        Me.ScreenSizeField.TabIndex = 1
        Me.ScreenSizeField.TabStop = false
        Me.ScreenSizeField.Text = "画面サイズ"
        '
        'ScreenSize3
        '
        Me.ScreenSize3.AutoSize = true
        Me.ScreenSize3.Location = New System.Drawing.Point(15, 62)
        Me.ScreenSize3.Name = "ScreenSize3"
        Me.ScreenSize3.Size = New System.Drawing.Size(71, 16)
        Me.ScreenSize3.TabIndex = 2
        Me.ScreenSize3.TabStop = true
        Me.ScreenSize3.Text = "768×768"
        Me.ScreenSize3.UseVisualStyleBackColor = true
        '
        'ScreenSize2
        '
        Me.ScreenSize2.AutoSize = true
        Me.ScreenSize2.Location = New System.Drawing.Point(15, 40)
        Me.ScreenSize2.Name = "ScreenSize2"
        Me.ScreenSize2.Size = New System.Drawing.Size(71, 16)
        Me.ScreenSize2.TabIndex = 1
        Me.ScreenSize2.TabStop = true
        Me.ScreenSize2.Text = "600×600"
        Me.ScreenSize2.UseVisualStyleBackColor = true
        '
        'ScreenSize1
        '
        Me.ScreenSize1.AutoSize = true
        Me.ScreenSize1.Location = New System.Drawing.Point(15, 18)
        Me.ScreenSize1.Name = "ScreenSize1"
        Me.ScreenSize1.Size = New System.Drawing.Size(71, 16)
        Me.ScreenSize1.TabIndex = 0
        Me.ScreenSize1.TabStop = true
        Me.ScreenSize1.Text = "480×480"
        Me.ScreenSize1.UseVisualStyleBackColor = true
        '
        'ScreenRatioField
        '
        Me.ScreenRatioField.Controls.Add(Me.ScreenRatio2)
        Me.ScreenRatioField.Controls.Add(Me.ScreenRatio1)
        Me.ScreenRatioField.Location = New System.Drawing.Point(7, 18)
        Me.ScreenRatioField.Name = "ScreenRatioField"
        Me.ScreenRatioField.Size = New System.Drawing.Size(78, 89)
        Me.ScreenRatioField.TabIndex = 0
        Me.ScreenRatioField.TabStop = false
        Me.ScreenRatioField.Text = "縦横比"
        '
        'ScreenRatio2
        '
        Me.ScreenRatio2.AutoSize = true
        Me.ScreenRatio2.Location = New System.Drawing.Point(18, 40)
        Me.ScreenRatio2.Name = "ScreenRatio2"
        Me.ScreenRatio2.Size = New System.Drawing.Size(41, 16)
        Me.ScreenRatio2.TabIndex = 1
        Me.ScreenRatio2.TabStop = true
        Me.ScreenRatio2.Text = "4：3"
        Me.ScreenRatio2.UseVisualStyleBackColor = true
        '
        'ScreenRatio1
        '
        Me.ScreenRatio1.AutoSize = true
        Me.ScreenRatio1.Location = New System.Drawing.Point(18, 18)
        Me.ScreenRatio1.Name = "ScreenRatio1"
        Me.ScreenRatio1.Size = New System.Drawing.Size(41, 16)
        Me.ScreenRatio1.TabIndex = 0
        Me.ScreenRatio1.TabStop = true
        Me.ScreenRatio1.Text = "1：1"
        Me.ScreenRatio1.UseVisualStyleBackColor = true
        '
        'SoundVolumeField
        '
        Me.SoundVolumeField.Controls.Add(Me.VoiceOptCheck)
        Me.SoundVolumeField.Controls.Add(Me.T_DummyField2)
        Me.SoundVolumeField.Controls.Add(Me.Voice_VolControlField)
        Me.SoundVolumeField.Controls.Add(Me.SE_VolControlField)
        Me.SoundVolumeField.Controls.Add(Me.BGM_VolControlField)
        Me.SoundVolumeField.Location = New System.Drawing.Point(9, 1042)
        Me.SoundVolumeField.Name = "SoundVolumeField"
        Me.SoundVolumeField.Size = New System.Drawing.Size(244, 156)
        Me.SoundVolumeField.TabIndex = 4
        Me.SoundVolumeField.TabStop = false
        Me.SoundVolumeField.Text = "サウンドボリューム （初期値）"
        '
        'VoiceOptCheck
        '
        Me.VoiceOptCheck.AutoSize = true
        Me.VoiceOptCheck.Location = New System.Drawing.Point(131, 94)
        Me.VoiceOptCheck.Name = "VoiceOptCheck"
        Me.VoiceOptCheck.Size = New System.Drawing.Size(100, 16)
        Me.VoiceOptCheck.TabIndex = 3
        Me.VoiceOptCheck.Text = "音声を使用する"
        Me.VoiceOptCheck.UseVisualStyleBackColor = true
        '
        'T_DummyField2
        '
        Me.T_DummyField2.Location = New System.Drawing.Point(126, 111)
        Me.T_DummyField2.Name = "T_DummyField2"
        Me.T_DummyField2.Size = New System.Drawing.Size(111, 38)
        Me.T_DummyField2.TabIndex = 4
        Me.T_DummyField2.TabStop = false
        '
        'Voice_VolControlField
        '
        Me.Voice_VolControlField.Controls.Add(Me.T_PlusLabel3)
        Me.Voice_VolControlField.Controls.Add(Me.T_MinusLabel3)
        Me.Voice_VolControlField.Controls.Add(Me.Voice_VolControl)
        Me.Voice_VolControlField.Enabled = false
        Me.Voice_VolControlField.Location = New System.Drawing.Point(7, 85)
        Me.Voice_VolControlField.Name = "Voice_VolControlField"
        Me.Voice_VolControlField.Size = New System.Drawing.Size(113, 64)
        Me.Voice_VolControlField.TabIndex = 2
        Me.Voice_VolControlField.TabStop = false
        Me.Voice_VolControlField.Text = "音声"
        '
        'T_PlusLabel3
        '
        Me.T_PlusLabel3.AutoSize = true
        Me.T_PlusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.T_PlusLabel3.Location = New System.Drawing.Point(90, 34)
        Me.T_PlusLabel3.Name = "T_PlusLabel3"
        Me.T_PlusLabel3.Size = New System.Drawing.Size(17, 12)
        Me.T_PlusLabel3.TabIndex = 2
        Me.T_PlusLabel3.Text = "＋"
        '
        'T_MinusLabel3
        '
        Me.T_MinusLabel3.AutoSize = true
        Me.T_MinusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.T_MinusLabel3.Location = New System.Drawing.Point(5, 34)
        Me.T_MinusLabel3.Name = "T_MinusLabel3"
        Me.T_MinusLabel3.Size = New System.Drawing.Size(17, 12)
        Me.T_MinusLabel3.TabIndex = 0
        Me.T_MinusLabel3.Text = "－"
        '
        'Voice_VolControl
        '
        Me.Voice_VolControl.BackColor = System.Drawing.Color.White
        Me.Voice_VolControl.LargeChange = 1
        Me.Voice_VolControl.Location = New System.Drawing.Point(13, 13)
        Me.Voice_VolControl.Name = "Voice_VolControl"
        Me.Voice_VolControl.Size = New System.Drawing.Size(83, 45)
        Me.Voice_VolControl.TabIndex = 1
        Me.Voice_VolControl.Value = 10
        '
        'SE_VolControlField
        '
        Me.SE_VolControlField.Controls.Add(Me.T_PlusLabel2)
        Me.SE_VolControlField.Controls.Add(Me.T_MinusLabel2)
        Me.SE_VolControlField.Controls.Add(Me.SE_VolControl)
        Me.SE_VolControlField.Location = New System.Drawing.Point(126, 18)
        Me.SE_VolControlField.Name = "SE_VolControlField"
        Me.SE_VolControlField.Size = New System.Drawing.Size(111, 64)
        Me.SE_VolControlField.TabIndex = 1
        Me.SE_VolControlField.TabStop = false
        Me.SE_VolControlField.Text = "効果音"
        '
        'T_PlusLabel2
        '
        Me.T_PlusLabel2.AutoSize = true
        Me.T_PlusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.T_PlusLabel2.Location = New System.Drawing.Point(90, 34)
        Me.T_PlusLabel2.Name = "T_PlusLabel2"
        Me.T_PlusLabel2.Size = New System.Drawing.Size(17, 12)
        Me.T_PlusLabel2.TabIndex = 2
        Me.T_PlusLabel2.Text = "＋"
        '
        'T_MinusLabel2
        '
        Me.T_MinusLabel2.AutoSize = true
        Me.T_MinusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.T_MinusLabel2.Location = New System.Drawing.Point(5, 34)
        Me.T_MinusLabel2.Name = "T_MinusLabel2"
        Me.T_MinusLabel2.Size = New System.Drawing.Size(17, 12)
        Me.T_MinusLabel2.TabIndex = 0
        Me.T_MinusLabel2.Text = "－"
        '
        'SE_VolControl
        '
        Me.SE_VolControl.BackColor = System.Drawing.Color.White
        Me.SE_VolControl.LargeChange = 1
        Me.SE_VolControl.Location = New System.Drawing.Point(13, 13)
        Me.SE_VolControl.Name = "SE_VolControl"
        Me.SE_VolControl.Size = New System.Drawing.Size(84, 45)
        Me.SE_VolControl.TabIndex = 1
        Me.SE_VolControl.Value = 10
        '
        'BGM_VolControlField
        '
        Me.BGM_VolControlField.Controls.Add(Me.T_PlusLabel1)
        Me.BGM_VolControlField.Controls.Add(Me.T_MinusLabel1)
        Me.BGM_VolControlField.Controls.Add(Me.BGM_VolControl)
        Me.BGM_VolControlField.Location = New System.Drawing.Point(7, 18)
        Me.BGM_VolControlField.Name = "BGM_VolControlField"
        Me.BGM_VolControlField.Size = New System.Drawing.Size(113, 64)
        Me.BGM_VolControlField.TabIndex = 0
        Me.BGM_VolControlField.TabStop = false
        Me.BGM_VolControlField.Text = "BGM"
        '
        'T_PlusLabel1
        '
        Me.T_PlusLabel1.AutoSize = true
        Me.T_PlusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.T_PlusLabel1.Location = New System.Drawing.Point(90, 34)
        Me.T_PlusLabel1.Name = "T_PlusLabel1"
        Me.T_PlusLabel1.Size = New System.Drawing.Size(17, 12)
        Me.T_PlusLabel1.TabIndex = 2
        Me.T_PlusLabel1.Text = "＋"
        '
        'T_MinusLabel1
        '
        Me.T_MinusLabel1.AutoSize = true
        Me.T_MinusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.T_MinusLabel1.Location = New System.Drawing.Point(5, 34)
        Me.T_MinusLabel1.Name = "T_MinusLabel1"
        Me.T_MinusLabel1.Size = New System.Drawing.Size(17, 12)
        Me.T_MinusLabel1.TabIndex = 0
        Me.T_MinusLabel1.Text = "－"
        '
        'BGM_VolControl
        '
        Me.BGM_VolControl.BackColor = System.Drawing.Color.White
        Me.BGM_VolControl.LargeChange = 1
        Me.BGM_VolControl.Location = New System.Drawing.Point(13, 13)
        Me.BGM_VolControl.Name = "BGM_VolControl"
        Me.BGM_VolControl.Size = New System.Drawing.Size(83, 45)
        Me.BGM_VolControl.TabIndex = 1
        Me.BGM_VolControl.Value = 10
        '
        'ExitBtnField
        '
        Me.ExitBtnField.Controls.Add(Me.ExitBtnSizeField)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnPosField)
        Me.ExitBtnField.Controls.Add(Me.Ro_ExitBtnImgSetBtn)
        Me.ExitBtnField.Controls.Add(Me.Ro_ExitBtnImgTxt)
        Me.ExitBtnField.Controls.Add(Me.Ro_ExitBtnImgLabel)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnImgSetBtn)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnImgTxt)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnImgLabel)
        Me.ExitBtnField.Location = New System.Drawing.Point(9, 748)
        Me.ExitBtnField.Name = "ExitBtnField"
        Me.ExitBtnField.Size = New System.Drawing.Size(244, 141)
        Me.ExitBtnField.TabIndex = 2
        Me.ExitBtnField.TabStop = false
        Me.ExitBtnField.Text = "ゲーム終了ボタン"
        '
        'ExitBtnSizeField
        '
        Me.ExitBtnSizeField.Controls.Add(Me.T_InfoLabel1)
        Me.ExitBtnSizeField.Location = New System.Drawing.Point(118, 66)
        Me.ExitBtnSizeField.Name = "ExitBtnSizeField"
        Me.ExitBtnSizeField.Size = New System.Drawing.Size(119, 68)
        Me.ExitBtnSizeField.TabIndex = 7
        Me.ExitBtnSizeField.TabStop = false
        Me.ExitBtnSizeField.Text = "表示サイズ"
        '
        'T_InfoLabel1
        '
        Me.T_InfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.T_InfoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T_InfoLabel1.Location = New System.Drawing.Point(8, 21)
        Me.T_InfoLabel1.Name = "T_InfoLabel1"
        Me.T_InfoLabel1.Padding = New System.Windows.Forms.Padding(3)
        Me.T_InfoLabel1.Size = New System.Drawing.Size(105, 34)
        Me.T_InfoLabel1.TabIndex = 0
        Me.T_InfoLabel1.Text = "ゲーム開始ボタンと共通"
        '
        'ExitBtnPosField
        '
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnTopTxt)
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnLeftTxt)
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnTopLabel)
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnLeftLabel)
        Me.ExitBtnPosField.Location = New System.Drawing.Point(7, 66)
        Me.ExitBtnPosField.Name = "ExitBtnPosField"
        Me.ExitBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.ExitBtnPosField.TabIndex = 6
        Me.ExitBtnPosField.TabStop = false
        Me.ExitBtnPosField.Text = "表示位置"
        '
        'ExitBtnTopTxt
        '
        Me.ExitBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.ExitBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExitBtnTopTxt.Name = "ExitBtnTopTxt"
        Me.ExitBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExitBtnTopTxt.TabIndex = 3
        '
        'ExitBtnLeftTxt
        '
        Me.ExitBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.ExitBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExitBtnLeftTxt.Name = "ExitBtnLeftTxt"
        Me.ExitBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExitBtnLeftTxt.TabIndex = 1
        '
        'ExitBtnTopLabel
        '
        Me.ExitBtnTopLabel.AutoSize = true
        Me.ExitBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.ExitBtnTopLabel.Name = "ExitBtnTopLabel"
        Me.ExitBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExitBtnTopLabel.TabIndex = 2
        Me.ExitBtnTopLabel.Text = "Y座標："
        '
        'ExitBtnLeftLabel
        '
        Me.ExitBtnLeftLabel.AutoSize = true
        Me.ExitBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.ExitBtnLeftLabel.Name = "ExitBtnLeftLabel"
        Me.ExitBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExitBtnLeftLabel.TabIndex = 0
        Me.ExitBtnLeftLabel.Text = "X座標："
        '
        'Ro_ExitBtnImgSetBtn
        '
        Me.Ro_ExitBtnImgSetBtn.Location = New System.Drawing.Point(191, 39)
        Me.Ro_ExitBtnImgSetBtn.Name = "Ro_ExitBtnImgSetBtn"
        Me.Ro_ExitBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_ExitBtnImgSetBtn.TabIndex = 5
        Me.Ro_ExitBtnImgSetBtn.Text = "設定..."
        Me.Ro_ExitBtnImgSetBtn.UseVisualStyleBackColor = true
        '
        'Ro_ExitBtnImgTxt
        '
        Me.Ro_ExitBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_ExitBtnImgTxt.Location = New System.Drawing.Point(91, 41)
        Me.Ro_ExitBtnImgTxt.Name = "Ro_ExitBtnImgTxt"
        Me.Ro_ExitBtnImgTxt.ReadOnly = true
        Me.Ro_ExitBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.Ro_ExitBtnImgTxt.TabIndex = 4
        '
        'Ro_ExitBtnImgLabel
        '
        Me.Ro_ExitBtnImgLabel.AutoSize = true
        Me.Ro_ExitBtnImgLabel.Location = New System.Drawing.Point(10, 44)
        Me.Ro_ExitBtnImgLabel.Name = "Ro_ExitBtnImgLabel"
        Me.Ro_ExitBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_ExitBtnImgLabel.TabIndex = 3
        Me.Ro_ExitBtnImgLabel.Text = "ロールオーバー："
        '
        'ExitBtnImgSetBtn
        '
        Me.ExitBtnImgSetBtn.Location = New System.Drawing.Point(191, 15)
        Me.ExitBtnImgSetBtn.Name = "ExitBtnImgSetBtn"
        Me.ExitBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ExitBtnImgSetBtn.TabIndex = 2
        Me.ExitBtnImgSetBtn.Text = "設定..."
        Me.ExitBtnImgSetBtn.UseVisualStyleBackColor = true
        '
        'ExitBtnImgTxt
        '
        Me.ExitBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ExitBtnImgTxt.Location = New System.Drawing.Point(91, 18)
        Me.ExitBtnImgTxt.Name = "ExitBtnImgTxt"
        Me.ExitBtnImgTxt.ReadOnly = true
        Me.ExitBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.ExitBtnImgTxt.TabIndex = 1
        '
        'ExitBtnImgLabel
        '
        Me.ExitBtnImgLabel.AutoSize = true
        Me.ExitBtnImgLabel.Location = New System.Drawing.Point(10, 21)
        Me.ExitBtnImgLabel.Name = "ExitBtnImgLabel"
        Me.ExitBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.ExitBtnImgLabel.TabIndex = 0
        Me.ExitBtnImgLabel.Text = "ボタンイメージ："
        '
        'StartBtnField
        '
        Me.StartBtnField.Controls.Add(Me.StartBtnSizeField)
        Me.StartBtnField.Controls.Add(Me.StartBtnPosField)
        Me.StartBtnField.Controls.Add(Me.Ro_StartBtnImgSetBtn)
        Me.StartBtnField.Controls.Add(Me.Ro_StartBtnImgTxt)
        Me.StartBtnField.Controls.Add(Me.Ro_StartBtnImgLabel)
        Me.StartBtnField.Controls.Add(Me.StartBtnImgSetBtn)
        Me.StartBtnField.Controls.Add(Me.StartBtnImgTxt)
        Me.StartBtnField.Controls.Add(Me.StartBtnImgLabel)
        Me.StartBtnField.Location = New System.Drawing.Point(9, 601)
        Me.StartBtnField.Name = "StartBtnField"
        Me.StartBtnField.Size = New System.Drawing.Size(244, 141)
        Me.StartBtnField.TabIndex = 1
        Me.StartBtnField.TabStop = false
        Me.StartBtnField.Text = "ゲーム開始ボタン"
        '
        'StartBtnSizeField
        '
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnHeightTxt)
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnWidthTxt)
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnHeightLabel)
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnWidthLabel)
        Me.StartBtnSizeField.Location = New System.Drawing.Point(118, 66)
        Me.StartBtnSizeField.Name = "StartBtnSizeField"
        Me.StartBtnSizeField.Size = New System.Drawing.Size(119, 68)
        Me.StartBtnSizeField.TabIndex = 7
        Me.StartBtnSizeField.TabStop = false
        Me.StartBtnSizeField.Text = "表示サイズ"
        '
        'T_BtnHeightTxt
        '
        Me.T_BtnHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.T_BtnHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.T_BtnHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_BtnHeightTxt.Name = "T_BtnHeightTxt"
        Me.T_BtnHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.T_BtnHeightTxt.TabIndex = 3
        Me.T_BtnHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'T_BtnWidthTxt
        '
        Me.T_BtnWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.T_BtnWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.T_BtnWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_BtnWidthTxt.Name = "T_BtnWidthTxt"
        Me.T_BtnWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.T_BtnWidthTxt.TabIndex = 1
        Me.T_BtnWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'T_BtnHeightLabel
        '
        Me.T_BtnHeightLabel.AutoSize = true
        Me.T_BtnHeightLabel.Location = New System.Drawing.Point(11, 43)
        Me.T_BtnHeightLabel.Name = "T_BtnHeightLabel"
        Me.T_BtnHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.T_BtnHeightLabel.TabIndex = 2
        Me.T_BtnHeightLabel.Text = "高さ："
        '
        'T_BtnWidthLabel
        '
        Me.T_BtnWidthLabel.AutoSize = true
        Me.T_BtnWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.T_BtnWidthLabel.Name = "T_BtnWidthLabel"
        Me.T_BtnWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.T_BtnWidthLabel.TabIndex = 0
        Me.T_BtnWidthLabel.Text = "横幅："
        '
        'StartBtnPosField
        '
        Me.StartBtnPosField.Controls.Add(Me.StartBtnLeftTxt)
        Me.StartBtnPosField.Controls.Add(Me.StartBtnTopTxt)
        Me.StartBtnPosField.Controls.Add(Me.StartBtnTopLabel)
        Me.StartBtnPosField.Controls.Add(Me.StartBtnLeftLabel)
        Me.StartBtnPosField.Location = New System.Drawing.Point(7, 66)
        Me.StartBtnPosField.Name = "StartBtnPosField"
        Me.StartBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.StartBtnPosField.TabIndex = 6
        Me.StartBtnPosField.TabStop = false
        Me.StartBtnPosField.Text = "表示位置"
        '
        'StartBtnLeftTxt
        '
        Me.StartBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.StartBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.StartBtnLeftTxt.Name = "StartBtnLeftTxt"
        Me.StartBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.StartBtnLeftTxt.TabIndex = 1
        '
        'StartBtnTopTxt
        '
        Me.StartBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.StartBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.StartBtnTopTxt.Name = "StartBtnTopTxt"
        Me.StartBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.StartBtnTopTxt.TabIndex = 3
        '
        'StartBtnTopLabel
        '
        Me.StartBtnTopLabel.AutoSize = true
        Me.StartBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.StartBtnTopLabel.Name = "StartBtnTopLabel"
        Me.StartBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.StartBtnTopLabel.TabIndex = 2
        Me.StartBtnTopLabel.Text = "Y座標："
        '
        'StartBtnLeftLabel
        '
        Me.StartBtnLeftLabel.AutoSize = true
        Me.StartBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.StartBtnLeftLabel.Name = "StartBtnLeftLabel"
        Me.StartBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.StartBtnLeftLabel.TabIndex = 0
        Me.StartBtnLeftLabel.Text = "X座標："
        '
        'Ro_StartBtnImgSetBtn
        '
        Me.Ro_StartBtnImgSetBtn.Location = New System.Drawing.Point(191, 39)
        Me.Ro_StartBtnImgSetBtn.Name = "Ro_StartBtnImgSetBtn"
        Me.Ro_StartBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_StartBtnImgSetBtn.TabIndex = 5
        Me.Ro_StartBtnImgSetBtn.Text = "設定..."
        Me.Ro_StartBtnImgSetBtn.UseVisualStyleBackColor = true
        '
        'Ro_StartBtnImgTxt
        '
        Me.Ro_StartBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_StartBtnImgTxt.Location = New System.Drawing.Point(91, 41)
        Me.Ro_StartBtnImgTxt.Name = "Ro_StartBtnImgTxt"
        Me.Ro_StartBtnImgTxt.ReadOnly = true
        Me.Ro_StartBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.Ro_StartBtnImgTxt.TabIndex = 4
        '
        'Ro_StartBtnImgLabel
        '
        Me.Ro_StartBtnImgLabel.AutoSize = true
        Me.Ro_StartBtnImgLabel.Location = New System.Drawing.Point(10, 44)
        Me.Ro_StartBtnImgLabel.Name = "Ro_StartBtnImgLabel"
        Me.Ro_StartBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_StartBtnImgLabel.TabIndex = 3
        Me.Ro_StartBtnImgLabel.Text = "ロールオーバー："
        '
        'StartBtnImgSetBtn
        '
        Me.StartBtnImgSetBtn.Location = New System.Drawing.Point(191, 15)
        Me.StartBtnImgSetBtn.Name = "StartBtnImgSetBtn"
        Me.StartBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.StartBtnImgSetBtn.TabIndex = 2
        Me.StartBtnImgSetBtn.Text = "設定..."
        Me.StartBtnImgSetBtn.UseVisualStyleBackColor = true
        '
        'StartBtnImgTxt
        '
        Me.StartBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.StartBtnImgTxt.Location = New System.Drawing.Point(91, 18)
        Me.StartBtnImgTxt.Name = "StartBtnImgTxt"
        Me.StartBtnImgTxt.ReadOnly = true
        Me.StartBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.StartBtnImgTxt.TabIndex = 1
        '
        'StartBtnImgLabel
        '
        Me.StartBtnImgLabel.AutoSize = true
        Me.StartBtnImgLabel.Location = New System.Drawing.Point(10, 21)
        Me.StartBtnImgLabel.Name = "StartBtnImgLabel"
        Me.StartBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.StartBtnImgLabel.TabIndex = 0
        Me.StartBtnImgLabel.Text = "ボタンイメージ："
        '
        'T_BasicInfoField
        '
        Me.T_BasicInfoField.Controls.Add(Me.ExtraModeField)
        Me.T_BasicInfoField.Controls.Add(Me.PlayModeField)
        Me.T_BasicInfoField.Controls.Add(Me.CharEntryField)
        Me.T_BasicInfoField.Controls.Add(Me.PRImgSetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.PRImgTxt)
        Me.T_BasicInfoField.Controls.Add(Me.PRImgLabel)
        Me.T_BasicInfoField.Controls.Add(Me.TittleSESetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.TittleSETxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleSELabel)
        Me.T_BasicInfoField.Controls.Add(Me.TittleBGMSetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.TittleBGMTxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleBGMLabel)
        Me.T_BasicInfoField.Controls.Add(Me.TittleImgSetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.TittleImgTxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleImgLabel)
        Me.T_BasicInfoField.Controls.Add(Me.T_DummyField1)
        Me.T_BasicInfoField.Controls.Add(Me.IconField)
        Me.T_BasicInfoField.Controls.Add(Me.GameTittleTxt)
        Me.T_BasicInfoField.Controls.Add(Me.GameTittleLabel)
        Me.T_BasicInfoField.Location = New System.Drawing.Point(9, 3)
        Me.T_BasicInfoField.Name = "T_BasicInfoField"
        Me.T_BasicInfoField.Size = New System.Drawing.Size(244, 592)
        Me.T_BasicInfoField.TabIndex = 0
        Me.T_BasicInfoField.TabStop = false
        Me.T_BasicInfoField.Text = "ゲーム基本情報"
        '
        'ExtraModeField
        '
        Me.ExtraModeField.Controls.Add(Me.ExtraMode3)
        Me.ExtraModeField.Controls.Add(Me.ExtraMode2)
        Me.ExtraModeField.Controls.Add(Me.ExtraMode1)
        Me.ExtraModeField.Location = New System.Drawing.Point(7, 498)
        Me.ExtraModeField.Name = "ExtraModeField"
        Me.ExtraModeField.Size = New System.Drawing.Size(230, 88)
        Me.ExtraModeField.TabIndex = 18
        Me.ExtraModeField.TabStop = false
        Me.ExtraModeField.Text = "おまけ（アルバム）設定"
        '
        'ExtraMode3
        '
        Me.ExtraMode3.AutoSize = true
        Me.ExtraMode3.Location = New System.Drawing.Point(11, 62)
        Me.ExtraMode3.Name = "ExtraMode3"
        Me.ExtraMode3.Size = New System.Drawing.Size(179, 16)
        Me.ExtraMode3.TabIndex = 2
        Me.ExtraMode3.TabStop = true
        Me.ExtraMode3.Text = "常時おまけ（アルバム）を設定する"
        Me.ExtraMode3.UseVisualStyleBackColor = true
        '
        'ExtraMode2
        '
        Me.ExtraMode2.AutoSize = true
        Me.ExtraMode2.Location = New System.Drawing.Point(11, 40)
        Me.ExtraMode2.Name = "ExtraMode2"
        Me.ExtraMode2.Size = New System.Drawing.Size(200, 16)
        Me.ExtraMode2.TabIndex = 1
        Me.ExtraMode2.TabStop = true
        Me.ExtraMode2.Text = "クリア後におまけ（アルバム）を設定する"
        Me.ExtraMode2.UseVisualStyleBackColor = true
        '
        'ExtraMode1
        '
        Me.ExtraMode1.AutoSize = true
        Me.ExtraMode1.Location = New System.Drawing.Point(11, 18)
        Me.ExtraMode1.Name = "ExtraMode1"
        Me.ExtraMode1.Size = New System.Drawing.Size(59, 16)
        Me.ExtraMode1.TabIndex = 0
        Me.ExtraMode1.TabStop = true
        Me.ExtraMode1.Text = "未設定"
        Me.ExtraMode1.UseVisualStyleBackColor = true
        '
        'PlayModeField
        '
        Me.PlayModeField.Controls.Add(Me.PlayMode2)
        Me.PlayModeField.Controls.Add(Me.PlayMode1)
        Me.PlayModeField.Location = New System.Drawing.Point(7, 423)
        Me.PlayModeField.Name = "PlayModeField"
        Me.PlayModeField.Size = New System.Drawing.Size(230, 66)
        Me.PlayModeField.TabIndex = 17
        Me.PlayModeField.TabStop = false
        Me.PlayModeField.Text = "プレイモード"
        '
        'PlayMode2
        '
        Me.PlayMode2.AutoSize = true
        Me.PlayMode2.Location = New System.Drawing.Point(11, 40)
        Me.PlayMode2.Name = "PlayMode2"
        Me.PlayMode2.Size = New System.Drawing.Size(93, 16)
        Me.PlayMode2.TabIndex = 1
        Me.PlayMode2.TabStop = true
        Me.PlayMode2.Text = "勝ち抜きモード"
        Me.PlayMode2.UseVisualStyleBackColor = true
        '
        'PlayMode1
        '
        Me.PlayMode1.AutoSize = true
        Me.PlayMode1.Location = New System.Drawing.Point(11, 18)
        Me.PlayMode1.Name = "PlayMode1"
        Me.PlayMode1.Size = New System.Drawing.Size(127, 16)
        Me.PlayMode1.TabIndex = 0
        Me.PlayMode1.TabStop = true
        Me.PlayMode1.Text = "キャラクター選択モード"
        Me.PlayMode1.UseVisualStyleBackColor = true
        '
        'CharEntryField
        '
        Me.CharEntryField.Controls.Add(Me.EntryReqLabel)
        Me.CharEntryField.Controls.Add(Me.EntryReq6Txt)
        Me.CharEntryField.Controls.Add(Me.EntryReq5Txt)
        Me.CharEntryField.Controls.Add(Me.EntryReq4Txt)
        Me.CharEntryField.Controls.Add(Me.EntryReq3Txt)
        Me.CharEntryField.Controls.Add(Me.EntryReq2Txt)
        Me.CharEntryField.Controls.Add(Me.EntryReq1Txt)
        Me.CharEntryField.Controls.Add(Me.EntryCharNameLabel)
        Me.CharEntryField.Controls.Add(Me.EntryChar6SetBtn)
        Me.CharEntryField.Controls.Add(Me.EntryCharName6Txt)
        Me.CharEntryField.Controls.Add(Me.EntryNo6Label)
        Me.CharEntryField.Controls.Add(Me.EntryChar5SetBtn)
        Me.CharEntryField.Controls.Add(Me.EntryCharName5Txt)
        Me.CharEntryField.Controls.Add(Me.EntryNo5Label)
        Me.CharEntryField.Controls.Add(Me.EntryChar4SetBtn)
    End Sub
    
End Class
