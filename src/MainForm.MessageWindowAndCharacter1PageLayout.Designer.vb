Option Strict Off

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart10()
        '
        'IPW_PrevField
        '
        IPW_PrevField.Controls.Add(IPW_Prev1)
        IPW_PrevField.Location = New System.Drawing.Point(7, 613)
        IPW_PrevField.Name = "IPW_PrevField"
        IPW_PrevField.Size = New System.Drawing.Size(229, 152)
        IPW_PrevField.TabIndex = 8
        IPW_PrevField.TabStop = False
        IPW_PrevField.Text = "プレビュー"
        '
        'QuestionSampleField
        '
        QuestionSampleField.Controls.Add(QuestionSampleTxt)
        QuestionSampleField.Controls.Add(KanaSampleTxt)
        QuestionSampleField.Controls.Add(QuestionSampleLabel)
        QuestionSampleField.Controls.Add(KanaSampleLabel)
        QuestionSampleField.Location = New System.Drawing.Point(7, 70)
        QuestionSampleField.Name = "QuestionSampleField"
        QuestionSampleField.Size = New System.Drawing.Size(215, 76)
        QuestionSampleField.TabIndex = 2
        QuestionSampleField.TabStop = False
        QuestionSampleField.Text = "入力問題サンプル"
        '
        'QuestionSampleTxt
        '
        QuestionSampleTxt.BackColor = System.Drawing.SystemColors.Window
        QuestionSampleTxt.Location = New System.Drawing.Point(46, 45)
        QuestionSampleTxt.Name = "QuestionSampleTxt"
        QuestionSampleTxt.Size = New System.Drawing.Size(156, 19)
        QuestionSampleTxt.TabIndex = 3
        '
        'KanaSampleTxt
        '
        KanaSampleTxt.BackColor = System.Drawing.SystemColors.Window
        KanaSampleTxt.Location = New System.Drawing.Point(46, 21)
        KanaSampleTxt.Name = "KanaSampleTxt"
        KanaSampleTxt.Size = New System.Drawing.Size(156, 19)
        KanaSampleTxt.TabIndex = 1
        '
        'QuestionSampleLabel
        '
        QuestionSampleLabel.AutoSize = True
        QuestionSampleLabel.Location = New System.Drawing.Point(10, 48)
        QuestionSampleLabel.Name = "QuestionSampleLabel"
        QuestionSampleLabel.Size = New System.Drawing.Size(35, 12)
        QuestionSampleLabel.TabIndex = 2
        QuestionSampleLabel.Text = "問題："
        '
        'KanaSampleLabel
        '
        KanaSampleLabel.AutoSize = True
        KanaSampleLabel.Location = New System.Drawing.Point(10, 24)
        KanaSampleLabel.Name = "KanaSampleLabel"
        KanaSampleLabel.Size = New System.Drawing.Size(31, 12)
        KanaSampleLabel.TabIndex = 0
        KanaSampleLabel.Text = "かな："
        '
        'IPW_Prev2
        '
        IPW_Prev2.AutoSize = True
        IPW_Prev2.Location = New System.Drawing.Point(10, 43)
        IPW_Prev2.Name = "IPW_Prev2"
        IPW_Prev2.Size = New System.Drawing.Size(162, 16)
        IPW_Prev2.TabIndex = 1
        IPW_Prev2.TabStop = True
        IPW_Prev2.Text = "カウントダウン エフェクトを表示"
        IPW_Prev2.UseVisualStyleBackColor = True
        '
        'IPW_Prev1
        '
        IPW_Prev1.AutoSize = True
        IPW_Prev1.Location = New System.Drawing.Point(10, 21)
        IPW_Prev1.Name = "IPW_Prev1"
        IPW_Prev1.Size = New System.Drawing.Size(104, 16)
        IPW_Prev1.TabIndex = 0
        IPW_Prev1.TabStop = True
        IPW_Prev1.Text = "入力問題を表示"
        IPW_Prev1.UseVisualStyleBackColor = True
        '
        'LimitBarField
        '
        LimitBarField.Controls.Add(LimitBarBorderStyleFiled)
        LimitBarField.Controls.Add(LimitBarColorField)
        LimitBarField.Location = New System.Drawing.Point(7, 374)
        LimitBarField.Name = "LimitBarField"
        LimitBarField.Size = New System.Drawing.Size(229, 73)
        LimitBarField.TabIndex = 6
        LimitBarField.TabStop = False
        LimitBarField.Text = "入力時間制限リミットバー"
        '
        'LimitBarBorderStyleFiled
        '
        LimitBarBorderStyleFiled.Controls.Add(LimitBarBorderStyleCmb)
        LimitBarBorderStyleFiled.Location = New System.Drawing.Point(128, 18)
        LimitBarBorderStyleFiled.Name = "LimitBarBorderStyleFiled"
        LimitBarBorderStyleFiled.Size = New System.Drawing.Size(94, 49)
        LimitBarBorderStyleFiled.TabIndex = 1
        LimitBarBorderStyleFiled.TabStop = False
        LimitBarBorderStyleFiled.Text = "境界線スタイル"
        '
        'LimitBarBorderStyleCmb
        '
        LimitBarBorderStyleCmb.FormattingEnabled = True
        LimitBarBorderStyleCmb.Items.AddRange(New Object() {"縁なし", "縁あり"})
        LimitBarBorderStyleCmb.Location = New System.Drawing.Point(9, 18)
        LimitBarBorderStyleCmb.Name = "LimitBarBorderStyleCmb"
        LimitBarBorderStyleCmb.Size = New System.Drawing.Size(75, 20)
        LimitBarBorderStyleCmb.TabIndex = 0
        '
        'LimitBarColorField
        '
        LimitBarColorField.Controls.Add(LimitBarColorSetBtn)
        LimitBarColorField.Controls.Add(LimitBarColorLabel)
        LimitBarColorField.Location = New System.Drawing.Point(7, 18)
        LimitBarColorField.Name = "LimitBarColorField"
        LimitBarColorField.Size = New System.Drawing.Size(115, 49)
        LimitBarColorField.TabIndex = 0
        LimitBarColorField.TabStop = False
        LimitBarColorField.Text = "色"
        '
        'LimitBarColorSetBtn
        '
        LimitBarColorSetBtn.Location = New System.Drawing.Point(63, 16)
        LimitBarColorSetBtn.Name = "LimitBarColorSetBtn"
        LimitBarColorSetBtn.Size = New System.Drawing.Size(42, 23)
        LimitBarColorSetBtn.TabIndex = 1
        LimitBarColorSetBtn.Text = "変更..."
        LimitBarColorSetBtn.UseVisualStyleBackColor = True
        '
        'LimitBarColorLabel
        '
        LimitBarColorLabel.BackColor = System.Drawing.Color.Transparent
        LimitBarColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LimitBarColorLabel.Location = New System.Drawing.Point(12, 20)
        LimitBarColorLabel.Name = "LimitBarColorLabel"
        LimitBarColorLabel.Size = New System.Drawing.Size(45, 16)
        LimitBarColorLabel.TabIndex = 0
        '
        'IPW_BgColorField
        '
        IPW_BgColorField.Controls.Add(IPW_BgColorOptCheck)
        IPW_BgColorField.Controls.Add(IPW_BgColorSetBtn)
        IPW_BgColorField.Controls.Add(IPW_BgColorTransparentSetBtn)
        IPW_BgColorField.Controls.Add(IPW_BgColorLabel)
        IPW_BgColorField.Location = New System.Drawing.Point(7, 41)
        IPW_BgColorField.Name = "IPW_BgColorField"
        IPW_BgColorField.Size = New System.Drawing.Size(177, 65)
        IPW_BgColorField.TabIndex = 3
        IPW_BgColorField.TabStop = False
        IPW_BgColorField.Text = "背景色"
        '
        'IPW_BgColorOptCheck
        '
        IPW_BgColorOptCheck.AutoSize = True
        IPW_BgColorOptCheck.Location = New System.Drawing.Point(22, 42)
        IPW_BgColorOptCheck.Name = "IPW_BgColorOptCheck"
        IPW_BgColorOptCheck.Size = New System.Drawing.Size(113, 16)
        IPW_BgColorOptCheck.TabIndex = 3
        IPW_BgColorOptCheck.Text = "半透明で表示する"
        IPW_BgColorOptCheck.UseVisualStyleBackColor = True
        '
        'IPW_BgColorSetBtn
        '
        IPW_BgColorSetBtn.Location = New System.Drawing.Point(68, 13)
        IPW_BgColorSetBtn.Name = "IPW_BgColorSetBtn"
        IPW_BgColorSetBtn.Size = New System.Drawing.Size(47, 23)
        IPW_BgColorSetBtn.TabIndex = 1
        IPW_BgColorSetBtn.Text = "変更..."
        IPW_BgColorSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_BgColorTransparentSetBtn
        '
        IPW_BgColorTransparentSetBtn.Location = New System.Drawing.Point(118, 13)
        IPW_BgColorTransparentSetBtn.Name = "IPW_BgColorTransparentSetBtn"
        IPW_BgColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        IPW_BgColorTransparentSetBtn.TabIndex = 2
        IPW_BgColorTransparentSetBtn.Text = "透過色"
        IPW_BgColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_BgColorLabel
        '
        IPW_BgColorLabel.BackColor = System.Drawing.Color.Transparent
        IPW_BgColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        IPW_BgColorLabel.Location = New System.Drawing.Point(12, 17)
        IPW_BgColorLabel.Name = "IPW_BgColorLabel"
        IPW_BgColorLabel.Size = New System.Drawing.Size(50, 16)
        IPW_BgColorLabel.TabIndex = 0
        '
        'IPW_FrameImgSetBtn
        '
        IPW_FrameImgSetBtn.Location = New System.Drawing.Point(183, 14)
        IPW_FrameImgSetBtn.Name = "IPW_FrameImgSetBtn"
        IPW_FrameImgSetBtn.Size = New System.Drawing.Size(47, 23)
        IPW_FrameImgSetBtn.TabIndex = 2
        IPW_FrameImgSetBtn.Text = "設定..."
        IPW_FrameImgSetBtn.UseVisualStyleBackColor = True
        '
        'IPW_FrameImgTxt
        '
        IPW_FrameImgTxt.BackColor = System.Drawing.SystemColors.Window
        IPW_FrameImgTxt.Location = New System.Drawing.Point(97, 16)
        IPW_FrameImgTxt.Name = "IPW_FrameImgTxt"
        IPW_FrameImgTxt.ReadOnly = True
        IPW_FrameImgTxt.Size = New System.Drawing.Size(80, 19)
        IPW_FrameImgTxt.TabIndex = 1
        '
        'IPW_FrameImgLabel
        '
        IPW_FrameImgLabel.AutoSize = True
        IPW_FrameImgLabel.Location = New System.Drawing.Point(10, 19)
        IPW_FrameImgLabel.Name = "IPW_FrameImgLabel"
        IPW_FrameImgLabel.Size = New System.Drawing.Size(85, 12)
        IPW_FrameImgLabel.TabIndex = 0
        IPW_FrameImgLabel.Text = "フレームイメージ："
        '
        'MC_OptionField
        '
        MC_OptionField.Controls.Add(Life_UnVisibleCheck)
        MC_OptionField.Controls.Add(EventBGM_EnabledCheck)
        MC_OptionField.Controls.Add(FacePic_UnEnabledCheck)
        MC_OptionField.Location = New System.Drawing.Point(7, 3)
        MC_OptionField.Name = "MC_OptionField"
        MC_OptionField.Size = New System.Drawing.Size(243, 89)
        MC_OptionField.TabIndex = 0
        MC_OptionField.TabStop = False
        MC_OptionField.Text = "オプション"
        '
        'Life_UnVisibleCheck
        '
        Life_UnVisibleCheck.AutoSize = True
        Life_UnVisibleCheck.Location = New System.Drawing.Point(10, 65)
        Life_UnVisibleCheck.Name = "Life_UnVisibleCheck"
        Life_UnVisibleCheck.Size = New System.Drawing.Size(203, 16)
        Life_UnVisibleCheck.TabIndex = 2
        Life_UnVisibleCheck.Text = "イベント発生時にライフを非表示にする"
        Life_UnVisibleCheck.UseVisualStyleBackColor = True
        '
        'EventBGM_EnabledCheck
        '
        EventBGM_EnabledCheck.AutoSize = True
        EventBGM_EnabledCheck.Location = New System.Drawing.Point(10, 43)
        EventBGM_EnabledCheck.Name = "EventBGM_EnabledCheck"
        EventBGM_EnabledCheck.Size = New System.Drawing.Size(189, 16)
        EventBGM_EnabledCheck.TabIndex = 1
        EventBGM_EnabledCheck.Text = "イベント発生時にBGMを切り替える"
        EventBGM_EnabledCheck.UseVisualStyleBackColor = True
        '
        'FacePic_UnEnabledCheck
        '
        FacePic_UnEnabledCheck.AutoSize = True
        FacePic_UnEnabledCheck.Location = New System.Drawing.Point(10, 21)
        FacePic_UnEnabledCheck.Name = "FacePic_UnEnabledCheck"
        FacePic_UnEnabledCheck.Size = New System.Drawing.Size(154, 16)
        FacePic_UnEnabledCheck.TabIndex = 0
        FacePic_UnEnabledCheck.Text = "フェイス画像を非表示にする"
        FacePic_UnEnabledCheck.UseVisualStyleBackColor = True
        '
        'MsgWndField
        '
        MsgWndField.Controls.Add(MC_DummyField2)
        MsgWndField.Controls.Add(MC_DummyField1)
        MsgWndField.Controls.Add(MW_RectColorField)
        MsgWndField.Controls.Add(MW_FontField)
        MsgWndField.Controls.Add(MW_BgColorField)
        MsgWndField.Controls.Add(MW_FrameImgSetBtn)
        MsgWndField.Controls.Add(MW_FrameImgTxt)
        MsgWndField.Controls.Add(MW_FrameImgLabel)
        MsgWndField.Location = New System.Drawing.Point(7, 98)
        MsgWndField.Name = "MsgWndField"
        MsgWndField.Size = New System.Drawing.Size(243, 299)
        MsgWndField.TabIndex = 1
        MsgWndField.TabStop = False
        MsgWndField.Text = "メッセージウィンドウ"
        '
        'MC_DummyField2
        '
        MC_DummyField2.Location = New System.Drawing.Point(152, 246)
        MC_DummyField2.Name = "MC_DummyField2"
        MC_DummyField2.Size = New System.Drawing.Size(84, 47)
        MC_DummyField2.TabIndex = 7
        MC_DummyField2.TabStop = False
        '
        'MC_DummyField1
        '
        MC_DummyField1.Location = New System.Drawing.Point(190, 41)
        MC_DummyField1.Name = "MC_DummyField1"
        MC_DummyField1.Size = New System.Drawing.Size(46, 65)
        MC_DummyField1.TabIndex = 4
        MC_DummyField1.TabStop = False
        '
        'MW_RectColorField
        '
        MW_RectColorField.Controls.Add(MW_RectColorSetBtn)
        MW_RectColorField.Controls.Add(MW_RectColorLabel)
        MW_RectColorField.Location = New System.Drawing.Point(7, 246)
        MW_RectColorField.Name = "MW_RectColorField"
        MW_RectColorField.Size = New System.Drawing.Size(139, 47)
        MW_RectColorField.TabIndex = 6
        MW_RectColorField.TabStop = False
        MW_RectColorField.Text = "選択肢文字列の周辺色"
        '
        'MW_RectColorSetBtn
        '
        MW_RectColorSetBtn.Location = New System.Drawing.Point(68, 16)
        MW_RectColorSetBtn.Name = "MW_RectColorSetBtn"
        MW_RectColorSetBtn.Size = New System.Drawing.Size(47, 23)
        MW_RectColorSetBtn.TabIndex = 1
        MW_RectColorSetBtn.Text = "変更..."
        MW_RectColorSetBtn.UseVisualStyleBackColor = True
        '
        'MW_RectColorLabel
        '
        MW_RectColorLabel.BackColor = System.Drawing.Color.Transparent
        MW_RectColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MW_RectColorLabel.Location = New System.Drawing.Point(12, 20)
        MW_RectColorLabel.Name = "MW_RectColorLabel"
        MW_RectColorLabel.Size = New System.Drawing.Size(50, 16)
        MW_RectColorLabel.TabIndex = 0
        '
        'MW_FontField
        '
        MW_FontField.Controls.Add(MW_ShadowOptCheck)
        MW_FontField.Controls.Add(MW_ShadowColorField)
        MW_FontField.Controls.Add(MW_FontStyleField)
        MW_FontField.Controls.Add(MW_FontColorField)
        MW_FontField.Location = New System.Drawing.Point(7, 112)
        MW_FontField.Name = "MW_FontField"
        MW_FontField.Size = New System.Drawing.Size(229, 128)
        MW_FontField.TabIndex = 5
        MW_FontField.TabStop = False
        MW_FontField.Text = "フォント"
        '
        'MW_ShadowOptCheck
        '
        MW_ShadowOptCheck.AutoSize = True
        MW_ShadowOptCheck.Location = New System.Drawing.Point(138, 82)
        MW_ShadowOptCheck.Name = "MW_ShadowOptCheck"
        MW_ShadowOptCheck.Size = New System.Drawing.Size(84, 16)
        MW_ShadowOptCheck.TabIndex = 3
        MW_ShadowOptCheck.Text = "影文字設定"
        MW_ShadowOptCheck.UseVisualStyleBackColor = True
        '
        'MW_ShadowColorField
        '
        MW_ShadowColorField.Controls.Add(MW_ShadowColorSetBtn)
        MW_ShadowColorField.Controls.Add(MW_ShadowColorLabel)
        MW_ShadowColorField.Location = New System.Drawing.Point(7, 73)
        MW_ShadowColorField.Name = "MW_ShadowColorField"
        MW_ShadowColorField.Size = New System.Drawing.Size(125, 49)
        MW_ShadowColorField.TabIndex = 2
        MW_ShadowColorField.TabStop = False
        MW_ShadowColorField.Text = "影文字色"
        '
        'MW_ShadowColorSetBtn
        '
        MW_ShadowColorSetBtn.Location = New System.Drawing.Point(68, 16)
        MW_ShadowColorSetBtn.Name = "MW_ShadowColorSetBtn"
        MW_ShadowColorSetBtn.Size = New System.Drawing.Size(47, 23)
        MW_ShadowColorSetBtn.TabIndex = 1
        MW_ShadowColorSetBtn.Text = "変更..."
        MW_ShadowColorSetBtn.UseVisualStyleBackColor = True
        '
        'MW_ShadowColorLabel
        '
        MW_ShadowColorLabel.BackColor = System.Drawing.Color.Transparent
        MW_ShadowColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MW_ShadowColorLabel.Location = New System.Drawing.Point(12, 20)
        MW_ShadowColorLabel.Name = "MW_ShadowColorLabel"
        MW_ShadowColorLabel.Size = New System.Drawing.Size(50, 16)
        MW_ShadowColorLabel.TabIndex = 0
        '
        'MW_FontStyleField
        '
        MW_FontStyleField.Controls.Add(MW_FontStyleCmb)
        MW_FontStyleField.Location = New System.Drawing.Point(138, 18)
        MW_FontStyleField.Name = "MW_FontStyleField"
        MW_FontStyleField.Size = New System.Drawing.Size(84, 49)
        MW_FontStyleField.TabIndex = 1
        MW_FontStyleField.TabStop = False
        MW_FontStyleField.Text = "文字スタイル"
        '
        'MW_FontStyleCmb
        '
        MW_FontStyleCmb.FormattingEnabled = True
        MW_FontStyleCmb.Items.AddRange(New Object() {"標準", "太字"})
        MW_FontStyleCmb.Location = New System.Drawing.Point(9, 18)
        MW_FontStyleCmb.Name = "MW_FontStyleCmb"
        MW_FontStyleCmb.Size = New System.Drawing.Size(65, 20)
        MW_FontStyleCmb.TabIndex = 0
        '
        'MW_FontColorField
        '
        MW_FontColorField.Controls.Add(MW_FontColorSetBtn)
        MW_FontColorField.Controls.Add(MW_FontColorLabel)
        MW_FontColorField.Location = New System.Drawing.Point(7, 18)
        MW_FontColorField.Name = "MW_FontColorField"
        MW_FontColorField.Size = New System.Drawing.Size(125, 49)
        MW_FontColorField.TabIndex = 0
        MW_FontColorField.TabStop = False
        MW_FontColorField.Text = "文字色"
        '
        'MW_FontColorSetBtn
        '
        MW_FontColorSetBtn.Location = New System.Drawing.Point(68, 16)
        MW_FontColorSetBtn.Name = "MW_FontColorSetBtn"
        MW_FontColorSetBtn.Size = New System.Drawing.Size(47, 23)
        MW_FontColorSetBtn.TabIndex = 1
        MW_FontColorSetBtn.Text = "変更..."
        MW_FontColorSetBtn.UseVisualStyleBackColor = True
        '
        'MW_FontColorLabel
        '
        MW_FontColorLabel.BackColor = System.Drawing.Color.Transparent
        MW_FontColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MW_FontColorLabel.Location = New System.Drawing.Point(12, 20)
        MW_FontColorLabel.Name = "MW_FontColorLabel"
        MW_FontColorLabel.Size = New System.Drawing.Size(50, 16)
        MW_FontColorLabel.TabIndex = 0
        '
        'MW_BgColorField
        '
        MW_BgColorField.Controls.Add(MW_BgColorOptCheck)
        MW_BgColorField.Controls.Add(MW_BgColorSetBtn)
        MW_BgColorField.Controls.Add(MW_BgColorTransparentSetBtn)
        MW_BgColorField.Controls.Add(MW_BgColorLabel)
        MW_BgColorField.Location = New System.Drawing.Point(7, 41)
        MW_BgColorField.Name = "MW_BgColorField"
        MW_BgColorField.Size = New System.Drawing.Size(177, 65)
        MW_BgColorField.TabIndex = 3
        MW_BgColorField.TabStop = False
        MW_BgColorField.Text = "背景色"
        '
        'MW_BgColorOptCheck
        '
        MW_BgColorOptCheck.AutoSize = True
        MW_BgColorOptCheck.Location = New System.Drawing.Point(22, 42)
        MW_BgColorOptCheck.Name = "MW_BgColorOptCheck"
        MW_BgColorOptCheck.Size = New System.Drawing.Size(113, 16)
        MW_BgColorOptCheck.TabIndex = 3
        MW_BgColorOptCheck.Text = "半透明で表示する"
        MW_BgColorOptCheck.UseVisualStyleBackColor = True
        '
        'MW_BgColorSetBtn
        '
        MW_BgColorSetBtn.Location = New System.Drawing.Point(68, 13)
        MW_BgColorSetBtn.Name = "MW_BgColorSetBtn"
        MW_BgColorSetBtn.Size = New System.Drawing.Size(47, 23)
        MW_BgColorSetBtn.TabIndex = 1
        MW_BgColorSetBtn.Text = "変更..."
        MW_BgColorSetBtn.UseVisualStyleBackColor = True
        '
        'MW_BgColorTransparentSetBtn
        '
        MW_BgColorTransparentSetBtn.Location = New System.Drawing.Point(118, 13)
        MW_BgColorTransparentSetBtn.Name = "MW_BgColorTransparentSetBtn"
        MW_BgColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        MW_BgColorTransparentSetBtn.TabIndex = 2
        MW_BgColorTransparentSetBtn.Text = "透過色"
        MW_BgColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'MW_BgColorLabel
        '
        MW_BgColorLabel.BackColor = System.Drawing.Color.Transparent
        MW_BgColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MW_BgColorLabel.Location = New System.Drawing.Point(12, 17)
        MW_BgColorLabel.Name = "MW_BgColorLabel"
        MW_BgColorLabel.Size = New System.Drawing.Size(50, 16)
        MW_BgColorLabel.TabIndex = 0
        '
        'MW_FrameImgSetBtn
        '
        MW_FrameImgSetBtn.Location = New System.Drawing.Point(183, 14)
        MW_FrameImgSetBtn.Name = "MW_FrameImgSetBtn"
        MW_FrameImgSetBtn.Size = New System.Drawing.Size(47, 23)
        MW_FrameImgSetBtn.TabIndex = 2
        MW_FrameImgSetBtn.Text = "設定..."
        MW_FrameImgSetBtn.UseVisualStyleBackColor = True
        '
        'MW_FrameImgTxt
        '
        MW_FrameImgTxt.BackColor = System.Drawing.SystemColors.Window
        MW_FrameImgTxt.Location = New System.Drawing.Point(97, 16)
        MW_FrameImgTxt.Name = "MW_FrameImgTxt"
        MW_FrameImgTxt.ReadOnly = True
        MW_FrameImgTxt.Size = New System.Drawing.Size(80, 19)
        MW_FrameImgTxt.TabIndex = 1
        '
        'MW_FrameImgLabel
        '
        MW_FrameImgLabel.AutoSize = True
        MW_FrameImgLabel.Location = New System.Drawing.Point(10, 19)
        MW_FrameImgLabel.Name = "MW_FrameImgLabel"
        MW_FrameImgLabel.Size = New System.Drawing.Size(85, 12)
        MW_FrameImgLabel.TabIndex = 0
        MW_FrameImgLabel.Text = "フレームイメージ："
        '
        'MF_Char1Page
        '
        MF_Char1Page.Controls.Add(MC1_SplitContainer)
        MF_Char1Page.Location = New System.Drawing.Point(4, 22)
        MF_Char1Page.Name = "MF_Char1Page"
        MF_Char1Page.Size = New System.Drawing.Size(788, 510)
        MF_Char1Page.TabIndex = 4
        MF_Char1Page.Text = "キャラクター1"
        MF_Char1Page.UseVisualStyleBackColor = True
        '
        'MC1_SplitContainer
        '
        MC1_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        MC1_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        MC1_SplitContainer.Location = New System.Drawing.Point(0, 0)
        MC1_SplitContainer.Name = "MC1_SplitContainer"
        '
        'MC1_SplitContainer.Panel1
        '
        MC1_SplitContainer.Panel1.Controls.Add(MC1_ImageField)
        '
        'MC1_SplitContainer.Panel2
        '
        MC1_SplitContainer.Panel2.Controls.Add(MC1_PropertyField)
        MC1_SplitContainer.Size = New System.Drawing.Size(788, 510)
        MC1_SplitContainer.SplitterDistance = 505
        MC1_SplitContainer.TabIndex = 0
        '
        'MC1_ImageField
        '
        MC1_ImageField.Controls.Add(MC1_ImgFieldPanel)
        MC1_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        MC1_ImageField.Location = New System.Drawing.Point(0, 0)
        MC1_ImageField.Name = "MC1_ImageField"
        MC1_ImageField.Size = New System.Drawing.Size(505, 510)
        MC1_ImageField.TabIndex = 0
        MC1_ImageField.TabStop = False
        MC1_ImageField.Text = "イメージ"
        '
        'MC1_ImgFieldPanel
        '
        MC1_ImgFieldPanel.AutoScroll = True
        MC1_ImgFieldPanel.Controls.Add(MC1_ImagePanel)
        MC1_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        MC1_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        MC1_ImgFieldPanel.Name = "MC1_ImgFieldPanel"
        MC1_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        MC1_ImgFieldPanel.TabIndex = 0
        '
        'MC1_ImagePanel
        '
        MC1_ImagePanel.AutoScroll = True
        MC1_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        MC1_ImagePanel.Controls.Add(MC1_LifeCountPic)
        MC1_ImagePanel.Controls.Add(MC1_LimitBarPic)
        MC1_ImagePanel.Controls.Add(MC1_C_NamePic)
        MC1_ImagePanel.Controls.Add(MC1_P_NamePic)
        MC1_ImagePanel.Controls.Add(MC1_C_LifeGaugePic)
        MC1_ImagePanel.Controls.Add(MC1_P_LifeGaugePic)
        MC1_ImagePanel.Controls.Add(MC1_C_LifeGaugeBgPic)
        MC1_ImagePanel.Controls.Add(MC1_P_LifeGaugeBgPic)
        MC1_ImagePanel.Controls.Add(MC1_InputWndPic)
        MC1_ImagePanel.Controls.Add(MC1_TempFacePic)
        MC1_ImagePanel.Controls.Add(MC1_TempMainPic)
        MC1_ImagePanel.Controls.Add(MC1_FacePic)
        MC1_ImagePanel.Controls.Add(MC1_MsgWndPic)
        MC1_ImagePanel.Controls.Add(MC1_MainPic)
        MC1_ImagePanel.Location = New System.Drawing.Point(10, 3)
        MC1_ImagePanel.Name = "MC1_ImagePanel"
        MC1_ImagePanel.Size = New System.Drawing.Size(480, 480)
        MC1_ImagePanel.TabIndex = 0
        '
        'MC1_LifeCountPic
        '
        MC1_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        MC1_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        MC1_LifeCountPic.Name = "MC1_LifeCountPic"
        MC1_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        MC1_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_LifeCountPic.TabIndex = 178
        MC1_LifeCountPic.TabStop = False
        MC1_LifeCountPic.Visible = False
        '
        'MC1_LimitBarPic
        '
        MC1_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        MC1_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        MC1_LimitBarPic.Name = "MC1_LimitBarPic"
        MC1_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        MC1_LimitBarPic.TabIndex = 177
        MC1_LimitBarPic.TabStop = False
        MC1_LimitBarPic.Visible = False
        '
        'MC1_C_NamePic
        '
        MC1_C_NamePic.BackColor = System.Drawing.Color.Transparent
        MC1_C_NamePic.Location = New System.Drawing.Point(183, 4)
        MC1_C_NamePic.Name = "MC1_C_NamePic"
        MC1_C_NamePic.Size = New System.Drawing.Size(30, 30)
        MC1_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_C_NamePic.TabIndex = 176
        MC1_C_NamePic.TabStop = False
        MC1_C_NamePic.Visible = False
        '
        'MC1_P_NamePic
        '
        MC1_P_NamePic.BackColor = System.Drawing.Color.Transparent
        MC1_P_NamePic.Location = New System.Drawing.Point(75, 4)
        MC1_P_NamePic.Name = "MC1_P_NamePic"
        MC1_P_NamePic.Size = New System.Drawing.Size(30, 30)
        MC1_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_P_NamePic.TabIndex = 175
        MC1_P_NamePic.TabStop = False
        MC1_P_NamePic.Visible = False
        '
        'MC1_C_LifeGaugePic
        '
        MC1_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        MC1_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        MC1_C_LifeGaugePic.Name = "MC1_C_LifeGaugePic"
        MC1_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        MC1_C_LifeGaugePic.TabIndex = 174
        MC1_C_LifeGaugePic.TabStop = False
        '
        'MC1_P_LifeGaugePic
        '
        MC1_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        MC1_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        MC1_P_LifeGaugePic.Name = "MC1_P_LifeGaugePic"
        MC1_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        MC1_P_LifeGaugePic.TabIndex = 172
        MC1_P_LifeGaugePic.TabStop = False
        '
        'MC1_C_LifeGaugeBgPic
        '
        MC1_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        MC1_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        MC1_C_LifeGaugeBgPic.Name = "MC1_C_LifeGaugeBgPic"
        MC1_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        MC1_C_LifeGaugeBgPic.TabIndex = 173
        MC1_C_LifeGaugeBgPic.TabStop = False
        '
        'MC1_P_LifeGaugeBgPic
        '
        MC1_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        MC1_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        MC1_P_LifeGaugeBgPic.Name = "MC1_P_LifeGaugeBgPic"
        MC1_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        MC1_P_LifeGaugeBgPic.TabIndex = 171
        MC1_P_LifeGaugeBgPic.TabStop = False
        MC1_P_LifeGaugeBgPic.Visible = False
        '
        'MC1_InputWndPic
        '
        MC1_InputWndPic.BackColor = System.Drawing.Color.Transparent
        MC1_InputWndPic.Location = New System.Drawing.Point(3, 40)
        MC1_InputWndPic.Name = "MC1_InputWndPic"
        MC1_InputWndPic.Size = New System.Drawing.Size(30, 30)
        MC1_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_InputWndPic.TabIndex = 169
        MC1_InputWndPic.TabStop = False
        '
        'MC1_TempFacePic
        '
        MC1_TempFacePic.BackColor = System.Drawing.Color.Transparent
        MC1_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_TempFacePic.Location = New System.Drawing.Point(383, 383)
        MC1_TempFacePic.Name = "MC1_TempFacePic"
        MC1_TempFacePic.Size = New System.Drawing.Size(85, 85)
        MC1_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_TempFacePic.TabIndex = 132
        MC1_TempFacePic.TabStop = False
        MC1_TempFacePic.Tag = "0"
        MC1_TempFacePic.Visible = False
        '
        'MC1_TempMainPic
        '
        MC1_TempMainPic.BackColor = System.Drawing.Color.Transparent
        MC1_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_TempMainPic.Location = New System.Drawing.Point(3, 76)
        MC1_TempMainPic.Name = "MC1_TempMainPic"
        MC1_TempMainPic.Size = New System.Drawing.Size(30, 30)
        MC1_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_TempMainPic.TabIndex = 119
        MC1_TempMainPic.TabStop = False
        MC1_TempMainPic.Visible = False
        '
        'MC1_FacePic
        '
        MC1_FacePic.BackColor = System.Drawing.Color.Transparent
        MC1_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_FacePic.Location = New System.Drawing.Point(383, 383)
        MC1_FacePic.Name = "MC1_FacePic"
        MC1_FacePic.Size = New System.Drawing.Size(85, 85)
        MC1_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_FacePic.TabIndex = 83
        MC1_FacePic.TabStop = False
        MC1_FacePic.Tag = "0"
        '
        'MC1_MsgWndPic
        '
        MC1_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        MC1_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        MC1_MsgWndPic.Name = "MC1_MsgWndPic"
        MC1_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        MC1_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_MsgWndPic.TabIndex = 82
        MC1_MsgWndPic.TabStop = False
        MC1_MsgWndPic.Tag = "0"
        '
        'MC1_MainPic
        '
        MC1_MainPic.BackColor = System.Drawing.Color.Transparent
        MC1_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MC1_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        MC1_MainPic.Location = New System.Drawing.Point(0, 0)
        MC1_MainPic.Name = "MC1_MainPic"
        MC1_MainPic.Size = New System.Drawing.Size(480, 480)
        MC1_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        MC1_MainPic.TabIndex = 118
        MC1_MainPic.TabStop = False
        MC1_MainPic.Tag = "0"
        '
        'MC1_PropertyField
        '
        MC1_PropertyField.Controls.Add(MC1_PropertyPanel)
        MC1_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        MC1_PropertyField.Location = New System.Drawing.Point(0, 0)
        MC1_PropertyField.Name = "MC1_PropertyField"
        MC1_PropertyField.Size = New System.Drawing.Size(279, 510)
        MC1_PropertyField.TabIndex = 0
        MC1_PropertyField.TabStop = False
        MC1_PropertyField.Text = "プロパティ"
        '
        'MC1_PropertyPanel
        '
        MC1_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        MC1_PropertyPanel.AutoScroll = True
        MC1_PropertyPanel.Controls.Add(MC1_DummyField)
        MC1_PropertyPanel.Controls.Add(MC1_EventReqSettingField)
        MC1_PropertyPanel.Controls.Add(MC1_LoseSettingField)
        MC1_PropertyPanel.Controls.Add(MC1_WinSettingField)
        MC1_PropertyPanel.Controls.Add(MC1_LevelSettingField)
        MC1_PropertyPanel.Controls.Add(MC1_PrevField)
        MC1_PropertyPanel.Controls.Add(MC1_BasicSettingField)
        MC1_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        MC1_PropertyPanel.Name = "MC1_PropertyPanel"
        MC1_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        MC1_PropertyPanel.TabIndex = 0
        '
        'MC1_DummyField
        '
        MC1_DummyField.Location = New System.Drawing.Point(149, 1402)
        MC1_DummyField.Name = "MC1_DummyField"
        MC1_DummyField.Size = New System.Drawing.Size(101, 60)
        MC1_DummyField.TabIndex = 6
        MC1_DummyField.TabStop = False
        '
        'MC1_EventReqSettingField
        '
        MC1_EventReqSettingField.Controls.Add(MC1_LoseEventReqSettingField)
        MC1_EventReqSettingField.Controls.Add(MC1_WinEventReqSettingField)
        MC1_EventReqSettingField.Location = New System.Drawing.Point(7, 982)
        MC1_EventReqSettingField.Name = "MC1_EventReqSettingField"
        MC1_EventReqSettingField.Size = New System.Drawing.Size(243, 414)
        MC1_EventReqSettingField.TabIndex = 4
        MC1_EventReqSettingField.TabStop = False
        MC1_EventReqSettingField.Text = "イベント発生条件"
        '
        'MC1_LoseEventReqSettingField
        '
        MC1_LoseEventReqSettingField.Controls.Add(MC1_LoseEventReqList)
        MC1_LoseEventReqSettingField.Controls.Add(MC1_LoseEventReqDelBtn)
        MC1_LoseEventReqSettingField.Controls.Add(MC1_LoseEventReqEditBtn)
        MC1_LoseEventReqSettingField.Controls.Add(MC1_LoseEventReqAddBtn)
        MC1_LoseEventReqSettingField.Location = New System.Drawing.Point(7, 217)
        MC1_LoseEventReqSettingField.Name = "MC1_LoseEventReqSettingField"
        MC1_LoseEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        MC1_LoseEventReqSettingField.TabIndex = 1
        MC1_LoseEventReqSettingField.TabStop = False
        MC1_LoseEventReqSettingField.Text = "入力失敗時（プレイヤーのライフが対象）"
        '
        'MC1_LoseEventReqList
        '
        MC1_LoseEventReqList.AllowUserToAddRows = False
        MC1_LoseEventReqList.AllowUserToDeleteRows = False
        MC1_LoseEventReqList.AllowUserToResizeColumns = False
        MC1_LoseEventReqList.AllowUserToResizeRows = False
        MC1_LoseEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        MC1_LoseEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        MC1_LoseEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC1_LoseEventReqList_Life_Sort, Me.MC1_LoseEventReqList_Life, Me.MC1_LoseEventReqList_EventName})
        MC1_LoseEventReqList.Location = New System.Drawing.Point(7, 22)
        MC1_LoseEventReqList.MultiSelect = False
        MC1_LoseEventReqList.Name = "MC1_LoseEventReqList"
        MC1_LoseEventReqList.ReadOnly = True
        MC1_LoseEventReqList.RowHeadersVisible = False
        MC1_LoseEventReqList.RowTemplate.Height = 21
        MC1_LoseEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        MC1_LoseEventReqList.Size = New System.Drawing.Size(215, 127)
        MC1_LoseEventReqList.StandardTab = True
        MC1_LoseEventReqList.TabIndex = 0
        MC1_LoseEventReqList.Tag = "0"
        '
        'MC1_LoseEventReqList_Life_Sort
        '
        MC1_LoseEventReqList_Life_Sort.FillWeight = 45.68528!
        MC1_LoseEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        MC1_LoseEventReqList_Life_Sort.Name = "MC1_LoseEventReqList_Life_Sort"
        MC1_LoseEventReqList_Life_Sort.ReadOnly = True
        MC1_LoseEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        MC1_LoseEventReqList_Life_Sort.Visible = False
        '
        'MC1_LoseEventReqList_Life
        '
        MC1_LoseEventReqList_Life.FillWeight = 87.78374!
        MC1_LoseEventReqList_Life.HeaderText = "ライフ数"
        MC1_LoseEventReqList_Life.Name = "MC1_LoseEventReqList_Life"
        MC1_LoseEventReqList_Life.ReadOnly = True
        MC1_LoseEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC1_LoseEventReqList_EventName
        '
        MC1_LoseEventReqList_EventName.FillWeight = 166.5309!
        MC1_LoseEventReqList_EventName.HeaderText = "呼出イベント"
        MC1_LoseEventReqList_EventName.Name = "MC1_LoseEventReqList_EventName"
        MC1_LoseEventReqList_EventName.ReadOnly = True
        MC1_LoseEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC1_LoseEventReqDelBtn
        '
        MC1_LoseEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        MC1_LoseEventReqDelBtn.Name = "MC1_LoseEventReqDelBtn"
        MC1_LoseEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        MC1_LoseEventReqDelBtn.TabIndex = 3
        MC1_LoseEventReqDelBtn.Tag = "0"
        MC1_LoseEventReqDelBtn.Text = "削除"
        MC1_LoseEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseEventReqEditBtn
        '
        MC1_LoseEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        MC1_LoseEventReqEditBtn.Name = "MC1_LoseEventReqEditBtn"
        MC1_LoseEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        MC1_LoseEventReqEditBtn.TabIndex = 2
        MC1_LoseEventReqEditBtn.Tag = "0"
        MC1_LoseEventReqEditBtn.Text = "編集"
        MC1_LoseEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseEventReqAddBtn
        '
        MC1_LoseEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        MC1_LoseEventReqAddBtn.Name = "MC1_LoseEventReqAddBtn"
        MC1_LoseEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        MC1_LoseEventReqAddBtn.TabIndex = 1
        MC1_LoseEventReqAddBtn.Tag = "0"
        MC1_LoseEventReqAddBtn.Text = "追加"
        MC1_LoseEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinEventReqSettingField
        '
        MC1_WinEventReqSettingField.Controls.Add(MC1_WinEventReqList)
        MC1_WinEventReqSettingField.Controls.Add(MC1_WinEventReqDelBtn)
        MC1_WinEventReqSettingField.Controls.Add(MC1_WinEventReqEditBtn)
        MC1_WinEventReqSettingField.Controls.Add(MC1_WinEventReqAddBtn)
        MC1_WinEventReqSettingField.Location = New System.Drawing.Point(7, 19)
        MC1_WinEventReqSettingField.Name = "MC1_WinEventReqSettingField"
        MC1_WinEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        MC1_WinEventReqSettingField.TabIndex = 0
        MC1_WinEventReqSettingField.TabStop = False
        MC1_WinEventReqSettingField.Text = "入力成功時（キャラクターのライフが対象）"
        '
        'MC1_WinEventReqList
        '
        MC1_WinEventReqList.AllowUserToAddRows = False
        MC1_WinEventReqList.AllowUserToDeleteRows = False
        MC1_WinEventReqList.AllowUserToResizeColumns = False
        MC1_WinEventReqList.AllowUserToResizeRows = False
        MC1_WinEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        MC1_WinEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        MC1_WinEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC1_WinEventReqList_Life_Sort, Me.MC1_WinEventReqList_Life, Me.MC1_WinEventReqList_EventName})
        MC1_WinEventReqList.Location = New System.Drawing.Point(7, 22)
        MC1_WinEventReqList.MultiSelect = False
        MC1_WinEventReqList.Name = "MC1_WinEventReqList"
        MC1_WinEventReqList.ReadOnly = True
        MC1_WinEventReqList.RowHeadersVisible = False
        MC1_WinEventReqList.RowTemplate.Height = 21
        MC1_WinEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        MC1_WinEventReqList.Size = New System.Drawing.Size(215, 127)
        MC1_WinEventReqList.StandardTab = True
        MC1_WinEventReqList.TabIndex = 0
        MC1_WinEventReqList.Tag = "0"
        '
        'MC1_WinEventReqList_Life_Sort
        '
        MC1_WinEventReqList_Life_Sort.FillWeight = 45.68528!
        MC1_WinEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        MC1_WinEventReqList_Life_Sort.Name = "MC1_WinEventReqList_Life_Sort"
        MC1_WinEventReqList_Life_Sort.ReadOnly = True
        MC1_WinEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        MC1_WinEventReqList_Life_Sort.Visible = False
        '
        'MC1_WinEventReqList_Life
        '
        MC1_WinEventReqList_Life.FillWeight = 87.78374!
        MC1_WinEventReqList_Life.HeaderText = "ライフ数"
        MC1_WinEventReqList_Life.Name = "MC1_WinEventReqList_Life"
        MC1_WinEventReqList_Life.ReadOnly = True
        MC1_WinEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC1_WinEventReqList_EventName
        '
        MC1_WinEventReqList_EventName.FillWeight = 166.5309!
        MC1_WinEventReqList_EventName.HeaderText = "呼出イベント"
        MC1_WinEventReqList_EventName.Name = "MC1_WinEventReqList_EventName"
        MC1_WinEventReqList_EventName.ReadOnly = True
        MC1_WinEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC1_WinEventReqDelBtn
        '
        MC1_WinEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        MC1_WinEventReqDelBtn.Name = "MC1_WinEventReqDelBtn"
        MC1_WinEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        MC1_WinEventReqDelBtn.TabIndex = 3
        MC1_WinEventReqDelBtn.Tag = "0"
        MC1_WinEventReqDelBtn.Text = "削除"
        MC1_WinEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinEventReqEditBtn
        '
        MC1_WinEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        MC1_WinEventReqEditBtn.Name = "MC1_WinEventReqEditBtn"
        MC1_WinEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        MC1_WinEventReqEditBtn.TabIndex = 2
        MC1_WinEventReqEditBtn.Tag = "0"
        MC1_WinEventReqEditBtn.Text = "編集"
        MC1_WinEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinEventReqAddBtn
        '
        MC1_WinEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        MC1_WinEventReqAddBtn.Name = "MC1_WinEventReqAddBtn"
        MC1_WinEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        MC1_WinEventReqAddBtn.TabIndex = 1
        MC1_WinEventReqAddBtn.Tag = "0"
        MC1_WinEventReqAddBtn.Text = "追加"
        MC1_WinEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseSettingField
        '
        MC1_LoseSettingField.Controls.Add(MC1_LoseMsgField)
        MC1_LoseSettingField.Controls.Add(MC1_LoseGraphicsField)
        MC1_LoseSettingField.Location = New System.Drawing.Point(7, 650)
        MC1_LoseSettingField.Name = "MC1_LoseSettingField"
        MC1_LoseSettingField.Size = New System.Drawing.Size(243, 326)
        MC1_LoseSettingField.TabIndex = 3
        MC1_LoseSettingField.TabStop = False
        MC1_LoseSettingField.Text = "入力失敗時"
        '
        'MC1_LoseMsgField
        '
        MC1_LoseMsgField.Controls.Add(MC1_LoseVoiceField)
        MC1_LoseMsgField.Controls.Add(MC1_LoseTextField)
        MC1_LoseMsgField.Location = New System.Drawing.Point(7, 100)
        MC1_LoseMsgField.Name = "MC1_LoseMsgField"
        MC1_LoseMsgField.Size = New System.Drawing.Size(229, 220)
        MC1_LoseMsgField.TabIndex = 1
        MC1_LoseMsgField.TabStop = False
        MC1_LoseMsgField.Text = "メッセージ"
        '
        'MC1_LoseVoiceField
        '
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice3SetBtn)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice2SetBtn)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice1SetBtn)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice3Txt)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice2Txt)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice1Txt)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice3Label)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice2Label)
        MC1_LoseVoiceField.Controls.Add(MC1_LoseVoice1Label)
        MC1_LoseVoiceField.Location = New System.Drawing.Point(7, 119)
        MC1_LoseVoiceField.Name = "MC1_LoseVoiceField"
        MC1_LoseVoiceField.Size = New System.Drawing.Size(215, 95)
        MC1_LoseVoiceField.TabIndex = 1
        MC1_LoseVoiceField.TabStop = False
        MC1_LoseVoiceField.Text = "音声"
    End Sub

#End Region

End Class
