Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.MC3_WinMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC3_WinMsg2Txt.Multiline = True
        Me.MC3_WinMsg2Txt.Name = "MC3_WinMsg2Txt"
        Me.MC3_WinMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC3_WinMsg2Txt.TabIndex = 3
        Me.MC3_WinMsg2Txt.Tag = "2_1"
        '
        'MC3_WinMsg1Txt
        '
        Me.MC3_WinMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC3_WinMsg1Txt.Multiline = True
        Me.MC3_WinMsg1Txt.Name = "MC3_WinMsg1Txt"
        Me.MC3_WinMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC3_WinMsg1Txt.TabIndex = 1
        Me.MC3_WinMsg1Txt.Tag = "2_0"
        '
        'MC3_WinMsg3Label
        '
        Me.MC3_WinMsg3Label.AutoSize = True
        Me.MC3_WinMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC3_WinMsg3Label.Name = "MC3_WinMsg3Label"
        Me.MC3_WinMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_WinMsg3Label.TabIndex = 4
        Me.MC3_WinMsg3Label.Text = "3："
        '
        'MC3_WinMsg2Label
        '
        Me.MC3_WinMsg2Label.AutoSize = True
        Me.MC3_WinMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC3_WinMsg2Label.Name = "MC3_WinMsg2Label"
        Me.MC3_WinMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_WinMsg2Label.TabIndex = 2
        Me.MC3_WinMsg2Label.Text = "2："
        '
        'MC3_WinMsg1Label
        '
        Me.MC3_WinMsg1Label.AutoSize = True
        Me.MC3_WinMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC3_WinMsg1Label.Name = "MC3_WinMsg1Label"
        Me.MC3_WinMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_WinMsg1Label.TabIndex = 0
        Me.MC3_WinMsg1Label.Text = "1："
        '
        'MC3_WinGraphicsField
        '
        Me.MC3_WinGraphicsField.Controls.Add(Me.MC3_WinFaceImgSetBtn)
        Me.MC3_WinGraphicsField.Controls.Add(Me.MC3_WinFaceImgTxt)
        Me.MC3_WinGraphicsField.Controls.Add(Me.MC3_WinFaceImgLabel)
        Me.MC3_WinGraphicsField.Controls.Add(Me.MC3_WinImgSetBtn)
        Me.MC3_WinGraphicsField.Controls.Add(Me.MC3_WinImgTxt)
        Me.MC3_WinGraphicsField.Controls.Add(Me.MC3_WinImgLabel)
        Me.MC3_WinGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC3_WinGraphicsField.Name = "MC3_WinGraphicsField"
        Me.MC3_WinGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC3_WinGraphicsField.TabIndex = 0
        Me.MC3_WinGraphicsField.TabStop = False
        Me.MC3_WinGraphicsField.Text = "グラフィック"
        '
        'MC3_WinFaceImgSetBtn
        '
        Me.MC3_WinFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC3_WinFaceImgSetBtn.Name = "MC3_WinFaceImgSetBtn"
        Me.MC3_WinFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinFaceImgSetBtn.TabIndex = 5
        Me.MC3_WinFaceImgSetBtn.Tag = "2"
        Me.MC3_WinFaceImgSetBtn.Text = "設定..."
        Me.MC3_WinFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinFaceImgTxt
        '
        Me.MC3_WinFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_WinFaceImgTxt.Name = "MC3_WinFaceImgTxt"
        Me.MC3_WinFaceImgTxt.ReadOnly = True
        Me.MC3_WinFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC3_WinFaceImgTxt.TabIndex = 4
        Me.MC3_WinFaceImgTxt.Tag = "2"
        '
        'MC3_WinFaceImgLabel
        '
        Me.MC3_WinFaceImgLabel.AutoSize = True
        Me.MC3_WinFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_WinFaceImgLabel.Name = "MC3_WinFaceImgLabel"
        Me.MC3_WinFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_WinFaceImgLabel.TabIndex = 3
        Me.MC3_WinFaceImgLabel.Text = "フェイス："
        '
        'MC3_WinImgSetBtn
        '
        Me.MC3_WinImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC3_WinImgSetBtn.Name = "MC3_WinImgSetBtn"
        Me.MC3_WinImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinImgSetBtn.TabIndex = 2
        Me.MC3_WinImgSetBtn.Tag = "2"
        Me.MC3_WinImgSetBtn.Text = "設定..."
        Me.MC3_WinImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinImgTxt
        '
        Me.MC3_WinImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_WinImgTxt.Name = "MC3_WinImgTxt"
        Me.MC3_WinImgTxt.ReadOnly = True
        Me.MC3_WinImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC3_WinImgTxt.TabIndex = 1
        Me.MC3_WinImgTxt.Tag = "2"
        '
        'MC3_WinImgLabel
        '
        Me.MC3_WinImgLabel.AutoSize = True
        Me.MC3_WinImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_WinImgLabel.Name = "MC3_WinImgLabel"
        Me.MC3_WinImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_WinImgLabel.TabIndex = 0
        Me.MC3_WinImgLabel.Text = "メイン："
        '
        'MC3_LevelSettingField
        '
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_InputLimitTimeLabel2)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_InputLimitTimeTxt)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_InputLimitTimeLabel1)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_TypeMissSubTimeLabel2)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_TypeMissSubTimeTxt)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_TypeMissSubTimeLabel1)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_DefQuestionSetBtn)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_DefQuestionTxt)
        Me.MC3_LevelSettingField.Controls.Add(Me.MC3_DefQuestionLabel)
        Me.MC3_LevelSettingField.Location = New System.Drawing.Point(7, 200)
        Me.MC3_LevelSettingField.Name = "MC3_LevelSettingField"
        Me.MC3_LevelSettingField.Size = New System.Drawing.Size(243, 112)
        Me.MC3_LevelSettingField.TabIndex = 1
        Me.MC3_LevelSettingField.TabStop = False
        Me.MC3_LevelSettingField.Text = "難易度設定"
        '
        'MC3_InputLimitTimeLabel2
        '
        Me.MC3_InputLimitTimeLabel2.AutoSize = True
        Me.MC3_InputLimitTimeLabel2.Location = New System.Drawing.Point(218, 80)
        Me.MC3_InputLimitTimeLabel2.Name = "MC3_InputLimitTimeLabel2"
        Me.MC3_InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC3_InputLimitTimeLabel2.TabIndex = 8
        Me.MC3_InputLimitTimeLabel2.Text = "ms"
        '
        'MC3_InputLimitTimeTxt
        '
        Me.MC3_InputLimitTimeTxt.Location = New System.Drawing.Point(171, 78)
        Me.MC3_InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC3_InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC3_InputLimitTimeTxt.Name = "MC3_InputLimitTimeTxt"
        Me.MC3_InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC3_InputLimitTimeTxt.TabIndex = 7
        Me.MC3_InputLimitTimeTxt.Tag = "2"
        Me.MC3_InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'MC3_InputLimitTimeLabel1
        '
        Me.MC3_InputLimitTimeLabel1.AutoSize = True
        Me.MC3_InputLimitTimeLabel1.Location = New System.Drawing.Point(10, 80)
        Me.MC3_InputLimitTimeLabel1.Name = "MC3_InputLimitTimeLabel1"
        Me.MC3_InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
        Me.MC3_InputLimitTimeLabel1.TabIndex = 6
        Me.MC3_InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
        '
        'MC3_TypeMissSubTimeLabel2
        '
        Me.MC3_TypeMissSubTimeLabel2.AutoSize = True
        Me.MC3_TypeMissSubTimeLabel2.Location = New System.Drawing.Point(172, 54)
        Me.MC3_TypeMissSubTimeLabel2.Name = "MC3_TypeMissSubTimeLabel2"
        Me.MC3_TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC3_TypeMissSubTimeLabel2.TabIndex = 5
        Me.MC3_TypeMissSubTimeLabel2.Text = "ms"
        '
        'MC3_TypeMissSubTimeTxt
        '
        Me.MC3_TypeMissSubTimeTxt.Location = New System.Drawing.Point(125, 52)
        Me.MC3_TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC3_TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC3_TypeMissSubTimeTxt.Name = "MC3_TypeMissSubTimeTxt"
        Me.MC3_TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC3_TypeMissSubTimeTxt.TabIndex = 4
        Me.MC3_TypeMissSubTimeTxt.Tag = "2"
        Me.MC3_TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'MC3_TypeMissSubTimeLabel1
        '
        Me.MC3_TypeMissSubTimeLabel1.AutoSize = True
        Me.MC3_TypeMissSubTimeLabel1.Location = New System.Drawing.Point(10, 54)
        Me.MC3_TypeMissSubTimeLabel1.Name = "MC3_TypeMissSubTimeLabel1"
        Me.MC3_TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
        Me.MC3_TypeMissSubTimeLabel1.TabIndex = 3
        Me.MC3_TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
        '
        'MC3_DefQuestionSetBtn
        '
        Me.MC3_DefQuestionSetBtn.Location = New System.Drawing.Point(187, 20)
        Me.MC3_DefQuestionSetBtn.Name = "MC3_DefQuestionSetBtn"
        Me.MC3_DefQuestionSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_DefQuestionSetBtn.TabIndex = 2
        Me.MC3_DefQuestionSetBtn.Tag = "2"
        Me.MC3_DefQuestionSetBtn.Text = "設定..."
        Me.MC3_DefQuestionSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_DefQuestionTxt
        '
        Me.MC3_DefQuestionTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_DefQuestionTxt.Location = New System.Drawing.Point(46, 22)
        Me.MC3_DefQuestionTxt.Name = "MC3_DefQuestionTxt"
        Me.MC3_DefQuestionTxt.ReadOnly = True
        Me.MC3_DefQuestionTxt.Size = New System.Drawing.Size(136, 19)
        Me.MC3_DefQuestionTxt.TabIndex = 1
        Me.MC3_DefQuestionTxt.Tag = "2"
        '
        'MC3_DefQuestionLabel
        '
        Me.MC3_DefQuestionLabel.AutoSize = True
        Me.MC3_DefQuestionLabel.Location = New System.Drawing.Point(10, 25)
        Me.MC3_DefQuestionLabel.Name = "MC3_DefQuestionLabel"
        Me.MC3_DefQuestionLabel.Size = New System.Drawing.Size(35, 12)
        Me.MC3_DefQuestionLabel.TabIndex = 0
        Me.MC3_DefQuestionLabel.Text = "問題："
        '
        'MC3_PrevField
        '
        Me.MC3_PrevField.Controls.Add(Me.MC3_PrevBtn)
        Me.MC3_PrevField.Location = New System.Drawing.Point(7, 1402)
        Me.MC3_PrevField.Name = "MC3_PrevField"
        Me.MC3_PrevField.Size = New System.Drawing.Size(136, 60)
        Me.MC3_PrevField.TabIndex = 5
        Me.MC3_PrevField.TabStop = False
        Me.MC3_PrevField.Text = "ゲームプレビュー"
        '
        'MC3_PrevBtn
        '
        Me.MC3_PrevBtn.Location = New System.Drawing.Point(32, 22)
        Me.MC3_PrevBtn.Name = "MC3_PrevBtn"
        Me.MC3_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC3_PrevBtn.TabIndex = 0
        Me.MC3_PrevBtn.Tag = "2"
        Me.MC3_PrevBtn.Text = "プレビュー"
        Me.MC3_PrevBtn.UseVisualStyleBackColor = True
        '
        'MC3_BasicSettingField
        '
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_BGMSetBtn)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_BGMTxt)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_BGMLabel)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_C_LifeLabel2)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_C_LifeTxt)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_C_LifeLabel1)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_C_NameTxt)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_C_NameLabel)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_DefaultGraphicsField)
        Me.MC3_BasicSettingField.Location = New System.Drawing.Point(7, 3)
        Me.MC3_BasicSettingField.Name = "MC3_BasicSettingField"
        Me.MC3_BasicSettingField.Size = New System.Drawing.Size(243, 191)
        Me.MC3_BasicSettingField.TabIndex = 0
        Me.MC3_BasicSettingField.TabStop = False
        Me.MC3_BasicSettingField.Text = "基本設定"
        '
        'MC3_BGMSetBtn
        '
        Me.MC3_BGMSetBtn.Location = New System.Drawing.Point(188, 158)
        Me.MC3_BGMSetBtn.Name = "MC3_BGMSetBtn"
        Me.MC3_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_BGMSetBtn.TabIndex = 8
        Me.MC3_BGMSetBtn.Tag = "2"
        Me.MC3_BGMSetBtn.Text = "設定..."
        Me.MC3_BGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_BGMTxt
        '
        Me.MC3_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_BGMTxt.Location = New System.Drawing.Point(50, 160)
        Me.MC3_BGMTxt.Name = "MC3_BGMTxt"
        Me.MC3_BGMTxt.ReadOnly = True
        Me.MC3_BGMTxt.Size = New System.Drawing.Size(132, 19)
        Me.MC3_BGMTxt.TabIndex = 7
        Me.MC3_BGMTxt.Tag = "2"
        '
        'MC3_BGMLabel
        '
        Me.MC3_BGMLabel.AutoSize = True
        Me.MC3_BGMLabel.Location = New System.Drawing.Point(10, 163)
        Me.MC3_BGMLabel.Name = "MC3_BGMLabel"
        Me.MC3_BGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.MC3_BGMLabel.TabIndex = 6
        Me.MC3_BGMLabel.Text = "BGM："
        '
        'MC3_C_LifeLabel2
        '
        Me.MC3_C_LifeLabel2.AutoSize = True
        Me.MC3_C_LifeLabel2.Location = New System.Drawing.Point(101, 47)
        Me.MC3_C_LifeLabel2.Name = "MC3_C_LifeLabel2"
        Me.MC3_C_LifeLabel2.Size = New System.Drawing.Size(137, 12)
        Me.MC3_C_LifeLabel2.TabIndex = 4
        Me.MC3_C_LifeLabel2.Text = "※指定可能範囲 (1～999)"
        '
        'MC3_C_LifeTxt
        '
        Me.MC3_C_LifeTxt.Location = New System.Drawing.Point(59, 45)
        Me.MC3_C_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.MC3_C_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MC3_C_LifeTxt.Name = "MC3_C_LifeTxt"
        Me.MC3_C_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.MC3_C_LifeTxt.TabIndex = 3
        Me.MC3_C_LifeTxt.Tag = "2"
        Me.MC3_C_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'MC3_C_LifeLabel1
        '
        Me.MC3_C_LifeLabel1.AutoSize = True
        Me.MC3_C_LifeLabel1.Location = New System.Drawing.Point(10, 47)
        Me.MC3_C_LifeLabel1.Name = "MC3_C_LifeLabel1"
        Me.MC3_C_LifeLabel1.Size = New System.Drawing.Size(48, 12)
        Me.MC3_C_LifeLabel1.TabIndex = 2
        Me.MC3_C_LifeLabel1.Text = "ライフ数："
        '
        'MC3_C_NameTxt
        '
        Me.MC3_C_NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_C_NameTxt.Location = New System.Drawing.Point(87, 20)
        Me.MC3_C_NameTxt.Name = "MC3_C_NameTxt"
        Me.MC3_C_NameTxt.Size = New System.Drawing.Size(148, 19)
        Me.MC3_C_NameTxt.TabIndex = 1
        Me.MC3_C_NameTxt.Tag = "2"
        '
        'MC3_C_NameLabel
        '
        Me.MC3_C_NameLabel.AutoSize = True
        Me.MC3_C_NameLabel.Location = New System.Drawing.Point(10, 23)
        Me.MC3_C_NameLabel.Name = "MC3_C_NameLabel"
        Me.MC3_C_NameLabel.Size = New System.Drawing.Size(75, 12)
        Me.MC3_C_NameLabel.TabIndex = 0
        Me.MC3_C_NameLabel.Text = "キャラクター名："
        '
        'MC3_DefaultGraphicsField
        '
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_DefFaceImgSetBtn)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_DefFaceImgTxt)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_DefFaceImgLabel)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_DefaultImgSetBtn)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_DefaultImgTxt)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_DefaultImgLabel)
        Me.MC3_DefaultGraphicsField.Location = New System.Drawing.Point(7, 76)
        Me.MC3_DefaultGraphicsField.Name = "MC3_DefaultGraphicsField"
        Me.MC3_DefaultGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC3_DefaultGraphicsField.TabIndex = 5
        Me.MC3_DefaultGraphicsField.TabStop = False
        Me.MC3_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
        'MC3_DefFaceImgSetBtn
        '
        Me.MC3_DefFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC3_DefFaceImgSetBtn.Name = "MC3_DefFaceImgSetBtn"
        Me.MC3_DefFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_DefFaceImgSetBtn.TabIndex = 5
        Me.MC3_DefFaceImgSetBtn.Tag = "2"
        Me.MC3_DefFaceImgSetBtn.Text = "設定..."
        Me.MC3_DefFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_DefFaceImgTxt
        '
        Me.MC3_DefFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_DefFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_DefFaceImgTxt.Name = "MC3_DefFaceImgTxt"
        Me.MC3_DefFaceImgTxt.ReadOnly = True
        Me.MC3_DefFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_DefFaceImgTxt.TabIndex = 4
        Me.MC3_DefFaceImgTxt.Tag = "2"
        '
        'MC3_DefFaceImgLabel
        '
        Me.MC3_DefFaceImgLabel.AutoSize = True
        Me.MC3_DefFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_DefFaceImgLabel.Name = "MC3_DefFaceImgLabel"
        Me.MC3_DefFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_DefFaceImgLabel.TabIndex = 3
        Me.MC3_DefFaceImgLabel.Text = "フェイス："
        '
        'MC3_DefaultImgSetBtn
        '
        Me.MC3_DefaultImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC3_DefaultImgSetBtn.Name = "MC3_DefaultImgSetBtn"
        Me.MC3_DefaultImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_DefaultImgSetBtn.TabIndex = 2
        Me.MC3_DefaultImgSetBtn.Tag = "2"
        Me.MC3_DefaultImgSetBtn.Text = "設定..."
        Me.MC3_DefaultImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_DefaultImgTxt
        '
        Me.MC3_DefaultImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_DefaultImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_DefaultImgTxt.Name = "MC3_DefaultImgTxt"
        Me.MC3_DefaultImgTxt.ReadOnly = True
        Me.MC3_DefaultImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_DefaultImgTxt.TabIndex = 1
        Me.MC3_DefaultImgTxt.Tag = "2"
        '
        'MC3_DefaultImgLabel
        '
        Me.MC3_DefaultImgLabel.AutoSize = True
        Me.MC3_DefaultImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_DefaultImgLabel.Name = "MC3_DefaultImgLabel"
        Me.MC3_DefaultImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_DefaultImgLabel.TabIndex = 0
        Me.MC3_DefaultImgLabel.Text = "メイン："
        '
        'MF_Char4Page
        '
        Me.MF_Char4Page.Controls.Add(Me.MC4_SplitContainer)
        Me.MF_Char4Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char4Page.Name = "MF_Char4Page"
        Me.MF_Char4Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char4Page.TabIndex = 6
        Me.MF_Char4Page.Text = "キャラクター4"
        Me.MF_Char4Page.UseVisualStyleBackColor = True
        '
        'MC4_SplitContainer
        '
        Me.MC4_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC4_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC4_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC4_SplitContainer.Name = "MC4_SplitContainer"
        '
        'MC4_SplitContainer.Panel1
        '
        Me.MC4_SplitContainer.Panel1.Controls.Add(Me.MC4_ImageField)
        '
        'MC4_SplitContainer.Panel2
        '
        Me.MC4_SplitContainer.Panel2.Controls.Add(Me.MC4_PropertyField)
        Me.MC4_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC4_SplitContainer.SplitterDistance = 505
        Me.MC4_SplitContainer.TabIndex = 0
        '
        'MC4_ImageField
        '
        Me.MC4_ImageField.Controls.Add(Me.MC4_ImgFieldPanel)
        Me.MC4_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC4_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC4_ImageField.Name = "MC4_ImageField"
        Me.MC4_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC4_ImageField.TabIndex = 0
        Me.MC4_ImageField.TabStop = False
        Me.MC4_ImageField.Text = "イメージ"
        '
        'MC4_ImgFieldPanel
        '
        Me.MC4_ImgFieldPanel.AutoScroll = True
        Me.MC4_ImgFieldPanel.Controls.Add(Me.MC4_ImagePanel)
        Me.MC4_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC4_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC4_ImgFieldPanel.Name = "MC4_ImgFieldPanel"
        Me.MC4_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC4_ImgFieldPanel.TabIndex = 0
        '
        'MC4_ImagePanel
        '
        Me.MC4_ImagePanel.AutoScroll = True
        Me.MC4_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_LifeCountPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_LimitBarPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_C_NamePic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_P_NamePic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_C_LifeGaugePic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_P_LifeGaugePic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_C_LifeGaugeBgPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_P_LifeGaugeBgPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_InputWndPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_TempMainPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_TempFacePic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_FacePic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_MsgWndPic)
        Me.MC4_ImagePanel.Controls.Add(Me.MC4_MainPic)
        Me.MC4_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC4_ImagePanel.Name = "MC4_ImagePanel"
        Me.MC4_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC4_ImagePanel.TabIndex = 0
        '
        'MC4_LifeCountPic
        '
        Me.MC4_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        Me.MC4_LifeCountPic.Name = "MC4_LifeCountPic"
        Me.MC4_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_LifeCountPic.TabIndex = 189
        Me.MC4_LifeCountPic.TabStop = False
        Me.MC4_LifeCountPic.Visible = False
        '
        'MC4_LimitBarPic
        '
        Me.MC4_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        Me.MC4_LimitBarPic.Name = "MC4_LimitBarPic"
        Me.MC4_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_LimitBarPic.TabIndex = 188
        Me.MC4_LimitBarPic.TabStop = False
        Me.MC4_LimitBarPic.Visible = False
        '
        'MC4_C_NamePic
        '
        Me.MC4_C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_C_NamePic.Location = New System.Drawing.Point(183, 4)
        Me.MC4_C_NamePic.Name = "MC4_C_NamePic"
        Me.MC4_C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_C_NamePic.TabIndex = 187
        Me.MC4_C_NamePic.TabStop = False
        Me.MC4_C_NamePic.Visible = False
        '
        'MC4_P_NamePic
        '
        Me.MC4_P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_P_NamePic.Location = New System.Drawing.Point(75, 4)
        Me.MC4_P_NamePic.Name = "MC4_P_NamePic"
        Me.MC4_P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_P_NamePic.TabIndex = 186
        Me.MC4_P_NamePic.TabStop = False
        Me.MC4_P_NamePic.Visible = False
        '
        'MC4_C_LifeGaugePic
        '
        Me.MC4_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        Me.MC4_C_LifeGaugePic.Name = "MC4_C_LifeGaugePic"
        Me.MC4_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_C_LifeGaugePic.TabIndex = 185
        Me.MC4_C_LifeGaugePic.TabStop = False
        '
        'MC4_P_LifeGaugePic
        '
        Me.MC4_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        Me.MC4_P_LifeGaugePic.Name = "MC4_P_LifeGaugePic"
        Me.MC4_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_P_LifeGaugePic.TabIndex = 183
        Me.MC4_P_LifeGaugePic.TabStop = False
        '
        'MC4_C_LifeGaugeBgPic
        '
        Me.MC4_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        Me.MC4_C_LifeGaugeBgPic.Name = "MC4_C_LifeGaugeBgPic"
        Me.MC4_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_C_LifeGaugeBgPic.TabIndex = 184
        Me.MC4_C_LifeGaugeBgPic.TabStop = False
        '
        'MC4_P_LifeGaugeBgPic
        '
        Me.MC4_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        Me.MC4_P_LifeGaugeBgPic.Name = "MC4_P_LifeGaugeBgPic"
        Me.MC4_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_P_LifeGaugeBgPic.TabIndex = 182
        Me.MC4_P_LifeGaugeBgPic.TabStop = False
        Me.MC4_P_LifeGaugeBgPic.Visible = False
        '
        'MC4_InputWndPic
        '
        Me.MC4_InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_InputWndPic.Location = New System.Drawing.Point(3, 40)
        Me.MC4_InputWndPic.Name = "MC4_InputWndPic"
        Me.MC4_InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_InputWndPic.TabIndex = 180
        Me.MC4_InputWndPic.TabStop = False
        '
        'MC4_TempMainPic
        '
        Me.MC4_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_TempMainPic.Location = New System.Drawing.Point(3, 76)
        Me.MC4_TempMainPic.Name = "MC4_TempMainPic"
        Me.MC4_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC4_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_TempMainPic.TabIndex = 179
        Me.MC4_TempMainPic.TabStop = False
        Me.MC4_TempMainPic.Visible = False
        '
        'MC4_TempFacePic
        '
        Me.MC4_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_TempFacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC4_TempFacePic.Name = "MC4_TempFacePic"
        Me.MC4_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC4_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_TempFacePic.TabIndex = 145
        Me.MC4_TempFacePic.TabStop = False
        Me.MC4_TempFacePic.Tag = "0"
        Me.MC4_TempFacePic.Visible = False
        '
        'MC4_FacePic
        '
        Me.MC4_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC4_FacePic.Name = "MC4_FacePic"
        Me.MC4_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC4_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_FacePic.TabIndex = 83
        Me.MC4_FacePic.TabStop = False
        Me.MC4_FacePic.Tag = "2"
        '
        'MC4_MsgWndPic
        '
        Me.MC4_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC4_MsgWndPic.Name = "MC4_MsgWndPic"
        Me.MC4_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC4_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_MsgWndPic.TabIndex = 82
        Me.MC4_MsgWndPic.TabStop = False
        Me.MC4_MsgWndPic.Tag = "2"
        '
        'MC4_MainPic
        '
        Me.MC4_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC4_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC4_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC4_MainPic.Name = "MC4_MainPic"
        Me.MC4_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC4_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC4_MainPic.TabIndex = 118
        Me.MC4_MainPic.TabStop = False
        Me.MC4_MainPic.Tag = "2"
        '
        'MC4_PropertyField
        '
        Me.MC4_PropertyField.Controls.Add(Me.MC4_PropertyPanel)
        Me.MC4_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC4_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC4_PropertyField.Name = "MC4_PropertyField"
        Me.MC4_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC4_PropertyField.TabIndex = 0
        Me.MC4_PropertyField.TabStop = False
        Me.MC4_PropertyField.Text = "プロパティ"
        '
        'MC4_PropertyPanel
        '
        Me.MC4_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MC4_PropertyPanel.AutoScroll = True
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_DummyField)
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_EventReqSettingField)
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_LoseSettingField)
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_WinSettingField)
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_LevelSettingField)
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_PrevField)
        Me.MC4_PropertyPanel.Controls.Add(Me.MC4_BasicSettingField)
        Me.MC4_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC4_PropertyPanel.Name = "MC4_PropertyPanel"
        Me.MC4_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC4_PropertyPanel.TabIndex = 0
        '
        'MC4_DummyField
        '
        Me.MC4_DummyField.Location = New System.Drawing.Point(149, 1402)
        Me.MC4_DummyField.Name = "MC4_DummyField"
        Me.MC4_DummyField.Size = New System.Drawing.Size(101, 60)
        Me.MC4_DummyField.TabIndex = 6
        Me.MC4_DummyField.TabStop = False
        '
        'MC4_EventReqSettingField
        '
        Me.MC4_EventReqSettingField.Controls.Add(Me.MC4_LoseEventReqSettingField)
        Me.MC4_EventReqSettingField.Controls.Add(Me.MC4_WinEventReqSettingField)
        Me.MC4_EventReqSettingField.Location = New System.Drawing.Point(7, 982)
        Me.MC4_EventReqSettingField.Name = "MC4_EventReqSettingField"
        Me.MC4_EventReqSettingField.Size = New System.Drawing.Size(243, 414)
        Me.MC4_EventReqSettingField.TabIndex = 4
        Me.MC4_EventReqSettingField.TabStop = False
        Me.MC4_EventReqSettingField.Text = "イベント発生条件"
        '
        'MC4_LoseEventReqSettingField
        '
        Me.MC4_LoseEventReqSettingField.Controls.Add(Me.MC4_LoseEventReqList)
        Me.MC4_LoseEventReqSettingField.Controls.Add(Me.MC4_LoseEventReqDelBtn)
        Me.MC4_LoseEventReqSettingField.Controls.Add(Me.MC4_LoseEventReqEditBtn)
        Me.MC4_LoseEventReqSettingField.Controls.Add(Me.MC4_LoseEventReqAddBtn)
        Me.MC4_LoseEventReqSettingField.Location = New System.Drawing.Point(7, 217)
        Me.MC4_LoseEventReqSettingField.Name = "MC4_LoseEventReqSettingField"
        Me.MC4_LoseEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC4_LoseEventReqSettingField.TabIndex = 1
        Me.MC4_LoseEventReqSettingField.TabStop = False
        Me.MC4_LoseEventReqSettingField.Text = "入力失敗時（プレイヤーのライフが対象）"
        '
        'MC4_LoseEventReqList
        '
        Me.MC4_LoseEventReqList.AllowUserToAddRows = False
        Me.MC4_LoseEventReqList.AllowUserToDeleteRows = False
        Me.MC4_LoseEventReqList.AllowUserToResizeColumns = False
        Me.MC4_LoseEventReqList.AllowUserToResizeRows = False
        Me.MC4_LoseEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC4_LoseEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC4_LoseEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC4_LoseEventReqList_Life_Sort, Me.MC4_LoseEventReqList_Life, Me.MC4_LoseEventReqList_EventName})
        Me.MC4_LoseEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC4_LoseEventReqList.MultiSelect = False
        Me.MC4_LoseEventReqList.Name = "MC4_LoseEventReqList"
        Me.MC4_LoseEventReqList.ReadOnly = True
        Me.MC4_LoseEventReqList.RowHeadersVisible = False
        Me.MC4_LoseEventReqList.RowTemplate.Height = 21
        Me.MC4_LoseEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC4_LoseEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC4_LoseEventReqList.StandardTab = True
        Me.MC4_LoseEventReqList.TabIndex = 0
        Me.MC4_LoseEventReqList.Tag = "3"
        '
        'MC4_LoseEventReqList_Life_Sort
        '
        Me.MC4_LoseEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC4_LoseEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC4_LoseEventReqList_Life_Sort.Name = "MC4_LoseEventReqList_Life_Sort"
        Me.MC4_LoseEventReqList_Life_Sort.ReadOnly = True
        Me.MC4_LoseEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC4_LoseEventReqList_Life_Sort.Visible = False
        '
        'MC4_LoseEventReqList_Life
        '
        Me.MC4_LoseEventReqList_Life.FillWeight = 87.78377!
        Me.MC4_LoseEventReqList_Life.HeaderText = "ライフ数"
        Me.MC4_LoseEventReqList_Life.Name = "MC4_LoseEventReqList_Life"
        Me.MC4_LoseEventReqList_Life.ReadOnly = True
        Me.MC4_LoseEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC4_LoseEventReqList_EventName
        '
        Me.MC4_LoseEventReqList_EventName.FillWeight = 166.5309!
        Me.MC4_LoseEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC4_LoseEventReqList_EventName.Name = "MC4_LoseEventReqList_EventName"
        Me.MC4_LoseEventReqList_EventName.ReadOnly = True
        Me.MC4_LoseEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC4_LoseEventReqDelBtn
        '
        Me.MC4_LoseEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC4_LoseEventReqDelBtn.Name = "MC4_LoseEventReqDelBtn"
        Me.MC4_LoseEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseEventReqDelBtn.TabIndex = 3
        Me.MC4_LoseEventReqDelBtn.Tag = "3"
        Me.MC4_LoseEventReqDelBtn.Text = "削除"
        Me.MC4_LoseEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC4_LoseEventReqEditBtn
        '
        Me.MC4_LoseEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC4_LoseEventReqEditBtn.Name = "MC4_LoseEventReqEditBtn"
        Me.MC4_LoseEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseEventReqEditBtn.TabIndex = 2
        Me.MC4_LoseEventReqEditBtn.Tag = "3"
        Me.MC4_LoseEventReqEditBtn.Text = "編集"
        Me.MC4_LoseEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC4_LoseEventReqAddBtn
        '
        Me.MC4_LoseEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC4_LoseEventReqAddBtn.Name = "MC4_LoseEventReqAddBtn"
        Me.MC4_LoseEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseEventReqAddBtn.TabIndex = 1
        Me.MC4_LoseEventReqAddBtn.Tag = "3"
        Me.MC4_LoseEventReqAddBtn.Text = "追加"
        Me.MC4_LoseEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC4_WinEventReqSettingField
        '
        Me.MC4_WinEventReqSettingField.Controls.Add(Me.MC4_WinEventReqList)
        Me.MC4_WinEventReqSettingField.Controls.Add(Me.MC4_WinEventReqDelBtn)
        Me.MC4_WinEventReqSettingField.Controls.Add(Me.MC4_WinEventReqEditBtn)
        Me.MC4_WinEventReqSettingField.Controls.Add(Me.MC4_WinEventReqAddBtn)
        Me.MC4_WinEventReqSettingField.Location = New System.Drawing.Point(7, 19)
        Me.MC4_WinEventReqSettingField.Name = "MC4_WinEventReqSettingField"
        Me.MC4_WinEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC4_WinEventReqSettingField.TabIndex = 0
        Me.MC4_WinEventReqSettingField.TabStop = False
        Me.MC4_WinEventReqSettingField.Text = "入力成功時（キャラクターのライフが対象）"
        '
        'MC4_WinEventReqList
        '
        Me.MC4_WinEventReqList.AllowUserToAddRows = False
        Me.MC4_WinEventReqList.AllowUserToDeleteRows = False
        Me.MC4_WinEventReqList.AllowUserToResizeColumns = False
        Me.MC4_WinEventReqList.AllowUserToResizeRows = False
        Me.MC4_WinEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC4_WinEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC4_WinEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC4_WinEventReqList_Life_Sort, Me.MC4_WinEventReqList_Life, Me.MC4_WinEventReqList_EventName})
        Me.MC4_WinEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC4_WinEventReqList.MultiSelect = False
        Me.MC4_WinEventReqList.Name = "MC4_WinEventReqList"
        Me.MC4_WinEventReqList.ReadOnly = True
        Me.MC4_WinEventReqList.RowHeadersVisible = False
        Me.MC4_WinEventReqList.RowTemplate.Height = 21
        Me.MC4_WinEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC4_WinEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC4_WinEventReqList.StandardTab = True
        Me.MC4_WinEventReqList.TabIndex = 0
        Me.MC4_WinEventReqList.Tag = "3"
        '
        'MC4_WinEventReqList_Life_Sort
        '
        Me.MC4_WinEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC4_WinEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC4_WinEventReqList_Life_Sort.Name = "MC4_WinEventReqList_Life_Sort"
        Me.MC4_WinEventReqList_Life_Sort.ReadOnly = True
        Me.MC4_WinEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC4_WinEventReqList_Life_Sort.Visible = False
        '
        'MC4_WinEventReqList_Life
        '
        Me.MC4_WinEventReqList_Life.FillWeight = 87.78377!
        Me.MC4_WinEventReqList_Life.HeaderText = "ライフ数"
        Me.MC4_WinEventReqList_Life.Name = "MC4_WinEventReqList_Life"
        Me.MC4_WinEventReqList_Life.ReadOnly = True
        Me.MC4_WinEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC4_WinEventReqList_EventName
        '
        Me.MC4_WinEventReqList_EventName.FillWeight = 166.5309!
        Me.MC4_WinEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC4_WinEventReqList_EventName.Name = "MC4_WinEventReqList_EventName"
        Me.MC4_WinEventReqList_EventName.ReadOnly = True
        Me.MC4_WinEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC4_WinEventReqDelBtn
        '
        Me.MC4_WinEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC4_WinEventReqDelBtn.Name = "MC4_WinEventReqDelBtn"
        Me.MC4_WinEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinEventReqDelBtn.TabIndex = 3
        Me.MC4_WinEventReqDelBtn.Tag = "3"
        Me.MC4_WinEventReqDelBtn.Text = "削除"
        Me.MC4_WinEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC4_WinEventReqEditBtn
        '
        Me.MC4_WinEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC4_WinEventReqEditBtn.Name = "MC4_WinEventReqEditBtn"
        Me.MC4_WinEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinEventReqEditBtn.TabIndex = 2
        Me.MC4_WinEventReqEditBtn.Tag = "3"
        Me.MC4_WinEventReqEditBtn.Text = "編集"
        Me.MC4_WinEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC4_WinEventReqAddBtn
        '
        Me.MC4_WinEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC4_WinEventReqAddBtn.Name = "MC4_WinEventReqAddBtn"
        Me.MC4_WinEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinEventReqAddBtn.TabIndex = 1
        Me.MC4_WinEventReqAddBtn.Tag = "3"
        Me.MC4_WinEventReqAddBtn.Text = "追加"
        Me.MC4_WinEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC4_LoseSettingField
        '
        Me.MC4_LoseSettingField.Controls.Add(Me.MC4_LoseMsgField)
        Me.MC4_LoseSettingField.Controls.Add(Me.MC4_LoseGraphicsField)
        Me.MC4_LoseSettingField.Location = New System.Drawing.Point(7, 650)
        Me.MC4_LoseSettingField.Name = "MC4_LoseSettingField"
        Me.MC4_LoseSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC4_LoseSettingField.TabIndex = 3
        Me.MC4_LoseSettingField.TabStop = False
        Me.MC4_LoseSettingField.Text = "入力失敗時"
        '
        'MC4_LoseMsgField
        '
        Me.MC4_LoseMsgField.Controls.Add(Me.MC4_LoseVoiceField)
        Me.MC4_LoseMsgField.Controls.Add(Me.MC4_LoseTextField)
        Me.MC4_LoseMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC4_LoseMsgField.Name = "MC4_LoseMsgField"
        Me.MC4_LoseMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC4_LoseMsgField.TabIndex = 1
        Me.MC4_LoseMsgField.TabStop = False
        Me.MC4_LoseMsgField.Text = "メッセージ"
        '
        'MC4_LoseVoiceField
        '
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice3SetBtn)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice2SetBtn)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice1SetBtn)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice3Txt)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice2Txt)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice1Txt)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice3Label)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice2Label)
        Me.MC4_LoseVoiceField.Controls.Add(Me.MC4_LoseVoice1Label)
        Me.MC4_LoseVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC4_LoseVoiceField.Name = "MC4_LoseVoiceField"
        Me.MC4_LoseVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC4_LoseVoiceField.TabIndex = 1
        Me.MC4_LoseVoiceField.TabStop = False
        Me.MC4_LoseVoiceField.Text = "音声"
        '
        'MC4_LoseVoice3SetBtn
        '
        Me.MC4_LoseVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC4_LoseVoice3SetBtn.Name = "MC4_LoseVoice3SetBtn"
        Me.MC4_LoseVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseVoice3SetBtn.TabIndex = 8
        Me.MC4_LoseVoice3SetBtn.Tag = "3_2"
        Me.MC4_LoseVoice3SetBtn.Text = "設定..."
        Me.MC4_LoseVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC4_LoseVoice2SetBtn
        '
        Me.MC4_LoseVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC4_LoseVoice2SetBtn.Name = "MC4_LoseVoice2SetBtn"
        Me.MC4_LoseVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseVoice2SetBtn.TabIndex = 5
        Me.MC4_LoseVoice2SetBtn.Tag = "3_1"
        Me.MC4_LoseVoice2SetBtn.Text = "設定..."
        Me.MC4_LoseVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC4_LoseVoice1SetBtn
        '
        Me.MC4_LoseVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC4_LoseVoice1SetBtn.Name = "MC4_LoseVoice1SetBtn"
        Me.MC4_LoseVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseVoice1SetBtn.TabIndex = 2
        Me.MC4_LoseVoice1SetBtn.Tag = "3_0"
        Me.MC4_LoseVoice1SetBtn.Text = "設定..."
        Me.MC4_LoseVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC4_LoseVoice3Txt
        '
        Me.MC4_LoseVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC4_LoseVoice3Txt.Name = "MC4_LoseVoice3Txt"
        Me.MC4_LoseVoice3Txt.ReadOnly = True
        Me.MC4_LoseVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC4_LoseVoice3Txt.TabIndex = 7
        Me.MC4_LoseVoice3Txt.Tag = "3_2"
        '
        'MC4_LoseVoice2Txt
        '
        Me.MC4_LoseVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC4_LoseVoice2Txt.Name = "MC4_LoseVoice2Txt"
        Me.MC4_LoseVoice2Txt.ReadOnly = True
        Me.MC4_LoseVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC4_LoseVoice2Txt.TabIndex = 4
        Me.MC4_LoseVoice2Txt.Tag = "3_1"
        '
        'MC4_LoseVoice1Txt
        '
        Me.MC4_LoseVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC4_LoseVoice1Txt.Name = "MC4_LoseVoice1Txt"
        Me.MC4_LoseVoice1Txt.ReadOnly = True
        Me.MC4_LoseVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC4_LoseVoice1Txt.TabIndex = 1
        Me.MC4_LoseVoice1Txt.Tag = "3_0"
        '
        'MC4_LoseVoice3Label
        '
        Me.MC4_LoseVoice3Label.AutoSize = True
        Me.MC4_LoseVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC4_LoseVoice3Label.Name = "MC4_LoseVoice3Label"
    End Sub
End Class
