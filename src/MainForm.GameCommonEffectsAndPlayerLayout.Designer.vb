Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'CountDownImg1Txt
        '
        Me.CountDownImg1Txt.Size = New System.Drawing.Size(67, 19)
        Me.CountDownImg1Txt.TabIndex = 1
        Me.CountDownImg1Txt.Tag = "0"
        '
        'CountDownImgSizeField
        '
        Me.CountDownImgSizeField.Controls.Add(Me.CountDownImgHeightTxt)
        Me.CountDownImgSizeField.Controls.Add(Me.CountDownImgWidthTxt)
        Me.CountDownImgSizeField.Controls.Add(Me.CountDownImgHeightLabel)
        Me.CountDownImgSizeField.Controls.Add(Me.CountDownImgWidthLabel)
        Me.CountDownImgSizeField.Location = New System.Drawing.Point(7, 121)
        Me.CountDownImgSizeField.Name = "CountDownImgSizeField"
        Me.CountDownImgSizeField.Size = New System.Drawing.Size(201, 50)
        Me.CountDownImgSizeField.TabIndex = 12
        Me.CountDownImgSizeField.TabStop = False
        Me.CountDownImgSizeField.Text = "表示サイズ"
        '
        'CountDownImgHeightTxt
        '
        Me.CountDownImgHeightTxt.Location = New System.Drawing.Point(137, 20)
        Me.CountDownImgHeightTxt.Maximum = New Decimal(New Integer() {51, 0, 0, 0})
        Me.CountDownImgHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CountDownImgHeightTxt.Name = "CountDownImgHeightTxt"
        Me.CountDownImgHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.CountDownImgHeightTxt.TabIndex = 3
        Me.CountDownImgHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CountDownImgWidthTxt
        '
        Me.CountDownImgWidthTxt.Location = New System.Drawing.Point(46, 20)
        Me.CountDownImgWidthTxt.Maximum = New Decimal(New Integer() {396, 0, 0, 0})
        Me.CountDownImgWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CountDownImgWidthTxt.Name = "CountDownImgWidthTxt"
        Me.CountDownImgWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.CountDownImgWidthTxt.TabIndex = 1
        Me.CountDownImgWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CountDownImgHeightLabel
        '
        Me.CountDownImgHeightLabel.AutoSize = True
        Me.CountDownImgHeightLabel.Location = New System.Drawing.Point(105, 23)
        Me.CountDownImgHeightLabel.Name = "CountDownImgHeightLabel"
        Me.CountDownImgHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.CountDownImgHeightLabel.TabIndex = 2
        Me.CountDownImgHeightLabel.Text = "高さ："
        '
        'CountDownImgWidthLabel
        '
        Me.CountDownImgWidthLabel.AutoSize = True
        Me.CountDownImgWidthLabel.Location = New System.Drawing.Point(10, 23)
        Me.CountDownImgWidthLabel.Name = "CountDownImgWidthLabel"
        Me.CountDownImgWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.CountDownImgWidthLabel.TabIndex = 0
        Me.CountDownImgWidthLabel.Text = "横幅："
        '
        'CountDownImg1SetBtn
        '
        Me.CountDownImg1SetBtn.Location = New System.Drawing.Point(158, 17)
        Me.CountDownImg1SetBtn.Name = "CountDownImg1SetBtn"
        Me.CountDownImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CountDownImg1SetBtn.TabIndex = 2
        Me.CountDownImg1SetBtn.Tag = "0"
        Me.CountDownImg1SetBtn.Text = "設定..."
        Me.CountDownImg1SetBtn.UseVisualStyleBackColor = True
        '
        'CountDownTextField
        '
        Me.CountDownTextField.Controls.Add(Me.CountDownText4Prev)
        Me.CountDownTextField.Controls.Add(Me.CountDownText3Prev)
        Me.CountDownTextField.Controls.Add(Me.CountDownText2Prev)
        Me.CountDownTextField.Controls.Add(Me.CountDownText1Prev)
        Me.CountDownTextField.Controls.Add(Me.CountDownText4Txt)
        Me.CountDownTextField.Controls.Add(Me.CountDownText3Txt)
        Me.CountDownTextField.Controls.Add(Me.CountDownText2Txt)
        Me.CountDownTextField.Controls.Add(Me.CountDownText1Txt)
        Me.CountDownTextField.Location = New System.Drawing.Point(7, 92)
        Me.CountDownTextField.Name = "CountDownTextField"
        Me.CountDownTextField.Size = New System.Drawing.Size(215, 120)
        Me.CountDownTextField.TabIndex = 3
        Me.CountDownTextField.TabStop = False
        Me.CountDownTextField.Text = "テキスト設定"
        '
        'CountDownText4Prev
        '
        Me.CountDownText4Prev.AutoSize = True
        Me.CountDownText4Prev.Location = New System.Drawing.Point(12, 93)
        Me.CountDownText4Prev.Name = "CountDownText4Prev"
        Me.CountDownText4Prev.Size = New System.Drawing.Size(71, 16)
        Me.CountDownText4Prev.TabIndex = 6
        Me.CountDownText4Prev.TabStop = True
        Me.CountDownText4Prev.Tag = "3"
        Me.CountDownText4Prev.Text = "テキスト4："
        Me.CountDownText4Prev.UseVisualStyleBackColor = True
        '
        'CountDownText3Prev
        '
        Me.CountDownText3Prev.AutoSize = True
        Me.CountDownText3Prev.Location = New System.Drawing.Point(12, 69)
        Me.CountDownText3Prev.Name = "CountDownText3Prev"
        Me.CountDownText3Prev.Size = New System.Drawing.Size(71, 16)
        Me.CountDownText3Prev.TabIndex = 4
        Me.CountDownText3Prev.TabStop = True
        Me.CountDownText3Prev.Tag = "2"
        Me.CountDownText3Prev.Text = "テキスト3："
        Me.CountDownText3Prev.UseVisualStyleBackColor = True
        '
        'CountDownText2Prev
        '
        Me.CountDownText2Prev.AutoSize = True
        Me.CountDownText2Prev.Location = New System.Drawing.Point(12, 45)
        Me.CountDownText2Prev.Name = "CountDownText2Prev"
        Me.CountDownText2Prev.Size = New System.Drawing.Size(71, 16)
        Me.CountDownText2Prev.TabIndex = 2
        Me.CountDownText2Prev.TabStop = True
        Me.CountDownText2Prev.Tag = "1"
        Me.CountDownText2Prev.Text = "テキスト2："
        Me.CountDownText2Prev.UseVisualStyleBackColor = True
        '
        'CountDownText1Prev
        '
        Me.CountDownText1Prev.AutoSize = True
        Me.CountDownText1Prev.Location = New System.Drawing.Point(12, 21)
        Me.CountDownText1Prev.Name = "CountDownText1Prev"
        Me.CountDownText1Prev.Size = New System.Drawing.Size(71, 16)
        Me.CountDownText1Prev.TabIndex = 0
        Me.CountDownText1Prev.TabStop = True
        Me.CountDownText1Prev.Tag = "0"
        Me.CountDownText1Prev.Text = "テキスト1："
        Me.CountDownText1Prev.UseVisualStyleBackColor = True
        '
        'CountDownText4Txt
        '
        Me.CountDownText4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownText4Txt.Location = New System.Drawing.Point(86, 92)
        Me.CountDownText4Txt.Name = "CountDownText4Txt"
        Me.CountDownText4Txt.Size = New System.Drawing.Size(115, 19)
        Me.CountDownText4Txt.TabIndex = 7
        Me.CountDownText4Txt.Tag = "3"
        '
        'CountDownText3Txt
        '
        Me.CountDownText3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownText3Txt.Location = New System.Drawing.Point(86, 68)
        Me.CountDownText3Txt.Name = "CountDownText3Txt"
        Me.CountDownText3Txt.Size = New System.Drawing.Size(115, 19)
        Me.CountDownText3Txt.TabIndex = 5
        Me.CountDownText3Txt.Tag = "2"
        '
        'CountDownText2Txt
        '
        Me.CountDownText2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownText2Txt.Location = New System.Drawing.Point(86, 44)
        Me.CountDownText2Txt.Name = "CountDownText2Txt"
        Me.CountDownText2Txt.Size = New System.Drawing.Size(115, 19)
        Me.CountDownText2Txt.TabIndex = 3
        Me.CountDownText2Txt.Tag = "1"
        '
        'CountDownText1Txt
        '
        Me.CountDownText1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.CountDownText1Txt.Location = New System.Drawing.Point(86, 20)
        Me.CountDownText1Txt.Name = "CountDownText1Txt"
        Me.CountDownText1Txt.Size = New System.Drawing.Size(115, 19)
        Me.CountDownText1Txt.TabIndex = 1
        Me.CountDownText1Txt.Tag = "0"
        '
        'CountDownEffect3
        '
        Me.CountDownEffect3.AutoSize = True
        Me.CountDownEffect3.Location = New System.Drawing.Point(10, 65)
        Me.CountDownEffect3.Name = "CountDownEffect3"
        Me.CountDownEffect3.Size = New System.Drawing.Size(140, 16)
        Me.CountDownEffect3.TabIndex = 2
        Me.CountDownEffect3.TabStop = True
        Me.CountDownEffect3.Text = "画像でエフェクト表示する"
        Me.CountDownEffect3.UseVisualStyleBackColor = True
        '
        'CountDownEffect2
        '
        Me.CountDownEffect2.AutoSize = True
        Me.CountDownEffect2.Location = New System.Drawing.Point(10, 43)
        Me.CountDownEffect2.Name = "CountDownEffect2"
        Me.CountDownEffect2.Size = New System.Drawing.Size(152, 16)
        Me.CountDownEffect2.TabIndex = 1
        Me.CountDownEffect2.TabStop = True
        Me.CountDownEffect2.Text = "テキストでエフェクト表示する"
        Me.CountDownEffect2.UseVisualStyleBackColor = True
        '
        'CountDownEffect1
        '
        Me.CountDownEffect1.AutoSize = True
        Me.CountDownEffect1.Location = New System.Drawing.Point(10, 21)
        Me.CountDownEffect1.Name = "CountDownEffect1"
        Me.CountDownEffect1.Size = New System.Drawing.Size(59, 16)
        Me.CountDownEffect1.TabIndex = 0
        Me.CountDownEffect1.TabStop = True
        Me.CountDownEffect1.Text = "未設定"
        Me.CountDownEffect1.UseVisualStyleBackColor = True
        '
        'CountDownIntervalLabel2
        '
        Me.CountDownIntervalLabel2.AutoSize = True
        Me.CountDownIntervalLabel2.Location = New System.Drawing.Point(155, 405)
        Me.CountDownIntervalLabel2.Name = "CountDownIntervalLabel2"
        Me.CountDownIntervalLabel2.Size = New System.Drawing.Size(20, 12)
        Me.CountDownIntervalLabel2.TabIndex = 7
        Me.CountDownIntervalLabel2.Text = "ms"
        '
        'CountDownIntervalTxt
        '
        Me.CountDownIntervalTxt.Location = New System.Drawing.Point(108, 403)
        Me.CountDownIntervalTxt.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.CountDownIntervalTxt.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.CountDownIntervalTxt.Name = "CountDownIntervalTxt"
        Me.CountDownIntervalTxt.Size = New System.Drawing.Size(45, 19)
        Me.CountDownIntervalTxt.TabIndex = 6
        Me.CountDownIntervalTxt.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'CountDownIntervalLabel1
        '
        Me.CountDownIntervalLabel1.AutoSize = True
        Me.CountDownIntervalLabel1.Location = New System.Drawing.Point(10, 405)
        Me.CountDownIntervalLabel1.Name = "CountDownIntervalLabel1"
        Me.CountDownIntervalLabel1.Size = New System.Drawing.Size(97, 12)
        Me.CountDownIntervalLabel1.TabIndex = 5
        Me.CountDownIntervalLabel1.Text = "カウントダウン間隔："
        '
        'QuakeEffectField
        '
        Me.QuakeEffectField.Controls.Add(Me.QuakeBlinkLabel2)
        Me.QuakeEffectField.Controls.Add(Me.QuakeBlinkCmb)
        Me.QuakeEffectField.Controls.Add(Me.QuakeBlinkLabel1)
        Me.QuakeEffectField.Controls.Add(Me.LoseQuakeEffectCheck)
        Me.QuakeEffectField.Controls.Add(Me.WinQuakeEffectCheck)
        Me.QuakeEffectField.Location = New System.Drawing.Point(7, 459)
        Me.QuakeEffectField.Name = "QuakeEffectField"
        Me.QuakeEffectField.Size = New System.Drawing.Size(229, 98)
        Me.QuakeEffectField.TabIndex = 1
        Me.QuakeEffectField.TabStop = False
        Me.QuakeEffectField.Text = "クエイク エフェクト"
        '
        'QuakeBlinkLabel2
        '
        Me.QuakeBlinkLabel2.AutoSize = True
        Me.QuakeBlinkLabel2.Location = New System.Drawing.Point(147, 71)
        Me.QuakeBlinkLabel2.Name = "QuakeBlinkLabel2"
        Me.QuakeBlinkLabel2.Size = New System.Drawing.Size(17, 12)
        Me.QuakeBlinkLabel2.TabIndex = 4
        Me.QuakeBlinkLabel2.Text = "回"
        '
        'QuakeBlinkCmb
        '
        Me.QuakeBlinkCmb.FormattingEnabled = True
        Me.QuakeBlinkCmb.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.QuakeBlinkCmb.Location = New System.Drawing.Point(115, 68)
        Me.QuakeBlinkCmb.Name = "QuakeBlinkCmb"
        Me.QuakeBlinkCmb.Size = New System.Drawing.Size(28, 20)
        Me.QuakeBlinkCmb.TabIndex = 3
        '
        'QuakeBlinkLabel1
        '
        Me.QuakeBlinkLabel1.AutoSize = True
        Me.QuakeBlinkLabel1.Location = New System.Drawing.Point(8, 71)
        Me.QuakeBlinkLabel1.Name = "QuakeBlinkLabel1"
        Me.QuakeBlinkLabel1.Size = New System.Drawing.Size(105, 12)
        Me.QuakeBlinkLabel1.TabIndex = 2
        Me.QuakeBlinkLabel1.Text = "クエイク（振動）回数："
        '
        'LoseQuakeEffectCheck
        '
        Me.LoseQuakeEffectCheck.AutoSize = True
        Me.LoseQuakeEffectCheck.Location = New System.Drawing.Point(10, 43)
        Me.LoseQuakeEffectCheck.Name = "LoseQuakeEffectCheck"
        Me.LoseQuakeEffectCheck.Size = New System.Drawing.Size(185, 16)
        Me.LoseQuakeEffectCheck.TabIndex = 1
        Me.LoseQuakeEffectCheck.Text = "入力失敗時にエフェクトを設定する"
        Me.LoseQuakeEffectCheck.UseVisualStyleBackColor = True
        '
        'WinQuakeEffectCheck
        '
        Me.WinQuakeEffectCheck.AutoSize = True
        Me.WinQuakeEffectCheck.Location = New System.Drawing.Point(10, 21)
        Me.WinQuakeEffectCheck.Name = "WinQuakeEffectCheck"
        Me.WinQuakeEffectCheck.Size = New System.Drawing.Size(185, 16)
        Me.WinQuakeEffectCheck.TabIndex = 0
        Me.WinQuakeEffectCheck.Text = "入力成功時にエフェクトを設定する"
        Me.WinQuakeEffectCheck.UseVisualStyleBackColor = True
        '
        'PlayerSettingField
        '
        Me.PlayerSettingField.Controls.Add(Me.P_LifeLabel2)
        Me.PlayerSettingField.Controls.Add(Me.P_LifeTxt)
        Me.PlayerSettingField.Controls.Add(Me.P_LifeLabel1)
        Me.PlayerSettingField.Controls.Add(Me.P_NameTxt)
        Me.PlayerSettingField.Controls.Add(Me.P_NameLabel)
        Me.PlayerSettingField.Controls.Add(Me.P_LifeModeField)
        Me.PlayerSettingField.Location = New System.Drawing.Point(7, 1407)
        Me.PlayerSettingField.Name = "PlayerSettingField"
        Me.PlayerSettingField.Size = New System.Drawing.Size(243, 236)
        Me.PlayerSettingField.TabIndex = 4
        Me.PlayerSettingField.TabStop = False
        Me.PlayerSettingField.Text = "プレイヤー設定"
        '
        'P_LifeLabel2
        '
        Me.P_LifeLabel2.AutoSize = True
        Me.P_LifeLabel2.Location = New System.Drawing.Point(103, 47)
        Me.P_LifeLabel2.Name = "P_LifeLabel2"
        Me.P_LifeLabel2.Size = New System.Drawing.Size(137, 12)
        Me.P_LifeLabel2.TabIndex = 4
        Me.P_LifeLabel2.Text = "※指定可能範囲 (1～999)"
        '
        'P_LifeTxt
        '
        Me.P_LifeTxt.Location = New System.Drawing.Point(59, 45)
        Me.P_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.P_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.P_LifeTxt.Name = "P_LifeTxt"
        Me.P_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.P_LifeTxt.TabIndex = 3
        Me.P_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'P_LifeLabel1
        '
        Me.P_LifeLabel1.AutoSize = True
        Me.P_LifeLabel1.Location = New System.Drawing.Point(10, 47)
        Me.P_LifeLabel1.Name = "P_LifeLabel1"
        Me.P_LifeLabel1.Size = New System.Drawing.Size(48, 12)
        Me.P_LifeLabel1.TabIndex = 2
        Me.P_LifeLabel1.Text = "ライフ数："
        '
        'P_NameTxt
        '
        Me.P_NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.P_NameTxt.Location = New System.Drawing.Point(87, 20)
        Me.P_NameTxt.Name = "P_NameTxt"
        Me.P_NameTxt.Size = New System.Drawing.Size(148, 19)
        Me.P_NameTxt.TabIndex = 1
        '
        'P_NameLabel
        '
        Me.P_NameLabel.AutoSize = True
        Me.P_NameLabel.Location = New System.Drawing.Point(10, 23)
        Me.P_NameLabel.Name = "P_NameLabel"
        Me.P_NameLabel.Size = New System.Drawing.Size(75, 12)
        Me.P_NameLabel.TabIndex = 0
        Me.P_NameLabel.Text = "キャラクター名："
        '
        'P_LifeModeField
        '
        Me.P_LifeModeField.Controls.Add(Me.P_LifeMode2)
        Me.P_LifeModeField.Controls.Add(Me.P_LifeMode1)
        Me.P_LifeModeField.Controls.Add(Me.P_LifeOptionField)
        Me.P_LifeModeField.Location = New System.Drawing.Point(7, 75)
        Me.P_LifeModeField.Name = "P_LifeModeField"
        Me.P_LifeModeField.Size = New System.Drawing.Size(229, 155)
        Me.P_LifeModeField.TabIndex = 5
        Me.P_LifeModeField.TabStop = False
        Me.P_LifeModeField.Text = "ライフモード"
        '
        'P_LifeMode2
        '
        Me.P_LifeMode2.AutoSize = True
        Me.P_LifeMode2.Location = New System.Drawing.Point(9, 42)
        Me.P_LifeMode2.Name = "P_LifeMode2"
        Me.P_LifeMode2.Size = New System.Drawing.Size(207, 16)
        Me.P_LifeMode2.TabIndex = 1
        Me.P_LifeMode2.TabStop = True
        Me.P_LifeMode2.Text = "ミスした回数に合わせてライフ数を減らす"
        Me.P_LifeMode2.UseVisualStyleBackColor = True
        '
        'P_LifeMode1
        '
        Me.P_LifeMode1.AutoSize = True
        Me.P_LifeMode1.Location = New System.Drawing.Point(9, 20)
        Me.P_LifeMode1.Name = "P_LifeMode1"
        Me.P_LifeMode1.Size = New System.Drawing.Size(212, 16)
        Me.P_LifeMode1.TabIndex = 0
        Me.P_LifeMode1.TabStop = True
        Me.P_LifeMode1.Text = "ミスした文字数に合わせてゲージを減らす"
        Me.P_LifeMode1.UseVisualStyleBackColor = True
        '
        'P_LifeOptionField
        '
        Me.P_LifeOptionField.Controls.Add(Me.P_LifeOptCmb)
        Me.P_LifeOptionField.Controls.Add(Me.P_LifeOptLabel)
        Me.P_LifeOptionField.Controls.Add(Me.P_LifeImgSetBtn)
        Me.P_LifeOptionField.Controls.Add(Me.P_LifeImgTxt)
        Me.P_LifeOptionField.Controls.Add(Me.P_LifeImgLabel)
        Me.P_LifeOptionField.Location = New System.Drawing.Point(7, 73)
        Me.P_LifeOptionField.Name = "P_LifeOptionField"
        Me.P_LifeOptionField.Size = New System.Drawing.Size(215, 76)
        Me.P_LifeOptionField.TabIndex = 2
        Me.P_LifeOptionField.TabStop = False
        Me.P_LifeOptionField.Text = "ライフ表示オプション"
        '
        'P_LifeOptCmb
        '
        Me.P_LifeOptCmb.FormattingEnabled = True
        Me.P_LifeOptCmb.Items.AddRange(New Object() {"ライフ数をテキスト表示", "ライフを画像で表示"})
        Me.P_LifeOptCmb.Location = New System.Drawing.Point(76, 45)
        Me.P_LifeOptCmb.Name = "P_LifeOptCmb"
        Me.P_LifeOptCmb.Size = New System.Drawing.Size(129, 20)
        Me.P_LifeOptCmb.TabIndex = 4
        '
        'P_LifeOptLabel
        '
        Me.P_LifeOptLabel.AutoSize = True
        Me.P_LifeOptLabel.Location = New System.Drawing.Point(15, 48)
        Me.P_LifeOptLabel.Name = "P_LifeOptLabel"
        Me.P_LifeOptLabel.Size = New System.Drawing.Size(60, 12)
        Me.P_LifeOptLabel.TabIndex = 3
        Me.P_LifeOptLabel.Text = "ライフ表示："
        '
        'P_LifeImgSetBtn
        '
        Me.P_LifeImgSetBtn.Location = New System.Drawing.Point(158, 17)
        Me.P_LifeImgSetBtn.Name = "P_LifeImgSetBtn"
        Me.P_LifeImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.P_LifeImgSetBtn.TabIndex = 2
        Me.P_LifeImgSetBtn.Text = "設定..."
        Me.P_LifeImgSetBtn.UseVisualStyleBackColor = True
        '
        'P_LifeImgTxt
        '
        Me.P_LifeImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.P_LifeImgTxt.Location = New System.Drawing.Point(89, 19)
        Me.P_LifeImgTxt.Name = "P_LifeImgTxt"
        Me.P_LifeImgTxt.ReadOnly = True
        Me.P_LifeImgTxt.Size = New System.Drawing.Size(63, 19)
        Me.P_LifeImgTxt.TabIndex = 1
        '
        'P_LifeImgLabel
        '
        Me.P_LifeImgLabel.AutoSize = True
        Me.P_LifeImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.P_LifeImgLabel.Name = "P_LifeImgLabel"
        Me.P_LifeImgLabel.Size = New System.Drawing.Size(73, 12)
        Me.P_LifeImgLabel.TabIndex = 0
        Me.P_LifeImgLabel.Text = "ライフイメージ："
        '
        'StandImgSizeField
        '
        Me.StandImgSizeField.Controls.Add(Me.StandImgHeightTxt)
        Me.StandImgSizeField.Controls.Add(Me.StandImgWidthTxt)
        Me.StandImgSizeField.Controls.Add(Me.StandImgHeightLabel)
        Me.StandImgSizeField.Controls.Add(Me.StandImgWidthLabel)
        Me.StandImgSizeField.Location = New System.Drawing.Point(7, 2218)
        Me.StandImgSizeField.Name = "StandImgSizeField"
        Me.StandImgSizeField.Size = New System.Drawing.Size(190, 50)
        Me.StandImgSizeField.TabIndex = 6
        Me.StandImgSizeField.TabStop = False
        Me.StandImgSizeField.Text = "立ち絵サイズ"
        '
        'StandImgHeightTxt
        '
        Me.StandImgHeightTxt.Location = New System.Drawing.Point(133, 20)
        Me.StandImgHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.StandImgHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StandImgHeightTxt.Name = "StandImgHeightTxt"
        Me.StandImgHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.StandImgHeightTxt.TabIndex = 3
        Me.StandImgHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StandImgWidthTxt
        '
        Me.StandImgWidthTxt.Location = New System.Drawing.Point(44, 20)
        Me.StandImgWidthTxt.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.StandImgWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StandImgWidthTxt.Name = "StandImgWidthTxt"
        Me.StandImgWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.StandImgWidthTxt.TabIndex = 1
        Me.StandImgWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StandImgHeightLabel
        '
        Me.StandImgHeightLabel.AutoSize = True
        Me.StandImgHeightLabel.Location = New System.Drawing.Point(100, 23)
        Me.StandImgHeightLabel.Name = "StandImgHeightLabel"
        Me.StandImgHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.StandImgHeightLabel.TabIndex = 2
        Me.StandImgHeightLabel.Text = "高さ："
        '
        'StandImgWidthLabel
        '
        Me.StandImgWidthLabel.AutoSize = True
        Me.StandImgWidthLabel.Location = New System.Drawing.Point(8, 23)
        Me.StandImgWidthLabel.Name = "StandImgWidthLabel"
        Me.StandImgWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.StandImgWidthLabel.TabIndex = 0
        Me.StandImgWidthLabel.Text = "横幅："
        '
        'LifeGaugeField
        '
        Me.LifeGaugeField.Controls.Add(Me.MC_DummyField5)
        Me.LifeGaugeField.Controls.Add(Me.LifeFontField)
        Me.LifeGaugeField.Controls.Add(Me.LifeBorderStyleFiled)
        Me.LifeGaugeField.Controls.Add(Me.LifeColorField)
        Me.LifeGaugeField.Controls.Add(Me.LifeBgColorField)
        Me.LifeGaugeField.Location = New System.Drawing.Point(7, 1180)
        Me.LifeGaugeField.Name = "LifeGaugeField"
        Me.LifeGaugeField.Size = New System.Drawing.Size(243, 221)
        Me.LifeGaugeField.TabIndex = 3
        Me.LifeGaugeField.TabStop = False
        Me.LifeGaugeField.Text = "ライフゲージ"
        '
        'MC_DummyField5
        '
        Me.MC_DummyField5.Location = New System.Drawing.Point(190, 18)
        Me.MC_DummyField5.Name = "MC_DummyField5"
        Me.MC_DummyField5.Size = New System.Drawing.Size(46, 65)
        Me.MC_DummyField5.TabIndex = 1
        Me.MC_DummyField5.TabStop = False
        '
        'LifeFontField
        '
        Me.LifeFontField.Controls.Add(Me.MC_DummyField6)
        Me.LifeFontField.Controls.Add(Me.LifeFontStyle)
        Me.LifeFontField.Location = New System.Drawing.Point(7, 142)
        Me.LifeFontField.Name = "LifeFontField"
        Me.LifeFontField.Size = New System.Drawing.Size(229, 73)
        Me.LifeFontField.TabIndex = 4
        Me.LifeFontField.TabStop = False
        Me.LifeFontField.Text = "フォント"
        '
        'MC_DummyField6
        '
        Me.MC_DummyField6.Location = New System.Drawing.Point(121, 18)
        Me.MC_DummyField6.Name = "MC_DummyField6"
        Me.MC_DummyField6.Size = New System.Drawing.Size(101, 49)
        Me.MC_DummyField6.TabIndex = 1
        Me.MC_DummyField6.TabStop = False
        '
        'LifeFontStyle
        '
        Me.LifeFontStyle.Controls.Add(Me.LifeFontStyleCmb)
        Me.LifeFontStyle.Location = New System.Drawing.Point(7, 18)
        Me.LifeFontStyle.Name = "LifeFontStyle"
        Me.LifeFontStyle.Size = New System.Drawing.Size(108, 49)
        Me.LifeFontStyle.TabIndex = 0
        Me.LifeFontStyle.TabStop = False
        Me.LifeFontStyle.Text = "文字スタイル"
        '
        'LifeFontStyleCmb
        '
        Me.LifeFontStyleCmb.FormattingEnabled = True
        Me.LifeFontStyleCmb.Items.AddRange(New Object() {"太字", "太字＋斜体"})
        Me.LifeFontStyleCmb.Location = New System.Drawing.Point(9, 18)
        Me.LifeFontStyleCmb.Name = "LifeFontStyleCmb"
        Me.LifeFontStyleCmb.Size = New System.Drawing.Size(88, 20)
        Me.LifeFontStyleCmb.TabIndex = 0
        '
        'LifeBorderStyleFiled
        '
        Me.LifeBorderStyleFiled.Controls.Add(Me.LifeBorderStyleCmb)
        Me.LifeBorderStyleFiled.Location = New System.Drawing.Point(133, 89)
        Me.LifeBorderStyleFiled.Name = "LifeBorderStyleFiled"
        Me.LifeBorderStyleFiled.Size = New System.Drawing.Size(103, 49)
        Me.LifeBorderStyleFiled.TabIndex = 3
        Me.LifeBorderStyleFiled.TabStop = False
        Me.LifeBorderStyleFiled.Text = "境界線スタイル"
        '
        'LifeBorderStyleCmb
        '
        Me.LifeBorderStyleCmb.FormattingEnabled = True
        Me.LifeBorderStyleCmb.Items.AddRange(New Object() {"縁なし", "縁あり"})
        Me.LifeBorderStyleCmb.Location = New System.Drawing.Point(9, 18)
        Me.LifeBorderStyleCmb.Name = "LifeBorderStyleCmb"
        Me.LifeBorderStyleCmb.Size = New System.Drawing.Size(84, 20)
        Me.LifeBorderStyleCmb.TabIndex = 0
        '
        'LifeColorField
        '
        Me.LifeColorField.Controls.Add(Me.LifeColorSetBtn)
        Me.LifeColorField.Controls.Add(Me.LifeColorLabel)
        Me.LifeColorField.Location = New System.Drawing.Point(7, 89)
        Me.LifeColorField.Name = "LifeColorField"
        Me.LifeColorField.Size = New System.Drawing.Size(120, 49)
        Me.LifeColorField.TabIndex = 2
        Me.LifeColorField.TabStop = False
        Me.LifeColorField.Text = "ゲージ色"
        '
        'LifeColorSetBtn
        '
        Me.LifeColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.LifeColorSetBtn.Name = "LifeColorSetBtn"
        Me.LifeColorSetBtn.Size = New System.Drawing.Size(42, 23)
        Me.LifeColorSetBtn.TabIndex = 1
        Me.LifeColorSetBtn.Text = "変更..."
        Me.LifeColorSetBtn.UseVisualStyleBackColor = True
        '
        'LifeColorLabel
        '
        Me.LifeColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.LifeColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LifeColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.LifeColorLabel.Name = "LifeColorLabel"
        Me.LifeColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.LifeColorLabel.TabIndex = 0
        '
        'LifeBgColorField
        '
        Me.LifeBgColorField.Controls.Add(Me.LifeBgColorOptCheck)
        Me.LifeBgColorField.Controls.Add(Me.LifeBgColorSetBtn)
        Me.LifeBgColorField.Controls.Add(Me.LifeBgColorTransparentSetBtn)
        Me.LifeBgColorField.Controls.Add(Me.LifeBgColorLabel)
        Me.LifeBgColorField.Location = New System.Drawing.Point(7, 18)
        Me.LifeBgColorField.Name = "LifeBgColorField"
        Me.LifeBgColorField.Size = New System.Drawing.Size(177, 65)
        Me.LifeBgColorField.TabIndex = 0
        Me.LifeBgColorField.TabStop = False
        Me.LifeBgColorField.Text = "背景色"
        '
        'LifeBgColorOptCheck
        '
        Me.LifeBgColorOptCheck.AutoSize = True
        Me.LifeBgColorOptCheck.Location = New System.Drawing.Point(22, 42)
        Me.LifeBgColorOptCheck.Name = "LifeBgColorOptCheck"
        Me.LifeBgColorOptCheck.Size = New System.Drawing.Size(113, 16)
        Me.LifeBgColorOptCheck.TabIndex = 3
        Me.LifeBgColorOptCheck.Text = "半透明で表示する"
        Me.LifeBgColorOptCheck.UseVisualStyleBackColor = True
        '
        'LifeBgColorSetBtn
        '
        Me.LifeBgColorSetBtn.Location = New System.Drawing.Point(68, 13)
        Me.LifeBgColorSetBtn.Name = "LifeBgColorSetBtn"
        Me.LifeBgColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.LifeBgColorSetBtn.TabIndex = 1
        Me.LifeBgColorSetBtn.Text = "変更..."
        Me.LifeBgColorSetBtn.UseVisualStyleBackColor = True
        '
        'LifeBgColorTransparentSetBtn
        '
        Me.LifeBgColorTransparentSetBtn.Location = New System.Drawing.Point(118, 13)
        Me.LifeBgColorTransparentSetBtn.Name = "LifeBgColorTransparentSetBtn"
        Me.LifeBgColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        Me.LifeBgColorTransparentSetBtn.TabIndex = 2
        Me.LifeBgColorTransparentSetBtn.Text = "透過色"
        Me.LifeBgColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'LifeBgColorLabel
        '
        Me.LifeBgColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.LifeBgColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LifeBgColorLabel.Location = New System.Drawing.Point(12, 17)
        Me.LifeBgColorLabel.Name = "LifeBgColorLabel"
        Me.LifeBgColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.LifeBgColorLabel.TabIndex = 0
        '
        'InputWndField
        '
        Me.InputWndField.Controls.Add(Me.MC_DummyField3)
        Me.InputWndField.Controls.Add(Me.IPW_OptionField)
        Me.InputWndField.Controls.Add(Me.IPW_FontField)
        Me.InputWndField.Controls.Add(Me.IPW_PrevField)
        Me.InputWndField.Controls.Add(Me.LimitBarField)
        Me.InputWndField.Controls.Add(Me.IPW_BgColorField)
        Me.InputWndField.Controls.Add(Me.IPW_FrameImgSetBtn)
        Me.InputWndField.Controls.Add(Me.IPW_FrameImgTxt)
        Me.InputWndField.Controls.Add(Me.IPW_FrameImgLabel)
        Me.InputWndField.Location = New System.Drawing.Point(7, 403)
        Me.InputWndField.Name = "InputWndField"
        Me.InputWndField.Size = New System.Drawing.Size(243, 771)
        Me.InputWndField.TabIndex = 2
        Me.InputWndField.TabStop = False
        Me.InputWndField.Text = "入力ウィンドウ"
        '
        'MC_DummyField3
        '
        Me.MC_DummyField3.Location = New System.Drawing.Point(189, 41)
        Me.MC_DummyField3.Name = "MC_DummyField3"
        Me.MC_DummyField3.Size = New System.Drawing.Size(47, 65)
        Me.MC_DummyField3.TabIndex = 4
        Me.MC_DummyField3.TabStop = False
        '
        'IPW_OptionField
        '
        Me.IPW_OptionField.Controls.Add(Me.Kana_UnEnabledCheck)
        Me.IPW_OptionField.Controls.Add(Me.AlphaOptCheck)
        Me.IPW_OptionField.Controls.Add(Me.QuestionIntervalLabel2)
        Me.IPW_OptionField.Controls.Add(Me.QuestionIntervalTxt)
        Me.IPW_OptionField.Controls.Add(Me.QuestionIntervalLabel1)
        Me.IPW_OptionField.Controls.Add(Me.RomanStyleCmb)
        Me.IPW_OptionField.Controls.Add(Me.RomanStyleLabel)
        Me.IPW_OptionField.Controls.Add(Me.InputOptCmb)
        Me.IPW_OptionField.Controls.Add(Me.InputOptLabel)
        Me.IPW_OptionField.Location = New System.Drawing.Point(7, 453)
        Me.IPW_OptionField.Name = "IPW_OptionField"
        Me.IPW_OptionField.Size = New System.Drawing.Size(229, 154)
        Me.IPW_OptionField.TabIndex = 7
        Me.IPW_OptionField.TabStop = False
        Me.IPW_OptionField.Text = "オプション"
        '
        'Kana_UnEnabledCheck
        '
        Me.Kana_UnEnabledCheck.AutoSize = True
        Me.Kana_UnEnabledCheck.Location = New System.Drawing.Point(12, 125)
        Me.Kana_UnEnabledCheck.Name = "Kana_UnEnabledCheck"
        Me.Kana_UnEnabledCheck.Size = New System.Drawing.Size(141, 16)
        Me.Kana_UnEnabledCheck.TabIndex = 8
        Me.Kana_UnEnabledCheck.Text = "かな文字を非表示にする"
        Me.Kana_UnEnabledCheck.UseVisualStyleBackColor = True
        '
        'AlphaOptCheck
        '
        Me.AlphaOptCheck.AutoSize = True
        Me.AlphaOptCheck.Location = New System.Drawing.Point(19, 72)
        Me.AlphaOptCheck.Name = "AlphaOptCheck"
        Me.AlphaOptCheck.Size = New System.Drawing.Size(205, 16)
        Me.AlphaOptCheck.TabIndex = 4
        Me.AlphaOptCheck.Text = "アルファベットの小（大）文字を維持する"
        Me.AlphaOptCheck.UseVisualStyleBackColor = True
        '
        'QuestionIntervalLabel2
        '
        Me.QuestionIntervalLabel2.AutoSize = True
        Me.QuestionIntervalLabel2.Location = New System.Drawing.Point(192, 100)
        Me.QuestionIntervalLabel2.Name = "QuestionIntervalLabel2"
        Me.QuestionIntervalLabel2.Size = New System.Drawing.Size(20, 12)
        Me.QuestionIntervalLabel2.TabIndex = 7
        Me.QuestionIntervalLabel2.Text = "ms"
        '
        'QuestionIntervalTxt
        '
        Me.QuestionIntervalTxt.Location = New System.Drawing.Point(145, 98)
        Me.QuestionIntervalTxt.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.QuestionIntervalTxt.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.QuestionIntervalTxt.Name = "QuestionIntervalTxt"
        Me.QuestionIntervalTxt.Size = New System.Drawing.Size(45, 19)
        Me.QuestionIntervalTxt.TabIndex = 6
        Me.QuestionIntervalTxt.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'QuestionIntervalLabel1
        '
        Me.QuestionIntervalLabel1.AutoSize = True
        Me.QuestionIntervalLabel1.Location = New System.Drawing.Point(10, 100)
        Me.QuestionIntervalLabel1.Name = "QuestionIntervalLabel1"
        Me.QuestionIntervalLabel1.Size = New System.Drawing.Size(134, 12)
        Me.QuestionIntervalLabel1.TabIndex = 5
        Me.QuestionIntervalLabel1.Text = "次の問題表示までの時間："
        '
        'RomanStyleCmb
        '
        Me.RomanStyleCmb.FormattingEnabled = True
        Me.RomanStyleCmb.Items.AddRange(New Object() {"小文字", "大文字"})
        Me.RomanStyleCmb.Location = New System.Drawing.Point(88, 45)
        Me.RomanStyleCmb.Name = "RomanStyleCmb"
        Me.RomanStyleCmb.Size = New System.Drawing.Size(58, 20)
        Me.RomanStyleCmb.TabIndex = 3
        '
        'RomanStyleLabel
        '
        Me.RomanStyleLabel.AutoSize = True
        Me.RomanStyleLabel.Location = New System.Drawing.Point(10, 48)
        Me.RomanStyleLabel.Name = "RomanStyleLabel"
        Me.RomanStyleLabel.Size = New System.Drawing.Size(75, 12)
        Me.RomanStyleLabel.TabIndex = 2
        Me.RomanStyleLabel.Text = "ローマ字表示："
        '
        'InputOptCmb
        '
        Me.InputOptCmb.FormattingEnabled = True
        Me.InputOptCmb.Items.AddRange(New Object() {"区別しない", "区別する"})
        Me.InputOptCmb.Location = New System.Drawing.Point(142, 21)
        Me.InputOptCmb.Name = "InputOptCmb"
        Me.InputOptCmb.Size = New System.Drawing.Size(76, 20)
        Me.InputOptCmb.TabIndex = 1
        '
        'InputOptLabel
        '
        Me.InputOptLabel.AutoSize = True
        Me.InputOptLabel.Location = New System.Drawing.Point(10, 24)
        Me.InputOptLabel.Name = "InputOptLabel"
        Me.InputOptLabel.Size = New System.Drawing.Size(129, 12)
        Me.InputOptLabel.TabIndex = 0
        Me.InputOptLabel.Text = "小（大）文字の入力判定："
        '
        'IPW_FontField
        '
        Me.IPW_FontField.Controls.Add(Me.IPW_FontColorField)
        Me.IPW_FontField.Controls.Add(Me.IPW_ShadowOptCheck)
        Me.IPW_FontField.Controls.Add(Me.IPW_ShadowColorField)
        Me.IPW_FontField.Location = New System.Drawing.Point(7, 112)
        Me.IPW_FontField.Name = "IPW_FontField"
        Me.IPW_FontField.Size = New System.Drawing.Size(229, 256)
        Me.IPW_FontField.TabIndex = 5
        Me.IPW_FontField.TabStop = False
        Me.IPW_FontField.Text = "フォント"
        '
        'IPW_FontColorField
        '
        Me.IPW_FontColorField.Controls.Add(Me.MC_DummyField4)
        Me.IPW_FontColorField.Controls.Add(Me.IPW_AfterColorField)
        Me.IPW_FontColorField.Controls.Add(Me.IPW_TypeMissColorField)
        Me.IPW_FontColorField.Controls.Add(Me.IPW_BasicColorField)
        Me.IPW_FontColorField.Location = New System.Drawing.Point(7, 18)
        Me.IPW_FontColorField.Name = "IPW_FontColorField"
        Me.IPW_FontColorField.Size = New System.Drawing.Size(215, 177)
        Me.IPW_FontColorField.TabIndex = 0
        Me.IPW_FontColorField.TabStop = False
        Me.IPW_FontColorField.Text = "文字色"
        '
        'MC_DummyField4
        '
        Me.MC_DummyField4.Location = New System.Drawing.Point(138, 18)
        Me.MC_DummyField4.Name = "MC_DummyField4"
        Me.MC_DummyField4.Size = New System.Drawing.Size(70, 153)
        Me.MC_DummyField4.TabIndex = 3
        Me.MC_DummyField4.TabStop = False
        '
        'IPW_AfterColorField
        '
        Me.IPW_AfterColorField.Controls.Add(Me.IPW_AfterColorSetBtn)
        Me.IPW_AfterColorField.Controls.Add(Me.IPW_AfterColorLabel)
        Me.IPW_AfterColorField.Location = New System.Drawing.Point(7, 124)
        Me.IPW_AfterColorField.Name = "IPW_AfterColorField"
        Me.IPW_AfterColorField.Size = New System.Drawing.Size(125, 47)
        Me.IPW_AfterColorField.TabIndex = 2
        Me.IPW_AfterColorField.TabStop = False
        Me.IPW_AfterColorField.Text = "入力済文字色"
        '
        'IPW_AfterColorSetBtn
        '
        Me.IPW_AfterColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.IPW_AfterColorSetBtn.Name = "IPW_AfterColorSetBtn"
        Me.IPW_AfterColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IPW_AfterColorSetBtn.TabIndex = 1
        Me.IPW_AfterColorSetBtn.Text = "変更..."
        Me.IPW_AfterColorSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_AfterColorLabel
        '
        Me.IPW_AfterColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IPW_AfterColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IPW_AfterColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.IPW_AfterColorLabel.Name = "IPW_AfterColorLabel"
        Me.IPW_AfterColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IPW_AfterColorLabel.TabIndex = 0
        '
        'IPW_TypeMissColorField
        '
        Me.IPW_TypeMissColorField.Controls.Add(Me.IPW_TypeMissColorSetBtn)
        Me.IPW_TypeMissColorField.Controls.Add(Me.IPW_TypeMissColorLabel)
        Me.IPW_TypeMissColorField.Location = New System.Drawing.Point(7, 71)
        Me.IPW_TypeMissColorField.Name = "IPW_TypeMissColorField"
        Me.IPW_TypeMissColorField.Size = New System.Drawing.Size(125, 47)
        Me.IPW_TypeMissColorField.TabIndex = 1
        Me.IPW_TypeMissColorField.TabStop = False
        Me.IPW_TypeMissColorField.Text = "入力ミス文字色"
        '
        'IPW_TypeMissColorSetBtn
        '
        Me.IPW_TypeMissColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.IPW_TypeMissColorSetBtn.Name = "IPW_TypeMissColorSetBtn"
        Me.IPW_TypeMissColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IPW_TypeMissColorSetBtn.TabIndex = 1
        Me.IPW_TypeMissColorSetBtn.Text = "変更..."
        Me.IPW_TypeMissColorSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_TypeMissColorLabel
        '
        Me.IPW_TypeMissColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IPW_TypeMissColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IPW_TypeMissColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.IPW_TypeMissColorLabel.Name = "IPW_TypeMissColorLabel"
        Me.IPW_TypeMissColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IPW_TypeMissColorLabel.TabIndex = 0
        '
        'IPW_BasicColorField
        '
        Me.IPW_BasicColorField.Controls.Add(Me.IPW_BasicColorSetBtn)
        Me.IPW_BasicColorField.Controls.Add(Me.IPW_BasicColorLabel)
        Me.IPW_BasicColorField.Location = New System.Drawing.Point(7, 18)
        Me.IPW_BasicColorField.Name = "IPW_BasicColorField"
        Me.IPW_BasicColorField.Size = New System.Drawing.Size(125, 47)
        Me.IPW_BasicColorField.TabIndex = 0
        Me.IPW_BasicColorField.TabStop = False
        Me.IPW_BasicColorField.Text = "標準文字色"
        '
        'IPW_BasicColorSetBtn
        '
        Me.IPW_BasicColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.IPW_BasicColorSetBtn.Name = "IPW_BasicColorSetBtn"
        Me.IPW_BasicColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IPW_BasicColorSetBtn.TabIndex = 1
        Me.IPW_BasicColorSetBtn.Text = "変更..."
        Me.IPW_BasicColorSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_BasicColorLabel
        '
        Me.IPW_BasicColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IPW_BasicColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IPW_BasicColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.IPW_BasicColorLabel.Name = "IPW_BasicColorLabel"
        Me.IPW_BasicColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IPW_BasicColorLabel.TabIndex = 0
        '
        'IPW_ShadowOptCheck
        '
        Me.IPW_ShadowOptCheck.AutoSize = True
        Me.IPW_ShadowOptCheck.Location = New System.Drawing.Point(138, 210)
        Me.IPW_ShadowOptCheck.Name = "IPW_ShadowOptCheck"
        Me.IPW_ShadowOptCheck.Size = New System.Drawing.Size(84, 16)
        Me.IPW_ShadowOptCheck.TabIndex = 2
        Me.IPW_ShadowOptCheck.Text = "影文字設定"
        Me.IPW_ShadowOptCheck.UseVisualStyleBackColor = True
        '
        'IPW_ShadowColorField
        '
        Me.IPW_ShadowColorField.Controls.Add(Me.IPW_ShadowColorSetBtn)
        Me.IPW_ShadowColorField.Controls.Add(Me.IPW_ShadowColorLabel)
        Me.IPW_ShadowColorField.Location = New System.Drawing.Point(7, 201)
        Me.IPW_ShadowColorField.Name = "IPW_ShadowColorField"
        Me.IPW_ShadowColorField.Size = New System.Drawing.Size(125, 49)
        Me.IPW_ShadowColorField.TabIndex = 1
        Me.IPW_ShadowColorField.TabStop = False
        Me.IPW_ShadowColorField.Text = "影文字色"
        '
        'IPW_ShadowColorSetBtn
        '
        Me.IPW_ShadowColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.IPW_ShadowColorSetBtn.Name = "IPW_ShadowColorSetBtn"
        Me.IPW_ShadowColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IPW_ShadowColorSetBtn.TabIndex = 1
        Me.IPW_ShadowColorSetBtn.Text = "変更..."
        Me.IPW_ShadowColorSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_ShadowColorLabel
        '
        Me.IPW_ShadowColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.IPW_ShadowColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IPW_ShadowColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.IPW_ShadowColorLabel.Name = "IPW_ShadowColorLabel"
        Me.IPW_ShadowColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.IPW_ShadowColorLabel.TabIndex = 0
        '
        'IPW_PrevField
        '
        Me.IPW_PrevField.Controls.Add(Me.QuestionSampleField)
        Me.IPW_PrevField.Controls.Add(Me.IPW_Prev2)
    End Sub
End Class
