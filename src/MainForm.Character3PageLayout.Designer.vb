Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'MC2_C_LifeTxt
        '
        Me.MC2_C_LifeTxt.Location = New System.Drawing.Point(59, 45)
        Me.MC2_C_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.MC2_C_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MC2_C_LifeTxt.Name = "MC2_C_LifeTxt"
        Me.MC2_C_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.MC2_C_LifeTxt.TabIndex = 3
        Me.MC2_C_LifeTxt.Tag = "1"
        Me.MC2_C_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'MC2_C_LifeLabel1
        '
        Me.MC2_C_LifeLabel1.AutoSize = True
        Me.MC2_C_LifeLabel1.Location = New System.Drawing.Point(10, 47)
        Me.MC2_C_LifeLabel1.Name = "MC2_C_LifeLabel1"
        Me.MC2_C_LifeLabel1.Size = New System.Drawing.Size(48, 12)
        Me.MC2_C_LifeLabel1.TabIndex = 2
        Me.MC2_C_LifeLabel1.Text = "ライフ数："
        '
        'MC2_C_NameTxt
        '
        Me.MC2_C_NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_C_NameTxt.Location = New System.Drawing.Point(87, 20)
        Me.MC2_C_NameTxt.Name = "MC2_C_NameTxt"
        Me.MC2_C_NameTxt.Size = New System.Drawing.Size(148, 19)
        Me.MC2_C_NameTxt.TabIndex = 1
        Me.MC2_C_NameTxt.Tag = "1"
        '
        'MC2_C_NameLabel
        '
        Me.MC2_C_NameLabel.AutoSize = True
        Me.MC2_C_NameLabel.Location = New System.Drawing.Point(10, 23)
        Me.MC2_C_NameLabel.Name = "MC2_C_NameLabel"
        Me.MC2_C_NameLabel.Size = New System.Drawing.Size(75, 12)
        Me.MC2_C_NameLabel.TabIndex = 0
        Me.MC2_C_NameLabel.Text = "キャラクター名："
        '
        'MC2_DefaultGraphicsField
        '
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_DefFaceImgSetBtn)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_DefFaceImgTxt)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_DefFaceImgLabel)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_DefaultImgSetBtn)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_DefaultImgTxt)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_DefaultImgLabel)
        Me.MC2_DefaultGraphicsField.Location = New System.Drawing.Point(7, 76)
        Me.MC2_DefaultGraphicsField.Name = "MC2_DefaultGraphicsField"
        Me.MC2_DefaultGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC2_DefaultGraphicsField.TabIndex = 5
        Me.MC2_DefaultGraphicsField.TabStop = False
        Me.MC2_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
        'MC2_DefFaceImgSetBtn
        '
        Me.MC2_DefFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC2_DefFaceImgSetBtn.Name = "MC2_DefFaceImgSetBtn"
        Me.MC2_DefFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_DefFaceImgSetBtn.TabIndex = 5
        Me.MC2_DefFaceImgSetBtn.Tag = "1"
        Me.MC2_DefFaceImgSetBtn.Text = "設定..."
        Me.MC2_DefFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_DefFaceImgTxt
        '
        Me.MC2_DefFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_DefFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC2_DefFaceImgTxt.Name = "MC2_DefFaceImgTxt"
        Me.MC2_DefFaceImgTxt.ReadOnly = True
        Me.MC2_DefFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_DefFaceImgTxt.TabIndex = 4
        Me.MC2_DefFaceImgTxt.Tag = "1"
        '
        'MC2_DefFaceImgLabel
        '
        Me.MC2_DefFaceImgLabel.AutoSize = True
        Me.MC2_DefFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_DefFaceImgLabel.Name = "MC2_DefFaceImgLabel"
        Me.MC2_DefFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_DefFaceImgLabel.TabIndex = 3
        Me.MC2_DefFaceImgLabel.Text = "フェイス："
        '
        'MC2_DefaultImgSetBtn
        '
        Me.MC2_DefaultImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC2_DefaultImgSetBtn.Name = "MC2_DefaultImgSetBtn"
        Me.MC2_DefaultImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_DefaultImgSetBtn.TabIndex = 2
        Me.MC2_DefaultImgSetBtn.Tag = "1"
        Me.MC2_DefaultImgSetBtn.Text = "設定..."
        Me.MC2_DefaultImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_DefaultImgTxt
        '
        Me.MC2_DefaultImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_DefaultImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC2_DefaultImgTxt.Name = "MC2_DefaultImgTxt"
        Me.MC2_DefaultImgTxt.ReadOnly = True
        Me.MC2_DefaultImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_DefaultImgTxt.TabIndex = 1
        Me.MC2_DefaultImgTxt.Tag = "1"
        '
        'MC2_DefaultImgLabel
        '
        Me.MC2_DefaultImgLabel.AutoSize = True
        Me.MC2_DefaultImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_DefaultImgLabel.Name = "MC2_DefaultImgLabel"
        Me.MC2_DefaultImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_DefaultImgLabel.TabIndex = 0
        Me.MC2_DefaultImgLabel.Text = "メイン："
        '
        'MF_Char3Page
        '
        Me.MF_Char3Page.Controls.Add(Me.MC3_SplitContainer)
        Me.MF_Char3Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char3Page.Name = "MF_Char3Page"
        Me.MF_Char3Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char3Page.TabIndex = 5
        Me.MF_Char3Page.Text = "キャラクター3"
        Me.MF_Char3Page.UseVisualStyleBackColor = True
        '
        'MC3_SplitContainer
        '
        Me.MC3_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC3_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC3_SplitContainer.Name = "MC3_SplitContainer"
        '
        'MC3_SplitContainer.Panel1
        '
        Me.MC3_SplitContainer.Panel1.Controls.Add(Me.MC3_ImageField)
        '
        'MC3_SplitContainer.Panel2
        '
        Me.MC3_SplitContainer.Panel2.Controls.Add(Me.MC3_PropertyField)
        Me.MC3_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC3_SplitContainer.SplitterDistance = 505
        Me.MC3_SplitContainer.TabIndex = 0
        '
        'MC3_ImageField
        '
        Me.MC3_ImageField.Controls.Add(Me.MC3_ImgFieldPanel)
        Me.MC3_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC3_ImageField.Name = "MC3_ImageField"
        Me.MC3_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC3_ImageField.TabIndex = 0
        Me.MC3_ImageField.TabStop = False
        Me.MC3_ImageField.Text = "イメージ"
        '
        'MC3_ImgFieldPanel
        '
        Me.MC3_ImgFieldPanel.AutoScroll = True
        Me.MC3_ImgFieldPanel.Controls.Add(Me.MC3_ImagePanel)
        Me.MC3_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC3_ImgFieldPanel.Name = "MC3_ImgFieldPanel"
        Me.MC3_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC3_ImgFieldPanel.TabIndex = 0
        '
        'MC3_ImagePanel
        '
        Me.MC3_ImagePanel.AutoScroll = True
        Me.MC3_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_LifeCountPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_LimitBarPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_C_NamePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_P_NamePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_C_LifeGaugePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_P_LifeGaugePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_C_LifeGaugeBgPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_P_LifeGaugeBgPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_InputWndPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempMainPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempFacePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_FacePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_MsgWndPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_MainPic)
        Me.MC3_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC3_ImagePanel.Name = "MC3_ImagePanel"
        Me.MC3_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC3_ImagePanel.TabIndex = 0
        '
        'MC3_LifeCountPic
        '
        Me.MC3_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        Me.MC3_LifeCountPic.Name = "MC3_LifeCountPic"
        Me.MC3_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_LifeCountPic.TabIndex = 189
        Me.MC3_LifeCountPic.TabStop = False
        Me.MC3_LifeCountPic.Visible = False
        '
        'MC3_LimitBarPic
        '
        Me.MC3_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        Me.MC3_LimitBarPic.Name = "MC3_LimitBarPic"
        Me.MC3_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_LimitBarPic.TabIndex = 188
        Me.MC3_LimitBarPic.TabStop = False
        Me.MC3_LimitBarPic.Visible = False
        '
        'MC3_C_NamePic
        '
        Me.MC3_C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_C_NamePic.Location = New System.Drawing.Point(183, 4)
        Me.MC3_C_NamePic.Name = "MC3_C_NamePic"
        Me.MC3_C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_C_NamePic.TabIndex = 187
        Me.MC3_C_NamePic.TabStop = False
        Me.MC3_C_NamePic.Visible = False
        '
        'MC3_P_NamePic
        '
        Me.MC3_P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_P_NamePic.Location = New System.Drawing.Point(75, 4)
        Me.MC3_P_NamePic.Name = "MC3_P_NamePic"
        Me.MC3_P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_P_NamePic.TabIndex = 186
        Me.MC3_P_NamePic.TabStop = False
        Me.MC3_P_NamePic.Visible = False
        '
        'MC3_C_LifeGaugePic
        '
        Me.MC3_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        Me.MC3_C_LifeGaugePic.Name = "MC3_C_LifeGaugePic"
        Me.MC3_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_C_LifeGaugePic.TabIndex = 185
        Me.MC3_C_LifeGaugePic.TabStop = False
        '
        'MC3_P_LifeGaugePic
        '
        Me.MC3_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        Me.MC3_P_LifeGaugePic.Name = "MC3_P_LifeGaugePic"
        Me.MC3_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_P_LifeGaugePic.TabIndex = 183
        Me.MC3_P_LifeGaugePic.TabStop = False
        '
        'MC3_C_LifeGaugeBgPic
        '
        Me.MC3_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        Me.MC3_C_LifeGaugeBgPic.Name = "MC3_C_LifeGaugeBgPic"
        Me.MC3_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_C_LifeGaugeBgPic.TabIndex = 184
        Me.MC3_C_LifeGaugeBgPic.TabStop = False
        '
        'MC3_P_LifeGaugeBgPic
        '
        Me.MC3_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        Me.MC3_P_LifeGaugeBgPic.Name = "MC3_P_LifeGaugeBgPic"
        Me.MC3_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_P_LifeGaugeBgPic.TabIndex = 182
        Me.MC3_P_LifeGaugeBgPic.TabStop = False
        Me.MC3_P_LifeGaugeBgPic.Visible = False
        '
        'MC3_InputWndPic
        '
        Me.MC3_InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_InputWndPic.Location = New System.Drawing.Point(3, 40)
        Me.MC3_InputWndPic.Name = "MC3_InputWndPic"
        Me.MC3_InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_InputWndPic.TabIndex = 180
        Me.MC3_InputWndPic.TabStop = False
        '
        'MC3_TempMainPic
        '
        Me.MC3_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempMainPic.Location = New System.Drawing.Point(3, 76)
        Me.MC3_TempMainPic.Name = "MC3_TempMainPic"
        Me.MC3_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempMainPic.TabIndex = 179
        Me.MC3_TempMainPic.TabStop = False
        Me.MC3_TempMainPic.Visible = False
        '
        'MC3_TempFacePic
        '
        Me.MC3_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempFacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC3_TempFacePic.Name = "MC3_TempFacePic"
        Me.MC3_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC3_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempFacePic.TabIndex = 145
        Me.MC3_TempFacePic.TabStop = False
        Me.MC3_TempFacePic.Tag = "0"
        Me.MC3_TempFacePic.Visible = False
        '
        'MC3_FacePic
        '
        Me.MC3_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC3_FacePic.Name = "MC3_FacePic"
        Me.MC3_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC3_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_FacePic.TabIndex = 83
        Me.MC3_FacePic.TabStop = False
        Me.MC3_FacePic.Tag = "2"
        '
        'MC3_MsgWndPic
        '
        Me.MC3_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC3_MsgWndPic.Name = "MC3_MsgWndPic"
        Me.MC3_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC3_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_MsgWndPic.TabIndex = 82
        Me.MC3_MsgWndPic.TabStop = False
        Me.MC3_MsgWndPic.Tag = "2"
        '
        'MC3_MainPic
        '
        Me.MC3_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC3_MainPic.Name = "MC3_MainPic"
        Me.MC3_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC3_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_MainPic.TabIndex = 118
        Me.MC3_MainPic.TabStop = False
        Me.MC3_MainPic.Tag = "2"
        '
        'MC3_PropertyField
        '
        Me.MC3_PropertyField.Controls.Add(Me.MC3_PropertyPanel)
        Me.MC3_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC3_PropertyField.Name = "MC3_PropertyField"
        Me.MC3_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC3_PropertyField.TabIndex = 0
        Me.MC3_PropertyField.TabStop = False
        Me.MC3_PropertyField.Text = "プロパティ"
        '
        'MC3_PropertyPanel
        '
        Me.MC3_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MC3_PropertyPanel.AutoScroll = True
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_DummyField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_EventReqSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_LoseSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_WinSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_LevelSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_PrevField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_BasicSettingField)
        Me.MC3_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC3_PropertyPanel.Name = "MC3_PropertyPanel"
        Me.MC3_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC3_PropertyPanel.TabIndex = 0
        '
        'MC3_DummyField
        '
        Me.MC3_DummyField.Location = New System.Drawing.Point(149, 1402)
        Me.MC3_DummyField.Name = "MC3_DummyField"
        Me.MC3_DummyField.Size = New System.Drawing.Size(101, 60)
        Me.MC3_DummyField.TabIndex = 6
        Me.MC3_DummyField.TabStop = False
        '
        'MC3_EventReqSettingField
        '
        Me.MC3_EventReqSettingField.Controls.Add(Me.MC3_LoseEventReqSettingField)
        Me.MC3_EventReqSettingField.Controls.Add(Me.MC3_WinEventReqSettingField)
        Me.MC3_EventReqSettingField.Location = New System.Drawing.Point(7, 982)
        Me.MC3_EventReqSettingField.Name = "MC3_EventReqSettingField"
        Me.MC3_EventReqSettingField.Size = New System.Drawing.Size(243, 414)
        Me.MC3_EventReqSettingField.TabIndex = 4
        Me.MC3_EventReqSettingField.TabStop = False
        Me.MC3_EventReqSettingField.Text = "イベント発生条件"
        '
        'MC3_LoseEventReqSettingField
        '
        Me.MC3_LoseEventReqSettingField.Controls.Add(Me.MC3_LoseEventReqList)
        Me.MC3_LoseEventReqSettingField.Controls.Add(Me.MC3_LoseEventReqDelBtn)
        Me.MC3_LoseEventReqSettingField.Controls.Add(Me.MC3_LoseEventReqEditBtn)
        Me.MC3_LoseEventReqSettingField.Controls.Add(Me.MC3_LoseEventReqAddBtn)
        Me.MC3_LoseEventReqSettingField.Location = New System.Drawing.Point(7, 217)
        Me.MC3_LoseEventReqSettingField.Name = "MC3_LoseEventReqSettingField"
        Me.MC3_LoseEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC3_LoseEventReqSettingField.TabIndex = 1
        Me.MC3_LoseEventReqSettingField.TabStop = False
        Me.MC3_LoseEventReqSettingField.Text = "入力失敗時（プレイヤーのライフが対象）"
        '
        'MC3_LoseEventReqList
        '
        Me.MC3_LoseEventReqList.AllowUserToAddRows = False
        Me.MC3_LoseEventReqList.AllowUserToDeleteRows = False
        Me.MC3_LoseEventReqList.AllowUserToResizeColumns = False
        Me.MC3_LoseEventReqList.AllowUserToResizeRows = False
        Me.MC3_LoseEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC3_LoseEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC3_LoseEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC3_LoseEventReqList_Life_Sort, Me.MC3_LoseEventReqList_Life, Me.MC3_LoseEventReqList_EventName})
        Me.MC3_LoseEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC3_LoseEventReqList.MultiSelect = False
        Me.MC3_LoseEventReqList.Name = "MC3_LoseEventReqList"
        Me.MC3_LoseEventReqList.ReadOnly = True
        Me.MC3_LoseEventReqList.RowHeadersVisible = False
        Me.MC3_LoseEventReqList.RowTemplate.Height = 21
        Me.MC3_LoseEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC3_LoseEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC3_LoseEventReqList.StandardTab = True
        Me.MC3_LoseEventReqList.TabIndex = 0
        Me.MC3_LoseEventReqList.Tag = "2"
        '
        'MC3_LoseEventReqList_Life_Sort
        '
        Me.MC3_LoseEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC3_LoseEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC3_LoseEventReqList_Life_Sort.Name = "MC3_LoseEventReqList_Life_Sort"
        Me.MC3_LoseEventReqList_Life_Sort.ReadOnly = True
        Me.MC3_LoseEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC3_LoseEventReqList_Life_Sort.Visible = False
        '
        'MC3_LoseEventReqList_Life
        '
        Me.MC3_LoseEventReqList_Life.FillWeight = 87.78377!
        Me.MC3_LoseEventReqList_Life.HeaderText = "ライフ数"
        Me.MC3_LoseEventReqList_Life.Name = "MC3_LoseEventReqList_Life"
        Me.MC3_LoseEventReqList_Life.ReadOnly = True
        Me.MC3_LoseEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC3_LoseEventReqList_EventName
        '
        Me.MC3_LoseEventReqList_EventName.FillWeight = 166.5309!
        Me.MC3_LoseEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC3_LoseEventReqList_EventName.Name = "MC3_LoseEventReqList_EventName"
        Me.MC3_LoseEventReqList_EventName.ReadOnly = True
        Me.MC3_LoseEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC3_LoseEventReqDelBtn
        '
        Me.MC3_LoseEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC3_LoseEventReqDelBtn.Name = "MC3_LoseEventReqDelBtn"
        Me.MC3_LoseEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseEventReqDelBtn.TabIndex = 3
        Me.MC3_LoseEventReqDelBtn.Tag = "2"
        Me.MC3_LoseEventReqDelBtn.Text = "削除"
        Me.MC3_LoseEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseEventReqEditBtn
        '
        Me.MC3_LoseEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC3_LoseEventReqEditBtn.Name = "MC3_LoseEventReqEditBtn"
        Me.MC3_LoseEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseEventReqEditBtn.TabIndex = 2
        Me.MC3_LoseEventReqEditBtn.Tag = "2"
        Me.MC3_LoseEventReqEditBtn.Text = "編集"
        Me.MC3_LoseEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseEventReqAddBtn
        '
        Me.MC3_LoseEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC3_LoseEventReqAddBtn.Name = "MC3_LoseEventReqAddBtn"
        Me.MC3_LoseEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseEventReqAddBtn.TabIndex = 1
        Me.MC3_LoseEventReqAddBtn.Tag = "2"
        Me.MC3_LoseEventReqAddBtn.Text = "追加"
        Me.MC3_LoseEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinEventReqSettingField
        '
        Me.MC3_WinEventReqSettingField.Controls.Add(Me.MC3_WinEventReqList)
        Me.MC3_WinEventReqSettingField.Controls.Add(Me.MC3_WinEventReqDelBtn)
        Me.MC3_WinEventReqSettingField.Controls.Add(Me.MC3_WinEventReqEditBtn)
        Me.MC3_WinEventReqSettingField.Controls.Add(Me.MC3_WinEventReqAddBtn)
        Me.MC3_WinEventReqSettingField.Location = New System.Drawing.Point(7, 19)
        Me.MC3_WinEventReqSettingField.Name = "MC3_WinEventReqSettingField"
        Me.MC3_WinEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC3_WinEventReqSettingField.TabIndex = 0
        Me.MC3_WinEventReqSettingField.TabStop = False
        Me.MC3_WinEventReqSettingField.Text = "入力成功時（キャラクターのライフが対象）"
        '
        'MC3_WinEventReqList
        '
        Me.MC3_WinEventReqList.AllowUserToAddRows = False
        Me.MC3_WinEventReqList.AllowUserToDeleteRows = False
        Me.MC3_WinEventReqList.AllowUserToResizeColumns = False
        Me.MC3_WinEventReqList.AllowUserToResizeRows = False
        Me.MC3_WinEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC3_WinEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC3_WinEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC3_WinEventReqList_Life_Sort, Me.MC3_WinEventReqList_Life, Me.MC3_WinEventReqList_EventName})
        Me.MC3_WinEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC3_WinEventReqList.MultiSelect = False
        Me.MC3_WinEventReqList.Name = "MC3_WinEventReqList"
        Me.MC3_WinEventReqList.ReadOnly = True
        Me.MC3_WinEventReqList.RowHeadersVisible = False
        Me.MC3_WinEventReqList.RowTemplate.Height = 21
        Me.MC3_WinEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC3_WinEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC3_WinEventReqList.StandardTab = True
        Me.MC3_WinEventReqList.TabIndex = 0
        Me.MC3_WinEventReqList.Tag = "2"
        '
        'MC3_WinEventReqList_Life_Sort
        '
        Me.MC3_WinEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC3_WinEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC3_WinEventReqList_Life_Sort.Name = "MC3_WinEventReqList_Life_Sort"
        Me.MC3_WinEventReqList_Life_Sort.ReadOnly = True
        Me.MC3_WinEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC3_WinEventReqList_Life_Sort.Visible = False
        '
        'MC3_WinEventReqList_Life
        '
        Me.MC3_WinEventReqList_Life.FillWeight = 87.78377!
        Me.MC3_WinEventReqList_Life.HeaderText = "ライフ数"
        Me.MC3_WinEventReqList_Life.Name = "MC3_WinEventReqList_Life"
        Me.MC3_WinEventReqList_Life.ReadOnly = True
        Me.MC3_WinEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC3_WinEventReqList_EventName
        '
        Me.MC3_WinEventReqList_EventName.FillWeight = 166.5309!
        Me.MC3_WinEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC3_WinEventReqList_EventName.Name = "MC3_WinEventReqList_EventName"
        Me.MC3_WinEventReqList_EventName.ReadOnly = True
        Me.MC3_WinEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC3_WinEventReqDelBtn
        '
        Me.MC3_WinEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC3_WinEventReqDelBtn.Name = "MC3_WinEventReqDelBtn"
        Me.MC3_WinEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinEventReqDelBtn.TabIndex = 3
        Me.MC3_WinEventReqDelBtn.Tag = "2"
        Me.MC3_WinEventReqDelBtn.Text = "削除"
        Me.MC3_WinEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinEventReqEditBtn
        '
        Me.MC3_WinEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC3_WinEventReqEditBtn.Name = "MC3_WinEventReqEditBtn"
        Me.MC3_WinEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinEventReqEditBtn.TabIndex = 2
        Me.MC3_WinEventReqEditBtn.Tag = "2"
        Me.MC3_WinEventReqEditBtn.Text = "編集"
        Me.MC3_WinEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinEventReqAddBtn
        '
        Me.MC3_WinEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC3_WinEventReqAddBtn.Name = "MC3_WinEventReqAddBtn"
        Me.MC3_WinEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinEventReqAddBtn.TabIndex = 1
        Me.MC3_WinEventReqAddBtn.Tag = "2"
        Me.MC3_WinEventReqAddBtn.Text = "追加"
        Me.MC3_WinEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseSettingField
        '
        Me.MC3_LoseSettingField.Controls.Add(Me.MC3_LoseMsgField)
        Me.MC3_LoseSettingField.Controls.Add(Me.MC3_LoseGraphicsField)
        Me.MC3_LoseSettingField.Location = New System.Drawing.Point(7, 650)
        Me.MC3_LoseSettingField.Name = "MC3_LoseSettingField"
        Me.MC3_LoseSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC3_LoseSettingField.TabIndex = 3
        Me.MC3_LoseSettingField.TabStop = False
        Me.MC3_LoseSettingField.Text = "入力失敗時"
        '
        'MC3_LoseMsgField
        '
        Me.MC3_LoseMsgField.Controls.Add(Me.MC3_LoseVoiceField)
        Me.MC3_LoseMsgField.Controls.Add(Me.MC3_LoseTextField)
        Me.MC3_LoseMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC3_LoseMsgField.Name = "MC3_LoseMsgField"
        Me.MC3_LoseMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC3_LoseMsgField.TabIndex = 1
        Me.MC3_LoseMsgField.TabStop = False
        Me.MC3_LoseMsgField.Text = "メッセージ"
        '
        'MC3_LoseVoiceField
        '
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice3SetBtn)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice2SetBtn)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice1SetBtn)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice3Txt)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice2Txt)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice1Txt)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice3Label)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice2Label)
        Me.MC3_LoseVoiceField.Controls.Add(Me.MC3_LoseVoice1Label)
        Me.MC3_LoseVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC3_LoseVoiceField.Name = "MC3_LoseVoiceField"
        Me.MC3_LoseVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC3_LoseVoiceField.TabIndex = 1
        Me.MC3_LoseVoiceField.TabStop = False
        Me.MC3_LoseVoiceField.Text = "音声"
        '
        'MC3_LoseVoice3SetBtn
        '
        Me.MC3_LoseVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC3_LoseVoice3SetBtn.Name = "MC3_LoseVoice3SetBtn"
        Me.MC3_LoseVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseVoice3SetBtn.TabIndex = 8
        Me.MC3_LoseVoice3SetBtn.Tag = "2_2"
        Me.MC3_LoseVoice3SetBtn.Text = "設定..."
        Me.MC3_LoseVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseVoice2SetBtn
        '
        Me.MC3_LoseVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC3_LoseVoice2SetBtn.Name = "MC3_LoseVoice2SetBtn"
        Me.MC3_LoseVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseVoice2SetBtn.TabIndex = 5
        Me.MC3_LoseVoice2SetBtn.Tag = "2_1"
        Me.MC3_LoseVoice2SetBtn.Text = "設定..."
        Me.MC3_LoseVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseVoice1SetBtn
        '
        Me.MC3_LoseVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC3_LoseVoice1SetBtn.Name = "MC3_LoseVoice1SetBtn"
        Me.MC3_LoseVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseVoice1SetBtn.TabIndex = 2
        Me.MC3_LoseVoice1SetBtn.Tag = "2_0"
        Me.MC3_LoseVoice1SetBtn.Text = "設定..."
        Me.MC3_LoseVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseVoice3Txt
        '
        Me.MC3_LoseVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC3_LoseVoice3Txt.Name = "MC3_LoseVoice3Txt"
        Me.MC3_LoseVoice3Txt.ReadOnly = True
        Me.MC3_LoseVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC3_LoseVoice3Txt.TabIndex = 7
        Me.MC3_LoseVoice3Txt.Tag = "2_2"
        '
        'MC3_LoseVoice2Txt
        '
        Me.MC3_LoseVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC3_LoseVoice2Txt.Name = "MC3_LoseVoice2Txt"
        Me.MC3_LoseVoice2Txt.ReadOnly = True
        Me.MC3_LoseVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC3_LoseVoice2Txt.TabIndex = 4
        Me.MC3_LoseVoice2Txt.Tag = "2_1"
        '
        'MC3_LoseVoice1Txt
        '
        Me.MC3_LoseVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC3_LoseVoice1Txt.Name = "MC3_LoseVoice1Txt"
        Me.MC3_LoseVoice1Txt.ReadOnly = True
        Me.MC3_LoseVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC3_LoseVoice1Txt.TabIndex = 1
        Me.MC3_LoseVoice1Txt.Tag = "2_0"
        '
        'MC3_LoseVoice3Label
        '
        Me.MC3_LoseVoice3Label.AutoSize = True
        Me.MC3_LoseVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC3_LoseVoice3Label.Name = "MC3_LoseVoice3Label"
        Me.MC3_LoseVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_LoseVoice3Label.TabIndex = 6
        Me.MC3_LoseVoice3Label.Text = "3："
        '
        'MC3_LoseVoice2Label
        '
        Me.MC3_LoseVoice2Label.AutoSize = True
        Me.MC3_LoseVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC3_LoseVoice2Label.Name = "MC3_LoseVoice2Label"
        Me.MC3_LoseVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_LoseVoice2Label.TabIndex = 3
        Me.MC3_LoseVoice2Label.Text = "2："
        '
        'MC3_LoseVoice1Label
        '
        Me.MC3_LoseVoice1Label.AutoSize = True
        Me.MC3_LoseVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC3_LoseVoice1Label.Name = "MC3_LoseVoice1Label"
        Me.MC3_LoseVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_LoseVoice1Label.TabIndex = 0
        Me.MC3_LoseVoice1Label.Text = "1："
        '
        'MC3_LoseTextField
        '
        Me.MC3_LoseTextField.Controls.Add(Me.MC3_LoseMsg3Txt)
        Me.MC3_LoseTextField.Controls.Add(Me.MC3_LoseMsg2Txt)
        Me.MC3_LoseTextField.Controls.Add(Me.MC3_LoseMsg1Txt)
        Me.MC3_LoseTextField.Controls.Add(Me.MC3_LoseMsg3Label)
        Me.MC3_LoseTextField.Controls.Add(Me.MC3_LoseMsg2Label)
        Me.MC3_LoseTextField.Controls.Add(Me.MC3_LoseMsg1Label)
        Me.MC3_LoseTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC3_LoseTextField.Name = "MC3_LoseTextField"
        Me.MC3_LoseTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC3_LoseTextField.TabIndex = 0
        Me.MC3_LoseTextField.TabStop = False
        Me.MC3_LoseTextField.Text = "テキスト"
        '
        'MC3_LoseMsg3Txt
        '
        Me.MC3_LoseMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC3_LoseMsg3Txt.Multiline = True
        Me.MC3_LoseMsg3Txt.Name = "MC3_LoseMsg3Txt"
        Me.MC3_LoseMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC3_LoseMsg3Txt.TabIndex = 5
        Me.MC3_LoseMsg3Txt.Tag = "2_2"
        '
        'MC3_LoseMsg2Txt
        '
        Me.MC3_LoseMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC3_LoseMsg2Txt.Multiline = True
        Me.MC3_LoseMsg2Txt.Name = "MC3_LoseMsg2Txt"
        Me.MC3_LoseMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC3_LoseMsg2Txt.TabIndex = 3
        Me.MC3_LoseMsg2Txt.Tag = "2_1"
        '
        'MC3_LoseMsg1Txt
        '
        Me.MC3_LoseMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC3_LoseMsg1Txt.Multiline = True
        Me.MC3_LoseMsg1Txt.Name = "MC3_LoseMsg1Txt"
        Me.MC3_LoseMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC3_LoseMsg1Txt.TabIndex = 1
        Me.MC3_LoseMsg1Txt.Tag = "2_0"
        '
        'MC3_LoseMsg3Label
        '
        Me.MC3_LoseMsg3Label.AutoSize = True
        Me.MC3_LoseMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC3_LoseMsg3Label.Name = "MC3_LoseMsg3Label"
        Me.MC3_LoseMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_LoseMsg3Label.TabIndex = 4
        Me.MC3_LoseMsg3Label.Text = "3："
        '
        'MC3_LoseMsg2Label
        '
        Me.MC3_LoseMsg2Label.AutoSize = True
        Me.MC3_LoseMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC3_LoseMsg2Label.Name = "MC3_LoseMsg2Label"
        Me.MC3_LoseMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_LoseMsg2Label.TabIndex = 2
        Me.MC3_LoseMsg2Label.Text = "2："
        '
        'MC3_LoseMsg1Label
        '
        Me.MC3_LoseMsg1Label.AutoSize = True
        Me.MC3_LoseMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC3_LoseMsg1Label.Name = "MC3_LoseMsg1Label"
        Me.MC3_LoseMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_LoseMsg1Label.TabIndex = 0
        Me.MC3_LoseMsg1Label.Text = "1："
        '
        'MC3_LoseGraphicsField
        '
        Me.MC3_LoseGraphicsField.Controls.Add(Me.MC3_LoseFaceImgSetBtn)
        Me.MC3_LoseGraphicsField.Controls.Add(Me.MC3_LoseFaceImgTxt)
        Me.MC3_LoseGraphicsField.Controls.Add(Me.MC3_LoseFaceImgLabel)
        Me.MC3_LoseGraphicsField.Controls.Add(Me.MC3_LoseImgSetBtn)
        Me.MC3_LoseGraphicsField.Controls.Add(Me.MC3_LoseImgTxt)
        Me.MC3_LoseGraphicsField.Controls.Add(Me.MC3_LoseImgLabel)
        Me.MC3_LoseGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC3_LoseGraphicsField.Name = "MC3_LoseGraphicsField"
        Me.MC3_LoseGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC3_LoseGraphicsField.TabIndex = 0
        Me.MC3_LoseGraphicsField.TabStop = False
        Me.MC3_LoseGraphicsField.Text = "グラフィック"
        '
        'MC3_LoseFaceImgSetBtn
        '
        Me.MC3_LoseFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC3_LoseFaceImgSetBtn.Name = "MC3_LoseFaceImgSetBtn"
        Me.MC3_LoseFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseFaceImgSetBtn.TabIndex = 5
        Me.MC3_LoseFaceImgSetBtn.Tag = "2"
        Me.MC3_LoseFaceImgSetBtn.Text = "設定..."
        Me.MC3_LoseFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseFaceImgTxt
        '
        Me.MC3_LoseFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_LoseFaceImgTxt.Name = "MC3_LoseFaceImgTxt"
        Me.MC3_LoseFaceImgTxt.ReadOnly = True
        Me.MC3_LoseFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC3_LoseFaceImgTxt.TabIndex = 4
        Me.MC3_LoseFaceImgTxt.Tag = "2"
        '
        'MC3_LoseFaceImgLabel
        '
        Me.MC3_LoseFaceImgLabel.AutoSize = True
        Me.MC3_LoseFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_LoseFaceImgLabel.Name = "MC3_LoseFaceImgLabel"
        Me.MC3_LoseFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_LoseFaceImgLabel.TabIndex = 3
        Me.MC3_LoseFaceImgLabel.Text = "フェイス："
        '
        'MC3_LoseImgSetBtn
        '
        Me.MC3_LoseImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC3_LoseImgSetBtn.Name = "MC3_LoseImgSetBtn"
        Me.MC3_LoseImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_LoseImgSetBtn.TabIndex = 2
        Me.MC3_LoseImgSetBtn.Tag = "2"
        Me.MC3_LoseImgSetBtn.Text = "設定..."
        Me.MC3_LoseImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_LoseImgTxt
        '
        Me.MC3_LoseImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_LoseImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_LoseImgTxt.Name = "MC3_LoseImgTxt"
        Me.MC3_LoseImgTxt.ReadOnly = True
        Me.MC3_LoseImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC3_LoseImgTxt.TabIndex = 1
        Me.MC3_LoseImgTxt.Tag = "2"
        '
        'MC3_LoseImgLabel
        '
        Me.MC3_LoseImgLabel.AutoSize = True
        Me.MC3_LoseImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_LoseImgLabel.Name = "MC3_LoseImgLabel"
        Me.MC3_LoseImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_LoseImgLabel.TabIndex = 0
        Me.MC3_LoseImgLabel.Text = "メイン："
        '
        'MC3_WinSettingField
        '
        Me.MC3_WinSettingField.Controls.Add(Me.MC3_WinMsgField)
        Me.MC3_WinSettingField.Controls.Add(Me.MC3_WinGraphicsField)
        Me.MC3_WinSettingField.Location = New System.Drawing.Point(7, 318)
        Me.MC3_WinSettingField.Name = "MC3_WinSettingField"
        Me.MC3_WinSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC3_WinSettingField.TabIndex = 2
        Me.MC3_WinSettingField.TabStop = False
        Me.MC3_WinSettingField.Text = "入力成功時"
        '
        'MC3_WinMsgField
        '
        Me.MC3_WinMsgField.Controls.Add(Me.MC3_WinVoiceField)
        Me.MC3_WinMsgField.Controls.Add(Me.MC3_WinTextField)
        Me.MC3_WinMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC3_WinMsgField.Name = "MC3_WinMsgField"
        Me.MC3_WinMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC3_WinMsgField.TabIndex = 1
        Me.MC3_WinMsgField.TabStop = False
        Me.MC3_WinMsgField.Text = "メッセージ"
        '
        'MC3_WinVoiceField
        '
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice3SetBtn)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice2SetBtn)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice1SetBtn)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice3Txt)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice2Txt)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice1Txt)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice3Label)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice2Label)
        Me.MC3_WinVoiceField.Controls.Add(Me.MC3_WinVoice1Label)
        Me.MC3_WinVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC3_WinVoiceField.Name = "MC3_WinVoiceField"
        Me.MC3_WinVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC3_WinVoiceField.TabIndex = 1
        Me.MC3_WinVoiceField.TabStop = False
        Me.MC3_WinVoiceField.Text = "音声"
        '
        'MC3_WinVoice3SetBtn
        '
        Me.MC3_WinVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC3_WinVoice3SetBtn.Name = "MC3_WinVoice3SetBtn"
        Me.MC3_WinVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinVoice3SetBtn.TabIndex = 8
        Me.MC3_WinVoice3SetBtn.Tag = "2_2"
        Me.MC3_WinVoice3SetBtn.Text = "設定..."
        Me.MC3_WinVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinVoice2SetBtn
        '
        Me.MC3_WinVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC3_WinVoice2SetBtn.Name = "MC3_WinVoice2SetBtn"
        Me.MC3_WinVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinVoice2SetBtn.TabIndex = 5
        Me.MC3_WinVoice2SetBtn.Tag = "2_1"
        Me.MC3_WinVoice2SetBtn.Text = "設定..."
        Me.MC3_WinVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinVoice1SetBtn
        '
        Me.MC3_WinVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC3_WinVoice1SetBtn.Name = "MC3_WinVoice1SetBtn"
        Me.MC3_WinVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_WinVoice1SetBtn.TabIndex = 2
        Me.MC3_WinVoice1SetBtn.Tag = "2_0"
        Me.MC3_WinVoice1SetBtn.Text = "設定..."
        Me.MC3_WinVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_WinVoice3Txt
        '
        Me.MC3_WinVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC3_WinVoice3Txt.Name = "MC3_WinVoice3Txt"
        Me.MC3_WinVoice3Txt.ReadOnly = True
        Me.MC3_WinVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC3_WinVoice3Txt.TabIndex = 7
        Me.MC3_WinVoice3Txt.Tag = "2_2"
        '
        'MC3_WinVoice2Txt
        '
        Me.MC3_WinVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC3_WinVoice2Txt.Name = "MC3_WinVoice2Txt"
        Me.MC3_WinVoice2Txt.ReadOnly = True
        Me.MC3_WinVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC3_WinVoice2Txt.TabIndex = 4
        Me.MC3_WinVoice2Txt.Tag = "2_1"
        '
        'MC3_WinVoice1Txt
        '
        Me.MC3_WinVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC3_WinVoice1Txt.Name = "MC3_WinVoice1Txt"
        Me.MC3_WinVoice1Txt.ReadOnly = True
        Me.MC3_WinVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC3_WinVoice1Txt.TabIndex = 1
        Me.MC3_WinVoice1Txt.Tag = "2_0"
        '
        'MC3_WinVoice3Label
        '
        Me.MC3_WinVoice3Label.AutoSize = True
        Me.MC3_WinVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC3_WinVoice3Label.Name = "MC3_WinVoice3Label"
        Me.MC3_WinVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_WinVoice3Label.TabIndex = 6
        Me.MC3_WinVoice3Label.Text = "3："
        '
        'MC3_WinVoice2Label
        '
        Me.MC3_WinVoice2Label.AutoSize = True
        Me.MC3_WinVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC3_WinVoice2Label.Name = "MC3_WinVoice2Label"
        Me.MC3_WinVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_WinVoice2Label.TabIndex = 3
        Me.MC3_WinVoice2Label.Text = "2："
        '
        'MC3_WinVoice1Label
        '
        Me.MC3_WinVoice1Label.AutoSize = True
        Me.MC3_WinVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC3_WinVoice1Label.Name = "MC3_WinVoice1Label"
        Me.MC3_WinVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC3_WinVoice1Label.TabIndex = 0
        Me.MC3_WinVoice1Label.Text = "1："
        '
        'MC3_WinTextField
        '
        Me.MC3_WinTextField.Controls.Add(Me.MC3_WinMsg3Txt)
        Me.MC3_WinTextField.Controls.Add(Me.MC3_WinMsg2Txt)
        Me.MC3_WinTextField.Controls.Add(Me.MC3_WinMsg1Txt)
        Me.MC3_WinTextField.Controls.Add(Me.MC3_WinMsg3Label)
        Me.MC3_WinTextField.Controls.Add(Me.MC3_WinMsg2Label)
        Me.MC3_WinTextField.Controls.Add(Me.MC3_WinMsg1Label)
        Me.MC3_WinTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC3_WinTextField.Name = "MC3_WinTextField"
        Me.MC3_WinTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC3_WinTextField.TabIndex = 0
        Me.MC3_WinTextField.TabStop = False
        Me.MC3_WinTextField.Text = "テキスト"
        '
        'MC3_WinMsg3Txt
        '
        Me.MC3_WinMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_WinMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC3_WinMsg3Txt.Multiline = True
        Me.MC3_WinMsg3Txt.Name = "MC3_WinMsg3Txt"
        Me.MC3_WinMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC3_WinMsg3Txt.TabIndex = 5
        Me.MC3_WinMsg3Txt.Tag = "2_2"
        '
        'MC3_WinMsg2Txt
        '
        Me.MC3_WinMsg2Txt.BackColor = System.Drawing.SystemColors.Window
    End Sub

End Class
