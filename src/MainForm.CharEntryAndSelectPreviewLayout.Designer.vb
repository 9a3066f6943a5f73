Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CharEntryField.Controls.Add(Me.EntryCharName4Txt)
        Me.CharEntryField.Controls.Add(Me.EntryNo4Label)
        Me.CharEntryField.Controls.Add(Me.EntryChar3SetBtn)
        Me.CharEntryField.Controls.Add(Me.EntryCharName3Txt)
        Me.CharEntryField.Controls.Add(Me.EntryNo3Label)
        Me.CharEntryField.Controls.Add(Me.EntryChar2SetBtn)
        Me.CharEntryField.Controls.Add(Me.EntryCharName2Txt)
        Me.CharEntryField.Controls.Add(Me.EntryNo2Label)
        Me.CharEntryField.Controls.Add(Me.EntryChar1SetBtn)
        Me.CharEntryField.Controls.Add(Me.EntryCharName1Txt)
        Me.CharEntryField.Controls.Add(Me.EntryNo1Label)
        Me.CharEntryField.Location = New System.Drawing.Point(7, 228)
        Me.CharEntryField.Name = "CharEntryField"
        Me.CharEntryField.Size = New System.Drawing.Size(230, 187)
        Me.CharEntryField.TabIndex = 16
        Me.CharEntryField.TabStop = False
        Me.CharEntryField.Text = "キャラクター登録"
        '
        'EntryReqLabel
        '
        Me.EntryReqLabel.AutoSize = True
        Me.EntryReqLabel.Location = New System.Drawing.Point(118, 21)
        Me.EntryReqLabel.Name = "EntryReqLabel"
        Me.EntryReqLabel.Size = New System.Drawing.Size(53, 12)
        Me.EntryReqLabel.TabIndex = 1
        Me.EntryReqLabel.Text = "登録種別"
        '
        'EntryReq6Txt
        '
        Me.EntryReq6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryReq6Txt.Location = New System.Drawing.Point(116, 159)
        Me.EntryReq6Txt.Name = "EntryReq6Txt"
        Me.EntryReq6Txt.ReadOnly = True
        Me.EntryReq6Txt.Size = New System.Drawing.Size(57, 19)
        Me.EntryReq6Txt.TabIndex = 24
        '
        'EntryReq5Txt
        '
        Me.EntryReq5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryReq5Txt.Location = New System.Drawing.Point(116, 135)
        Me.EntryReq5Txt.Name = "EntryReq5Txt"
        Me.EntryReq5Txt.ReadOnly = True
        Me.EntryReq5Txt.Size = New System.Drawing.Size(57, 19)
        Me.EntryReq5Txt.TabIndex = 20
        '
        'EntryReq4Txt
        '
        Me.EntryReq4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryReq4Txt.Location = New System.Drawing.Point(116, 111)
        Me.EntryReq4Txt.Name = "EntryReq4Txt"
        Me.EntryReq4Txt.ReadOnly = True
        Me.EntryReq4Txt.Size = New System.Drawing.Size(57, 19)
        Me.EntryReq4Txt.TabIndex = 16
        '
        'EntryReq3Txt
        '
        Me.EntryReq3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryReq3Txt.ForeColor = System.Drawing.Color.Green
        Me.EntryReq3Txt.Location = New System.Drawing.Point(116, 87)
        Me.EntryReq3Txt.Name = "EntryReq3Txt"
        Me.EntryReq3Txt.ReadOnly = True
        Me.EntryReq3Txt.Size = New System.Drawing.Size(57, 19)
        Me.EntryReq3Txt.TabIndex = 12
        Me.EntryReq3Txt.Text = "追加登録"
        '
        'EntryReq2Txt
        '
        Me.EntryReq2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryReq2Txt.ForeColor = System.Drawing.Color.Red
        Me.EntryReq2Txt.Location = New System.Drawing.Point(116, 63)
        Me.EntryReq2Txt.Name = "EntryReq2Txt"
        Me.EntryReq2Txt.ReadOnly = True
        Me.EntryReq2Txt.Size = New System.Drawing.Size(57, 19)
        Me.EntryReq2Txt.TabIndex = 8
        Me.EntryReq2Txt.Text = "未登録"
        '
        'EntryReq1Txt
        '
        Me.EntryReq1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryReq1Txt.Location = New System.Drawing.Point(116, 39)
        Me.EntryReq1Txt.Name = "EntryReq1Txt"
        Me.EntryReq1Txt.ReadOnly = True
        Me.EntryReq1Txt.Size = New System.Drawing.Size(57, 19)
        Me.EntryReq1Txt.TabIndex = 4
        Me.EntryReq1Txt.Text = "初期登録"
        '
        'EntryCharNameLabel
        '
        Me.EntryCharNameLabel.AutoSize = True
        Me.EntryCharNameLabel.Location = New System.Drawing.Point(36, 21)
        Me.EntryCharNameLabel.Name = "EntryCharNameLabel"
        Me.EntryCharNameLabel.Size = New System.Drawing.Size(69, 12)
        Me.EntryCharNameLabel.TabIndex = 36
        Me.EntryCharNameLabel.Text = "キャラクター名"
        '
        'EntryChar6SetBtn
        '
        Me.EntryChar6SetBtn.Location = New System.Drawing.Point(177, 157)
        Me.EntryChar6SetBtn.Name = "EntryChar6SetBtn"
        Me.EntryChar6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.EntryChar6SetBtn.TabIndex = 25
        Me.EntryChar6SetBtn.Tag = "5"
        Me.EntryChar6SetBtn.Text = "設定..."
        Me.EntryChar6SetBtn.UseVisualStyleBackColor = True
        '
        'EntryCharName6Txt
        '
        Me.EntryCharName6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryCharName6Txt.Location = New System.Drawing.Point(30, 159)
        Me.EntryCharName6Txt.Name = "EntryCharName6Txt"
        Me.EntryCharName6Txt.ReadOnly = True
        Me.EntryCharName6Txt.Size = New System.Drawing.Size(80, 19)
        Me.EntryCharName6Txt.TabIndex = 23
        '
        'EntryNo6Label
        '
        Me.EntryNo6Label.AutoSize = True
        Me.EntryNo6Label.Location = New System.Drawing.Point(9, 162)
        Me.EntryNo6Label.Name = "EntryNo6Label"
        Me.EntryNo6Label.Size = New System.Drawing.Size(17, 12)
        Me.EntryNo6Label.TabIndex = 22
        Me.EntryNo6Label.Text = "6："
        '
        'EntryChar5SetBtn
        '
        Me.EntryChar5SetBtn.Location = New System.Drawing.Point(177, 133)
        Me.EntryChar5SetBtn.Name = "EntryChar5SetBtn"
        Me.EntryChar5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.EntryChar5SetBtn.TabIndex = 21
        Me.EntryChar5SetBtn.Tag = "4"
        Me.EntryChar5SetBtn.Text = "設定..."
        Me.EntryChar5SetBtn.UseVisualStyleBackColor = True
        '
        'EntryCharName5Txt
        '
        Me.EntryCharName5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryCharName5Txt.Location = New System.Drawing.Point(30, 135)
        Me.EntryCharName5Txt.Name = "EntryCharName5Txt"
        Me.EntryCharName5Txt.ReadOnly = True
        Me.EntryCharName5Txt.Size = New System.Drawing.Size(80, 19)
        Me.EntryCharName5Txt.TabIndex = 19
        '
        'EntryNo5Label
        '
        Me.EntryNo5Label.AutoSize = True
        Me.EntryNo5Label.Location = New System.Drawing.Point(9, 138)
        Me.EntryNo5Label.Name = "EntryNo5Label"
        Me.EntryNo5Label.Size = New System.Drawing.Size(17, 12)
        Me.EntryNo5Label.TabIndex = 18
        Me.EntryNo5Label.Text = "5："
        '
        'EntryChar4SetBtn
        '
        Me.EntryChar4SetBtn.Location = New System.Drawing.Point(177, 109)
        Me.EntryChar4SetBtn.Name = "EntryChar4SetBtn"
        Me.EntryChar4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.EntryChar4SetBtn.TabIndex = 17
        Me.EntryChar4SetBtn.Tag = "3"
        Me.EntryChar4SetBtn.Text = "設定..."
        Me.EntryChar4SetBtn.UseVisualStyleBackColor = True
        '
        'EntryCharName4Txt
        '
        Me.EntryCharName4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryCharName4Txt.Location = New System.Drawing.Point(30, 111)
        Me.EntryCharName4Txt.Name = "EntryCharName4Txt"
        Me.EntryCharName4Txt.ReadOnly = True
        Me.EntryCharName4Txt.Size = New System.Drawing.Size(80, 19)
        Me.EntryCharName4Txt.TabIndex = 15
        '
        'EntryNo4Label
        '
        Me.EntryNo4Label.AutoSize = True
        Me.EntryNo4Label.Location = New System.Drawing.Point(9, 114)
        Me.EntryNo4Label.Name = "EntryNo4Label"
        Me.EntryNo4Label.Size = New System.Drawing.Size(17, 12)
        Me.EntryNo4Label.TabIndex = 14
        Me.EntryNo4Label.Text = "4："
        '
        'EntryChar3SetBtn
        '
        Me.EntryChar3SetBtn.Location = New System.Drawing.Point(177, 85)
        Me.EntryChar3SetBtn.Name = "EntryChar3SetBtn"
        Me.EntryChar3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.EntryChar3SetBtn.TabIndex = 13
        Me.EntryChar3SetBtn.Tag = "2"
        Me.EntryChar3SetBtn.Text = "設定..."
        Me.EntryChar3SetBtn.UseVisualStyleBackColor = True
        '
        'EntryCharName3Txt
        '
        Me.EntryCharName3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryCharName3Txt.Location = New System.Drawing.Point(30, 87)
        Me.EntryCharName3Txt.Name = "EntryCharName3Txt"
        Me.EntryCharName3Txt.ReadOnly = True
        Me.EntryCharName3Txt.Size = New System.Drawing.Size(80, 19)
        Me.EntryCharName3Txt.TabIndex = 11
        '
        'EntryNo3Label
        '
        Me.EntryNo3Label.AutoSize = True
        Me.EntryNo3Label.Location = New System.Drawing.Point(9, 90)
        Me.EntryNo3Label.Name = "EntryNo3Label"
        Me.EntryNo3Label.Size = New System.Drawing.Size(17, 12)
        Me.EntryNo3Label.TabIndex = 10
        Me.EntryNo3Label.Text = "3："
        '
        'EntryChar2SetBtn
        '
        Me.EntryChar2SetBtn.Location = New System.Drawing.Point(177, 61)
        Me.EntryChar2SetBtn.Name = "EntryChar2SetBtn"
        Me.EntryChar2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.EntryChar2SetBtn.TabIndex = 9
        Me.EntryChar2SetBtn.Tag = "1"
        Me.EntryChar2SetBtn.Text = "設定..."
        Me.EntryChar2SetBtn.UseVisualStyleBackColor = True
        '
        'EntryCharName2Txt
        '
        Me.EntryCharName2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryCharName2Txt.Location = New System.Drawing.Point(30, 63)
        Me.EntryCharName2Txt.Name = "EntryCharName2Txt"
        Me.EntryCharName2Txt.ReadOnly = True
        Me.EntryCharName2Txt.Size = New System.Drawing.Size(80, 19)
        Me.EntryCharName2Txt.TabIndex = 7
        '
        'EntryNo2Label
        '
        Me.EntryNo2Label.AutoSize = True
        Me.EntryNo2Label.Location = New System.Drawing.Point(9, 66)
        Me.EntryNo2Label.Name = "EntryNo2Label"
        Me.EntryNo2Label.Size = New System.Drawing.Size(17, 12)
        Me.EntryNo2Label.TabIndex = 6
        Me.EntryNo2Label.Text = "2："
        '
        'EntryChar1SetBtn
        '
        Me.EntryChar1SetBtn.Location = New System.Drawing.Point(177, 37)
        Me.EntryChar1SetBtn.Name = "EntryChar1SetBtn"
        Me.EntryChar1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.EntryChar1SetBtn.TabIndex = 5
        Me.EntryChar1SetBtn.Tag = "0"
        Me.EntryChar1SetBtn.Text = "設定..."
        Me.EntryChar1SetBtn.UseVisualStyleBackColor = True
        '
        'EntryCharName1Txt
        '
        Me.EntryCharName1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.EntryCharName1Txt.Location = New System.Drawing.Point(30, 39)
        Me.EntryCharName1Txt.Name = "EntryCharName1Txt"
        Me.EntryCharName1Txt.ReadOnly = True
        Me.EntryCharName1Txt.Size = New System.Drawing.Size(80, 19)
        Me.EntryCharName1Txt.TabIndex = 3
        '
        'EntryNo1Label
        '
        Me.EntryNo1Label.AutoSize = True
        Me.EntryNo1Label.Location = New System.Drawing.Point(9, 42)
        Me.EntryNo1Label.Name = "EntryNo1Label"
        Me.EntryNo1Label.Size = New System.Drawing.Size(17, 12)
        Me.EntryNo1Label.TabIndex = 2
        Me.EntryNo1Label.Text = "1："
        '
        'PRImgSetBtn
        '
        Me.PRImgSetBtn.Location = New System.Drawing.Point(191, 144)
        Me.PRImgSetBtn.Name = "PRImgSetBtn"
        Me.PRImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.PRImgSetBtn.TabIndex = 9
        Me.PRImgSetBtn.Text = "設定..."
        Me.PRImgSetBtn.UseVisualStyleBackColor = True
        '
        'PRImgTxt
        '
        Me.PRImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PRImgTxt.Location = New System.Drawing.Point(109, 147)
        Me.PRImgTxt.Name = "PRImgTxt"
        Me.PRImgTxt.ReadOnly = True
        Me.PRImgTxt.Size = New System.Drawing.Size(76, 19)
        Me.PRImgTxt.TabIndex = 8
        '
        'PRImgLabel
        '
        Me.PRImgLabel.AutoSize = True
        Me.PRImgLabel.Location = New System.Drawing.Point(10, 150)
        Me.PRImgLabel.Name = "PRImgLabel"
        Me.PRImgLabel.Size = New System.Drawing.Size(97, 12)
        Me.PRImgLabel.TabIndex = 7
        Me.PRImgLabel.Text = "タイトル表示前PR："
        '
        'TittleSESetBtn
        '
        Me.TittleSESetBtn.Location = New System.Drawing.Point(191, 195)
        Me.TittleSESetBtn.Name = "TittleSESetBtn"
        Me.TittleSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TittleSESetBtn.TabIndex = 15
        Me.TittleSESetBtn.Text = "設定..."
        Me.TittleSESetBtn.UseVisualStyleBackColor = True
        '
        'TittleSETxt
        '
        Me.TittleSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.TittleSETxt.Location = New System.Drawing.Point(109, 197)
        Me.TittleSETxt.Name = "TittleSETxt"
        Me.TittleSETxt.ReadOnly = True
        Me.TittleSETxt.Size = New System.Drawing.Size(76, 19)
        Me.TittleSETxt.TabIndex = 14
        '
        'TittleSELabel
        '
        Me.TittleSELabel.AutoSize = True
        Me.TittleSELabel.Location = New System.Drawing.Point(10, 200)
        Me.TittleSELabel.Name = "TittleSELabel"
        Me.TittleSELabel.Size = New System.Drawing.Size(89, 12)
        Me.TittleSELabel.TabIndex = 13
        Me.TittleSELabel.Text = "効果音（クリック）："
        '
        'TittleBGMSetBtn
        '
        Me.TittleBGMSetBtn.Location = New System.Drawing.Point(191, 170)
        Me.TittleBGMSetBtn.Name = "TittleBGMSetBtn"
        Me.TittleBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TittleBGMSetBtn.TabIndex = 12
        Me.TittleBGMSetBtn.Text = "設定..."
        Me.TittleBGMSetBtn.UseVisualStyleBackColor = True
        '
        'TittleBGMTxt
        '
        Me.TittleBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TittleBGMTxt.Location = New System.Drawing.Point(109, 172)
        Me.TittleBGMTxt.Name = "TittleBGMTxt"
        Me.TittleBGMTxt.ReadOnly = True
        Me.TittleBGMTxt.Size = New System.Drawing.Size(76, 19)
        Me.TittleBGMTxt.TabIndex = 11
        '
        'TittleBGMLabel
        '
        Me.TittleBGMLabel.AutoSize = True
        Me.TittleBGMLabel.Location = New System.Drawing.Point(10, 175)
        Me.TittleBGMLabel.Name = "TittleBGMLabel"
        Me.TittleBGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.TittleBGMLabel.TabIndex = 10
        Me.TittleBGMLabel.Text = "BGM："
        '
        'TittleImgSetBtn
        '
        Me.TittleImgSetBtn.Location = New System.Drawing.Point(191, 119)
        Me.TittleImgSetBtn.Name = "TittleImgSetBtn"
        Me.TittleImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TittleImgSetBtn.TabIndex = 6
        Me.TittleImgSetBtn.Text = "設定..."
        Me.TittleImgSetBtn.UseVisualStyleBackColor = True
        '
        'TittleImgTxt
        '
        Me.TittleImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TittleImgTxt.Location = New System.Drawing.Point(109, 122)
        Me.TittleImgTxt.Name = "TittleImgTxt"
        Me.TittleImgTxt.ReadOnly = True
        Me.TittleImgTxt.Size = New System.Drawing.Size(76, 19)
        Me.TittleImgTxt.TabIndex = 5
        '
        'TittleImgLabel
        '
        Me.TittleImgLabel.AutoSize = True
        Me.TittleImgLabel.Location = New System.Drawing.Point(10, 125)
        Me.TittleImgLabel.Name = "TittleImgLabel"
        Me.TittleImgLabel.Size = New System.Drawing.Size(93, 12)
        Me.TittleImgLabel.TabIndex = 4
        Me.TittleImgLabel.Text = "タイトルグラフィック："
        '
        'T_DummyField1
        '
        Me.T_DummyField1.Location = New System.Drawing.Point(129, 56)
        Me.T_DummyField1.Name = "T_DummyField1"
        Me.T_DummyField1.Size = New System.Drawing.Size(108, 57)
        Me.T_DummyField1.TabIndex = 3
        Me.T_DummyField1.TabStop = False
        '
        'IconField
        '
        Me.IconField.Controls.Add(Me.IconPic)
        Me.IconField.Controls.Add(Me.IconSetBtn)
        Me.IconField.Location = New System.Drawing.Point(7, 56)
        Me.IconField.Name = "IconField"
        Me.IconField.Size = New System.Drawing.Size(116, 57)
        Me.IconField.TabIndex = 2
        Me.IconField.TabStop = False
        Me.IconField.Text = "アイコン"
        '
        'IconPic
        '
        Me.IconPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IconPic.Location = New System.Drawing.Point(21, 18)
        Me.IconPic.Name = "IconPic"
        Me.IconPic.Size = New System.Drawing.Size(32, 32)
        Me.IconPic.TabIndex = 9
        Me.IconPic.TabStop = False
        '
        'IconSetBtn
        '
        Me.IconSetBtn.Location = New System.Drawing.Point(59, 27)
        Me.IconSetBtn.Name = "IconSetBtn"
        Me.IconSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IconSetBtn.TabIndex = 0
        Me.IconSetBtn.Text = "設定..."
        Me.IconSetBtn.UseVisualStyleBackColor = True
        '
        'GameTittleTxt
        '
        Me.GameTittleTxt.Location = New System.Drawing.Point(7, 31)
        Me.GameTittleTxt.Name = "GameTittleTxt"
        Me.GameTittleTxt.Size = New System.Drawing.Size(230, 19)
        Me.GameTittleTxt.TabIndex = 1
        '
        'GameTittleLabel
        '
        Me.GameTittleLabel.AutoSize = True
        Me.GameTittleLabel.Location = New System.Drawing.Point(14, 16)
        Me.GameTittleLabel.Name = "GameTittleLabel"
        Me.GameTittleLabel.Size = New System.Drawing.Size(58, 12)
        Me.GameTittleLabel.TabIndex = 0
        Me.GameTittleLabel.Text = "タイトル名："
        '
        'CharSelectFormPage
        '
        Me.CharSelectFormPage.Controls.Add(Me.CS_SplitContainer)
        Me.CharSelectFormPage.Location = New System.Drawing.Point(4, 22)
        Me.CharSelectFormPage.Name = "CharSelectFormPage"
        Me.CharSelectFormPage.Size = New System.Drawing.Size(796, 536)
        Me.CharSelectFormPage.TabIndex = 6
        Me.CharSelectFormPage.Text = "キャラクター選択画面"
        Me.CharSelectFormPage.UseVisualStyleBackColor = True
        '
        'CS_SplitContainer
        '
        Me.CS_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.CS_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.CS_SplitContainer.Name = "CS_SplitContainer"
        '
        'CS_SplitContainer.Panel1
        '
        Me.CS_SplitContainer.Panel1.Controls.Add(Me.CS_ImageField)
        '
        'CS_SplitContainer.Panel2
        '
        Me.CS_SplitContainer.Panel2.Controls.Add(Me.CS_PropertyField)
        Me.CS_SplitContainer.Size = New System.Drawing.Size(796, 536)
        Me.CS_SplitContainer.SplitterDistance = 506
        Me.CS_SplitContainer.TabIndex = 0
        '
        'CS_ImageField
        '
        Me.CS_ImageField.Controls.Add(Me.CS_ImgFieldPanel)
        Me.CS_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.CS_ImageField.Name = "CS_ImageField"
        Me.CS_ImageField.Size = New System.Drawing.Size(506, 536)
        Me.CS_ImageField.TabIndex = 0
        Me.CS_ImageField.TabStop = False
        Me.CS_ImageField.Text = "イメージ"
        '
        'CS_ImgFieldPanel
        '
        Me.CS_ImgFieldPanel.AutoScroll = True
        Me.CS_ImgFieldPanel.Controls.Add(Me.CS_ImagePanel)
        Me.CS_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.CS_ImgFieldPanel.Name = "CS_ImgFieldPanel"
        Me.CS_ImgFieldPanel.Size = New System.Drawing.Size(500, 518)
        Me.CS_ImgFieldPanel.TabIndex = 0
        '
        'CS_ImagePanel
        '
        Me.CS_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.CS_ImagePanel.Controls.Add(Me.Char6SelectPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char6SelectBtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char4SelectPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char4SelectBtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char5SelectPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char5SelectBtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.TempSelectBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.InfoWndPic)
        Me.CS_ImagePanel.Controls.Add(Me.InfoWndBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.IW_FramePic)
        Me.CS_ImagePanel.Controls.Add(Me.DecidPic)
        Me.CS_ImagePanel.Controls.Add(Me.InfoPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char3SelectPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char2SelectPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char1SelectPic)
        Me.CS_ImagePanel.Controls.Add(Me.CharDecidPic)
        Me.CS_ImagePanel.Controls.Add(Me.CharInfoPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char3SelectBtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char2SelectBtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char1SelectBtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.SelectBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.TempInfoWndBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.TempSelectBtnPic)
        Me.CS_ImagePanel.Location = New System.Drawing.Point(10, 6)
        Me.CS_ImagePanel.Name = "CS_ImagePanel"
        Me.CS_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.CS_ImagePanel.TabIndex = 0
        '
        'Char6SelectPic
        '
        Me.Char6SelectPic.BackColor = System.Drawing.Color.Transparent
        Me.Char6SelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char6SelectPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char6SelectPic.Location = New System.Drawing.Point(35, 395)
        Me.Char6SelectPic.Name = "Char6SelectPic"
        Me.Char6SelectPic.Size = New System.Drawing.Size(160, 60)
        Me.Char6SelectPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char6SelectPic.TabIndex = 148
        Me.Char6SelectPic.TabStop = False
        Me.Char6SelectPic.Tag = "5"
        Me.Char6SelectPic.Visible = False
        '
        'Char6SelectBtnPic
        '
        Me.Char6SelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char6SelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char6SelectBtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char6SelectBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char6SelectBtnPic.Location = New System.Drawing.Point(35, 395)
        Me.Char6SelectBtnPic.Name = "Char6SelectBtnPic"
        Me.Char6SelectBtnPic.Size = New System.Drawing.Size(160, 60)
        Me.Char6SelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char6SelectBtnPic.TabIndex = 147
        Me.Char6SelectBtnPic.TabStop = False
        Me.Char6SelectBtnPic.Tag = "5"
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.最前面へ移動ToolStripMenuItem, Me.最背面へ移動ToolStripMenuItem})
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        Me.ContextMenuStrip.Size = New System.Drawing.Size(167, 48)
        '
        '最前面へ移動ToolStripMenuItem
        '
        Me.最前面へ移動ToolStripMenuItem.Name = "最前面へ移動ToolStripMenuItem"
        Me.最前面へ移動ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.最前面へ移動ToolStripMenuItem.Text = "最前面へ移動(&B)"
        '
        '最背面へ移動ToolStripMenuItem
        '
        Me.最背面へ移動ToolStripMenuItem.Name = "最背面へ移動ToolStripMenuItem"
        Me.最背面へ移動ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.最背面へ移動ToolStripMenuItem.Text = "最背面へ移動(&S)"
        '
        'Char4SelectPic
        '
        Me.Char4SelectPic.BackColor = System.Drawing.Color.Transparent
        Me.Char4SelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char4SelectPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char4SelectPic.Location = New System.Drawing.Point(35, 255)
        Me.Char4SelectPic.Name = "Char4SelectPic"
        Me.Char4SelectPic.Size = New System.Drawing.Size(160, 60)
        Me.Char4SelectPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char4SelectPic.TabIndex = 146
        Me.Char4SelectPic.TabStop = False
        Me.Char4SelectPic.Tag = "3"
        Me.Char4SelectPic.Visible = False
        '
        'Char4SelectBtnPic
        '
        Me.Char4SelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char4SelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char4SelectBtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char4SelectBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char4SelectBtnPic.Location = New System.Drawing.Point(35, 255)
        Me.Char4SelectBtnPic.Name = "Char4SelectBtnPic"
        Me.Char4SelectBtnPic.Size = New System.Drawing.Size(160, 60)
        Me.Char4SelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char4SelectBtnPic.TabIndex = 145
        Me.Char4SelectBtnPic.TabStop = False
        Me.Char4SelectBtnPic.Tag = "3"
        '
        'Char5SelectPic
        '
        Me.Char5SelectPic.BackColor = System.Drawing.Color.Transparent
        Me.Char5SelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char5SelectPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char5SelectPic.Location = New System.Drawing.Point(35, 325)
        Me.Char5SelectPic.Name = "Char5SelectPic"
        Me.Char5SelectPic.Size = New System.Drawing.Size(160, 60)
        Me.Char5SelectPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char5SelectPic.TabIndex = 144
        Me.Char5SelectPic.TabStop = False
        Me.Char5SelectPic.Tag = "4"
        Me.Char5SelectPic.Visible = False
        '
        'Char5SelectBtnPic
        '
        Me.Char5SelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char5SelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char5SelectBtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char5SelectBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char5SelectBtnPic.Location = New System.Drawing.Point(35, 325)
        Me.Char5SelectBtnPic.Name = "Char5SelectBtnPic"
        Me.Char5SelectBtnPic.Size = New System.Drawing.Size(160, 60)
        Me.Char5SelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char5SelectBtnPic.TabIndex = 143
        Me.Char5SelectBtnPic.TabStop = False
        Me.Char5SelectBtnPic.Tag = "4"
        '
        'TempSelectBgPic
        '
        Me.TempSelectBgPic.BackColor = System.Drawing.Color.Transparent
        Me.TempSelectBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempSelectBgPic.Location = New System.Drawing.Point(3, 3)
        Me.TempSelectBgPic.Name = "TempSelectBgPic"
        Me.TempSelectBgPic.Size = New System.Drawing.Size(30, 30)
        Me.TempSelectBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempSelectBgPic.TabIndex = 142
        Me.TempSelectBgPic.TabStop = False
        Me.TempSelectBgPic.Visible = False
        '
        'InfoWndPic
        '
        Me.InfoWndPic.BackColor = System.Drawing.Color.Transparent
        Me.InfoWndPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.InfoWndPic.Location = New System.Drawing.Point(221, 370)
        Me.InfoWndPic.Name = "InfoWndPic"
        Me.InfoWndPic.Size = New System.Drawing.Size(230, 85)
        Me.InfoWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoWndPic.TabIndex = 20
        Me.InfoWndPic.TabStop = False
        '
        'InfoWndBgPic
        '
        Me.InfoWndBgPic.BackColor = System.Drawing.Color.Transparent
        Me.InfoWndBgPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoWndBgPic.Location = New System.Drawing.Point(221, 370)
        Me.InfoWndBgPic.Name = "InfoWndBgPic"
        Me.InfoWndBgPic.Size = New System.Drawing.Size(230, 85)
        Me.InfoWndBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoWndBgPic.TabIndex = 26
        Me.InfoWndBgPic.TabStop = False
        '
        'IW_FramePic
        '
        Me.IW_FramePic.BackColor = System.Drawing.Color.Transparent
        Me.IW_FramePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IW_FramePic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.IW_FramePic.Location = New System.Drawing.Point(221, 370)
        Me.IW_FramePic.Name = "IW_FramePic"
        Me.IW_FramePic.Size = New System.Drawing.Size(230, 85)
        Me.IW_FramePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IW_FramePic.TabIndex = 27
        Me.IW_FramePic.TabStop = False
        Me.IW_FramePic.Visible = False
        '
        'DecidPic
        '
        Me.DecidPic.BackColor = System.Drawing.Color.Transparent
        Me.DecidPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DecidPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DecidPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.DecidPic.Location = New System.Drawing.Point(221, 45)
        Me.DecidPic.Name = "DecidPic"
        Me.DecidPic.Size = New System.Drawing.Size(230, 317)
        Me.DecidPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DecidPic.TabIndex = 141
        Me.DecidPic.TabStop = False
        Me.DecidPic.Visible = False
        '
        'InfoPic
        '
        Me.InfoPic.BackColor = System.Drawing.Color.Transparent
        Me.InfoPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoPic.Location = New System.Drawing.Point(221, 45)
        Me.InfoPic.Name = "InfoPic"
        Me.InfoPic.Size = New System.Drawing.Size(230, 317)
        Me.InfoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoPic.TabIndex = 140
        Me.InfoPic.TabStop = False
        Me.InfoPic.Visible = False
        '
        'Char3SelectPic
        '
        Me.Char3SelectPic.BackColor = System.Drawing.Color.Transparent
        Me.Char3SelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char3SelectPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char3SelectPic.Location = New System.Drawing.Point(35, 185)
        Me.Char3SelectPic.Name = "Char3SelectPic"
        Me.Char3SelectPic.Size = New System.Drawing.Size(160, 60)
        Me.Char3SelectPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char3SelectPic.TabIndex = 139
        Me.Char3SelectPic.TabStop = False
        Me.Char3SelectPic.Tag = "2"
        Me.Char3SelectPic.Visible = False
        '
        'Char2SelectPic
        '
        Me.Char2SelectPic.BackColor = System.Drawing.Color.Transparent
        Me.Char2SelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char2SelectPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char2SelectPic.Location = New System.Drawing.Point(35, 115)
        Me.Char2SelectPic.Name = "Char2SelectPic"
        Me.Char2SelectPic.Size = New System.Drawing.Size(160, 60)
        Me.Char2SelectPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char2SelectPic.TabIndex = 138
        Me.Char2SelectPic.TabStop = False
        Me.Char2SelectPic.Tag = "1"
        Me.Char2SelectPic.Visible = False
        '
        'Char1SelectPic
        '
        Me.Char1SelectPic.BackColor = System.Drawing.Color.Transparent
        Me.Char1SelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char1SelectPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char1SelectPic.Location = New System.Drawing.Point(35, 45)
        Me.Char1SelectPic.Name = "Char1SelectPic"
        Me.Char1SelectPic.Size = New System.Drawing.Size(160, 60)
        Me.Char1SelectPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char1SelectPic.TabIndex = 137
        Me.Char1SelectPic.TabStop = False
        Me.Char1SelectPic.Tag = "0"
        Me.Char1SelectPic.Visible = False
        '
        'CharDecidPic
        '
        Me.CharDecidPic.BackColor = System.Drawing.Color.Transparent
        Me.CharDecidPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CharDecidPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CharDecidPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.CharDecidPic.Location = New System.Drawing.Point(221, 45)
        Me.CharDecidPic.Name = "CharDecidPic"
        Me.CharDecidPic.Size = New System.Drawing.Size(230, 317)
        Me.CharDecidPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CharDecidPic.TabIndex = 24
        Me.CharDecidPic.TabStop = False
        Me.CharDecidPic.Visible = False
        '
        'CharInfoPic
        '
        Me.CharInfoPic.BackColor = System.Drawing.Color.Transparent
        Me.CharInfoPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CharInfoPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CharInfoPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.CharInfoPic.Location = New System.Drawing.Point(221, 45)
        Me.CharInfoPic.Name = "CharInfoPic"
        Me.CharInfoPic.Size = New System.Drawing.Size(230, 317)
        Me.CharInfoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CharInfoPic.TabIndex = 15
        Me.CharInfoPic.TabStop = False
        '
        'Char3SelectBtnPic
        '
        Me.Char3SelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char3SelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char3SelectBtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char3SelectBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char3SelectBtnPic.Location = New System.Drawing.Point(35, 185)
        Me.Char3SelectBtnPic.Name = "Char3SelectBtnPic"
        Me.Char3SelectBtnPic.Size = New System.Drawing.Size(160, 60)
        Me.Char3SelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char3SelectBtnPic.TabIndex = 14
        Me.Char3SelectBtnPic.TabStop = False
        Me.Char3SelectBtnPic.Tag = "2"
        '
        'Char2SelectBtnPic
        '
        Me.Char2SelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char2SelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char2SelectBtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char2SelectBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char2SelectBtnPic.Location = New System.Drawing.Point(35, 115)
        Me.Char2SelectBtnPic.Name = "Char2SelectBtnPic"
        Me.Char2SelectBtnPic.Size = New System.Drawing.Size(160, 60)
        Me.Char2SelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char2SelectBtnPic.TabIndex = 13
        Me.Char2SelectBtnPic.TabStop = False
        Me.Char2SelectBtnPic.Tag = "1"
        '
        'Char1SelectBtnPic
        '
        Me.Char1SelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char1SelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char1SelectBtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char1SelectBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char1SelectBtnPic.Location = New System.Drawing.Point(35, 45)
        Me.Char1SelectBtnPic.Name = "Char1SelectBtnPic"
        Me.Char1SelectBtnPic.Size = New System.Drawing.Size(160, 60)
        Me.Char1SelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char1SelectBtnPic.TabIndex = 12
        Me.Char1SelectBtnPic.TabStop = False
        Me.Char1SelectBtnPic.Tag = "0"
        '
        'SelectBgPic
        '
        Me.SelectBgPic.BackColor = System.Drawing.Color.Transparent
        Me.SelectBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectBgPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SelectBgPic.Location = New System.Drawing.Point(0, 0)
        Me.SelectBgPic.Name = "SelectBgPic"
        Me.SelectBgPic.Size = New System.Drawing.Size(480, 480)
        Me.SelectBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SelectBgPic.TabIndex = 23
        Me.SelectBgPic.TabStop = False
        '
        'TempInfoWndBgPic
        '
        Me.TempInfoWndBgPic.BackColor = System.Drawing.Color.Transparent
        Me.TempInfoWndBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempInfoWndBgPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempInfoWndBgPic.Location = New System.Drawing.Point(0, 0)
        Me.TempInfoWndBgPic.Name = "TempInfoWndBgPic"
        Me.TempInfoWndBgPic.Size = New System.Drawing.Size(480, 480)
        Me.TempInfoWndBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempInfoWndBgPic.TabIndex = 136
        Me.TempInfoWndBgPic.TabStop = False
        Me.TempInfoWndBgPic.Visible = False
        '
        'TempSelectBtnPic
        '
        Me.TempSelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempSelectBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempSelectBtnPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempSelectBtnPic.Location = New System.Drawing.Point(0, 0)
        Me.TempSelectBtnPic.Name = "TempSelectBtnPic"
        Me.TempSelectBtnPic.Size = New System.Drawing.Size(480, 480)
        Me.TempSelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempSelectBtnPic.TabIndex = 135
        Me.TempSelectBtnPic.TabStop = False
        Me.TempSelectBtnPic.Visible = False
        '
        'CS_PropertyField
        '
        Me.CS_PropertyField.Controls.Add(Me.CS_PropertyPanel)
        Me.CS_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.CS_PropertyField.Name = "CS_PropertyField"
        Me.CS_PropertyField.Size = New System.Drawing.Size(286, 536)
        Me.CS_PropertyField.TabIndex = 0
        Me.CS_PropertyField.TabStop = False
        Me.CS_PropertyField.Text = "プロパティ"
        '
        'CS_PropertyPanel
        '
        Me.CS_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CS_PropertyPanel.AutoScroll = True
        Me.CS_PropertyPanel.Controls.Add(Me.SelectBtnField)
        Me.CS_PropertyPanel.Controls.Add(Me.CS_BasicSettingField)
        Me.CS_PropertyPanel.Controls.Add(Me.SelectBackGroundField)
        Me.CS_PropertyPanel.Controls.Add(Me.SelectSoundField)
        Me.CS_PropertyPanel.Controls.Add(Me.InfoWndField)
        Me.CS_PropertyPanel.Controls.Add(Me.InfoGraphicsField)
        Me.CS_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.CS_PropertyPanel.Name = "CS_PropertyPanel"
        Me.CS_PropertyPanel.Size = New System.Drawing.Size(280, 518)
        Me.CS_PropertyPanel.TabIndex = 0
        '
        'SelectBtnField
        '
        Me.SelectBtnField.Controls.Add(Me.SelectBtnTab)
        Me.SelectBtnField.Location = New System.Drawing.Point(9, 239)
        Me.SelectBtnField.Name = "SelectBtnField"
        Me.SelectBtnField.Size = New System.Drawing.Size(244, 202)
        Me.SelectBtnField.TabIndex = 2
        Me.SelectBtnField.TabStop = False
        Me.SelectBtnField.Text = "キャラクター選択ボタン"
        '
        'SelectBtnTab
        '
        Me.SelectBtnTab.Controls.Add(Me.Char1SelectBtnPage)
        Me.SelectBtnTab.Controls.Add(Me.Char2SelectBtnPage)
        Me.SelectBtnTab.Controls.Add(Me.Char3SelectBtnPage)
        Me.SelectBtnTab.Controls.Add(Me.Char4SelectBtnPage)
        Me.SelectBtnTab.Controls.Add(Me.Char5SelectBtnPage)
        Me.SelectBtnTab.Controls.Add(Me.Char6SelectBtnPage)
        Me.SelectBtnTab.Location = New System.Drawing.Point(6, 18)
        Me.SelectBtnTab.Multiline = True
        Me.SelectBtnTab.Name = "SelectBtnTab"
        Me.SelectBtnTab.SelectedIndex = 0
        Me.SelectBtnTab.Size = New System.Drawing.Size(234, 178)
        Me.SelectBtnTab.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.SelectBtnTab.TabIndex = 0
        '
        'Char1SelectBtnPage
        '
        Me.Char1SelectBtnPage.Controls.Add(Me.Ro_Char1SelectBtnImgSetBtn)
        Me.Char1SelectBtnPage.Controls.Add(Me.Ro_Char1SelectBtnImgTxt)
        Me.Char1SelectBtnPage.Controls.Add(Me.Ro_Char1SelectBtnImgLabel)
        Me.Char1SelectBtnPage.Controls.Add(Me.Char1SelectBtnSizeField)
        Me.Char1SelectBtnPage.Controls.Add(Me.Char1SelectBtnPosField)
        Me.Char1SelectBtnPage.Controls.Add(Me.Char1SelectBtnImgSetBtn)
        Me.Char1SelectBtnPage.Controls.Add(Me.Char1SelectBtnImgTxt)
        Me.Char1SelectBtnPage.Controls.Add(Me.Char1SelectBtnImgLabel)
        Me.Char1SelectBtnPage.Location = New System.Drawing.Point(4, 40)
        Me.Char1SelectBtnPage.Name = "Char1SelectBtnPage"
        Me.Char1SelectBtnPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Char1SelectBtnPage.Size = New System.Drawing.Size(226, 134)
        Me.Char1SelectBtnPage.TabIndex = 0
        Me.Char1SelectBtnPage.Text = "キャラクター1"
        Me.Char1SelectBtnPage.UseVisualStyleBackColor = True
        '
        'Ro_Char1SelectBtnImgSetBtn
        '
        Me.Ro_Char1SelectBtnImgSetBtn.Location = New System.Drawing.Point(173, 35)
        Me.Ro_Char1SelectBtnImgSetBtn.Name = "Ro_Char1SelectBtnImgSetBtn"
        Me.Ro_Char1SelectBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Ro_Char1SelectBtnImgSetBtn.TabIndex = 5
        Me.Ro_Char1SelectBtnImgSetBtn.Tag = "0"
        Me.Ro_Char1SelectBtnImgSetBtn.Text = "設定..."
        Me.Ro_Char1SelectBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Ro_Char1SelectBtnImgTxt
        '
        Me.Ro_Char1SelectBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Ro_Char1SelectBtnImgTxt.Location = New System.Drawing.Point(87, 37)
        Me.Ro_Char1SelectBtnImgTxt.Name = "Ro_Char1SelectBtnImgTxt"
        Me.Ro_Char1SelectBtnImgTxt.ReadOnly = True
        Me.Ro_Char1SelectBtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Ro_Char1SelectBtnImgTxt.TabIndex = 4
        '
        'Ro_Char1SelectBtnImgLabel
        '
        Me.Ro_Char1SelectBtnImgLabel.AutoSize = True
        Me.Ro_Char1SelectBtnImgLabel.Location = New System.Drawing.Point(6, 40)
        Me.Ro_Char1SelectBtnImgLabel.Name = "Ro_Char1SelectBtnImgLabel"
        Me.Ro_Char1SelectBtnImgLabel.Size = New System.Drawing.Size(79, 12)
        Me.Ro_Char1SelectBtnImgLabel.TabIndex = 3
        Me.Ro_Char1SelectBtnImgLabel.Text = "ロールオーバー："
        '
        'Char1SelectBtnSizeField
        '
        Me.Char1SelectBtnSizeField.Controls.Add(Me.SelectBtnHeightTxt)
        Me.Char1SelectBtnSizeField.Controls.Add(Me.SelectBtnWidthTxt)
        Me.Char1SelectBtnSizeField.Controls.Add(Me.SelectBtnHeightLabel)
        Me.Char1SelectBtnSizeField.Controls.Add(Me.SelectBtnWidthLabel)
        Me.Char1SelectBtnSizeField.Location = New System.Drawing.Point(115, 62)
        Me.Char1SelectBtnSizeField.Name = "Char1SelectBtnSizeField"
        Me.Char1SelectBtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char1SelectBtnSizeField.TabIndex = 7
        Me.Char1SelectBtnSizeField.TabStop = False
        Me.Char1SelectBtnSizeField.Text = "表示サイズ"
        '
        'SelectBtnHeightTxt
        '
        Me.SelectBtnHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.SelectBtnHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.SelectBtnHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SelectBtnHeightTxt.Name = "SelectBtnHeightTxt"
        Me.SelectBtnHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.SelectBtnHeightTxt.TabIndex = 3
        Me.SelectBtnHeightTxt.Tag = "0"
        Me.SelectBtnHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SelectBtnWidthTxt
        '
        Me.SelectBtnWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.SelectBtnWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.SelectBtnWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SelectBtnWidthTxt.Name = "SelectBtnWidthTxt"
        Me.SelectBtnWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.SelectBtnWidthTxt.TabIndex = 1
        Me.SelectBtnWidthTxt.Tag = "0"
        Me.SelectBtnWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SelectBtnHeightLabel
        '
        Me.SelectBtnHeightLabel.AutoSize = True
        Me.SelectBtnHeightLabel.Location = New System.Drawing.Point(11, 43)
        Me.SelectBtnHeightLabel.Name = "SelectBtnHeightLabel"
        Me.SelectBtnHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.SelectBtnHeightLabel.TabIndex = 2
        Me.SelectBtnHeightLabel.Text = "高さ："
        '
        'SelectBtnWidthLabel
        '
        Me.SelectBtnWidthLabel.AutoSize = True
        Me.SelectBtnWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.SelectBtnWidthLabel.Name = "SelectBtnWidthLabel"
        Me.SelectBtnWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.SelectBtnWidthLabel.TabIndex = 0
        Me.SelectBtnWidthLabel.Text = "横幅："
        '
        'Char1SelectBtnPosField
        '
        Me.Char1SelectBtnPosField.Controls.Add(Me.Char1SelectBtnTopTxt)
        Me.Char1SelectBtnPosField.Controls.Add(Me.Char1SelectBtnLeftTxt)
        Me.Char1SelectBtnPosField.Controls.Add(Me.Char1SelectBtnTopLabel)
        Me.Char1SelectBtnPosField.Controls.Add(Me.Char1SelectBtnLeftLabel)
        Me.Char1SelectBtnPosField.Location = New System.Drawing.Point(4, 62)
        Me.Char1SelectBtnPosField.Name = "Char1SelectBtnPosField"
        Me.Char1SelectBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char1SelectBtnPosField.TabIndex = 6
        Me.Char1SelectBtnPosField.TabStop = False
        Me.Char1SelectBtnPosField.Text = "表示位置"
        '
        'Char1SelectBtnTopTxt
        '
        Me.Char1SelectBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char1SelectBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char1SelectBtnTopTxt.Name = "Char1SelectBtnTopTxt"
        Me.Char1SelectBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char1SelectBtnTopTxt.TabIndex = 3
        End Sub
    End Class
