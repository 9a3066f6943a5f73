Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'SelectSoundField
        '
        Me.SelectSoundField.Controls.Add(Me.SelectSELabel)
        Me.SelectSoundField.Controls.Add(Me.SelectBGMSetBtn)
        Me.SelectSoundField.Controls.Add(Me.SelectBGMTxt)
        Me.SelectSoundField.Controls.Add(Me.SelectBGMLabel)
        Me.SelectSoundField.Location = New System.Drawing.Point(9, 1482)
        Me.SelectSoundField.Name = "SelectSoundField"
        Me.SelectSoundField.Size = New System.Drawing.Size(244, 238)
        Me.SelectSoundField.TabIndex = 5
        Me.SelectSoundField.TabStop = False
        Me.SelectSoundField.Text = "サウンド"
        '
        'InfoVoiceField
        '
        Me.InfoVoiceField.Controls.Add(Me.Char6InfoVoiceSetBtn)
        Me.InfoVoiceField.Controls.Add(Me.Char6InfoVoiceTxt)
        Me.InfoVoiceField.Controls.Add(Me.Char6InfoVoiceLabel)
        Me.InfoVoiceField.Controls.Add(Me.Char5InfoVoiceSetBtn)
        Me.InfoVoiceField.Controls.Add(Me.Char5InfoVoiceTxt)
        Me.InfoVoiceField.Controls.Add(Me.Char5InfoVoiceLabel)
        Me.InfoVoiceField.Controls.Add(Me.Char4InfoVoiceSetBtn)
        Me.InfoVoiceField.Controls.Add(Me.Char4InfoVoiceTxt)
        Me.InfoVoiceField.Controls.Add(Me.Char4InfoVoiceLabel)
        Me.InfoVoiceField.Controls.Add(Me.Char3InfoVoiceSetBtn)
        Me.InfoVoiceField.Controls.Add(Me.Char3InfoVoiceTxt)
        Me.InfoVoiceField.Controls.Add(Me.Char3InfoVoiceLabel)
        Me.InfoVoiceField.Controls.Add(Me.Char2InfoVoiceSetBtn)
        Me.InfoVoiceField.Controls.Add(Me.Char2InfoVoiceTxt)
        Me.InfoVoiceField.Controls.Add(Me.Char2InfoVoiceLabel)
        Me.InfoVoiceField.Controls.Add(Me.Char1InfoVoiceSetBtn)
        Me.InfoVoiceField.Controls.Add(Me.Char1InfoVoiceTxt)
        Me.InfoVoiceField.Controls.Add(Me.Char1InfoVoiceLabel)
        Me.InfoVoiceField.Location = New System.Drawing.Point(7, 68)
        Me.InfoVoiceField.Name = "InfoVoiceField"
        Me.InfoVoiceField.Size = New System.Drawing.Size(230, 166)
        Me.InfoVoiceField.TabIndex = 6
        Me.InfoVoiceField.TabStop = False
        Me.InfoVoiceField.Text = "音声"
        '
        'Char6InfoVoiceSetBtn
        '
        Me.Char6InfoVoiceSetBtn.Location = New System.Drawing.Point(173, 135)
        Me.Char6InfoVoiceSetBtn.Name = "Char6InfoVoiceSetBtn"
        Me.Char6InfoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char6InfoVoiceSetBtn.TabIndex = 17
        Me.Char6InfoVoiceSetBtn.Tag = "5"
        Me.Char6InfoVoiceSetBtn.Text = "設定..."
        Me.Char6InfoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char6InfoVoiceTxt
        '
        Me.Char6InfoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char6InfoVoiceTxt.Location = New System.Drawing.Point(85, 136)
        Me.Char6InfoVoiceTxt.Name = "Char6InfoVoiceTxt"
        Me.Char6InfoVoiceTxt.ReadOnly = True
        Me.Char6InfoVoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char6InfoVoiceTxt.TabIndex = 16
        '
        'Char6InfoVoiceLabel
        '
        Me.Char6InfoVoiceLabel.AutoSize = True
        Me.Char6InfoVoiceLabel.Location = New System.Drawing.Point(12, 140)
        Me.Char6InfoVoiceLabel.Name = "Char6InfoVoiceLabel"
        Me.Char6InfoVoiceLabel.Size = New System.Drawing.Size(69, 12)
        Me.Char6InfoVoiceLabel.TabIndex = 15
        Me.Char6InfoVoiceLabel.Text = "キャラクター6："
        '
        'Char5InfoVoiceSetBtn
        '
        Me.Char5InfoVoiceSetBtn.Location = New System.Drawing.Point(173, 111)
        Me.Char5InfoVoiceSetBtn.Name = "Char5InfoVoiceSetBtn"
        Me.Char5InfoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char5InfoVoiceSetBtn.TabIndex = 14
        Me.Char5InfoVoiceSetBtn.Tag = "4"
        Me.Char5InfoVoiceSetBtn.Text = "設定..."
        Me.Char5InfoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char5InfoVoiceTxt
        '
        Me.Char5InfoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char5InfoVoiceTxt.Location = New System.Drawing.Point(85, 112)
        Me.Char5InfoVoiceTxt.Name = "Char5InfoVoiceTxt"
        Me.Char5InfoVoiceTxt.ReadOnly = True
        Me.Char5InfoVoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char5InfoVoiceTxt.TabIndex = 13
        '
        'Char5InfoVoiceLabel
        '
        Me.Char5InfoVoiceLabel.AutoSize = True
        Me.Char5InfoVoiceLabel.Location = New System.Drawing.Point(12, 116)
        Me.Char5InfoVoiceLabel.Name = "Char5InfoVoiceLabel"
        Me.Char5InfoVoiceLabel.Size = New System.Drawing.Size(69, 12)
        Me.Char5InfoVoiceLabel.TabIndex = 12
        Me.Char5InfoVoiceLabel.Text = "キャラクター5："
        '
        'Char4InfoVoiceSetBtn
        '
        Me.Char4InfoVoiceSetBtn.Location = New System.Drawing.Point(173, 87)
        Me.Char4InfoVoiceSetBtn.Name = "Char4InfoVoiceSetBtn"
        Me.Char4InfoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char4InfoVoiceSetBtn.TabIndex = 11
        Me.Char4InfoVoiceSetBtn.Tag = "3"
        Me.Char4InfoVoiceSetBtn.Text = "設定..."
        Me.Char4InfoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char4InfoVoiceTxt
        '
        Me.Char4InfoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char4InfoVoiceTxt.Location = New System.Drawing.Point(85, 89)
        Me.Char4InfoVoiceTxt.Name = "Char4InfoVoiceTxt"
        Me.Char4InfoVoiceTxt.ReadOnly = True
        Me.Char4InfoVoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char4InfoVoiceTxt.TabIndex = 10
        '
        'Char4InfoVoiceLabel
        '
        Me.Char4InfoVoiceLabel.AutoSize = True
        Me.Char4InfoVoiceLabel.Location = New System.Drawing.Point(12, 92)
        Me.Char4InfoVoiceLabel.Name = "Char4InfoVoiceLabel"
        Me.Char4InfoVoiceLabel.Size = New System.Drawing.Size(69, 12)
        Me.Char4InfoVoiceLabel.TabIndex = 9
        Me.Char4InfoVoiceLabel.Text = "キャラクター4："
        '
        'Char3InfoVoiceSetBtn
        '
        Me.Char3InfoVoiceSetBtn.Location = New System.Drawing.Point(173, 63)
        Me.Char3InfoVoiceSetBtn.Name = "Char3InfoVoiceSetBtn"
        Me.Char3InfoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3InfoVoiceSetBtn.TabIndex = 8
        Me.Char3InfoVoiceSetBtn.Tag = "2"
        Me.Char3InfoVoiceSetBtn.Text = "設定..."
        Me.Char3InfoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char3InfoVoiceTxt
        '
        Me.Char3InfoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3InfoVoiceTxt.Location = New System.Drawing.Point(85, 65)
        Me.Char3InfoVoiceTxt.Name = "Char3InfoVoiceTxt"
        Me.Char3InfoVoiceTxt.ReadOnly = True
        Me.Char3InfoVoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char3InfoVoiceTxt.TabIndex = 7
        '
        'Char3InfoVoiceLabel
        '
        Me.Char3InfoVoiceLabel.AutoSize = True
        Me.Char3InfoVoiceLabel.Location = New System.Drawing.Point(12, 68)
        Me.Char3InfoVoiceLabel.Name = "Char3InfoVoiceLabel"
        Me.Char3InfoVoiceLabel.Size = New System.Drawing.Size(69, 12)
        Me.Char3InfoVoiceLabel.TabIndex = 6
        Me.Char3InfoVoiceLabel.Text = "キャラクター3："
        '
        'Char2InfoVoiceSetBtn
        '
        Me.Char2InfoVoiceSetBtn.Location = New System.Drawing.Point(173, 39)
        Me.Char2InfoVoiceSetBtn.Name = "Char2InfoVoiceSetBtn"
        Me.Char2InfoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2InfoVoiceSetBtn.TabIndex = 5
        Me.Char2InfoVoiceSetBtn.Tag = "1"
        Me.Char2InfoVoiceSetBtn.Text = "設定..."
        Me.Char2InfoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char2InfoVoiceTxt
        '
        Me.Char2InfoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2InfoVoiceTxt.Location = New System.Drawing.Point(85, 41)
        Me.Char2InfoVoiceTxt.Name = "Char2InfoVoiceTxt"
        Me.Char2InfoVoiceTxt.ReadOnly = True
        Me.Char2InfoVoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char2InfoVoiceTxt.TabIndex = 4
        '
        'Char2InfoVoiceLabel
        '
        Me.Char2InfoVoiceLabel.AutoSize = True
        Me.Char2InfoVoiceLabel.Location = New System.Drawing.Point(12, 44)
        Me.Char2InfoVoiceLabel.Name = "Char2InfoVoiceLabel"
        Me.Char2InfoVoiceLabel.Size = New System.Drawing.Size(69, 12)
        Me.Char2InfoVoiceLabel.TabIndex = 3
        Me.Char2InfoVoiceLabel.Text = "キャラクター2："
        '
        'Char1InfoVoiceSetBtn
        '
        Me.Char1InfoVoiceSetBtn.Location = New System.Drawing.Point(173, 15)
        Me.Char1InfoVoiceSetBtn.Name = "Char1InfoVoiceSetBtn"
        Me.Char1InfoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1InfoVoiceSetBtn.TabIndex = 2
        Me.Char1InfoVoiceSetBtn.Tag = "0"
        Me.Char1InfoVoiceSetBtn.Text = "設定..."
        Me.Char1InfoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char1InfoVoiceTxt
        '
        Me.Char1InfoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1InfoVoiceTxt.Location = New System.Drawing.Point(85, 17)
        Me.Char1InfoVoiceTxt.Name = "Char1InfoVoiceTxt"
        Me.Char1InfoVoiceTxt.ReadOnly = True
        Me.Char1InfoVoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char1InfoVoiceTxt.TabIndex = 1
        '
        'Char1InfoVoiceLabel
        '
        Me.Char1InfoVoiceLabel.AutoSize = True
        Me.Char1InfoVoiceLabel.Location = New System.Drawing.Point(12, 20)
        Me.Char1InfoVoiceLabel.Name = "Char1InfoVoiceLabel"
        Me.Char1InfoVoiceLabel.Size = New System.Drawing.Size(69, 12)
        Me.Char1InfoVoiceLabel.TabIndex = 0
        Me.Char1InfoVoiceLabel.Text = "キャラクター1："
        '
        'SelectSESetBtn
        '
        Me.SelectSESetBtn.Location = New System.Drawing.Point(189, 40)
        Me.SelectSESetBtn.Name = "SelectSESetBtn"
        Me.SelectSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.SelectSESetBtn.TabIndex = 5
        Me.SelectSESetBtn.Text = "設定..."
        Me.SelectSESetBtn.UseVisualStyleBackColor = True
        '
        'SelectSETxt
        '
        Me.SelectSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.SelectSETxt.Location = New System.Drawing.Point(107, 42)
        Me.SelectSETxt.Name = "SelectSETxt"
        Me.SelectSETxt.ReadOnly = True
        Me.SelectSETxt.Size = New System.Drawing.Size(76, 19)
        Me.SelectSETxt.TabIndex = 4
        '
        'SelectSELabel
        '
        Me.SelectSELabel.AutoSize = True
        Me.SelectSELabel.Location = New System.Drawing.Point(12, 45)
        Me.SelectSELabel.Name = "SelectSELabel"
        Me.SelectSELabel.Size = New System.Drawing.Size(89, 12)
        Me.SelectSELabel.TabIndex = 3
        Me.SelectSELabel.Text = "効果音（クリック）："
        '
        'SelectBGMSetBtn
        '
        Me.SelectBGMSetBtn.Location = New System.Drawing.Point(189, 16)
        Me.SelectBGMSetBtn.Name = "SelectBGMSetBtn"
        Me.SelectBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.SelectBGMSetBtn.TabIndex = 2
        Me.SelectBGMSetBtn.Text = "設定..."
        Me.SelectBGMSetBtn.UseVisualStyleBackColor = True
        '
        'SelectBGMTxt
        '
        Me.SelectBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.SelectBGMTxt.Location = New System.Drawing.Point(107, 18)
        Me.SelectBGMTxt.Name = "SelectBGMTxt"
        Me.SelectBGMTxt.ReadOnly = True
        Me.SelectBGMTxt.Size = New System.Drawing.Size(76, 19)
        Me.SelectBGMTxt.TabIndex = 1
        '
        'SelectBGMLabel
        '
        Me.SelectBGMLabel.AutoSize = True
        Me.SelectBGMLabel.Location = New System.Drawing.Point(10, 21)
        Me.SelectBGMLabel.Name = "SelectBGMLabel"
        Me.SelectBGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.SelectBGMLabel.TabIndex = 0
        Me.SelectBGMLabel.Text = "BGM："
        '
        'InfoWndField
        '
        Me.InfoWndField.Controls.Add(Me.CS_DummyField2)
        Me.InfoWndField.Controls.Add(Me.InfoMsgField)
        Me.InfoWndField.Controls.Add(Me.IW_FontField)
        Me.InfoWndField.Controls.Add(Me.IW_BgColorField)
        Me.InfoWndField.Controls.Add(Me.InfoWndSizeField)
        Me.InfoWndField.Controls.Add(Me.InfoWndPosField)
        Me.InfoWndField.Controls.Add(Me.IW_FrameImgSetBtn)
        Me.InfoWndField.Controls.Add(Me.IW_FrameImgTxt)
        Me.InfoWndField.Controls.Add(Me.IW_FrameImgLabel)
        Me.InfoWndField.Location = New System.Drawing.Point(9, 987)
        Me.InfoWndField.Name = "InfoWndField"
        Me.InfoWndField.Size = New System.Drawing.Size(244, 489)
        Me.InfoWndField.TabIndex = 4
        Me.InfoWndField.TabStop = False
        Me.InfoWndField.Text = "メッセージウィンドウ"
        '
        'CS_DummyField2
        '
        Me.CS_DummyField2.Location = New System.Drawing.Point(189, 115)
        Me.CS_DummyField2.Name = "CS_DummyField2"
        Me.CS_DummyField2.Size = New System.Drawing.Size(48, 65)
        Me.CS_DummyField2.TabIndex = 6
        Me.CS_DummyField2.TabStop = False
        '
        'InfoMsgField
        '
        Me.InfoMsgField.Controls.Add(Me.Char6InfoMsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char5InfoMsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char4InfoMsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char6InfoMsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char5InfoMsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char4InfoMsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char3InfoMsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char2InfoMsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char1InfoMsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char3InfoMsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char2InfoMsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char1InfoMsgTxt)
        Me.InfoMsgField.Location = New System.Drawing.Point(7, 320)
        Me.InfoMsgField.Name = "InfoMsgField"
        Me.InfoMsgField.Size = New System.Drawing.Size(230, 163)
        Me.InfoMsgField.TabIndex = 8
        Me.InfoMsgField.TabStop = False
        Me.InfoMsgField.Text = "表示メッセージ"
        '
        'Char6InfoMsgPrev
        '
        Me.Char6InfoMsgPrev.AutoSize = True
        Me.Char6InfoMsgPrev.Location = New System.Drawing.Point(9, 137)
        Me.Char6InfoMsgPrev.Name = "Char6InfoMsgPrev"
        Me.Char6InfoMsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char6InfoMsgPrev.TabIndex = 10
        Me.Char6InfoMsgPrev.TabStop = True
        Me.Char6InfoMsgPrev.Tag = "5"
        Me.Char6InfoMsgPrev.Text = "キャラクター6："
        Me.Char6InfoMsgPrev.UseVisualStyleBackColor = True
        '
        'Char5InfoMsgPrev
        '
        Me.Char5InfoMsgPrev.AutoSize = True
        Me.Char5InfoMsgPrev.Location = New System.Drawing.Point(9, 113)
        Me.Char5InfoMsgPrev.Name = "Char5InfoMsgPrev"
        Me.Char5InfoMsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char5InfoMsgPrev.TabIndex = 8
        Me.Char5InfoMsgPrev.TabStop = True
        Me.Char5InfoMsgPrev.Tag = "4"
        Me.Char5InfoMsgPrev.Text = "キャラクター5："
        Me.Char5InfoMsgPrev.UseVisualStyleBackColor = True
        '
        'Char4InfoMsgPrev
        '
        Me.Char4InfoMsgPrev.AutoSize = True
        Me.Char4InfoMsgPrev.Location = New System.Drawing.Point(9, 89)
        Me.Char4InfoMsgPrev.Name = "Char4InfoMsgPrev"
        Me.Char4InfoMsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char4InfoMsgPrev.TabIndex = 6
        Me.Char4InfoMsgPrev.TabStop = True
        Me.Char4InfoMsgPrev.Tag = "3"
        Me.Char4InfoMsgPrev.Text = "キャラクター4："
        Me.Char4InfoMsgPrev.UseVisualStyleBackColor = True
        '
        'Char6InfoMsgTxt
        '
        Me.Char6InfoMsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char6InfoMsgTxt.Location = New System.Drawing.Point(98, 136)
        Me.Char6InfoMsgTxt.Multiline = True
        Me.Char6InfoMsgTxt.Name = "Char6InfoMsgTxt"
        Me.Char6InfoMsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char6InfoMsgTxt.TabIndex = 11
        Me.Char6InfoMsgTxt.Tag = "5"
        '
        'Char5InfoMsgTxt
        '
        Me.Char5InfoMsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char5InfoMsgTxt.Location = New System.Drawing.Point(98, 112)
        Me.Char5InfoMsgTxt.Multiline = True
        Me.Char5InfoMsgTxt.Name = "Char5InfoMsgTxt"
        Me.Char5InfoMsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char5InfoMsgTxt.TabIndex = 9
        Me.Char5InfoMsgTxt.Tag = "4"
        '
        'Char4InfoMsgTxt
        '
        Me.Char4InfoMsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char4InfoMsgTxt.Location = New System.Drawing.Point(98, 88)
        Me.Char4InfoMsgTxt.Multiline = True
        Me.Char4InfoMsgTxt.Name = "Char4InfoMsgTxt"
        Me.Char4InfoMsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char4InfoMsgTxt.TabIndex = 7
        Me.Char4InfoMsgTxt.Tag = "3"
        '
        'Char3InfoMsgPrev
        '
        Me.Char3InfoMsgPrev.AutoSize = True
        Me.Char3InfoMsgPrev.Location = New System.Drawing.Point(9, 65)
        Me.Char3InfoMsgPrev.Name = "Char3InfoMsgPrev"
        Me.Char3InfoMsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char3InfoMsgPrev.TabIndex = 4
        Me.Char3InfoMsgPrev.TabStop = True
        Me.Char3InfoMsgPrev.Tag = "2"
        Me.Char3InfoMsgPrev.Text = "キャラクター3："
        Me.Char3InfoMsgPrev.UseVisualStyleBackColor = True
        '
        'Char2InfoMsgPrev
        '
        Me.Char2InfoMsgPrev.AutoSize = True
        Me.Char2InfoMsgPrev.Location = New System.Drawing.Point(9, 41)
        Me.Char2InfoMsgPrev.Name = "Char2InfoMsgPrev"
        Me.Char2InfoMsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char2InfoMsgPrev.TabIndex = 2
        Me.Char2InfoMsgPrev.TabStop = True
        Me.Char2InfoMsgPrev.Tag = "1"
        Me.Char2InfoMsgPrev.Text = "キャラクター2："
        Me.Char2InfoMsgPrev.UseVisualStyleBackColor = True
        '
        'Char1InfoMsgPrev
        '
        Me.Char1InfoMsgPrev.AutoSize = True
        Me.Char1InfoMsgPrev.Location = New System.Drawing.Point(9, 17)
        Me.Char1InfoMsgPrev.Name = "Char1InfoMsgPrev"
        Me.Char1InfoMsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char1InfoMsgPrev.TabIndex = 0
        Me.Char1InfoMsgPrev.TabStop = True
        Me.Char1InfoMsgPrev.Tag = "0"
        Me.Char1InfoMsgPrev.Text = "キャラクター1："
        Me.Char1InfoMsgPrev.UseVisualStyleBackColor = True
        '
        'Char3InfoMsgTxt
        '
        Me.Char3InfoMsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3InfoMsgTxt.Location = New System.Drawing.Point(98, 64)
        Me.Char3InfoMsgTxt.Multiline = True
        Me.Char3InfoMsgTxt.Name = "Char3InfoMsgTxt"
        Me.Char3InfoMsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char3InfoMsgTxt.TabIndex = 5
        Me.Char3InfoMsgTxt.Tag = "2"
        '
        'Char2InfoMsgTxt
        '
        Me.Char2InfoMsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2InfoMsgTxt.Location = New System.Drawing.Point(98, 40)
        Me.Char2InfoMsgTxt.Multiline = True
        Me.Char2InfoMsgTxt.Name = "Char2InfoMsgTxt"
        Me.Char2InfoMsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char2InfoMsgTxt.TabIndex = 3
        Me.Char2InfoMsgTxt.Tag = "1"
        '
        'Char1InfoMsgTxt
        '
        Me.Char1InfoMsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1InfoMsgTxt.Location = New System.Drawing.Point(98, 16)
        Me.Char1InfoMsgTxt.Multiline = True
        Me.Char1InfoMsgTxt.Name = "Char1InfoMsgTxt"
        Me.Char1InfoMsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char1InfoMsgTxt.TabIndex = 1
        Me.Char1InfoMsgTxt.Tag = "0"
        '
        'IW_FontField
        '
        Me.IW_FontField.Controls.Add(Me.IW_ShadowOptCheck)
        Me.IW_FontField.Controls.Add(Me.IW_ShadowColorField)
        Me.IW_FontField.Controls.Add(Me.IW_FontStyleField)
        Me.IW_FontField.Controls.Add(Me.IW_FontColorField)
        Me.IW_FontField.Location = New System.Drawing.Point(7, 186)
        Me.IW_FontField.Name = "IW_FontField"
        Me.IW_FontField.Size = New System.Drawing.Size(230, 128)
        Me.IW_FontField.TabIndex = 7
        Me.IW_FontField.TabStop = False
        Me.IW_FontField.Text = "フォント"
        '
        'IW_ShadowOptCheck
        '
        Me.IW_ShadowOptCheck.AutoSize = True
        Me.IW_ShadowOptCheck.Location = New System.Drawing.Point(138, 82)
        Me.IW_ShadowOptCheck.Name = "IW_ShadowOptCheck"
        Me.IW_ShadowOptCheck.Size = New System.Drawing.Size(84, 16)
        Me.IW_ShadowOptCheck.TabIndex = 3
        Me.IW_ShadowOptCheck.Text = "影文字設定"
        Me.IW_ShadowOptCheck.UseVisualStyleBackColor = True
        '
        'IW_ShadowColorField
        '
        Me.IW_ShadowColorField.Controls.Add(Me.IW_ShadowColorSetBtn)
        Me.IW_ShadowColorField.Controls.Add(Me.IW_ShadowColorLabel)
        Me.IW_ShadowColorField.Location = New System.Drawing.Point(7, 73)
        Me.IW_ShadowColorField.Name = "IW_ShadowColorField"
        Me.IW_ShadowColorField.Size = New System.Drawing.Size(125, 49)
        Me.IW_ShadowColorField.TabIndex = 2
        Me.IW_ShadowColorField.TabStop = False
        Me.IW_ShadowColorField.Text = "影文字色"
        '
        'IW_ShadowColorSetBtn
        '
        Me.IW_ShadowColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.IW_ShadowColorSetBtn.Name = "IW_ShadowColorSetBtn"
        Me.IW_ShadowColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IW_ShadowColorSetBtn.TabIndex = 1
        Me.IW_ShadowColorSetBtn.Text = "変更..."
        Me.IW_ShadowColorSetBtn.UseVisualStyleBackColor = True
        '
        'IW_ShadowColorLabel
        '
        Me.IW_ShadowColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IW_ShadowColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IW_ShadowColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.IW_ShadowColorLabel.Name = "IW_ShadowColorLabel"
        Me.IW_ShadowColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IW_ShadowColorLabel.TabIndex = 0
        '
        'IW_FontStyleField
        '
        Me.IW_FontStyleField.Controls.Add(Me.IW_FontStyleCmb)
        Me.IW_FontStyleField.Location = New System.Drawing.Point(138, 18)
        Me.IW_FontStyleField.Name = "IW_FontStyleField"
        Me.IW_FontStyleField.Size = New System.Drawing.Size(85, 49)
        Me.IW_FontStyleField.TabIndex = 1
        Me.IW_FontStyleField.TabStop = False
        Me.IW_FontStyleField.Text = "文字スタイル"
        '
        'IW_FontStyleCmb
        '
        Me.IW_FontStyleCmb.FormattingEnabled = True
        Me.IW_FontStyleCmb.Items.AddRange(New Object() {"標準", "太字"})
        Me.IW_FontStyleCmb.Location = New System.Drawing.Point(9, 18)
        Me.IW_FontStyleCmb.Name = "IW_FontStyleCmb"
        Me.IW_FontStyleCmb.Size = New System.Drawing.Size(66, 20)
        Me.IW_FontStyleCmb.TabIndex = 0
        '
        'IW_FontColorField
        '
        Me.IW_FontColorField.Controls.Add(Me.IW_FontColorSetBtn)
        Me.IW_FontColorField.Controls.Add(Me.IW_FontColorLabel)
        Me.IW_FontColorField.Location = New System.Drawing.Point(7, 18)
        Me.IW_FontColorField.Name = "IW_FontColorField"
        Me.IW_FontColorField.Size = New System.Drawing.Size(125, 49)
        Me.IW_FontColorField.TabIndex = 0
        Me.IW_FontColorField.TabStop = False
        Me.IW_FontColorField.Text = "文字色"
        '
        'IW_FontColorSetBtn
        '
        Me.IW_FontColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.IW_FontColorSetBtn.Name = "IW_FontColorSetBtn"
        Me.IW_FontColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IW_FontColorSetBtn.TabIndex = 1
        Me.IW_FontColorSetBtn.Text = "変更..."
        Me.IW_FontColorSetBtn.UseVisualStyleBackColor = True
        '
        'IW_FontColorLabel
        '
        Me.IW_FontColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IW_FontColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IW_FontColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.IW_FontColorLabel.Name = "IW_FontColorLabel"
        Me.IW_FontColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IW_FontColorLabel.TabIndex = 0
        '
        'IW_BgColorField
        '
        Me.IW_BgColorField.Controls.Add(Me.IW_BgColorOptCheck)
        Me.IW_BgColorField.Controls.Add(Me.IW_BgColorSetBtn)
        Me.IW_BgColorField.Controls.Add(Me.IW_BgColorTransparentSetBtn)
        Me.IW_BgColorField.Controls.Add(Me.IW_BgColorLabel)
        Me.IW_BgColorField.Location = New System.Drawing.Point(7, 115)
        Me.IW_BgColorField.Name = "IW_BgColorField"
        Me.IW_BgColorField.Size = New System.Drawing.Size(176, 65)
        Me.IW_BgColorField.TabIndex = 5
        Me.IW_BgColorField.TabStop = False
        Me.IW_BgColorField.Text = "背景色"
        '
        'IW_BgColorOptCheck
        '
        Me.IW_BgColorOptCheck.AutoSize = True
        Me.IW_BgColorOptCheck.Location = New System.Drawing.Point(22, 42)
        Me.IW_BgColorOptCheck.Name = "IW_BgColorOptCheck"
        Me.IW_BgColorOptCheck.Size = New System.Drawing.Size(113, 16)
        Me.IW_BgColorOptCheck.TabIndex = 3
        Me.IW_BgColorOptCheck.Text = "半透明で表示する"
        Me.IW_BgColorOptCheck.UseVisualStyleBackColor = True
        '
        'IW_BgColorSetBtn
        '
        Me.IW_BgColorSetBtn.Location = New System.Drawing.Point(68, 13)
        Me.IW_BgColorSetBtn.Name = "IW_BgColorSetBtn"
        Me.IW_BgColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IW_BgColorSetBtn.TabIndex = 1
        Me.IW_BgColorSetBtn.Text = "変更..."
        Me.IW_BgColorSetBtn.UseVisualStyleBackColor = True
        '
        'IW_BgColorTransparentSetBtn
        '
        Me.IW_BgColorTransparentSetBtn.Location = New System.Drawing.Point(118, 13)
        Me.IW_BgColorTransparentSetBtn.Name = "IW_BgColorTransparentSetBtn"
        Me.IW_BgColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        Me.IW_BgColorTransparentSetBtn.TabIndex = 2
        Me.IW_BgColorTransparentSetBtn.Text = "透過色"
        Me.IW_BgColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'IW_BgColorLabel
        '
        Me.IW_BgColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IW_BgColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IW_BgColorLabel.Location = New System.Drawing.Point(12, 17)
        Me.IW_BgColorLabel.Name = "IW_BgColorLabel"
        Me.IW_BgColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IW_BgColorLabel.TabIndex = 0
        '
        'InfoWndSizeField
        '
        Me.InfoWndSizeField.Controls.Add(Me.InfoWndHeightTxt)
        Me.InfoWndSizeField.Controls.Add(Me.InfoWndWidthTxt)
        Me.InfoWndSizeField.Controls.Add(Me.InfoWndHeightLabel)
        Me.InfoWndSizeField.Controls.Add(Me.InfoWndWidthLabel)
        Me.InfoWndSizeField.Location = New System.Drawing.Point(125, 41)
        Me.InfoWndSizeField.Name = "InfoWndSizeField"
        Me.InfoWndSizeField.Size = New System.Drawing.Size(112, 68)
        Me.InfoWndSizeField.TabIndex = 4
        Me.InfoWndSizeField.TabStop = False
        Me.InfoWndSizeField.Text = "表示サイズ"
        '
        'InfoWndHeightTxt
        '
        Me.InfoWndHeightTxt.Location = New System.Drawing.Point(50, 41)
        Me.InfoWndHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoWndHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InfoWndHeightTxt.Name = "InfoWndHeightTxt"
        Me.InfoWndHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoWndHeightTxt.TabIndex = 3
        Me.InfoWndHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'InfoWndWidthTxt
        '
        Me.InfoWndWidthTxt.Location = New System.Drawing.Point(50, 18)
        Me.InfoWndWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoWndWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InfoWndWidthTxt.Name = "InfoWndWidthTxt"
        Me.InfoWndWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoWndWidthTxt.TabIndex = 1
        Me.InfoWndWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'InfoWndHeightLabel
        '
        Me.InfoWndHeightLabel.AutoSize = True
        Me.InfoWndHeightLabel.Location = New System.Drawing.Point(14, 43)
        Me.InfoWndHeightLabel.Name = "InfoWndHeightLabel"
        Me.InfoWndHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.InfoWndHeightLabel.TabIndex = 2
        Me.InfoWndHeightLabel.Text = "高さ："
        '
        'InfoWndWidthLabel
        '
        Me.InfoWndWidthLabel.AutoSize = True
        Me.InfoWndWidthLabel.Location = New System.Drawing.Point(11, 21)
        Me.InfoWndWidthLabel.Name = "InfoWndWidthLabel"
        Me.InfoWndWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.InfoWndWidthLabel.TabIndex = 0
        Me.InfoWndWidthLabel.Text = "横幅："
        '
        'InfoWndPosField
        '
        Me.InfoWndPosField.Controls.Add(Me.InfoWndTopTxt)
        Me.InfoWndPosField.Controls.Add(Me.InfoWndLeftTxt)
        Me.InfoWndPosField.Controls.Add(Me.InfoWndTopLabel)
        Me.InfoWndPosField.Controls.Add(Me.InfoWndLeftLabel)
        Me.InfoWndPosField.Location = New System.Drawing.Point(7, 41)
        Me.InfoWndPosField.Name = "InfoWndPosField"
        Me.InfoWndPosField.Size = New System.Drawing.Size(112, 68)
        Me.InfoWndPosField.TabIndex = 3
        Me.InfoWndPosField.TabStop = False
        Me.InfoWndPosField.Text = "表示位置"
        '
        'InfoWndTopTxt
        '
        Me.InfoWndTopTxt.Location = New System.Drawing.Point(51, 41)
        Me.InfoWndTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoWndTopTxt.Name = "InfoWndTopTxt"
        Me.InfoWndTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoWndTopTxt.TabIndex = 3
        '
        'InfoWndLeftTxt
        '
        Me.InfoWndLeftTxt.Location = New System.Drawing.Point(51, 18)
        Me.InfoWndLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoWndLeftTxt.Name = "InfoWndLeftTxt"
        Me.InfoWndLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoWndLeftTxt.TabIndex = 1
        '
        'InfoWndTopLabel
        '
        Me.InfoWndTopLabel.AutoSize = True
        Me.InfoWndTopLabel.Location = New System.Drawing.Point(10, 43)
        Me.InfoWndTopLabel.Name = "InfoWndTopLabel"
        Me.InfoWndTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.InfoWndTopLabel.TabIndex = 2
        Me.InfoWndTopLabel.Text = "Y座標："
        '
        'InfoWndLeftLabel
        '
        Me.InfoWndLeftLabel.AutoSize = True
        Me.InfoWndLeftLabel.Location = New System.Drawing.Point(10, 21)
        Me.InfoWndLeftLabel.Name = "InfoWndLeftLabel"
        Me.InfoWndLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.InfoWndLeftLabel.TabIndex = 0
        Me.InfoWndLeftLabel.Text = "X座標："
        '
        'IW_FrameImgSetBtn
        '
        Me.IW_FrameImgSetBtn.Location = New System.Drawing.Point(183, 14)
        Me.IW_FrameImgSetBtn.Name = "IW_FrameImgSetBtn"
        Me.IW_FrameImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IW_FrameImgSetBtn.TabIndex = 2
        Me.IW_FrameImgSetBtn.Text = "設定..."
        Me.IW_FrameImgSetBtn.UseVisualStyleBackColor = True
        '
        'IW_FrameImgTxt
        '
        Me.IW_FrameImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.IW_FrameImgTxt.Location = New System.Drawing.Point(97, 16)
        Me.IW_FrameImgTxt.Name = "IW_FrameImgTxt"
        Me.IW_FrameImgTxt.ReadOnly = True
        Me.IW_FrameImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.IW_FrameImgTxt.TabIndex = 1
        '
        'IW_FrameImgLabel
        '
        Me.IW_FrameImgLabel.AutoSize = True
        Me.IW_FrameImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.IW_FrameImgLabel.Name = "IW_FrameImgLabel"
        Me.IW_FrameImgLabel.Size = New System.Drawing.Size(85, 12)
        Me.IW_FrameImgLabel.TabIndex = 0
        Me.IW_FrameImgLabel.Text = "フレームイメージ："
        '
        'InfoGraphicsField
        '
        Me.InfoGraphicsField.Controls.Add(Me.DecidSettingField)
        Me.InfoGraphicsField.Controls.Add(Me.InfoImgPrevMode2)
        Me.InfoGraphicsField.Controls.Add(Me.InfoImgPrevMode1)
        Me.InfoGraphicsField.Controls.Add(Me.IntroSettingField)
        Me.InfoGraphicsField.Location = New System.Drawing.Point(9, 447)
        Me.InfoGraphicsField.Name = "InfoGraphicsField"
        Me.InfoGraphicsField.Size = New System.Drawing.Size(244, 534)
        Me.InfoGraphicsField.TabIndex = 3
        Me.InfoGraphicsField.TabStop = False
        Me.InfoGraphicsField.Text = "キャラクター紹介グラフィック"
        '
        'DecidSettingField
        '
        Me.DecidSettingField.Controls.Add(Me.Char6DecidImgPrev)
        Me.DecidSettingField.Controls.Add(Me.Char6DecidImgSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char6DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char5DecidImgPrev)
        Me.DecidSettingField.Controls.Add(Me.Char5DecidImgSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char5DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char4DecidImgPrev)
        Me.DecidSettingField.Controls.Add(Me.Char4DecidImgSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char4DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char3DecidImgPrev)
        Me.DecidSettingField.Controls.Add(Me.Char2DecidImgPrev)
        Me.DecidSettingField.Controls.Add(Me.Char1DecidImgPrev)
        Me.DecidSettingField.Controls.Add(Me.DecidImgSizeField)
        Me.DecidSettingField.Controls.Add(Me.DecidImgPosField)
        Me.DecidSettingField.Controls.Add(Me.Char3DecidImgSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char3DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char2DecidImgSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char2DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char1DecidImgSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char1DecidImgTxt)
        Me.DecidSettingField.Location = New System.Drawing.Point(7, 293)
        Me.DecidSettingField.Name = "DecidSettingField"
        Me.DecidSettingField.Size = New System.Drawing.Size(230, 235)
        Me.DecidSettingField.TabIndex = 3
        Me.DecidSettingField.TabStop = False
        '
        'Char6DecidImgPrev
        '
        Me.Char6DecidImgPrev.AutoSize = True
        Me.Char6DecidImgPrev.Location = New System.Drawing.Point(11, 135)
        Me.Char6DecidImgPrev.Name = "Char6DecidImgPrev"
        Me.Char6DecidImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char6DecidImgPrev.TabIndex = 15
        Me.Char6DecidImgPrev.TabStop = True
        Me.Char6DecidImgPrev.Tag = "5"
        Me.Char6DecidImgPrev.Text = "キャラクター6："
        Me.Char6DecidImgPrev.UseVisualStyleBackColor = True
        '
        'Char6DecidImgSetBtn
        '
        Me.Char6DecidImgSetBtn.Location = New System.Drawing.Point(175, 133)
        Me.Char6DecidImgSetBtn.Name = "Char6DecidImgSetBtn"
        Me.Char6DecidImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char6DecidImgSetBtn.TabIndex = 17
        Me.Char6DecidImgSetBtn.Tag = "5"
        Me.Char6DecidImgSetBtn.Text = "設定..."
        Me.Char6DecidImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char6DecidImgTxt
        '
        Me.Char6DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char6DecidImgTxt.Location = New System.Drawing.Point(99, 135)
        Me.Char6DecidImgTxt.Name = "Char6DecidImgTxt"
        Me.Char6DecidImgTxt.ReadOnly = True
        Me.Char6DecidImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char6DecidImgTxt.TabIndex = 16
        '
        'Char5DecidImgPrev
        '
        Me.Char5DecidImgPrev.AutoSize = True
        Me.Char5DecidImgPrev.Location = New System.Drawing.Point(11, 111)
        Me.Char5DecidImgPrev.Name = "Char5DecidImgPrev"
        Me.Char5DecidImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char5DecidImgPrev.TabIndex = 12
        Me.Char5DecidImgPrev.TabStop = True
        Me.Char5DecidImgPrev.Tag = "4"
        Me.Char5DecidImgPrev.Text = "キャラクター5："
        Me.Char5DecidImgPrev.UseVisualStyleBackColor = True
        '
        'Char5DecidImgSetBtn
        '
        Me.Char5DecidImgSetBtn.Location = New System.Drawing.Point(175, 109)
        Me.Char5DecidImgSetBtn.Name = "Char5DecidImgSetBtn"
        Me.Char5DecidImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char5DecidImgSetBtn.TabIndex = 14
        Me.Char5DecidImgSetBtn.Tag = "4"
        Me.Char5DecidImgSetBtn.Text = "設定..."
        Me.Char5DecidImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char5DecidImgTxt
        '
        Me.Char5DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char5DecidImgTxt.Location = New System.Drawing.Point(99, 111)
        Me.Char5DecidImgTxt.Name = "Char5DecidImgTxt"
        Me.Char5DecidImgTxt.ReadOnly = True
        Me.Char5DecidImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char5DecidImgTxt.TabIndex = 13
        '
        'Char4DecidImgPrev
        '
        Me.Char4DecidImgPrev.AutoSize = True
        Me.Char4DecidImgPrev.Location = New System.Drawing.Point(11, 87)
        Me.Char4DecidImgPrev.Name = "Char4DecidImgPrev"
        Me.Char4DecidImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char4DecidImgPrev.TabIndex = 9
        Me.Char4DecidImgPrev.TabStop = True
        Me.Char4DecidImgPrev.Tag = "3"
        Me.Char4DecidImgPrev.Text = "キャラクター4："
        Me.Char4DecidImgPrev.UseVisualStyleBackColor = True
        '
        'Char4DecidImgSetBtn
        '
        Me.Char4DecidImgSetBtn.Location = New System.Drawing.Point(175, 85)
        Me.Char4DecidImgSetBtn.Name = "Char4DecidImgSetBtn"
        Me.Char4DecidImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char4DecidImgSetBtn.TabIndex = 11
        Me.Char4DecidImgSetBtn.Tag = "3"
        Me.Char4DecidImgSetBtn.Text = "設定..."
        Me.Char4DecidImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char4DecidImgTxt
        '
        Me.Char4DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char4DecidImgTxt.Location = New System.Drawing.Point(99, 87)
        Me.Char4DecidImgTxt.Name = "Char4DecidImgTxt"
        Me.Char4DecidImgTxt.ReadOnly = True
        Me.Char4DecidImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char4DecidImgTxt.TabIndex = 10
        '
        'Char3DecidImgPrev
        '
        Me.Char3DecidImgPrev.AutoSize = True
        Me.Char3DecidImgPrev.Location = New System.Drawing.Point(11, 63)
        Me.Char3DecidImgPrev.Name = "Char3DecidImgPrev"
        Me.Char3DecidImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char3DecidImgPrev.TabIndex = 6
        Me.Char3DecidImgPrev.TabStop = True
        Me.Char3DecidImgPrev.Tag = "2"
        Me.Char3DecidImgPrev.Text = "キャラクター3："
        Me.Char3DecidImgPrev.UseVisualStyleBackColor = True
        '
        'Char2DecidImgPrev
        '
        Me.Char2DecidImgPrev.AutoSize = True
        Me.Char2DecidImgPrev.Location = New System.Drawing.Point(11, 40)
        Me.Char2DecidImgPrev.Name = "Char2DecidImgPrev"
        Me.Char2DecidImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char2DecidImgPrev.TabIndex = 3
        Me.Char2DecidImgPrev.TabStop = True
        Me.Char2DecidImgPrev.Tag = "1"
        Me.Char2DecidImgPrev.Text = "キャラクター2："
        Me.Char2DecidImgPrev.UseVisualStyleBackColor = True
        '
        'Char1DecidImgPrev
        '
        Me.Char1DecidImgPrev.AutoSize = True
        Me.Char1DecidImgPrev.Location = New System.Drawing.Point(11, 16)
        Me.Char1DecidImgPrev.Name = "Char1DecidImgPrev"
        Me.Char1DecidImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char1DecidImgPrev.TabIndex = 0
        Me.Char1DecidImgPrev.TabStop = True
        Me.Char1DecidImgPrev.Tag = "0"
        Me.Char1DecidImgPrev.Text = "キャラクター1："
        Me.Char1DecidImgPrev.UseVisualStyleBackColor = True
        '
        'DecidImgSizeField
        '
        Me.DecidImgSizeField.Controls.Add(Me.DecidImgHeightTxt)
        Me.DecidImgSizeField.Controls.Add(Me.DecidImgWidthTxt)
        Me.DecidImgSizeField.Controls.Add(Me.DecidImgHeightLabel)
        Me.DecidImgSizeField.Controls.Add(Me.DecidImgWidthLabel)
        Me.DecidImgSizeField.Location = New System.Drawing.Point(118, 161)
        Me.DecidImgSizeField.Name = "DecidImgSizeField"
        Me.DecidImgSizeField.Size = New System.Drawing.Size(105, 68)
        Me.DecidImgSizeField.TabIndex = 19
        Me.DecidImgSizeField.TabStop = False
        Me.DecidImgSizeField.Text = "表示サイズ"
        '
        'DecidImgHeightTxt
        '
        Me.DecidImgHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.DecidImgHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidImgHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DecidImgHeightTxt.Name = "DecidImgHeightTxt"
        Me.DecidImgHeightTxt.Size = New System.Drawing.Size(49, 19)
        Me.DecidImgHeightTxt.TabIndex = 3
        Me.DecidImgHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DecidImgWidthTxt
        '
        Me.DecidImgWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.DecidImgWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidImgWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DecidImgWidthTxt.Name = "DecidImgWidthTxt"
        Me.DecidImgWidthTxt.Size = New System.Drawing.Size(49, 19)
        Me.DecidImgWidthTxt.TabIndex = 1
        Me.DecidImgWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DecidImgHeightLabel
        '
        Me.DecidImgHeightLabel.AutoSize = True
        Me.DecidImgHeightLabel.Location = New System.Drawing.Point(11, 43)
        Me.DecidImgHeightLabel.Name = "DecidImgHeightLabel"
        Me.DecidImgHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.DecidImgHeightLabel.TabIndex = 2
        Me.DecidImgHeightLabel.Text = "高さ："
        '
        'DecidImgWidthLabel
        '
        Me.DecidImgWidthLabel.AutoSize = True
        Me.DecidImgWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.DecidImgWidthLabel.Name = "DecidImgWidthLabel"
        Me.DecidImgWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.DecidImgWidthLabel.TabIndex = 0
        Me.DecidImgWidthLabel.Text = "横幅："
        '
        'DecidImgPosField
        '
        Me.DecidImgPosField.Controls.Add(Me.DecidImgTopTxt)
        Me.DecidImgPosField.Controls.Add(Me.DecidImgLeftTxt)
        Me.DecidImgPosField.Controls.Add(Me.DecidImgTopLabel)
        Me.DecidImgPosField.Controls.Add(Me.DecidImgLeftLabel)
        Me.DecidImgPosField.Location = New System.Drawing.Point(7, 161)
        Me.DecidImgPosField.Name = "DecidImgPosField"
        Me.DecidImgPosField.Size = New System.Drawing.Size(105, 68)
        Me.DecidImgPosField.TabIndex = 18
        Me.DecidImgPosField.TabStop = False
        Me.DecidImgPosField.Text = "表示位置"
        '
        'DecidImgTopTxt
        '
        Me.DecidImgTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.DecidImgTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidImgTopTxt.Name = "DecidImgTopTxt"
        Me.DecidImgTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.DecidImgTopTxt.TabIndex = 3
        '
        'DecidImgLeftTxt
        '
        Me.DecidImgLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.DecidImgLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidImgLeftTxt.Name = "DecidImgLeftTxt"
        Me.DecidImgLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.DecidImgLeftTxt.TabIndex = 1
        '
        'DecidImgTopLabel
        '
        Me.DecidImgTopLabel.AutoSize = True
        Me.DecidImgTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.DecidImgTopLabel.Name = "DecidImgTopLabel"
        Me.DecidImgTopLabel.Size = New System.Drawing.Size(42, 12)
    End Sub
End Class
