Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'DecidImgTopLabel
        '
        Me.DecidImgTopLabel.TabIndex = 2
        Me.DecidImgTopLabel.Text = "Y座標："
        '
        'DecidImgLeftLabel
        '
        Me.DecidImgLeftLabel.AutoSize = True
        Me.DecidImgLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.DecidImgLeftLabel.Name = "DecidImgLeftLabel"
        Me.DecidImgLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.DecidImgLeftLabel.TabIndex = 0
        Me.DecidImgLeftLabel.Text = "X座標："
        '
        'Char3DecidImgSetBtn
        '
        Me.Char3DecidImgSetBtn.Location = New System.Drawing.Point(175, 61)
        Me.Char3DecidImgSetBtn.Name = "Char3DecidImgSetBtn"
        Me.Char3DecidImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3DecidImgSetBtn.TabIndex = 8
        Me.Char3DecidImgSetBtn.Tag = "2"
        Me.Char3DecidImgSetBtn.Text = "設定..."
        Me.Char3DecidImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char3DecidImgTxt
        '
        Me.Char3DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3DecidImgTxt.Location = New System.Drawing.Point(99, 63)
        Me.Char3DecidImgTxt.Name = "Char3DecidImgTxt"
        Me.Char3DecidImgTxt.ReadOnly = True
        Me.Char3DecidImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char3DecidImgTxt.TabIndex = 7
        '
        'Char2DecidImgSetBtn
        '
        Me.Char2DecidImgSetBtn.Location = New System.Drawing.Point(175, 37)
        Me.Char2DecidImgSetBtn.Name = "Char2DecidImgSetBtn"
        Me.Char2DecidImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2DecidImgSetBtn.TabIndex = 5
        Me.Char2DecidImgSetBtn.Tag = "1"
        Me.Char2DecidImgSetBtn.Text = "設定..."
        Me.Char2DecidImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char2DecidImgTxt
        '
        Me.Char2DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2DecidImgTxt.Location = New System.Drawing.Point(99, 39)
        Me.Char2DecidImgTxt.Name = "Char2DecidImgTxt"
        Me.Char2DecidImgTxt.ReadOnly = True
        Me.Char2DecidImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char2DecidImgTxt.TabIndex = 4
        '
        'Char1DecidImgSetBtn
        '
        Me.Char1DecidImgSetBtn.Location = New System.Drawing.Point(175, 13)
        Me.Char1DecidImgSetBtn.Name = "Char1DecidImgSetBtn"
        Me.Char1DecidImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1DecidImgSetBtn.TabIndex = 2
        Me.Char1DecidImgSetBtn.Tag = "0"
        Me.Char1DecidImgSetBtn.Text = "設定..."
        Me.Char1DecidImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char1DecidImgTxt
        '
        Me.Char1DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1DecidImgTxt.Location = New System.Drawing.Point(99, 15)
        Me.Char1DecidImgTxt.Name = "Char1DecidImgTxt"
        Me.Char1DecidImgTxt.ReadOnly = True
        Me.Char1DecidImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char1DecidImgTxt.TabIndex = 1
        '
        'InfoImgPrevMode2
        '
        Me.InfoImgPrevMode2.AutoSize = True
        Me.InfoImgPrevMode2.Location = New System.Drawing.Point(9, 277)
        Me.InfoImgPrevMode2.Name = "InfoImgPrevMode2"
        Me.InfoImgPrevMode2.Size = New System.Drawing.Size(153, 16)
        Me.InfoImgPrevMode2.TabIndex = 1
        Me.InfoImgPrevMode2.TabStop = True
        Me.InfoImgPrevMode2.Text = "キャラクター決定（クリック）時"
        Me.InfoImgPrevMode2.UseVisualStyleBackColor = True
        '
        'InfoImgPrevMode1
        '
        Me.InfoImgPrevMode1.AutoSize = True
        Me.InfoImgPrevMode1.Location = New System.Drawing.Point(9, 18)
        Me.InfoImgPrevMode1.Name = "InfoImgPrevMode1"
        Me.InfoImgPrevMode1.Size = New System.Drawing.Size(189, 16)
        Me.InfoImgPrevMode1.TabIndex = 0
        Me.InfoImgPrevMode1.TabStop = True
        Me.InfoImgPrevMode1.Text = "キャラクター選択（マウスオーバー）時"
        Me.InfoImgPrevMode1.UseVisualStyleBackColor = True
        '
        'IntroSettingField
        '
        Me.IntroSettingField.Controls.Add(Me.Char6InfoImgPrev)
        Me.IntroSettingField.Controls.Add(Me.Char6InfoImgSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char6InfoImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char5InfoImgPrev)
        Me.IntroSettingField.Controls.Add(Me.Char5InfoImgSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char5InfoImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char4InfoImgPrev)
        Me.IntroSettingField.Controls.Add(Me.Char4InfoImgSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char4InfoImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char3InfoImgPrev)
        Me.IntroSettingField.Controls.Add(Me.Char2InfoImgPrev)
        Me.IntroSettingField.Controls.Add(Me.Char1InfoImgPrev)
        Me.IntroSettingField.Controls.Add(Me.InfoImgSizeField)
        Me.IntroSettingField.Controls.Add(Me.InfoImgPosField)
        Me.IntroSettingField.Controls.Add(Me.Char3InfoImgSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char3InfoImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char2InfoImgSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char2InfoImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char1InfoImgSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char1InfoImgTxt)
        Me.IntroSettingField.Location = New System.Drawing.Point(7, 34)
        Me.IntroSettingField.Name = "IntroSettingField"
        Me.IntroSettingField.Size = New System.Drawing.Size(230, 235)
        Me.IntroSettingField.TabIndex = 2
        Me.IntroSettingField.TabStop = False
        '
        'Char6InfoImgPrev
        '
        Me.Char6InfoImgPrev.AutoSize = True
        Me.Char6InfoImgPrev.Location = New System.Drawing.Point(11, 135)
        Me.Char6InfoImgPrev.Name = "Char6InfoImgPrev"
        Me.Char6InfoImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char6InfoImgPrev.TabIndex = 15
        Me.Char6InfoImgPrev.TabStop = True
        Me.Char6InfoImgPrev.Tag = "5"
        Me.Char6InfoImgPrev.Text = "キャラクター6："
        Me.Char6InfoImgPrev.UseVisualStyleBackColor = True
        '
        'Char6InfoImgSetBtn
        '
        Me.Char6InfoImgSetBtn.Location = New System.Drawing.Point(175, 133)
        Me.Char6InfoImgSetBtn.Name = "Char6InfoImgSetBtn"
        Me.Char6InfoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char6InfoImgSetBtn.TabIndex = 17
        Me.Char6InfoImgSetBtn.Tag = "5"
        Me.Char6InfoImgSetBtn.Text = "設定..."
        Me.Char6InfoImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char6InfoImgTxt
        '
        Me.Char6InfoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char6InfoImgTxt.Location = New System.Drawing.Point(99, 135)
        Me.Char6InfoImgTxt.Name = "Char6InfoImgTxt"
        Me.Char6InfoImgTxt.ReadOnly = True
        Me.Char6InfoImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char6InfoImgTxt.TabIndex = 16
        '
        'Char5InfoImgPrev
        '
        Me.Char5InfoImgPrev.AutoSize = True
        Me.Char5InfoImgPrev.Location = New System.Drawing.Point(11, 111)
        Me.Char5InfoImgPrev.Name = "Char5InfoImgPrev"
        Me.Char5InfoImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char5InfoImgPrev.TabIndex = 12
        Me.Char5InfoImgPrev.TabStop = True
        Me.Char5InfoImgPrev.Tag = "4"
        Me.Char5InfoImgPrev.Text = "キャラクター5："
        Me.Char5InfoImgPrev.UseVisualStyleBackColor = True
        '
        'Char5InfoImgSetBtn
        '
        Me.Char5InfoImgSetBtn.Location = New System.Drawing.Point(175, 109)
        Me.Char5InfoImgSetBtn.Name = "Char5InfoImgSetBtn"
        Me.Char5InfoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char5InfoImgSetBtn.TabIndex = 14
        Me.Char5InfoImgSetBtn.Tag = "4"
        Me.Char5InfoImgSetBtn.Text = "設定..."
        Me.Char5InfoImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char5InfoImgTxt
        '
        Me.Char5InfoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char5InfoImgTxt.Location = New System.Drawing.Point(99, 111)
        Me.Char5InfoImgTxt.Name = "Char5InfoImgTxt"
        Me.Char5InfoImgTxt.ReadOnly = True
        Me.Char5InfoImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char5InfoImgTxt.TabIndex = 13
        '
        'Char4InfoImgPrev
        '
        Me.Char4InfoImgPrev.AutoSize = True
        Me.Char4InfoImgPrev.Location = New System.Drawing.Point(11, 87)
        Me.Char4InfoImgPrev.Name = "Char4InfoImgPrev"
        Me.Char4InfoImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char4InfoImgPrev.TabIndex = 9
        Me.Char4InfoImgPrev.TabStop = True
        Me.Char4InfoImgPrev.Tag = "3"
        Me.Char4InfoImgPrev.Text = "キャラクター4："
        Me.Char4InfoImgPrev.UseVisualStyleBackColor = True
        '
        'Char4InfoImgSetBtn
        '
        Me.Char4InfoImgSetBtn.Location = New System.Drawing.Point(175, 85)
        Me.Char4InfoImgSetBtn.Name = "Char4InfoImgSetBtn"
        Me.Char4InfoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char4InfoImgSetBtn.TabIndex = 11
        Me.Char4InfoImgSetBtn.Tag = "3"
        Me.Char4InfoImgSetBtn.Text = "設定..."
        Me.Char4InfoImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char4InfoImgTxt
        '
        Me.Char4InfoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char4InfoImgTxt.Location = New System.Drawing.Point(99, 87)
        Me.Char4InfoImgTxt.Name = "Char4InfoImgTxt"
        Me.Char4InfoImgTxt.ReadOnly = True
        Me.Char4InfoImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char4InfoImgTxt.TabIndex = 10
        '
        'Char3InfoImgPrev
        '
        Me.Char3InfoImgPrev.AutoSize = True
        Me.Char3InfoImgPrev.Location = New System.Drawing.Point(11, 63)
        Me.Char3InfoImgPrev.Name = "Char3InfoImgPrev"
        Me.Char3InfoImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char3InfoImgPrev.TabIndex = 6
        Me.Char3InfoImgPrev.TabStop = True
        Me.Char3InfoImgPrev.Tag = "2"
        Me.Char3InfoImgPrev.Text = "キャラクター3："
        Me.Char3InfoImgPrev.UseVisualStyleBackColor = True
        '
        'Char2InfoImgPrev
        '
        Me.Char2InfoImgPrev.AutoSize = True
        Me.Char2InfoImgPrev.Location = New System.Drawing.Point(11, 40)
        Me.Char2InfoImgPrev.Name = "Char2InfoImgPrev"
        Me.Char2InfoImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char2InfoImgPrev.TabIndex = 3
        Me.Char2InfoImgPrev.TabStop = True
        Me.Char2InfoImgPrev.Tag = "1"
        Me.Char2InfoImgPrev.Text = "キャラクター2："
        Me.Char2InfoImgPrev.UseVisualStyleBackColor = True
        '
        'Char1InfoImgPrev
        '
        Me.Char1InfoImgPrev.AutoSize = True
        Me.Char1InfoImgPrev.Location = New System.Drawing.Point(11, 16)
        Me.Char1InfoImgPrev.Name = "Char1InfoImgPrev"
        Me.Char1InfoImgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char1InfoImgPrev.TabIndex = 0
        Me.Char1InfoImgPrev.TabStop = True
        Me.Char1InfoImgPrev.Tag = "0"
        Me.Char1InfoImgPrev.Text = "キャラクター1："
        Me.Char1InfoImgPrev.UseVisualStyleBackColor = True
        '
        'InfoImgSizeField
        '
        Me.InfoImgSizeField.Controls.Add(Me.InfoImgHeightTxt)
        Me.InfoImgSizeField.Controls.Add(Me.InfoImgWidthTxt)
        Me.InfoImgSizeField.Controls.Add(Me.InfoImgHeightLabel)
        Me.InfoImgSizeField.Controls.Add(Me.InfoImgWidthLabel)
        Me.InfoImgSizeField.Location = New System.Drawing.Point(118, 161)
        Me.InfoImgSizeField.Name = "InfoImgSizeField"
        Me.InfoImgSizeField.Size = New System.Drawing.Size(105, 68)
        Me.InfoImgSizeField.TabIndex = 19
        Me.InfoImgSizeField.TabStop = False
        Me.InfoImgSizeField.Text = "表示サイズ"
        '
        'InfoImgHeightTxt
        '
        Me.InfoImgHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.InfoImgHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoImgHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InfoImgHeightTxt.Name = "InfoImgHeightTxt"
        Me.InfoImgHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoImgHeightTxt.TabIndex = 3
        Me.InfoImgHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'InfoImgWidthTxt
        '
        Me.InfoImgWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.InfoImgWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoImgWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InfoImgWidthTxt.Name = "InfoImgWidthTxt"
        Me.InfoImgWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoImgWidthTxt.TabIndex = 1
        Me.InfoImgWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'InfoImgHeightLabel
        '
        Me.InfoImgHeightLabel.AutoSize = True
        Me.InfoImgHeightLabel.Location = New System.Drawing.Point(8, 43)
        Me.InfoImgHeightLabel.Name = "InfoImgHeightLabel"
        Me.InfoImgHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.InfoImgHeightLabel.TabIndex = 2
        Me.InfoImgHeightLabel.Text = "高さ："
        '
        'InfoImgWidthLabel
        '
        Me.InfoImgWidthLabel.AutoSize = True
        Me.InfoImgWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.InfoImgWidthLabel.Name = "InfoImgWidthLabel"
        Me.InfoImgWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.InfoImgWidthLabel.TabIndex = 0
        Me.InfoImgWidthLabel.Text = "横幅："
        '
        'InfoImgPosField
        '
        Me.InfoImgPosField.Controls.Add(Me.InfoImgTopTxt)
        Me.InfoImgPosField.Controls.Add(Me.InfoImgLeftTxt)
        Me.InfoImgPosField.Controls.Add(Me.InfoImgTopLabel)
        Me.InfoImgPosField.Controls.Add(Me.InfoImgLeftLabel)
        Me.InfoImgPosField.Location = New System.Drawing.Point(7, 161)
        Me.InfoImgPosField.Name = "InfoImgPosField"
        Me.InfoImgPosField.Size = New System.Drawing.Size(105, 68)
        Me.InfoImgPosField.TabIndex = 18
        Me.InfoImgPosField.TabStop = False
        Me.InfoImgPosField.Text = "表示位置"
        '
        'InfoImgTopTxt
        '
        Me.InfoImgTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.InfoImgTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoImgTopTxt.Name = "InfoImgTopTxt"
        Me.InfoImgTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoImgTopTxt.TabIndex = 3
        '
        'InfoImgLeftTxt
        '
        Me.InfoImgLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.InfoImgLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.InfoImgLeftTxt.Name = "InfoImgLeftTxt"
        Me.InfoImgLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.InfoImgLeftTxt.TabIndex = 1
        '
        'InfoImgTopLabel
        '
        Me.InfoImgTopLabel.AutoSize = True
        Me.InfoImgTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.InfoImgTopLabel.Name = "InfoImgTopLabel"
        Me.InfoImgTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.InfoImgTopLabel.TabIndex = 2
        Me.InfoImgTopLabel.Text = "Y座標："
        '
        'InfoImgLeftLabel
        '
        Me.InfoImgLeftLabel.AutoSize = True
        Me.InfoImgLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.InfoImgLeftLabel.Name = "InfoImgLeftLabel"
        Me.InfoImgLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.InfoImgLeftLabel.TabIndex = 0
        Me.InfoImgLeftLabel.Text = "X座標："
        '
        'Char3InfoImgSetBtn
        '
        Me.Char3InfoImgSetBtn.Location = New System.Drawing.Point(175, 61)
        Me.Char3InfoImgSetBtn.Name = "Char3InfoImgSetBtn"
        Me.Char3InfoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3InfoImgSetBtn.TabIndex = 8
        Me.Char3InfoImgSetBtn.Tag = "2"
        Me.Char3InfoImgSetBtn.Text = "設定..."
        Me.Char3InfoImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char3InfoImgTxt
        '
        Me.Char3InfoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3InfoImgTxt.Location = New System.Drawing.Point(99, 63)
        Me.Char3InfoImgTxt.Name = "Char3InfoImgTxt"
        Me.Char3InfoImgTxt.ReadOnly = True
        Me.Char3InfoImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char3InfoImgTxt.TabIndex = 7
        '
        'Char2InfoImgSetBtn
        '
        Me.Char2InfoImgSetBtn.Location = New System.Drawing.Point(175, 37)
        Me.Char2InfoImgSetBtn.Name = "Char2InfoImgSetBtn"
        Me.Char2InfoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2InfoImgSetBtn.TabIndex = 5
        Me.Char2InfoImgSetBtn.Tag = "1"
        Me.Char2InfoImgSetBtn.Text = "設定..."
        Me.Char2InfoImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char2InfoImgTxt
        '
        Me.Char2InfoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2InfoImgTxt.Location = New System.Drawing.Point(99, 39)
        Me.Char2InfoImgTxt.Name = "Char2InfoImgTxt"
        Me.Char2InfoImgTxt.ReadOnly = True
        Me.Char2InfoImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char2InfoImgTxt.TabIndex = 4
        '
        'Char1InfoImgSetBtn
        '
        Me.Char1InfoImgSetBtn.Location = New System.Drawing.Point(175, 13)
        Me.Char1InfoImgSetBtn.Name = "Char1InfoImgSetBtn"
        Me.Char1InfoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1InfoImgSetBtn.TabIndex = 2
        Me.Char1InfoImgSetBtn.Tag = "0"
        Me.Char1InfoImgSetBtn.Text = "設定..."
        Me.Char1InfoImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char1InfoImgTxt
        '
        Me.Char1InfoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1InfoImgTxt.Location = New System.Drawing.Point(99, 15)
        Me.Char1InfoImgTxt.Name = "Char1InfoImgTxt"
        Me.Char1InfoImgTxt.ReadOnly = True
        Me.Char1InfoImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.Char1InfoImgTxt.TabIndex = 1
        '
        'MainFormPage
        '
        Me.MainFormPage.Controls.Add(Me.MainFormTab)
        Me.MainFormPage.Location = New System.Drawing.Point(4, 22)
        Me.MainFormPage.Name = "MainFormPage"
        Me.MainFormPage.Size = New System.Drawing.Size(796, 536)
        Me.MainFormPage.TabIndex = 11
        Me.MainFormPage.Text = "ゲーム画面"
        Me.MainFormPage.UseVisualStyleBackColor = True
        '
        'MainFormTab
        '
        Me.MainFormTab.Controls.Add(Me.MF_CommonDesignPage)
        Me.MainFormTab.Controls.Add(Me.MF_Char1Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char2Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char3Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char4Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char5Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char6Page)
        Me.MainFormTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFormTab.Location = New System.Drawing.Point(0, 0)
        Me.MainFormTab.Name = "MainFormTab"
        Me.MainFormTab.SelectedIndex = 0
        Me.MainFormTab.Size = New System.Drawing.Size(796, 536)
        Me.MainFormTab.TabIndex = 0
        Me.MainFormTab.Tag = ""
        '
        'MF_CommonDesignPage
        '
        Me.MF_CommonDesignPage.Controls.Add(Me.MC_SplitContainer)
        Me.MF_CommonDesignPage.Location = New System.Drawing.Point(4, 22)
        Me.MF_CommonDesignPage.Name = "MF_CommonDesignPage"
        Me.MF_CommonDesignPage.Size = New System.Drawing.Size(788, 510)
        Me.MF_CommonDesignPage.TabIndex = 3
        Me.MF_CommonDesignPage.Text = "共通デザイン"
        Me.MF_CommonDesignPage.UseVisualStyleBackColor = True
        '
        'MC_SplitContainer
        '
        Me.MC_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC_SplitContainer.Name = "MC_SplitContainer"
        '
        'MC_SplitContainer.Panel1
        '
        Me.MC_SplitContainer.Panel1.Controls.Add(Me.MC_ImageField)
        '
        'MC_SplitContainer.Panel2
        '
        Me.MC_SplitContainer.Panel2.Controls.Add(Me.MC_PropertyField)
        Me.MC_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC_SplitContainer.SplitterDistance = 505
        Me.MC_SplitContainer.TabIndex = 0
        '
        'MC_ImageField
        '
        Me.MC_ImageField.Controls.Add(Me.MC_ImgFieldPanel)
        Me.MC_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC_ImageField.Name = "MC_ImageField"
        Me.MC_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC_ImageField.TabIndex = 0
        Me.MC_ImageField.TabStop = False
        Me.MC_ImageField.Text = "イメージ"
        '
        'MC_ImgFieldPanel
        '
        Me.MC_ImgFieldPanel.AutoScroll = True
        Me.MC_ImgFieldPanel.Controls.Add(Me.MC_ImagePanel)
        Me.MC_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC_ImgFieldPanel.Name = "MC_ImgFieldPanel"
        Me.MC_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC_ImgFieldPanel.TabIndex = 0
        '
        'MC_ImagePanel
        '
        Me.MC_ImagePanel.AutoScroll = True
        Me.MC_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC_ImagePanel.Controls.Add(Me.TempLifePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_LifeCountPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_LimitBarPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_C_NamePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_P_NamePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_C_LifeGaugePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_P_LifeGaugePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_C_LifeGaugeBgPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_P_LifeGaugeBgPic)
        Me.MC_ImagePanel.Controls.Add(Me.CountDownPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_InputWndPic)
        Me.MC_ImagePanel.Controls.Add(Me.IPW_FramePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_MsgWndPic)
        Me.MC_ImagePanel.Controls.Add(Me.MW_FramePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_FacePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_MainPic)
        Me.MC_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC_ImagePanel.Name = "MC_ImagePanel"
        Me.MC_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC_ImagePanel.TabIndex = 0
        '
        'TempLifePic
        '
        Me.TempLifePic.BackColor = System.Drawing.Color.Transparent
        Me.TempLifePic.Location = New System.Drawing.Point(255, 4)
        Me.TempLifePic.Name = "TempLifePic"
        Me.TempLifePic.Size = New System.Drawing.Size(30, 30)
        Me.TempLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempLifePic.TabIndex = 169
        Me.TempLifePic.TabStop = False
        Me.TempLifePic.Visible = False
        '
        'MC_LifeCountPic
        '
        Me.MC_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        Me.MC_LifeCountPic.Name = "MC_LifeCountPic"
        Me.MC_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.MC_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_LifeCountPic.TabIndex = 168
        Me.MC_LifeCountPic.TabStop = False
        Me.MC_LifeCountPic.Visible = False
        '
        'MC_LimitBarPic
        '
        Me.MC_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        Me.MC_LimitBarPic.Name = "MC_LimitBarPic"
        Me.MC_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.MC_LimitBarPic.TabIndex = 167
        Me.MC_LimitBarPic.TabStop = False
        Me.MC_LimitBarPic.Visible = False
        '
        'MC_C_NamePic
        '
        Me.MC_C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_C_NamePic.Location = New System.Drawing.Point(183, 4)
        Me.MC_C_NamePic.Name = "MC_C_NamePic"
        Me.MC_C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_C_NamePic.TabIndex = 166
        Me.MC_C_NamePic.TabStop = False
        Me.MC_C_NamePic.Visible = False
        '
        'MC_P_NamePic
        '
        Me.MC_P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_P_NamePic.Location = New System.Drawing.Point(75, 4)
        Me.MC_P_NamePic.Name = "MC_P_NamePic"
        Me.MC_P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_P_NamePic.TabIndex = 165
        Me.MC_P_NamePic.TabStop = False
        Me.MC_P_NamePic.Visible = False
        '
        'MC_C_LifeGaugePic
        '
        Me.MC_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        Me.MC_C_LifeGaugePic.Name = "MC_C_LifeGaugePic"
        Me.MC_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC_C_LifeGaugePic.TabIndex = 156
        Me.MC_C_LifeGaugePic.TabStop = False
        '
        'MC_P_LifeGaugePic
        '
        Me.MC_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        Me.MC_P_LifeGaugePic.Name = "MC_P_LifeGaugePic"
        Me.MC_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC_P_LifeGaugePic.TabIndex = 154
        Me.MC_P_LifeGaugePic.TabStop = False
        '
        'MC_C_LifeGaugeBgPic
        '
        Me.MC_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        Me.MC_C_LifeGaugeBgPic.Name = "MC_C_LifeGaugeBgPic"
        Me.MC_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC_C_LifeGaugeBgPic.TabIndex = 155
        Me.MC_C_LifeGaugeBgPic.TabStop = False
        '
        'MC_P_LifeGaugeBgPic
        '
        Me.MC_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        Me.MC_P_LifeGaugeBgPic.Name = "MC_P_LifeGaugeBgPic"
        Me.MC_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC_P_LifeGaugeBgPic.TabIndex = 153
        Me.MC_P_LifeGaugeBgPic.TabStop = False
        Me.MC_P_LifeGaugeBgPic.Visible = False
        '
        'CountDownPic
        '
        Me.CountDownPic.BackColor = System.Drawing.Color.Transparent
        Me.CountDownPic.Location = New System.Drawing.Point(75, 40)
        Me.CountDownPic.Name = "CountDownPic"
        Me.CountDownPic.Size = New System.Drawing.Size(30, 30)
        Me.CountDownPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountDownPic.TabIndex = 152
        Me.CountDownPic.TabStop = False
        Me.CountDownPic.Visible = False
        '
        'MC_InputWndPic
        '
        Me.MC_InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_InputWndPic.Location = New System.Drawing.Point(3, 40)
        Me.MC_InputWndPic.Name = "MC_InputWndPic"
        Me.MC_InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MC_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_InputWndPic.TabIndex = 120
        Me.MC_InputWndPic.TabStop = False
        '
        'IPW_FramePic
        '
        Me.IPW_FramePic.BackColor = System.Drawing.Color.Transparent
        Me.IPW_FramePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IPW_FramePic.Location = New System.Drawing.Point(39, 40)
        Me.IPW_FramePic.Name = "IPW_FramePic"
        Me.IPW_FramePic.Size = New System.Drawing.Size(30, 30)
        Me.IPW_FramePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IPW_FramePic.TabIndex = 121
        Me.IPW_FramePic.TabStop = False
        Me.IPW_FramePic.Visible = False
        '
        'MC_MsgWndPic
        '
        Me.MC_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC_MsgWndPic.Name = "MC_MsgWndPic"
        Me.MC_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_MsgWndPic.TabIndex = 82
        Me.MC_MsgWndPic.TabStop = False
        '
        'MW_FramePic
        '
        Me.MW_FramePic.BackColor = System.Drawing.Color.Transparent
        Me.MW_FramePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MW_FramePic.Location = New System.Drawing.Point(12, 383)
        Me.MW_FramePic.Name = "MW_FramePic"
        Me.MW_FramePic.Size = New System.Drawing.Size(363, 85)
        Me.MW_FramePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MW_FramePic.TabIndex = 119
        Me.MW_FramePic.TabStop = False
        Me.MW_FramePic.Visible = False
        '
        'MC_FacePic
        '
        Me.MC_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC_FacePic.Name = "MC_FacePic"
        Me.MC_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_FacePic.TabIndex = 83
        Me.MC_FacePic.TabStop = False
        '
        'MC_MainPic
        '
        Me.MC_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC_MainPic.Name = "MC_MainPic"
        Me.MC_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_MainPic.TabIndex = 118
        Me.MC_MainPic.TabStop = False
        '
        'MC_PropertyField
        '
        Me.MC_PropertyField.Controls.Add(Me.MC_PropertyPanel)
        Me.MC_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC_PropertyField.Name = "MC_PropertyField"
        Me.MC_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC_PropertyField.TabIndex = 0
        Me.MC_PropertyField.TabStop = False
        Me.MC_PropertyField.Text = "プロパティ"
        '
        'MC_PropertyPanel
        '
        Me.MC_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MC_PropertyPanel.AutoScroll = True
        Me.MC_PropertyPanel.Controls.Add(Me.MC_SEField)
        Me.MC_PropertyPanel.Controls.Add(Me.MC_DummyField7)
        Me.MC_PropertyPanel.Controls.Add(Me.EffectField)
        Me.MC_PropertyPanel.Controls.Add(Me.PlayerSettingField)
        Me.MC_PropertyPanel.Controls.Add(Me.StandImgSizeField)
        Me.MC_PropertyPanel.Controls.Add(Me.LifeGaugeField)
        Me.MC_PropertyPanel.Controls.Add(Me.InputWndField)
        Me.MC_PropertyPanel.Controls.Add(Me.MC_OptionField)
        Me.MC_PropertyPanel.Controls.Add(Me.MsgWndField)
        Me.MC_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC_PropertyPanel.Name = "MC_PropertyPanel"
        Me.MC_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC_PropertyPanel.TabIndex = 0
        '
        'MC_SEField
        '
        Me.MC_SEField.Controls.Add(Me.TypeMissSESetBtn)
        Me.MC_SEField.Controls.Add(Me.TypeMissSETxt)
        Me.MC_SEField.Controls.Add(Me.TypeMissSELabel)
        Me.MC_SEField.Controls.Add(Me.LoseSESetBtn)
        Me.MC_SEField.Controls.Add(Me.LoseSETxt)
        Me.MC_SEField.Controls.Add(Me.LoseSELabel)
        Me.MC_SEField.Controls.Add(Me.WinSESetBtn)
        Me.MC_SEField.Controls.Add(Me.WinSETxt)
        Me.MC_SEField.Controls.Add(Me.WinSELabel)
        Me.MC_SEField.Controls.Add(Me.ClickSESetBtn)
        Me.MC_SEField.Controls.Add(Me.ClickSETxt)
        Me.MC_SEField.Controls.Add(Me.ClickSELabel)
        Me.MC_SEField.Location = New System.Drawing.Point(7, 2274)
        Me.MC_SEField.Name = "MC_SEField"
        Me.MC_SEField.Size = New System.Drawing.Size(243, 119)
        Me.MC_SEField.TabIndex = 8
        Me.MC_SEField.TabStop = False
        Me.MC_SEField.Text = "効果音"
        '
        'TypeMissSESetBtn
        '
        Me.TypeMissSESetBtn.Location = New System.Drawing.Point(187, 87)
        Me.TypeMissSESetBtn.Name = "TypeMissSESetBtn"
        Me.TypeMissSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TypeMissSESetBtn.TabIndex = 11
        Me.TypeMissSESetBtn.Text = "設定..."
        Me.TypeMissSESetBtn.UseVisualStyleBackColor = True
        '
        'TypeMissSETxt
        '
        Me.TypeMissSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.TypeMissSETxt.Location = New System.Drawing.Point(91, 90)
        Me.TypeMissSETxt.Name = "TypeMissSETxt"
        Me.TypeMissSETxt.ReadOnly = True
        Me.TypeMissSETxt.Size = New System.Drawing.Size(90, 19)
        Me.TypeMissSETxt.TabIndex = 10
        '
        'TypeMissSELabel
        '
        Me.TypeMissSELabel.AutoSize = True
        Me.TypeMissSELabel.Location = New System.Drawing.Point(10, 92)
        Me.TypeMissSELabel.Name = "TypeMissSELabel"
        Me.TypeMissSELabel.Size = New System.Drawing.Size(53, 12)
        Me.TypeMissSELabel.TabIndex = 9
        Me.TypeMissSELabel.Text = "タイプミス："
        '
        'LoseSESetBtn
        '
        Me.LoseSESetBtn.Location = New System.Drawing.Point(187, 63)
        Me.LoseSESetBtn.Name = "LoseSESetBtn"
        Me.LoseSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.LoseSESetBtn.TabIndex = 8
        Me.LoseSESetBtn.Text = "設定..."
        Me.LoseSESetBtn.UseVisualStyleBackColor = True
        '
        'LoseSETxt
        '
        Me.LoseSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.LoseSETxt.Location = New System.Drawing.Point(91, 66)
        Me.LoseSETxt.Name = "LoseSETxt"
        Me.LoseSETxt.ReadOnly = True
        Me.LoseSETxt.Size = New System.Drawing.Size(90, 19)
        Me.LoseSETxt.TabIndex = 7
        '
        'LoseSELabel
        '
        Me.LoseSELabel.AutoSize = True
        Me.LoseSELabel.Location = New System.Drawing.Point(10, 69)
        Me.LoseSELabel.Name = "LoseSELabel"
        Me.LoseSELabel.Size = New System.Drawing.Size(59, 12)
        Me.LoseSELabel.TabIndex = 6
        Me.LoseSELabel.Text = "入力失敗："
        '
        'WinSESetBtn
        '
        Me.WinSESetBtn.Location = New System.Drawing.Point(187, 39)
        Me.WinSESetBtn.Name = "WinSESetBtn"
        Me.WinSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.WinSESetBtn.TabIndex = 5
        Me.WinSESetBtn.Text = "設定..."
        Me.WinSESetBtn.UseVisualStyleBackColor = True
        '
        'WinSETxt
        '
        Me.WinSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.WinSETxt.Location = New System.Drawing.Point(91, 42)
        Me.WinSETxt.Name = "WinSETxt"
        Me.WinSETxt.ReadOnly = True
        Me.WinSETxt.Size = New System.Drawing.Size(90, 19)
        Me.WinSETxt.TabIndex = 4
        '
        'WinSELabel
        '
        Me.WinSELabel.AutoSize = True
        Me.WinSELabel.Location = New System.Drawing.Point(10, 45)
        Me.WinSELabel.Name = "WinSELabel"
        Me.WinSELabel.Size = New System.Drawing.Size(59, 12)
        Me.WinSELabel.TabIndex = 3
        Me.WinSELabel.Text = "入力成功："
        '
        'ClickSESetBtn
        '
        Me.ClickSESetBtn.Location = New System.Drawing.Point(187, 15)
        Me.ClickSESetBtn.Name = "ClickSESetBtn"
        Me.ClickSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ClickSESetBtn.TabIndex = 2
        Me.ClickSESetBtn.Text = "設定..."
        Me.ClickSESetBtn.UseVisualStyleBackColor = True
        '
        'ClickSETxt
        '
        Me.ClickSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.ClickSETxt.Location = New System.Drawing.Point(91, 18)
        Me.ClickSETxt.Name = "ClickSETxt"
        Me.ClickSETxt.ReadOnly = True
        Me.ClickSETxt.Size = New System.Drawing.Size(90, 19)
        Me.ClickSETxt.TabIndex = 1
        '
        'ClickSELabel
        '
        Me.ClickSELabel.AutoSize = True
        Me.ClickSELabel.Location = New System.Drawing.Point(10, 21)
        Me.ClickSELabel.Name = "ClickSELabel"
        Me.ClickSELabel.Size = New System.Drawing.Size(77, 12)
        Me.ClickSELabel.TabIndex = 0
        Me.ClickSELabel.Text = "選択肢クリック："
        '
        'MC_DummyField7
        '
        Me.MC_DummyField7.Location = New System.Drawing.Point(203, 2218)
        Me.MC_DummyField7.Name = "MC_DummyField7"
        Me.MC_DummyField7.Size = New System.Drawing.Size(47, 50)
        Me.MC_DummyField7.TabIndex = 7
        Me.MC_DummyField7.TabStop = False
        '
        'EffectField
        '
        Me.EffectField.Controls.Add(Me.CountDownEffectField)
        Me.EffectField.Controls.Add(Me.QuakeEffectField)
        Me.EffectField.Location = New System.Drawing.Point(7, 1649)
        Me.EffectField.Name = "EffectField"
        Me.EffectField.Size = New System.Drawing.Size(243, 563)
        Me.EffectField.TabIndex = 5
        Me.EffectField.TabStop = False
        Me.EffectField.Text = "特殊効果"
        '
        'CountDownEffectField
        '
        Me.CountDownEffectField.Controls.Add(Me.CountDownImgField)
        Me.CountDownEffectField.Controls.Add(Me.CountDownTextField)
        Me.CountDownEffectField.Controls.Add(Me.CountDownEffect3)
        Me.CountDownEffectField.Controls.Add(Me.CountDownEffect2)
        Me.CountDownEffectField.Controls.Add(Me.CountDownEffect1)
        Me.CountDownEffectField.Controls.Add(Me.CountDownIntervalLabel2)
        Me.CountDownEffectField.Controls.Add(Me.CountDownIntervalTxt)
        Me.CountDownEffectField.Controls.Add(Me.CountDownIntervalLabel1)
        Me.CountDownEffectField.Location = New System.Drawing.Point(7, 19)
        Me.CountDownEffectField.Name = "CountDownEffectField"
        Me.CountDownEffectField.Size = New System.Drawing.Size(229, 434)
        Me.CountDownEffectField.TabIndex = 0
        Me.CountDownEffectField.TabStop = False
        Me.CountDownEffectField.Text = "カウントダウン エフェクト"
        '
        'CountDownImgField
        '
        Me.CountDownImgField.Controls.Add(Me.CountDownImg4Prev)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg3Prev)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg2Prev)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg1Prev)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg4Txt)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg4SetBtn)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg3Txt)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg3SetBtn)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg2Txt)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg2SetBtn)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg1Txt)
        Me.CountDownImgField.Controls.Add(Me.CountDownImgSizeField)
        Me.CountDownImgField.Controls.Add(Me.CountDownImg1SetBtn)
        Me.CountDownImgField.Location = New System.Drawing.Point(7, 218)
        Me.CountDownImgField.Name = "CountDownImgField"
        Me.CountDownImgField.Size = New System.Drawing.Size(215, 177)
        Me.CountDownImgField.TabIndex = 4
        Me.CountDownImgField.TabStop = False
        Me.CountDownImgField.Text = "画像設定"
        '
        'CountDownImg4Prev
        '
        Me.CountDownImg4Prev.AutoSize = True
        Me.CountDownImg4Prev.Location = New System.Drawing.Point(12, 93)
        Me.CountDownImg4Prev.Name = "CountDownImg4Prev"
        Me.CountDownImg4Prev.Size = New System.Drawing.Size(72, 16)
        Me.CountDownImg4Prev.TabIndex = 9
        Me.CountDownImg4Prev.TabStop = True
        Me.CountDownImg4Prev.Tag = "3"
        Me.CountDownImg4Prev.Text = "イメージ4："
        Me.CountDownImg4Prev.UseVisualStyleBackColor = True
        '
        'CountDownImg3Prev
        '
        Me.CountDownImg3Prev.AutoSize = True
        Me.CountDownImg3Prev.Location = New System.Drawing.Point(12, 69)
        Me.CountDownImg3Prev.Name = "CountDownImg3Prev"
        Me.CountDownImg3Prev.Size = New System.Drawing.Size(72, 16)
        Me.CountDownImg3Prev.TabIndex = 6
        Me.CountDownImg3Prev.TabStop = True
        Me.CountDownImg3Prev.Tag = "2"
        Me.CountDownImg3Prev.Text = "イメージ3："
        Me.CountDownImg3Prev.UseVisualStyleBackColor = True
        '
        'CountDownImg2Prev
        '
        Me.CountDownImg2Prev.AutoSize = True
        Me.CountDownImg2Prev.Location = New System.Drawing.Point(12, 45)
        Me.CountDownImg2Prev.Name = "CountDownImg2Prev"
        Me.CountDownImg2Prev.Size = New System.Drawing.Size(72, 16)
        Me.CountDownImg2Prev.TabIndex = 3
        Me.CountDownImg2Prev.TabStop = True
        Me.CountDownImg2Prev.Tag = "1"
        Me.CountDownImg2Prev.Text = "イメージ2："
        Me.CountDownImg2Prev.UseVisualStyleBackColor = True
        '
        'CountDownImg1Prev
        '
        Me.CountDownImg1Prev.AutoSize = True
        Me.CountDownImg1Prev.Location = New System.Drawing.Point(12, 21)
        Me.CountDownImg1Prev.Name = "CountDownImg1Prev"
        Me.CountDownImg1Prev.Size = New System.Drawing.Size(72, 16)
        Me.CountDownImg1Prev.TabIndex = 0
        Me.CountDownImg1Prev.TabStop = True
        Me.CountDownImg1Prev.Tag = "0"
        Me.CountDownImg1Prev.Text = "イメージ1："
        Me.CountDownImg1Prev.UseVisualStyleBackColor = True
        '
        'CountDownImg4Txt
        '
        Me.CountDownImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownImg4Txt.Location = New System.Drawing.Point(86, 92)
        Me.CountDownImg4Txt.Name = "CountDownImg4Txt"
        Me.CountDownImg4Txt.ReadOnly = True
        Me.CountDownImg4Txt.Size = New System.Drawing.Size(67, 19)
        Me.CountDownImg4Txt.TabIndex = 10
        Me.CountDownImg4Txt.Tag = "3"
        '
        'CountDownImg4SetBtn
        '
        Me.CountDownImg4SetBtn.Location = New System.Drawing.Point(158, 90)
        Me.CountDownImg4SetBtn.Name = "CountDownImg4SetBtn"
        Me.CountDownImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CountDownImg4SetBtn.TabIndex = 11
        Me.CountDownImg4SetBtn.Tag = "3"
        Me.CountDownImg4SetBtn.Text = "設定..."
        Me.CountDownImg4SetBtn.UseVisualStyleBackColor = True
        '
        'CountDownImg3Txt
        '
        Me.CountDownImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownImg3Txt.Location = New System.Drawing.Point(86, 68)
        Me.CountDownImg3Txt.Name = "CountDownImg3Txt"
        Me.CountDownImg3Txt.ReadOnly = True
        Me.CountDownImg3Txt.Size = New System.Drawing.Size(67, 19)
        Me.CountDownImg3Txt.TabIndex = 7
        Me.CountDownImg3Txt.Tag = "2"
        '
        'CountDownImg3SetBtn
        '
        Me.CountDownImg3SetBtn.Location = New System.Drawing.Point(158, 66)
        Me.CountDownImg3SetBtn.Name = "CountDownImg3SetBtn"
        Me.CountDownImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CountDownImg3SetBtn.TabIndex = 8
        Me.CountDownImg3SetBtn.Tag = "2"
        Me.CountDownImg3SetBtn.Text = "設定..."
        Me.CountDownImg3SetBtn.UseVisualStyleBackColor = True
        '
        'CountDownImg2Txt
        '
        Me.CountDownImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownImg2Txt.Location = New System.Drawing.Point(86, 44)
        Me.CountDownImg2Txt.Name = "CountDownImg2Txt"
        Me.CountDownImg2Txt.ReadOnly = True
        Me.CountDownImg2Txt.Size = New System.Drawing.Size(67, 19)
        Me.CountDownImg2Txt.TabIndex = 4
        Me.CountDownImg2Txt.Tag = "1"
        '
        'CountDownImg2SetBtn
        '
        Me.CountDownImg2SetBtn.Location = New System.Drawing.Point(158, 42)
        Me.CountDownImg2SetBtn.Name = "CountDownImg2SetBtn"
        Me.CountDownImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CountDownImg2SetBtn.TabIndex = 5
        Me.CountDownImg2SetBtn.Tag = "1"
        Me.CountDownImg2SetBtn.Text = "設定..."
        Me.CountDownImg2SetBtn.UseVisualStyleBackColor = True
        '
        'CountDownImg1Txt
        '
        Me.CountDownImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownImg1Txt.Location = New System.Drawing.Point(86, 20)
        Me.CountDownImg1Txt.Name = "CountDownImg1Txt"
        Me.CountDownImg1Txt.ReadOnly = True
    End Sub

End Class
