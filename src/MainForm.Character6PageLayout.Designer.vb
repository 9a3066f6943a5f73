Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.MC5_DefFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC5_DefFaceImgSetBtn.Name = "MC5_DefFaceImgSetBtn"
        Me.MC5_DefFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_DefFaceImgSetBtn.TabIndex = 5
        Me.MC5_DefFaceImgSetBtn.Tag = "4"
        Me.MC5_DefFaceImgSetBtn.Text = "設定..."
        Me.MC5_DefFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_DefFaceImgTxt
        '
        Me.MC5_DefFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_DefFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC5_DefFaceImgTxt.Name = "MC5_DefFaceImgTxt"
        Me.MC5_DefFaceImgTxt.ReadOnly = True
        Me.MC5_DefFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC5_DefFaceImgTxt.TabIndex = 4
        Me.MC5_DefFaceImgTxt.Tag = "4"
        '
        'MC5_DefFaceImgLabel
        '
        Me.MC5_DefFaceImgLabel.AutoSize = True
        Me.MC5_DefFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC5_DefFaceImgLabel.Name = "MC5_DefFaceImgLabel"
        Me.MC5_DefFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC5_DefFaceImgLabel.TabIndex = 3
        Me.MC5_DefFaceImgLabel.Text = "フェイス："
        '
        'MC5_DefaultImgSetBtn
        '
        Me.MC5_DefaultImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC5_DefaultImgSetBtn.Name = "MC5_DefaultImgSetBtn"
        Me.MC5_DefaultImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_DefaultImgSetBtn.TabIndex = 2
        Me.MC5_DefaultImgSetBtn.Tag = "4"
        Me.MC5_DefaultImgSetBtn.Text = "設定..."
        Me.MC5_DefaultImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_DefaultImgTxt
        '
        Me.MC5_DefaultImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_DefaultImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC5_DefaultImgTxt.Name = "MC5_DefaultImgTxt"
        Me.MC5_DefaultImgTxt.ReadOnly = True
        Me.MC5_DefaultImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC5_DefaultImgTxt.TabIndex = 1
        Me.MC5_DefaultImgTxt.Tag = "4"
        '
        'MC5_DefaultImgLabel
        '
        Me.MC5_DefaultImgLabel.AutoSize = True
        Me.MC5_DefaultImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC5_DefaultImgLabel.Name = "MC5_DefaultImgLabel"
        Me.MC5_DefaultImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC5_DefaultImgLabel.TabIndex = 0
        Me.MC5_DefaultImgLabel.Text = "メイン："
        '
        'MF_Char6Page
        '
        Me.MF_Char6Page.Controls.Add(Me.MC6_SplitContainer)
        Me.MF_Char6Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char6Page.Name = "MF_Char6Page"
        Me.MF_Char6Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char6Page.TabIndex = 8
        Me.MF_Char6Page.Text = "キャラクター6"
        Me.MF_Char6Page.UseVisualStyleBackColor = True
        '
        'MC6_SplitContainer
        '
        Me.MC6_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC6_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC6_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC6_SplitContainer.Name = "MC6_SplitContainer"
        '
        'MC6_SplitContainer.Panel1
        '
        Me.MC6_SplitContainer.Panel1.Controls.Add(Me.MC6_ImageField)
        '
        'MC6_SplitContainer.Panel2
        '
        Me.MC6_SplitContainer.Panel2.Controls.Add(Me.MC6_PropertyField)
        Me.MC6_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC6_SplitContainer.SplitterDistance = 505
        Me.MC6_SplitContainer.TabIndex = 0
        '
        'MC6_ImageField
        '
        Me.MC6_ImageField.Controls.Add(Me.MC6_ImgFieldPanel)
        Me.MC6_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC6_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC6_ImageField.Name = "MC6_ImageField"
        Me.MC6_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC6_ImageField.TabIndex = 0
        Me.MC6_ImageField.TabStop = False
        Me.MC6_ImageField.Text = "イメージ"
        '
        'MC6_ImgFieldPanel
        '
        Me.MC6_ImgFieldPanel.AutoScroll = True
        Me.MC6_ImgFieldPanel.Controls.Add(Me.MC6_ImagePanel)
        Me.MC6_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC6_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC6_ImgFieldPanel.Name = "MC6_ImgFieldPanel"
        Me.MC6_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC6_ImgFieldPanel.TabIndex = 0
        '
        'MC6_ImagePanel
        '
        Me.MC6_ImagePanel.AutoScroll = True
        Me.MC6_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_LifeCountPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_LimitBarPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_C_NamePic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_P_NamePic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_C_LifeGaugePic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_P_LifeGaugePic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_C_LifeGaugeBgPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_P_LifeGaugeBgPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_InputWndPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_TempFacePic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_TempMainPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_FacePic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_MsgWndPic)
        Me.MC6_ImagePanel.Controls.Add(Me.MC6_MainPic)
        Me.MC6_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC6_ImagePanel.Name = "MC6_ImagePanel"
        Me.MC6_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC6_ImagePanel.TabIndex = 0
        '
        'MC6_LifeCountPic
        '
        Me.MC6_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        Me.MC6_LifeCountPic.Name = "MC6_LifeCountPic"
        Me.MC6_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_LifeCountPic.TabIndex = 178
        Me.MC6_LifeCountPic.TabStop = False
        Me.MC6_LifeCountPic.Visible = False
        '
        'MC6_LimitBarPic
        '
        Me.MC6_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        Me.MC6_LimitBarPic.Name = "MC6_LimitBarPic"
        Me.MC6_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_LimitBarPic.TabIndex = 177
        Me.MC6_LimitBarPic.TabStop = False
        Me.MC6_LimitBarPic.Visible = False
        '
        'MC6_C_NamePic
        '
        Me.MC6_C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_C_NamePic.Location = New System.Drawing.Point(183, 4)
        Me.MC6_C_NamePic.Name = "MC6_C_NamePic"
        Me.MC6_C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_C_NamePic.TabIndex = 176
        Me.MC6_C_NamePic.TabStop = False
        Me.MC6_C_NamePic.Visible = False
        '
        'MC6_P_NamePic
        '
        Me.MC6_P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_P_NamePic.Location = New System.Drawing.Point(75, 4)
        Me.MC6_P_NamePic.Name = "MC6_P_NamePic"
        Me.MC6_P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_P_NamePic.TabIndex = 175
        Me.MC6_P_NamePic.TabStop = False
        Me.MC6_P_NamePic.Visible = False
        '
        'MC6_C_LifeGaugePic
        '
        Me.MC6_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        Me.MC6_C_LifeGaugePic.Name = "MC6_C_LifeGaugePic"
        Me.MC6_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_C_LifeGaugePic.TabIndex = 174
        Me.MC6_C_LifeGaugePic.TabStop = False
        '
        'MC6_P_LifeGaugePic
        '
        Me.MC6_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        Me.MC6_P_LifeGaugePic.Name = "MC6_P_LifeGaugePic"
        Me.MC6_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_P_LifeGaugePic.TabIndex = 172
        Me.MC6_P_LifeGaugePic.TabStop = False
        '
        'MC6_C_LifeGaugeBgPic
        '
        Me.MC6_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        Me.MC6_C_LifeGaugeBgPic.Name = "MC6_C_LifeGaugeBgPic"
        Me.MC6_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_C_LifeGaugeBgPic.TabIndex = 173
        Me.MC6_C_LifeGaugeBgPic.TabStop = False
        '
        'MC6_P_LifeGaugeBgPic
        '
        Me.MC6_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        Me.MC6_P_LifeGaugeBgPic.Name = "MC6_P_LifeGaugeBgPic"
        Me.MC6_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_P_LifeGaugeBgPic.TabIndex = 171
        Me.MC6_P_LifeGaugeBgPic.TabStop = False
        Me.MC6_P_LifeGaugeBgPic.Visible = False
        '
        'MC6_InputWndPic
        '
        Me.MC6_InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_InputWndPic.Location = New System.Drawing.Point(3, 40)
        Me.MC6_InputWndPic.Name = "MC6_InputWndPic"
        Me.MC6_InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_InputWndPic.TabIndex = 169
        Me.MC6_InputWndPic.TabStop = False
        '
        'MC6_TempFacePic
        '
        Me.MC6_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_TempFacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC6_TempFacePic.Name = "MC6_TempFacePic"
        Me.MC6_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC6_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_TempFacePic.TabIndex = 132
        Me.MC6_TempFacePic.TabStop = False
        Me.MC6_TempFacePic.Tag = "0"
        Me.MC6_TempFacePic.Visible = False
        '
        'MC6_TempMainPic
        '
        Me.MC6_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_TempMainPic.Location = New System.Drawing.Point(3, 76)
        Me.MC6_TempMainPic.Name = "MC6_TempMainPic"
        Me.MC6_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC6_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_TempMainPic.TabIndex = 119
        Me.MC6_TempMainPic.TabStop = False
        Me.MC6_TempMainPic.Visible = False
        '
        'MC6_FacePic
        '
        Me.MC6_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC6_FacePic.Name = "MC6_FacePic"
        Me.MC6_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC6_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_FacePic.TabIndex = 83
        Me.MC6_FacePic.TabStop = False
        Me.MC6_FacePic.Tag = "0"
        '
        'MC6_MsgWndPic
        '
        Me.MC6_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC6_MsgWndPic.Name = "MC6_MsgWndPic"
        Me.MC6_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC6_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_MsgWndPic.TabIndex = 82
        Me.MC6_MsgWndPic.TabStop = False
        Me.MC6_MsgWndPic.Tag = "0"
        '
        'MC6_MainPic
        '
        Me.MC6_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC6_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC6_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC6_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC6_MainPic.Name = "MC6_MainPic"
        Me.MC6_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC6_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC6_MainPic.TabIndex = 118
        Me.MC6_MainPic.TabStop = False
        Me.MC6_MainPic.Tag = "0"
        '
        'MC6_PropertyField
        '
        Me.MC6_PropertyField.Controls.Add(Me.MC6_PropertyPanel)
        Me.MC6_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC6_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC6_PropertyField.Name = "MC6_PropertyField"
        Me.MC6_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC6_PropertyField.TabIndex = 0
        Me.MC6_PropertyField.TabStop = False
        Me.MC6_PropertyField.Text = "プロパティ"
        '
        'MC6_PropertyPanel
        '
        Me.MC6_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MC6_PropertyPanel.AutoScroll = True
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_DummyField)
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_EventReqSettingField)
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_LoseSettingField)
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_WinSettingField)
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_LevelSettingField)
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_PrevField)
        Me.MC6_PropertyPanel.Controls.Add(Me.MC6_BasicSettingField)
        Me.MC6_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC6_PropertyPanel.Name = "MC6_PropertyPanel"
        Me.MC6_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC6_PropertyPanel.TabIndex = 0
        '
        'MC6_DummyField
        '
        Me.MC6_DummyField.Location = New System.Drawing.Point(149, 1402)
        Me.MC6_DummyField.Name = "MC6_DummyField"
        Me.MC6_DummyField.Size = New System.Drawing.Size(101, 60)
        Me.MC6_DummyField.TabIndex = 6
        Me.MC6_DummyField.TabStop = False
        '
        'MC6_EventReqSettingField
        '
        Me.MC6_EventReqSettingField.Controls.Add(Me.MC6_LoseEventReqSettingField)
        Me.MC6_EventReqSettingField.Controls.Add(Me.MC6_WinEventReqSettingField)
        Me.MC6_EventReqSettingField.Location = New System.Drawing.Point(7, 982)
        Me.MC6_EventReqSettingField.Name = "MC6_EventReqSettingField"
        Me.MC6_EventReqSettingField.Size = New System.Drawing.Size(243, 414)
        Me.MC6_EventReqSettingField.TabIndex = 4
        Me.MC6_EventReqSettingField.TabStop = False
        Me.MC6_EventReqSettingField.Text = "イベント発生条件"
        '
        'MC6_LoseEventReqSettingField
        '
        Me.MC6_LoseEventReqSettingField.Controls.Add(Me.MC6_LoseEventReqList)
        Me.MC6_LoseEventReqSettingField.Controls.Add(Me.MC6_LoseEventReqDelBtn)
        Me.MC6_LoseEventReqSettingField.Controls.Add(Me.MC6_LoseEventReqEditBtn)
        Me.MC6_LoseEventReqSettingField.Controls.Add(Me.MC6_LoseEventReqAddBtn)
        Me.MC6_LoseEventReqSettingField.Location = New System.Drawing.Point(7, 217)
        Me.MC6_LoseEventReqSettingField.Name = "MC6_LoseEventReqSettingField"
        Me.MC6_LoseEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC6_LoseEventReqSettingField.TabIndex = 1
        Me.MC6_LoseEventReqSettingField.TabStop = False
        Me.MC6_LoseEventReqSettingField.Text = "入力失敗時（プレイヤーのライフが対象）"
        '
        'MC6_LoseEventReqList
        '
        Me.MC6_LoseEventReqList.AllowUserToAddRows = False
        Me.MC6_LoseEventReqList.AllowUserToDeleteRows = False
        Me.MC6_LoseEventReqList.AllowUserToResizeColumns = False
        Me.MC6_LoseEventReqList.AllowUserToResizeRows = False
        Me.MC6_LoseEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC6_LoseEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC6_LoseEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC6_LoseEventReqList_Life_Sort, Me.MC6_LoseEventReqList_Life, Me.MC6_LoseEventReqList_EventName})
        Me.MC6_LoseEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC6_LoseEventReqList.MultiSelect = False
        Me.MC6_LoseEventReqList.Name = "MC6_LoseEventReqList"
        Me.MC6_LoseEventReqList.ReadOnly = True
        Me.MC6_LoseEventReqList.RowHeadersVisible = False
        Me.MC6_LoseEventReqList.RowTemplate.Height = 21
        Me.MC6_LoseEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC6_LoseEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC6_LoseEventReqList.StandardTab = True
        Me.MC6_LoseEventReqList.TabIndex = 0
        Me.MC6_LoseEventReqList.Tag = "5"
        '
        'MC6_LoseEventReqList_Life_Sort
        '
        Me.MC6_LoseEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC6_LoseEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC6_LoseEventReqList_Life_Sort.Name = "MC6_LoseEventReqList_Life_Sort"
        Me.MC6_LoseEventReqList_Life_Sort.ReadOnly = True
        Me.MC6_LoseEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC6_LoseEventReqList_Life_Sort.Visible = False
        '
        'MC6_LoseEventReqList_Life
        '
        Me.MC6_LoseEventReqList_Life.FillWeight = 87.78377!
        Me.MC6_LoseEventReqList_Life.HeaderText = "ライフ数"
        Me.MC6_LoseEventReqList_Life.Name = "MC6_LoseEventReqList_Life"
        Me.MC6_LoseEventReqList_Life.ReadOnly = True
        Me.MC6_LoseEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC6_LoseEventReqList_EventName
        '
        Me.MC6_LoseEventReqList_EventName.FillWeight = 166.5309!
        Me.MC6_LoseEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC6_LoseEventReqList_EventName.Name = "MC6_LoseEventReqList_EventName"
        Me.MC6_LoseEventReqList_EventName.ReadOnly = True
        Me.MC6_LoseEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC6_LoseEventReqDelBtn
        '
        Me.MC6_LoseEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC6_LoseEventReqDelBtn.Name = "MC6_LoseEventReqDelBtn"
        Me.MC6_LoseEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseEventReqDelBtn.TabIndex = 3
        Me.MC6_LoseEventReqDelBtn.Tag = "5"
        Me.MC6_LoseEventReqDelBtn.Text = "削除"
        Me.MC6_LoseEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseEventReqEditBtn
        '
        Me.MC6_LoseEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC6_LoseEventReqEditBtn.Name = "MC6_LoseEventReqEditBtn"
        Me.MC6_LoseEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseEventReqEditBtn.TabIndex = 2
        Me.MC6_LoseEventReqEditBtn.Tag = "5"
        Me.MC6_LoseEventReqEditBtn.Text = "編集"
        Me.MC6_LoseEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseEventReqAddBtn
        '
        Me.MC6_LoseEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC6_LoseEventReqAddBtn.Name = "MC6_LoseEventReqAddBtn"
        Me.MC6_LoseEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseEventReqAddBtn.TabIndex = 1
        Me.MC6_LoseEventReqAddBtn.Tag = "5"
        Me.MC6_LoseEventReqAddBtn.Text = "追加"
        Me.MC6_LoseEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC6_WinEventReqSettingField
        '
        Me.MC6_WinEventReqSettingField.Controls.Add(Me.MC6_WinEventReqList)
        Me.MC6_WinEventReqSettingField.Controls.Add(Me.MC6_WinEventDelBtn)
        Me.MC6_WinEventReqSettingField.Controls.Add(Me.MC6_WinEventReqEditBtn)
        Me.MC6_WinEventReqSettingField.Controls.Add(Me.MC6_WinEventReqAddBtn)
        Me.MC6_WinEventReqSettingField.Location = New System.Drawing.Point(7, 19)
        Me.MC6_WinEventReqSettingField.Name = "MC6_WinEventReqSettingField"
        Me.MC6_WinEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC6_WinEventReqSettingField.TabIndex = 0
        Me.MC6_WinEventReqSettingField.TabStop = False
        Me.MC6_WinEventReqSettingField.Text = "入力成功時（キャラクターのライフが対象）"
        '
        'MC6_WinEventReqList
        '
        Me.MC6_WinEventReqList.AllowUserToAddRows = False
        Me.MC6_WinEventReqList.AllowUserToDeleteRows = False
        Me.MC6_WinEventReqList.AllowUserToResizeColumns = False
        Me.MC6_WinEventReqList.AllowUserToResizeRows = False
        Me.MC6_WinEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC6_WinEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC6_WinEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC6_WinEventReqList_Life_Sort, Me.MC6_WinEventReqList_Life, Me.MC6_WinEventReqList_EventName})
        Me.MC6_WinEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC6_WinEventReqList.MultiSelect = False
        Me.MC6_WinEventReqList.Name = "MC6_WinEventReqList"
        Me.MC6_WinEventReqList.ReadOnly = True
        Me.MC6_WinEventReqList.RowHeadersVisible = False
        Me.MC6_WinEventReqList.RowTemplate.Height = 21
        Me.MC6_WinEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC6_WinEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC6_WinEventReqList.StandardTab = True
        Me.MC6_WinEventReqList.TabIndex = 0
        Me.MC6_WinEventReqList.Tag = "5"
        '
        'MC6_WinEventReqList_Life_Sort
        '
        Me.MC6_WinEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC6_WinEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC6_WinEventReqList_Life_Sort.Name = "MC6_WinEventReqList_Life_Sort"
        Me.MC6_WinEventReqList_Life_Sort.ReadOnly = True
        Me.MC6_WinEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC6_WinEventReqList_Life_Sort.Visible = False
        '
        'MC6_WinEventReqList_Life
        '
        Me.MC6_WinEventReqList_Life.FillWeight = 87.78377!
        Me.MC6_WinEventReqList_Life.HeaderText = "ライフ数"
        Me.MC6_WinEventReqList_Life.Name = "MC6_WinEventReqList_Life"
        Me.MC6_WinEventReqList_Life.ReadOnly = True
        Me.MC6_WinEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC6_WinEventReqList_EventName
        '
        Me.MC6_WinEventReqList_EventName.FillWeight = 166.5309!
        Me.MC6_WinEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC6_WinEventReqList_EventName.Name = "MC6_WinEventReqList_EventName"
        Me.MC6_WinEventReqList_EventName.ReadOnly = True
        Me.MC6_WinEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC6_WinEventDelBtn
        '
        Me.MC6_WinEventDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC6_WinEventDelBtn.Name = "MC6_WinEventDelBtn"
        Me.MC6_WinEventDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_WinEventDelBtn.TabIndex = 3
        Me.MC6_WinEventDelBtn.Tag = "5"
        Me.MC6_WinEventDelBtn.Text = "削除"
        Me.MC6_WinEventDelBtn.UseVisualStyleBackColor = True
        '
        'MC6_WinEventReqEditBtn
        '
        Me.MC6_WinEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC6_WinEventReqEditBtn.Name = "MC6_WinEventReqEditBtn"
        Me.MC6_WinEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_WinEventReqEditBtn.TabIndex = 2
        Me.MC6_WinEventReqEditBtn.Tag = "5"
        Me.MC6_WinEventReqEditBtn.Text = "編集"
        Me.MC6_WinEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC6_WinEventReqAddBtn
        '
        Me.MC6_WinEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC6_WinEventReqAddBtn.Name = "MC6_WinEventReqAddBtn"
        Me.MC6_WinEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_WinEventReqAddBtn.TabIndex = 1
        Me.MC6_WinEventReqAddBtn.Tag = "5"
        Me.MC6_WinEventReqAddBtn.Text = "追加"
        Me.MC6_WinEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseSettingField
        '
        Me.MC6_LoseSettingField.Controls.Add(Me.MC6_LoseMsgField)
        Me.MC6_LoseSettingField.Controls.Add(Me.MC6_LoseGraphicsField)
        Me.MC6_LoseSettingField.Location = New System.Drawing.Point(7, 650)
        Me.MC6_LoseSettingField.Name = "MC6_LoseSettingField"
        Me.MC6_LoseSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC6_LoseSettingField.TabIndex = 3
        Me.MC6_LoseSettingField.TabStop = False
        Me.MC6_LoseSettingField.Text = "入力失敗時"
        '
        'MC6_LoseMsgField
        '
        Me.MC6_LoseMsgField.Controls.Add(Me.MC6_LoseVoiceField)
        Me.MC6_LoseMsgField.Controls.Add(Me.MC6_LoseTextField)
        Me.MC6_LoseMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC6_LoseMsgField.Name = "MC6_LoseMsgField"
        Me.MC6_LoseMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC6_LoseMsgField.TabIndex = 1
        Me.MC6_LoseMsgField.TabStop = False
        Me.MC6_LoseMsgField.Text = "メッセージ"
        '
        'MC6_LoseVoiceField
        '
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice3SetBtn)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice2SetBtn)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice1SetBtn)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice3Txt)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice2Txt)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice1Txt)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice3Label)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice2Label)
        Me.MC6_LoseVoiceField.Controls.Add(Me.MC6_LoseVoice1Label)
        Me.MC6_LoseVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC6_LoseVoiceField.Name = "MC6_LoseVoiceField"
        Me.MC6_LoseVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC6_LoseVoiceField.TabIndex = 1
        Me.MC6_LoseVoiceField.TabStop = False
        Me.MC6_LoseVoiceField.Text = "音声"
        '
        'MC6_LoseVoice3SetBtn
        '
        Me.MC6_LoseVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC6_LoseVoice3SetBtn.Name = "MC6_LoseVoice3SetBtn"
        Me.MC6_LoseVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseVoice3SetBtn.TabIndex = 8
        Me.MC6_LoseVoice3SetBtn.Tag = "5_2"
        Me.MC6_LoseVoice3SetBtn.Text = "設定..."
        Me.MC6_LoseVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseVoice2SetBtn
        '
        Me.MC6_LoseVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC6_LoseVoice2SetBtn.Name = "MC6_LoseVoice2SetBtn"
        Me.MC6_LoseVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseVoice2SetBtn.TabIndex = 5
        Me.MC6_LoseVoice2SetBtn.Tag = "5_1"
        Me.MC6_LoseVoice2SetBtn.Text = "設定..."
        Me.MC6_LoseVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseVoice1SetBtn
        '
        Me.MC6_LoseVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC6_LoseVoice1SetBtn.Name = "MC6_LoseVoice1SetBtn"
        Me.MC6_LoseVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseVoice1SetBtn.TabIndex = 2
        Me.MC6_LoseVoice1SetBtn.Tag = "5_0"
        Me.MC6_LoseVoice1SetBtn.Text = "設定..."
        Me.MC6_LoseVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseVoice3Txt
        '
        Me.MC6_LoseVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC6_LoseVoice3Txt.Name = "MC6_LoseVoice3Txt"
        Me.MC6_LoseVoice3Txt.ReadOnly = True
        Me.MC6_LoseVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC6_LoseVoice3Txt.TabIndex = 7
        Me.MC6_LoseVoice3Txt.Tag = "5_2"
        '
        'MC6_LoseVoice2Txt
        '
        Me.MC6_LoseVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC6_LoseVoice2Txt.Name = "MC6_LoseVoice2Txt"
        Me.MC6_LoseVoice2Txt.ReadOnly = True
        Me.MC6_LoseVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC6_LoseVoice2Txt.TabIndex = 4
        Me.MC6_LoseVoice2Txt.Tag = "5_1"
        '
        'MC6_LoseVoice1Txt
        '
        Me.MC6_LoseVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC6_LoseVoice1Txt.Name = "MC6_LoseVoice1Txt"
        Me.MC6_LoseVoice1Txt.ReadOnly = True
        Me.MC6_LoseVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC6_LoseVoice1Txt.TabIndex = 1
        Me.MC6_LoseVoice1Txt.Tag = "5_0"
        '
        'MC6_LoseVoice3Label
        '
        Me.MC6_LoseVoice3Label.AutoSize = True
        Me.MC6_LoseVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC6_LoseVoice3Label.Name = "MC6_LoseVoice3Label"
        Me.MC6_LoseVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_LoseVoice3Label.TabIndex = 6
        Me.MC6_LoseVoice3Label.Text = "3："
        '
        'MC6_LoseVoice2Label
        '
        Me.MC6_LoseVoice2Label.AutoSize = True
        Me.MC6_LoseVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC6_LoseVoice2Label.Name = "MC6_LoseVoice2Label"
        Me.MC6_LoseVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_LoseVoice2Label.TabIndex = 3
        Me.MC6_LoseVoice2Label.Text = "2："
        '
        'MC6_LoseVoice1Label
        '
        Me.MC6_LoseVoice1Label.AutoSize = True
        Me.MC6_LoseVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC6_LoseVoice1Label.Name = "MC6_LoseVoice1Label"
        Me.MC6_LoseVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_LoseVoice1Label.TabIndex = 0
        Me.MC6_LoseVoice1Label.Text = "1："
        '
        'MC6_LoseTextField
        '
        Me.MC6_LoseTextField.Controls.Add(Me.MC6_LoseMsg3Txt)
        Me.MC6_LoseTextField.Controls.Add(Me.MC6_LoseMsg2Txt)
        Me.MC6_LoseTextField.Controls.Add(Me.MC6_LoseMsg1Txt)
        Me.MC6_LoseTextField.Controls.Add(Me.MC6_LoseMsg3Label)
        Me.MC6_LoseTextField.Controls.Add(Me.MC6_LoseMsg2Label)
        Me.MC6_LoseTextField.Controls.Add(Me.MC6_LoseMsg1Label)
        Me.MC6_LoseTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC6_LoseTextField.Name = "MC6_LoseTextField"
        Me.MC6_LoseTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC6_LoseTextField.TabIndex = 0
        Me.MC6_LoseTextField.TabStop = False
        Me.MC6_LoseTextField.Text = "テキスト"
        '
        'MC6_LoseMsg3Txt
        '
        Me.MC6_LoseMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC6_LoseMsg3Txt.Multiline = True
        Me.MC6_LoseMsg3Txt.Name = "MC6_LoseMsg3Txt"
        Me.MC6_LoseMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC6_LoseMsg3Txt.TabIndex = 5
        Me.MC6_LoseMsg3Txt.Tag = "5_2"
        '
        'MC6_LoseMsg2Txt
        '
        Me.MC6_LoseMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC6_LoseMsg2Txt.Multiline = True
        Me.MC6_LoseMsg2Txt.Name = "MC6_LoseMsg2Txt"
        Me.MC6_LoseMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC6_LoseMsg2Txt.TabIndex = 3
        Me.MC6_LoseMsg2Txt.Tag = "5_1"
        '
        'MC6_LoseMsg1Txt
        '
        Me.MC6_LoseMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC6_LoseMsg1Txt.Multiline = True
        Me.MC6_LoseMsg1Txt.Name = "MC6_LoseMsg1Txt"
        Me.MC6_LoseMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC6_LoseMsg1Txt.TabIndex = 1
        Me.MC6_LoseMsg1Txt.Tag = "5_0"
        '
        'MC6_LoseMsg3Label
        '
        Me.MC6_LoseMsg3Label.AutoSize = True
        Me.MC6_LoseMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC6_LoseMsg3Label.Name = "MC6_LoseMsg3Label"
        Me.MC6_LoseMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_LoseMsg3Label.TabIndex = 4
        Me.MC6_LoseMsg3Label.Text = "3："
        '
        'MC6_LoseMsg2Label
        '
        Me.MC6_LoseMsg2Label.AutoSize = True
        Me.MC6_LoseMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC6_LoseMsg2Label.Name = "MC6_LoseMsg2Label"
        Me.MC6_LoseMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_LoseMsg2Label.TabIndex = 2
        Me.MC6_LoseMsg2Label.Text = "2："
        '
        'MC6_LoseMsg1Label
        '
        Me.MC6_LoseMsg1Label.AutoSize = True
        Me.MC6_LoseMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC6_LoseMsg1Label.Name = "MC6_LoseMsg1Label"
        Me.MC6_LoseMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_LoseMsg1Label.TabIndex = 0
        Me.MC6_LoseMsg1Label.Text = "1："
        '
        'MC6_LoseGraphicsField
        '
        Me.MC6_LoseGraphicsField.Controls.Add(Me.MC6_LoseFaceImgSetBtn)
        Me.MC6_LoseGraphicsField.Controls.Add(Me.MC6_LoseFaceImgTxt)
        Me.MC6_LoseGraphicsField.Controls.Add(Me.MC6_LoseFaceImgLabel)
        Me.MC6_LoseGraphicsField.Controls.Add(Me.MC6_LoseImgSetBtn)
        Me.MC6_LoseGraphicsField.Controls.Add(Me.MC6_LoseImgTxt)
        Me.MC6_LoseGraphicsField.Controls.Add(Me.MC6_LoseImgLabel)
        Me.MC6_LoseGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC6_LoseGraphicsField.Name = "MC6_LoseGraphicsField"
        Me.MC6_LoseGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC6_LoseGraphicsField.TabIndex = 0
        Me.MC6_LoseGraphicsField.TabStop = False
        Me.MC6_LoseGraphicsField.Text = "グラフィック"
        '
        'MC6_LoseFaceImgSetBtn
        '
        Me.MC6_LoseFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC6_LoseFaceImgSetBtn.Name = "MC6_LoseFaceImgSetBtn"
        Me.MC6_LoseFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseFaceImgSetBtn.TabIndex = 5
        Me.MC6_LoseFaceImgSetBtn.Tag = "5"
        Me.MC6_LoseFaceImgSetBtn.Text = "設定..."
        Me.MC6_LoseFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseFaceImgTxt
        '
        Me.MC6_LoseFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC6_LoseFaceImgTxt.Name = "MC6_LoseFaceImgTxt"
        Me.MC6_LoseFaceImgTxt.ReadOnly = True
        Me.MC6_LoseFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC6_LoseFaceImgTxt.TabIndex = 4
        Me.MC6_LoseFaceImgTxt.Tag = "5"
        '
        'MC6_LoseFaceImgLabel
        '
        Me.MC6_LoseFaceImgLabel.AutoSize = True
        Me.MC6_LoseFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC6_LoseFaceImgLabel.Name = "MC6_LoseFaceImgLabel"
        Me.MC6_LoseFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC6_LoseFaceImgLabel.TabIndex = 3
        Me.MC6_LoseFaceImgLabel.Text = "フェイス："
        '
        'MC6_LoseImgSetBtn
        '
        Me.MC6_LoseImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC6_LoseImgSetBtn.Name = "MC6_LoseImgSetBtn"
        Me.MC6_LoseImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_LoseImgSetBtn.TabIndex = 2
        Me.MC6_LoseImgSetBtn.Tag = "5"
        Me.MC6_LoseImgSetBtn.Text = "設定..."
        Me.MC6_LoseImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC6_LoseImgTxt
        '
        Me.MC6_LoseImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_LoseImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC6_LoseImgTxt.Name = "MC6_LoseImgTxt"
        Me.MC6_LoseImgTxt.ReadOnly = True
        Me.MC6_LoseImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC6_LoseImgTxt.TabIndex = 1
        Me.MC6_LoseImgTxt.Tag = "5"
        '
        'MC6_LoseImgLabel
        '
        Me.MC6_LoseImgLabel.AutoSize = True
        Me.MC6_LoseImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC6_LoseImgLabel.Name = "MC6_LoseImgLabel"
        Me.MC6_LoseImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC6_LoseImgLabel.TabIndex = 0
        Me.MC6_LoseImgLabel.Text = "メイン："
        '
        'MC6_WinSettingField
        '
        Me.MC6_WinSettingField.Controls.Add(Me.MC6_WinMsgField)
        Me.MC6_WinSettingField.Controls.Add(Me.MC6_WinGraphicsField)
        Me.MC6_WinSettingField.Location = New System.Drawing.Point(7, 318)
        Me.MC6_WinSettingField.Name = "MC6_WinSettingField"
        Me.MC6_WinSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC6_WinSettingField.TabIndex = 2
        Me.MC6_WinSettingField.TabStop = False
        Me.MC6_WinSettingField.Text = "入力成功時"
        '
        'MC6_WinMsgField
        '
        Me.MC6_WinMsgField.Controls.Add(Me.MC6_WinVoiceField)
        Me.MC6_WinMsgField.Controls.Add(Me.MC6_WinTextField)
        Me.MC6_WinMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC6_WinMsgField.Name = "MC6_WinMsgField"
        Me.MC6_WinMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC6_WinMsgField.TabIndex = 1
        Me.MC6_WinMsgField.TabStop = False
        Me.MC6_WinMsgField.Text = "メッセージ"
        '
        'MC6_WinVoiceField
        '
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice3SetBtn)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice2SetBtn)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice1SetBtn)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice3Txt)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice2Txt)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice1Txt)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice3Label)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice2Label)
        Me.MC6_WinVoiceField.Controls.Add(Me.MC6_WinVoice1Label)
        Me.MC6_WinVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC6_WinVoiceField.Name = "MC6_WinVoiceField"
        Me.MC6_WinVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC6_WinVoiceField.TabIndex = 1
        Me.MC6_WinVoiceField.TabStop = False
        Me.MC6_WinVoiceField.Text = "音声"
        '
        'MC6_WinVoice3SetBtn
        '
        Me.MC6_WinVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC6_WinVoice3SetBtn.Name = "MC6_WinVoice3SetBtn"
        Me.MC6_WinVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_WinVoice3SetBtn.TabIndex = 8
        Me.MC6_WinVoice3SetBtn.Tag = "5_2"
        Me.MC6_WinVoice3SetBtn.Text = "設定..."
        Me.MC6_WinVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC6_WinVoice2SetBtn
        '
        Me.MC6_WinVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC6_WinVoice2SetBtn.Name = "MC6_WinVoice2SetBtn"
        Me.MC6_WinVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_WinVoice2SetBtn.TabIndex = 5
        Me.MC6_WinVoice2SetBtn.Tag = "5_1"
        Me.MC6_WinVoice2SetBtn.Text = "設定..."
        Me.MC6_WinVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC6_WinVoice1SetBtn
        '
        Me.MC6_WinVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC6_WinVoice1SetBtn.Name = "MC6_WinVoice1SetBtn"
        Me.MC6_WinVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC6_WinVoice1SetBtn.TabIndex = 2
        Me.MC6_WinVoice1SetBtn.Tag = "5_0"
        Me.MC6_WinVoice1SetBtn.Text = "設定..."
        Me.MC6_WinVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC6_WinVoice3Txt
        '
        Me.MC6_WinVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_WinVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC6_WinVoice3Txt.Name = "MC6_WinVoice3Txt"
        Me.MC6_WinVoice3Txt.ReadOnly = True
        Me.MC6_WinVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC6_WinVoice3Txt.TabIndex = 7
        Me.MC6_WinVoice3Txt.Tag = "5_2"
        '
        'MC6_WinVoice2Txt
        '
        Me.MC6_WinVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_WinVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC6_WinVoice2Txt.Name = "MC6_WinVoice2Txt"
        Me.MC6_WinVoice2Txt.ReadOnly = True
        Me.MC6_WinVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC6_WinVoice2Txt.TabIndex = 4
        Me.MC6_WinVoice2Txt.Tag = "5_1"
        '
        'MC6_WinVoice1Txt
        '
        Me.MC6_WinVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_WinVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC6_WinVoice1Txt.Name = "MC6_WinVoice1Txt"
        Me.MC6_WinVoice1Txt.ReadOnly = True
        Me.MC6_WinVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC6_WinVoice1Txt.TabIndex = 1
        Me.MC6_WinVoice1Txt.Tag = "5_0"
        '
        'MC6_WinVoice3Label
        '
        Me.MC6_WinVoice3Label.AutoSize = True
        Me.MC6_WinVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC6_WinVoice3Label.Name = "MC6_WinVoice3Label"
        Me.MC6_WinVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_WinVoice3Label.TabIndex = 6
        Me.MC6_WinVoice3Label.Text = "3："
        '
        'MC6_WinVoice2Label
        '
        Me.MC6_WinVoice2Label.AutoSize = True
        Me.MC6_WinVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC6_WinVoice2Label.Name = "MC6_WinVoice2Label"
        Me.MC6_WinVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_WinVoice2Label.TabIndex = 3
        Me.MC6_WinVoice2Label.Text = "2："
        '
        'MC6_WinVoice1Label
        '
        Me.MC6_WinVoice1Label.AutoSize = True
        Me.MC6_WinVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC6_WinVoice1Label.Name = "MC6_WinVoice1Label"
        Me.MC6_WinVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_WinVoice1Label.TabIndex = 0
        Me.MC6_WinVoice1Label.Text = "1："
        '
        'MC6_WinTextField
        '
        Me.MC6_WinTextField.Controls.Add(Me.MC6_WinMsg3Txt)
        Me.MC6_WinTextField.Controls.Add(Me.MC6_WinMsg2Txt)
        Me.MC6_WinTextField.Controls.Add(Me.MC6_WinMsg1Txt)
        Me.MC6_WinTextField.Controls.Add(Me.MC6_WinMsg3Label)
        Me.MC6_WinTextField.Controls.Add(Me.MC6_WinMsg2Label)
        Me.MC6_WinTextField.Controls.Add(Me.MC6_WinMsg1Label)
        Me.MC6_WinTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC6_WinTextField.Name = "MC6_WinTextField"
        Me.MC6_WinTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC6_WinTextField.TabIndex = 0
        Me.MC6_WinTextField.TabStop = False
        Me.MC6_WinTextField.Text = "テキスト"
        '
        'MC6_WinMsg3Txt
        '
        Me.MC6_WinMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_WinMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC6_WinMsg3Txt.Multiline = True
        Me.MC6_WinMsg3Txt.Name = "MC6_WinMsg3Txt"
        Me.MC6_WinMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC6_WinMsg3Txt.TabIndex = 5
        Me.MC6_WinMsg3Txt.Tag = "5_2"
        '
        'MC6_WinMsg2Txt
        '
        Me.MC6_WinMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_WinMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC6_WinMsg2Txt.Multiline = True
        Me.MC6_WinMsg2Txt.Name = "MC6_WinMsg2Txt"
        Me.MC6_WinMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC6_WinMsg2Txt.TabIndex = 3
        Me.MC6_WinMsg2Txt.Tag = "5_1"
        '
        'MC6_WinMsg1Txt
        '
        Me.MC6_WinMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC6_WinMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC6_WinMsg1Txt.Multiline = True
        Me.MC6_WinMsg1Txt.Name = "MC6_WinMsg1Txt"
        Me.MC6_WinMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC6_WinMsg1Txt.TabIndex = 1
        Me.MC6_WinMsg1Txt.Tag = "5_0"
        '
        'MC6_WinMsg3Label
        '
        Me.MC6_WinMsg3Label.AutoSize = True
        Me.MC6_WinMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC6_WinMsg3Label.Name = "MC6_WinMsg3Label"
        Me.MC6_WinMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_WinMsg3Label.TabIndex = 4
        Me.MC6_WinMsg3Label.Text = "3："
        '
        'MC6_WinMsg2Label
        '
        Me.MC6_WinMsg2Label.AutoSize = True
        Me.MC6_WinMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC6_WinMsg2Label.Name = "MC6_WinMsg2Label"
        Me.MC6_WinMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_WinMsg2Label.TabIndex = 2
        Me.MC6_WinMsg2Label.Text = "2："
        '
        'MC6_WinMsg1Label
        '
        Me.MC6_WinMsg1Label.AutoSize = True
        Me.MC6_WinMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC6_WinMsg1Label.Name = "MC6_WinMsg1Label"
        Me.MC6_WinMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC6_WinMsg1Label.TabIndex = 0
        Me.MC6_WinMsg1Label.Text = "1："
        '
        'MC6_WinGraphicsField
        '
        Me.MC6_WinGraphicsField.Controls.Add(Me.MC6_WinFaceImgSetBtn)
        Me.MC6_WinGraphicsField.Controls.Add(Me.MC6_WinFaceImgTxt)
        Me.MC6_WinGraphicsField.Controls.Add(Me.MC6_WinFaceImgLabel)
        Me.MC6_WinGraphicsField.Controls.Add(Me.MC6_WinImgSetBtn)
        Me.MC6_WinGraphicsField.Controls.Add(Me.MC6_WinImgTxt)
        Me.MC6_WinGraphicsField.Controls.Add(Me.MC6_WinImgLabel)
        Me.MC6_WinGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC6_WinGraphicsField.Name = "MC6_WinGraphicsField"
        Me.MC6_WinGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC6_WinGraphicsField.TabIndex = 0
        Me.MC6_WinGraphicsField.TabStop = False
        Me.MC6_WinGraphicsField.Text = "グラフィック"
        '
        'MC6_WinFaceImgSetBtn
        '
        Me.MC6_WinFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC6_WinFaceImgSetBtn.Name = "MC6_WinFaceImgSetBtn"
    End Sub
End Class
