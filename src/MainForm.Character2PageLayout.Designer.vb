Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart12()
		Me.MC2_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC2_FacePic.TabIndex = 83
		Me.MC2_FacePic.TabStop = false
		Me.MC2_FacePic.Tag = "1"
		'
		'MC2_MsgWndPic
		'
		Me.MC2_MsgWndPic.BackColor = System.Drawing.Color.Transparent
		Me.MC2_MsgWndPic.Location = New System.Drawing.Point(12, 383)
		Me.MC2_MsgWndPic.Name = "MC2_MsgWndPic"
		Me.MC2_MsgWndPic.Size = New System.Drawing.Size(363, 85)
		Me.MC2_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC2_MsgWndPic.TabIndex = 82
		Me.MC2_MsgWndPic.TabStop = false
		Me.MC2_MsgWndPic.Tag = "1"
		'
		'MC2_MainPic
		'
		Me.MC2_MainPic.BackColor = System.Drawing.Color.Transparent
		Me.MC2_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC2_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC2_MainPic.Location = New System.Drawing.Point(0, 0)
		Me.MC2_MainPic.Name = "MC2_MainPic"
		Me.MC2_MainPic.Size = New System.Drawing.Size(480, 480)
		Me.MC2_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC2_MainPic.TabIndex = 118
		Me.MC2_MainPic.TabStop = false
		Me.MC2_MainPic.Tag = "1"
		'
		'MC2_PropertyField
		'
		Me.MC2_PropertyField.Controls.Add(Me.MC2_PropertyPanel)
		Me.MC2_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC2_PropertyField.Location = New System.Drawing.Point(0, 0)
		Me.MC2_PropertyField.Name = "MC2_PropertyField"
		Me.MC2_PropertyField.Size = New System.Drawing.Size(279, 510)
		Me.MC2_PropertyField.TabIndex = 0
		Me.MC2_PropertyField.TabStop = false
		Me.MC2_PropertyField.Text = "プロパティ"
		'
		'MC2_PropertyPanel
		'
		Me.MC2_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.MC2_PropertyPanel.AutoScroll = true
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_DummyField)
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_EventReqSettingField)
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_LoseSettingField)
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_WinSettingField)
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_LevelSettingField)
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_PrevField)
		Me.MC2_PropertyPanel.Controls.Add(Me.MC2_BasicSettingField)
		Me.MC2_PropertyPanel.Location = New System.Drawing.Point(3, 15)
		Me.MC2_PropertyPanel.Name = "MC2_PropertyPanel"
		Me.MC2_PropertyPanel.Size = New System.Drawing.Size(273, 492)
		Me.MC2_PropertyPanel.TabIndex = 0
		'
		'MC2_DummyField
		'
		Me.MC2_DummyField.Location = New System.Drawing.Point(149, 1402)
		Me.MC2_DummyField.Name = "MC2_DummyField"
		Me.MC2_DummyField.Size = New System.Drawing.Size(101, 60)
		Me.MC2_DummyField.TabIndex = 6
		Me.MC2_DummyField.TabStop = false
		'
		'MC2_EventReqSettingField
		'
		Me.MC2_EventReqSettingField.Controls.Add(Me.MC2_LoseEventReqSettingField)
		Me.MC2_EventReqSettingField.Controls.Add(Me.MC2_WinEventReqSettingField)
		Me.MC2_EventReqSettingField.Location = New System.Drawing.Point(7, 982)
		Me.MC2_EventReqSettingField.Name = "MC2_EventReqSettingField"
		Me.MC2_EventReqSettingField.Size = New System.Drawing.Size(243, 414)
		Me.MC2_EventReqSettingField.TabIndex = 4
		Me.MC2_EventReqSettingField.TabStop = false
		Me.MC2_EventReqSettingField.Text = "イベント発生条件"
		'
		'MC2_LoseEventReqSettingField
		'
		Me.MC2_LoseEventReqSettingField.Controls.Add(Me.MC2_LoseEventReqList)
		Me.MC2_LoseEventReqSettingField.Controls.Add(Me.MC2_LoseEventReqDelBtn)
		Me.MC2_LoseEventReqSettingField.Controls.Add(Me.MC2_LoseEventReqEditBtn)
		Me.MC2_LoseEventReqSettingField.Controls.Add(Me.MC2_LoseEventReqAddBtn)
		Me.MC2_LoseEventReqSettingField.Location = New System.Drawing.Point(7, 217)
		Me.MC2_LoseEventReqSettingField.Name = "MC2_LoseEventReqSettingField"
		Me.MC2_LoseEventReqSettingField.Size = New System.Drawing.Size(229, 191)
		Me.MC2_LoseEventReqSettingField.TabIndex = 1
		Me.MC2_LoseEventReqSettingField.TabStop = false
		Me.MC2_LoseEventReqSettingField.Text = "入力失敗時（プレイヤーのライフが対象）"
		'
		'MC2_LoseEventReqList
		'
		Me.MC2_LoseEventReqList.AllowUserToAddRows = false
		Me.MC2_LoseEventReqList.AllowUserToDeleteRows = false
		Me.MC2_LoseEventReqList.AllowUserToResizeColumns = false
		Me.MC2_LoseEventReqList.AllowUserToResizeRows = false
		Me.MC2_LoseEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.MC2_LoseEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.MC2_LoseEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC2_LoseEventReqList_Life_Sort, Me.MC2_LoseEventReqList_Life, Me.MC2_LoseEventReqList_EventName})
		Me.MC2_LoseEventReqList.Location = New System.Drawing.Point(7, 22)
		Me.MC2_LoseEventReqList.MultiSelect = false
		Me.MC2_LoseEventReqList.Name = "MC2_LoseEventReqList"
		Me.MC2_LoseEventReqList.ReadOnly = true
		Me.MC2_LoseEventReqList.RowHeadersVisible = false
		Me.MC2_LoseEventReqList.RowTemplate.Height = 21
		Me.MC2_LoseEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.MC2_LoseEventReqList.Size = New System.Drawing.Size(215, 127)
		Me.MC2_LoseEventReqList.StandardTab = true
		Me.MC2_LoseEventReqList.TabIndex = 0
		Me.MC2_LoseEventReqList.Tag = "1"
		'
		'MC2_LoseEventReqList_Life_Sort
		'
		Me.MC2_LoseEventReqList_Life_Sort.FillWeight = 45.68528!
		Me.MC2_LoseEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
		Me.MC2_LoseEventReqList_Life_Sort.Name = "MC2_LoseEventReqList_Life_Sort"
		Me.MC2_LoseEventReqList_Life_Sort.ReadOnly = true
		Me.MC2_LoseEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.MC2_LoseEventReqList_Life_Sort.Visible = false
		'
		'MC2_LoseEventReqList_Life
		'
		Me.MC2_LoseEventReqList_Life.FillWeight = 87.78377!
		Me.MC2_LoseEventReqList_Life.HeaderText = "ライフ数"
		Me.MC2_LoseEventReqList_Life.Name = "MC2_LoseEventReqList_Life"
		Me.MC2_LoseEventReqList_Life.ReadOnly = true
		Me.MC2_LoseEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'MC2_LoseEventReqList_EventName
		'
		Me.MC2_LoseEventReqList_EventName.FillWeight = 166.5309!
		Me.MC2_LoseEventReqList_EventName.HeaderText = "呼出イベント"
		Me.MC2_LoseEventReqList_EventName.Name = "MC2_LoseEventReqList_EventName"
		Me.MC2_LoseEventReqList_EventName.ReadOnly = true
		Me.MC2_LoseEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'MC2_LoseEventReqDelBtn
		'
		Me.MC2_LoseEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
		Me.MC2_LoseEventReqDelBtn.Name = "MC2_LoseEventReqDelBtn"
		Me.MC2_LoseEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseEventReqDelBtn.TabIndex = 3
		Me.MC2_LoseEventReqDelBtn.Tag = "1"
		Me.MC2_LoseEventReqDelBtn.Text = "削除"
		Me.MC2_LoseEventReqDelBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseEventReqEditBtn
		'
		Me.MC2_LoseEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
		Me.MC2_LoseEventReqEditBtn.Name = "MC2_LoseEventReqEditBtn"
		Me.MC2_LoseEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseEventReqEditBtn.TabIndex = 2
		Me.MC2_LoseEventReqEditBtn.Tag = "1"
		Me.MC2_LoseEventReqEditBtn.Text = "編集"
		Me.MC2_LoseEventReqEditBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseEventReqAddBtn
		'
		Me.MC2_LoseEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
		Me.MC2_LoseEventReqAddBtn.Name = "MC2_LoseEventReqAddBtn"
		Me.MC2_LoseEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseEventReqAddBtn.TabIndex = 1
		Me.MC2_LoseEventReqAddBtn.Tag = "1"
		Me.MC2_LoseEventReqAddBtn.Text = "追加"
		Me.MC2_LoseEventReqAddBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinEventReqSettingField
		'
		Me.MC2_WinEventReqSettingField.Controls.Add(Me.MC2_WinEventReqList)
		Me.MC2_WinEventReqSettingField.Controls.Add(Me.MC2_WinEventReqDelBtn)
		Me.MC2_WinEventReqSettingField.Controls.Add(Me.MC2_WinEventReqEditBtn)
		Me.MC2_WinEventReqSettingField.Controls.Add(Me.MC2_WinEventReqAddBtn)
		Me.MC2_WinEventReqSettingField.Location = New System.Drawing.Point(7, 19)
		Me.MC2_WinEventReqSettingField.Name = "MC2_WinEventReqSettingField"
		Me.MC2_WinEventReqSettingField.Size = New System.Drawing.Size(229, 191)
		Me.MC2_WinEventReqSettingField.TabIndex = 0
		Me.MC2_WinEventReqSettingField.TabStop = false
		Me.MC2_WinEventReqSettingField.Text = "入力成功時（キャラクターのライフが対象）"
		'
		'MC2_WinEventReqList
		'
		Me.MC2_WinEventReqList.AllowUserToAddRows = false
		Me.MC2_WinEventReqList.AllowUserToDeleteRows = false
		Me.MC2_WinEventReqList.AllowUserToResizeColumns = false
		Me.MC2_WinEventReqList.AllowUserToResizeRows = false
		Me.MC2_WinEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.MC2_WinEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.MC2_WinEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC2_WinEventReqList_Life_Sort, Me.MC2_WinEventReqList_Life, Me.MC2_WinEventReqList_EventName})
		Me.MC2_WinEventReqList.Location = New System.Drawing.Point(7, 22)
		Me.MC2_WinEventReqList.MultiSelect = false
		Me.MC2_WinEventReqList.Name = "MC2_WinEventReqList"
		Me.MC2_WinEventReqList.ReadOnly = true
		Me.MC2_WinEventReqList.RowHeadersVisible = false
		Me.MC2_WinEventReqList.RowTemplate.Height = 21
		Me.MC2_WinEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.MC2_WinEventReqList.Size = New System.Drawing.Size(215, 127)
		Me.MC2_WinEventReqList.StandardTab = true
		Me.MC2_WinEventReqList.TabIndex = 0
		Me.MC2_WinEventReqList.Tag = "1"
		'
		'MC2_WinEventReqList_Life_Sort
		'
		Me.MC2_WinEventReqList_Life_Sort.FillWeight = 45.68528!
		Me.MC2_WinEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
		Me.MC2_WinEventReqList_Life_Sort.Name = "MC2_WinEventReqList_Life_Sort"
		Me.MC2_WinEventReqList_Life_Sort.ReadOnly = true
		Me.MC2_WinEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.MC2_WinEventReqList_Life_Sort.Visible = false
		'
		'MC2_WinEventReqList_Life
		'
		Me.MC2_WinEventReqList_Life.FillWeight = 87.78377!
		Me.MC2_WinEventReqList_Life.HeaderText = "ライフ数"
		Me.MC2_WinEventReqList_Life.Name = "MC2_WinEventReqList_Life"
		Me.MC2_WinEventReqList_Life.ReadOnly = true
		Me.MC2_WinEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'MC2_WinEventReqList_EventName
		'
		Me.MC2_WinEventReqList_EventName.FillWeight = 166.5309!
		Me.MC2_WinEventReqList_EventName.HeaderText = "呼出イベント"
		Me.MC2_WinEventReqList_EventName.Name = "MC2_WinEventReqList_EventName"
		Me.MC2_WinEventReqList_EventName.ReadOnly = true
		Me.MC2_WinEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'MC2_WinEventReqDelBtn
		'
		Me.MC2_WinEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
		Me.MC2_WinEventReqDelBtn.Name = "MC2_WinEventReqDelBtn"
		Me.MC2_WinEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinEventReqDelBtn.TabIndex = 3
		Me.MC2_WinEventReqDelBtn.Tag = "1"
		Me.MC2_WinEventReqDelBtn.Text = "削除"
		Me.MC2_WinEventReqDelBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinEventReqEditBtn
		'
		Me.MC2_WinEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
		Me.MC2_WinEventReqEditBtn.Name = "MC2_WinEventReqEditBtn"
		Me.MC2_WinEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinEventReqEditBtn.TabIndex = 2
		Me.MC2_WinEventReqEditBtn.Tag = "1"
		Me.MC2_WinEventReqEditBtn.Text = "編集"
		Me.MC2_WinEventReqEditBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinEventReqAddBtn
		'
		Me.MC2_WinEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
		Me.MC2_WinEventReqAddBtn.Name = "MC2_WinEventReqAddBtn"
		Me.MC2_WinEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinEventReqAddBtn.TabIndex = 1
		Me.MC2_WinEventReqAddBtn.Tag = "1"
		Me.MC2_WinEventReqAddBtn.Text = "追加"
		Me.MC2_WinEventReqAddBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseSettingField
		'
		Me.MC2_LoseSettingField.Controls.Add(Me.MC2_LoseMsgField)
		Me.MC2_LoseSettingField.Controls.Add(Me.MC2_LoseGraphicsField)
		Me.MC2_LoseSettingField.Location = New System.Drawing.Point(7, 650)
		Me.MC2_LoseSettingField.Name = "MC2_LoseSettingField"
		Me.MC2_LoseSettingField.Size = New System.Drawing.Size(243, 326)
		Me.MC2_LoseSettingField.TabIndex = 3
		Me.MC2_LoseSettingField.TabStop = false
		Me.MC2_LoseSettingField.Text = "入力失敗時"
		'
		'MC2_LoseMsgField
		'
		Me.MC2_LoseMsgField.Controls.Add(Me.MC2_LoseVoiceField)
		Me.MC2_LoseMsgField.Controls.Add(Me.MC2_LoseTextField)
		Me.MC2_LoseMsgField.Location = New System.Drawing.Point(7, 100)
		Me.MC2_LoseMsgField.Name = "MC2_LoseMsgField"
		Me.MC2_LoseMsgField.Size = New System.Drawing.Size(229, 220)
		Me.MC2_LoseMsgField.TabIndex = 1
		Me.MC2_LoseMsgField.TabStop = false
		Me.MC2_LoseMsgField.Text = "メッセージ"
		'
		'MC2_LoseVoiceField
		'
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice3SetBtn)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice2SetBtn)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice1SetBtn)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice3Txt)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice2Txt)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice1Txt)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice3Label)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice2Label)
		Me.MC2_LoseVoiceField.Controls.Add(Me.MC2_LoseVoice1Label)
		Me.MC2_LoseVoiceField.Location = New System.Drawing.Point(7, 119)
		Me.MC2_LoseVoiceField.Name = "MC2_LoseVoiceField"
		Me.MC2_LoseVoiceField.Size = New System.Drawing.Size(215, 95)
		Me.MC2_LoseVoiceField.TabIndex = 1
		Me.MC2_LoseVoiceField.TabStop = false
		Me.MC2_LoseVoiceField.Text = "音声"
		'
		'MC2_LoseVoice3SetBtn
		'
		Me.MC2_LoseVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
		Me.MC2_LoseVoice3SetBtn.Name = "MC2_LoseVoice3SetBtn"
		Me.MC2_LoseVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseVoice3SetBtn.TabIndex = 8
		Me.MC2_LoseVoice3SetBtn.Tag = "1_2"
		Me.MC2_LoseVoice3SetBtn.Text = "設定..."
		Me.MC2_LoseVoice3SetBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseVoice2SetBtn
		'
		Me.MC2_LoseVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
		Me.MC2_LoseVoice2SetBtn.Name = "MC2_LoseVoice2SetBtn"
		Me.MC2_LoseVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseVoice2SetBtn.TabIndex = 5
		Me.MC2_LoseVoice2SetBtn.Tag = "1_1"
		Me.MC2_LoseVoice2SetBtn.Text = "設定..."
		Me.MC2_LoseVoice2SetBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseVoice1SetBtn
		'
		Me.MC2_LoseVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
		Me.MC2_LoseVoice1SetBtn.Name = "MC2_LoseVoice1SetBtn"
		Me.MC2_LoseVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseVoice1SetBtn.TabIndex = 2
		Me.MC2_LoseVoice1SetBtn.Tag = "1_0"
		Me.MC2_LoseVoice1SetBtn.Text = "設定..."
		Me.MC2_LoseVoice1SetBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseVoice3Txt
		'
		Me.MC2_LoseVoice3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseVoice3Txt.Location = New System.Drawing.Point(36, 66)
		Me.MC2_LoseVoice3Txt.Name = "MC2_LoseVoice3Txt"
		Me.MC2_LoseVoice3Txt.ReadOnly = true
		Me.MC2_LoseVoice3Txt.Size = New System.Drawing.Size(117, 19)
		Me.MC2_LoseVoice3Txt.TabIndex = 7
		Me.MC2_LoseVoice3Txt.Tag = "1_2"
		'
		'MC2_LoseVoice2Txt
		'
		Me.MC2_LoseVoice2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseVoice2Txt.Location = New System.Drawing.Point(36, 42)
		Me.MC2_LoseVoice2Txt.Name = "MC2_LoseVoice2Txt"
		Me.MC2_LoseVoice2Txt.ReadOnly = true
		Me.MC2_LoseVoice2Txt.Size = New System.Drawing.Size(117, 19)
		Me.MC2_LoseVoice2Txt.TabIndex = 4
		Me.MC2_LoseVoice2Txt.Tag = "1_1"
		'
		'MC2_LoseVoice1Txt
		'
		Me.MC2_LoseVoice1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseVoice1Txt.Location = New System.Drawing.Point(36, 18)
		Me.MC2_LoseVoice1Txt.Name = "MC2_LoseVoice1Txt"
		Me.MC2_LoseVoice1Txt.ReadOnly = true
		Me.MC2_LoseVoice1Txt.Size = New System.Drawing.Size(117, 19)
		Me.MC2_LoseVoice1Txt.TabIndex = 1
		Me.MC2_LoseVoice1Txt.Tag = "1_0"
		'
		'MC2_LoseVoice3Label
		'
		Me.MC2_LoseVoice3Label.AutoSize = true
		Me.MC2_LoseVoice3Label.Location = New System.Drawing.Point(15, 69)
		Me.MC2_LoseVoice3Label.Name = "MC2_LoseVoice3Label"
		Me.MC2_LoseVoice3Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_LoseVoice3Label.TabIndex = 6
		Me.MC2_LoseVoice3Label.Text = "3："
		'
		'MC2_LoseVoice2Label
		'
		Me.MC2_LoseVoice2Label.AutoSize = true
		Me.MC2_LoseVoice2Label.Location = New System.Drawing.Point(15, 45)
		Me.MC2_LoseVoice2Label.Name = "MC2_LoseVoice2Label"
		Me.MC2_LoseVoice2Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_LoseVoice2Label.TabIndex = 3
		Me.MC2_LoseVoice2Label.Text = "2："
		'
		'MC2_LoseVoice1Label
		'
		Me.MC2_LoseVoice1Label.AutoSize = true
		Me.MC2_LoseVoice1Label.Location = New System.Drawing.Point(15, 21)
		Me.MC2_LoseVoice1Label.Name = "MC2_LoseVoice1Label"
		Me.MC2_LoseVoice1Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_LoseVoice1Label.TabIndex = 0
		Me.MC2_LoseVoice1Label.Text = "1："
		'
		'MC2_LoseTextField
		'
		Me.MC2_LoseTextField.Controls.Add(Me.MC2_LoseMsg3Txt)
		Me.MC2_LoseTextField.Controls.Add(Me.MC2_LoseMsg2Txt)
		Me.MC2_LoseTextField.Controls.Add(Me.MC2_LoseMsg1Txt)
		Me.MC2_LoseTextField.Controls.Add(Me.MC2_LoseMsg3Label)
		Me.MC2_LoseTextField.Controls.Add(Me.MC2_LoseMsg2Label)
		Me.MC2_LoseTextField.Controls.Add(Me.MC2_LoseMsg1Label)
		Me.MC2_LoseTextField.Location = New System.Drawing.Point(7, 19)
		Me.MC2_LoseTextField.Name = "MC2_LoseTextField"
		Me.MC2_LoseTextField.Size = New System.Drawing.Size(215, 94)
		Me.MC2_LoseTextField.TabIndex = 0
		Me.MC2_LoseTextField.TabStop = false
		Me.MC2_LoseTextField.Text = "テキスト"
		'
		'MC2_LoseMsg3Txt
		'
		Me.MC2_LoseMsg3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseMsg3Txt.Location = New System.Drawing.Point(36, 66)
		Me.MC2_LoseMsg3Txt.Multiline = true
		Me.MC2_LoseMsg3Txt.Name = "MC2_LoseMsg3Txt"
		Me.MC2_LoseMsg3Txt.Size = New System.Drawing.Size(166, 19)
		Me.MC2_LoseMsg3Txt.TabIndex = 5
		Me.MC2_LoseMsg3Txt.Tag = "1_2"
		'
		'MC2_LoseMsg2Txt
		'
		Me.MC2_LoseMsg2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseMsg2Txt.Location = New System.Drawing.Point(36, 42)
		Me.MC2_LoseMsg2Txt.Multiline = true
		Me.MC2_LoseMsg2Txt.Name = "MC2_LoseMsg2Txt"
		Me.MC2_LoseMsg2Txt.Size = New System.Drawing.Size(166, 19)
		Me.MC2_LoseMsg2Txt.TabIndex = 3
		Me.MC2_LoseMsg2Txt.Tag = "1_1"
		'
		'MC2_LoseMsg1Txt
		'
		Me.MC2_LoseMsg1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseMsg1Txt.Location = New System.Drawing.Point(36, 18)
		Me.MC2_LoseMsg1Txt.Multiline = true
		Me.MC2_LoseMsg1Txt.Name = "MC2_LoseMsg1Txt"
		Me.MC2_LoseMsg1Txt.Size = New System.Drawing.Size(166, 19)
		Me.MC2_LoseMsg1Txt.TabIndex = 1
		Me.MC2_LoseMsg1Txt.Tag = "1_0"
		'
		'MC2_LoseMsg3Label
		'
		Me.MC2_LoseMsg3Label.AutoSize = true
		Me.MC2_LoseMsg3Label.Location = New System.Drawing.Point(15, 69)
		Me.MC2_LoseMsg3Label.Name = "MC2_LoseMsg3Label"
		Me.MC2_LoseMsg3Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_LoseMsg3Label.TabIndex = 4
		Me.MC2_LoseMsg3Label.Text = "3："
		'
		'MC2_LoseMsg2Label
		'
		Me.MC2_LoseMsg2Label.AutoSize = true
		Me.MC2_LoseMsg2Label.Location = New System.Drawing.Point(15, 45)
		Me.MC2_LoseMsg2Label.Name = "MC2_LoseMsg2Label"
		Me.MC2_LoseMsg2Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_LoseMsg2Label.TabIndex = 2
		Me.MC2_LoseMsg2Label.Text = "2："
		'
		'MC2_LoseMsg1Label
		'
		Me.MC2_LoseMsg1Label.AutoSize = true
		Me.MC2_LoseMsg1Label.Location = New System.Drawing.Point(15, 21)
		Me.MC2_LoseMsg1Label.Name = "MC2_LoseMsg1Label"
		Me.MC2_LoseMsg1Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_LoseMsg1Label.TabIndex = 0
		Me.MC2_LoseMsg1Label.Text = "1："
		'
		'MC2_LoseGraphicsField
		'
		Me.MC2_LoseGraphicsField.Controls.Add(Me.MC2_LoseFaceImgSetBtn)
		Me.MC2_LoseGraphicsField.Controls.Add(Me.MC2_LoseFaceImgTxt)
		Me.MC2_LoseGraphicsField.Controls.Add(Me.MC2_LoseFaceImgLabel)
		Me.MC2_LoseGraphicsField.Controls.Add(Me.MC2_LoseImgSetBtn)
		Me.MC2_LoseGraphicsField.Controls.Add(Me.MC2_LoseImgTxt)
		Me.MC2_LoseGraphicsField.Controls.Add(Me.MC2_LoseImgLabel)
		Me.MC2_LoseGraphicsField.Location = New System.Drawing.Point(7, 19)
		Me.MC2_LoseGraphicsField.Name = "MC2_LoseGraphicsField"
		Me.MC2_LoseGraphicsField.Size = New System.Drawing.Size(229, 75)
		Me.MC2_LoseGraphicsField.TabIndex = 0
		Me.MC2_LoseGraphicsField.TabStop = false
		Me.MC2_LoseGraphicsField.Text = "グラフィック"
		'
		'MC2_LoseFaceImgSetBtn
		'
		Me.MC2_LoseFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
		Me.MC2_LoseFaceImgSetBtn.Name = "MC2_LoseFaceImgSetBtn"
		Me.MC2_LoseFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseFaceImgSetBtn.TabIndex = 5
		Me.MC2_LoseFaceImgSetBtn.Tag = "1"
		Me.MC2_LoseFaceImgSetBtn.Text = "設定..."
		Me.MC2_LoseFaceImgSetBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseFaceImgTxt
		'
		Me.MC2_LoseFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseFaceImgTxt.Location = New System.Drawing.Point(63, 45)
		Me.MC2_LoseFaceImgTxt.Name = "MC2_LoseFaceImgTxt"
		Me.MC2_LoseFaceImgTxt.ReadOnly = true
		Me.MC2_LoseFaceImgTxt.Size = New System.Drawing.Size(102, 19)
		Me.MC2_LoseFaceImgTxt.TabIndex = 4
		Me.MC2_LoseFaceImgTxt.Tag = "1"
		'
		'MC2_LoseFaceImgLabel
		'
		Me.MC2_LoseFaceImgLabel.AutoSize = true
		Me.MC2_LoseFaceImgLabel.Location = New System.Drawing.Point(15, 48)
		Me.MC2_LoseFaceImgLabel.Name = "MC2_LoseFaceImgLabel"
		Me.MC2_LoseFaceImgLabel.Size = New System.Drawing.Size(44, 12)
		Me.MC2_LoseFaceImgLabel.TabIndex = 3
		Me.MC2_LoseFaceImgLabel.Text = "フェイス："
		'
		'MC2_LoseImgSetBtn
		'
		Me.MC2_LoseImgSetBtn.Location = New System.Drawing.Point(171, 18)
		Me.MC2_LoseImgSetBtn.Name = "MC2_LoseImgSetBtn"
		Me.MC2_LoseImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_LoseImgSetBtn.TabIndex = 2
		Me.MC2_LoseImgSetBtn.Tag = "1"
		Me.MC2_LoseImgSetBtn.Text = "設定..."
		Me.MC2_LoseImgSetBtn.UseVisualStyleBackColor = true
		'
		'MC2_LoseImgTxt
		'
		Me.MC2_LoseImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_LoseImgTxt.Location = New System.Drawing.Point(63, 20)
		Me.MC2_LoseImgTxt.Name = "MC2_LoseImgTxt"
		Me.MC2_LoseImgTxt.ReadOnly = true
		Me.MC2_LoseImgTxt.Size = New System.Drawing.Size(102, 19)
		Me.MC2_LoseImgTxt.TabIndex = 1
		Me.MC2_LoseImgTxt.Tag = "1"
		'
		'MC2_LoseImgLabel
		'
		Me.MC2_LoseImgLabel.AutoSize = true
		Me.MC2_LoseImgLabel.Location = New System.Drawing.Point(15, 23)
		Me.MC2_LoseImgLabel.Name = "MC2_LoseImgLabel"
		Me.MC2_LoseImgLabel.Size = New System.Drawing.Size(37, 12)
		Me.MC2_LoseImgLabel.TabIndex = 0
		Me.MC2_LoseImgLabel.Text = "メイン："
		'
		'MC2_WinSettingField
		'
		Me.MC2_WinSettingField.Controls.Add(Me.MC2_WinMsgField)
		Me.MC2_WinSettingField.Controls.Add(Me.MC2_WinGraphicsField)
		Me.MC2_WinSettingField.Location = New System.Drawing.Point(7, 318)
		Me.MC2_WinSettingField.Name = "MC2_WinSettingField"
		Me.MC2_WinSettingField.Size = New System.Drawing.Size(243, 326)
		Me.MC2_WinSettingField.TabIndex = 2
		Me.MC2_WinSettingField.TabStop = false
		Me.MC2_WinSettingField.Text = "入力成功時"
		'
		'MC2_WinMsgField
		'
		Me.MC2_WinMsgField.Controls.Add(Me.MC2_WinVoiceField)
		Me.MC2_WinMsgField.Controls.Add(Me.MC2_WinTextField)
		Me.MC2_WinMsgField.Location = New System.Drawing.Point(7, 100)
		Me.MC2_WinMsgField.Name = "MC2_WinMsgField"
		Me.MC2_WinMsgField.Size = New System.Drawing.Size(229, 220)
		Me.MC2_WinMsgField.TabIndex = 1
		Me.MC2_WinMsgField.TabStop = false
		Me.MC2_WinMsgField.Text = "メッセージ"
		'
		'MC2_WinVoiceField
		'
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice3SetBtn)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice2SetBtn)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice1SetBtn)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice3Txt)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice2Txt)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice1Txt)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice3Label)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice2Label)
		Me.MC2_WinVoiceField.Controls.Add(Me.MC2_WinVoice1Label)
		Me.MC2_WinVoiceField.Location = New System.Drawing.Point(7, 119)
		Me.MC2_WinVoiceField.Name = "MC2_WinVoiceField"
		Me.MC2_WinVoiceField.Size = New System.Drawing.Size(215, 95)
		Me.MC2_WinVoiceField.TabIndex = 1
		Me.MC2_WinVoiceField.TabStop = false
		Me.MC2_WinVoiceField.Text = "音声"
		'
		'MC2_WinVoice3SetBtn
		'
		Me.MC2_WinVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
		Me.MC2_WinVoice3SetBtn.Name = "MC2_WinVoice3SetBtn"
		Me.MC2_WinVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinVoice3SetBtn.TabIndex = 8
		Me.MC2_WinVoice3SetBtn.Tag = "1_2"
		Me.MC2_WinVoice3SetBtn.Text = "設定..."
		Me.MC2_WinVoice3SetBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinVoice2SetBtn
		'
		Me.MC2_WinVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
		Me.MC2_WinVoice2SetBtn.Name = "MC2_WinVoice2SetBtn"
		Me.MC2_WinVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinVoice2SetBtn.TabIndex = 5
		Me.MC2_WinVoice2SetBtn.Tag = "1_1"
		Me.MC2_WinVoice2SetBtn.Text = "設定..."
		Me.MC2_WinVoice2SetBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinVoice1SetBtn
		'
		Me.MC2_WinVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
		Me.MC2_WinVoice1SetBtn.Name = "MC2_WinVoice1SetBtn"
		Me.MC2_WinVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinVoice1SetBtn.TabIndex = 2
		Me.MC2_WinVoice1SetBtn.Tag = "1_0"
		Me.MC2_WinVoice1SetBtn.Text = "設定..."
		Me.MC2_WinVoice1SetBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinVoice3Txt
		'
		Me.MC2_WinVoice3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinVoice3Txt.Location = New System.Drawing.Point(36, 66)
		Me.MC2_WinVoice3Txt.Name = "MC2_WinVoice3Txt"
		Me.MC2_WinVoice3Txt.ReadOnly = true
		Me.MC2_WinVoice3Txt.Size = New System.Drawing.Size(117, 19)
		Me.MC2_WinVoice3Txt.TabIndex = 7
		Me.MC2_WinVoice3Txt.Tag = "1_2"
		'
		'MC2_WinVoice2Txt
		'
		Me.MC2_WinVoice2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinVoice2Txt.Location = New System.Drawing.Point(36, 42)
		Me.MC2_WinVoice2Txt.Name = "MC2_WinVoice2Txt"
		Me.MC2_WinVoice2Txt.ReadOnly = true
		Me.MC2_WinVoice2Txt.Size = New System.Drawing.Size(117, 19)
		Me.MC2_WinVoice2Txt.TabIndex = 4
		Me.MC2_WinVoice2Txt.Tag = "1_1"
		'
		'MC2_WinVoice1Txt
		'
		Me.MC2_WinVoice1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinVoice1Txt.Location = New System.Drawing.Point(36, 18)
		Me.MC2_WinVoice1Txt.Name = "MC2_WinVoice1Txt"
		Me.MC2_WinVoice1Txt.ReadOnly = true
		Me.MC2_WinVoice1Txt.Size = New System.Drawing.Size(117, 19)
		Me.MC2_WinVoice1Txt.TabIndex = 1
		Me.MC2_WinVoice1Txt.Tag = "1_0"
		'
		'MC2_WinVoice3Label
		'
		Me.MC2_WinVoice3Label.AutoSize = true
		Me.MC2_WinVoice3Label.Location = New System.Drawing.Point(15, 69)
		Me.MC2_WinVoice3Label.Name = "MC2_WinVoice3Label"
		Me.MC2_WinVoice3Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_WinVoice3Label.TabIndex = 6
		Me.MC2_WinVoice3Label.Text = "3："
		'
		'MC2_WinVoice2Label
		'
		Me.MC2_WinVoice2Label.AutoSize = true
		Me.MC2_WinVoice2Label.Location = New System.Drawing.Point(15, 45)
		Me.MC2_WinVoice2Label.Name = "MC2_WinVoice2Label"
		Me.MC2_WinVoice2Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_WinVoice2Label.TabIndex = 3
		Me.MC2_WinVoice2Label.Text = "2："
		'
		'MC2_WinVoice1Label
		'
		Me.MC2_WinVoice1Label.AutoSize = true
		Me.MC2_WinVoice1Label.Location = New System.Drawing.Point(15, 21)
		Me.MC2_WinVoice1Label.Name = "MC2_WinVoice1Label"
		Me.MC2_WinVoice1Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_WinVoice1Label.TabIndex = 0
		Me.MC2_WinVoice1Label.Text = "1："
		'
		'MC2_WinTextField
		'
		Me.MC2_WinTextField.Controls.Add(Me.MC2_WinMsg3Txt)
		Me.MC2_WinTextField.Controls.Add(Me.MC2_WinMsg2Txt)
		Me.MC2_WinTextField.Controls.Add(Me.MC2_WinMsg1Txt)
		Me.MC2_WinTextField.Controls.Add(Me.MC2_WinMsg3Label)
		Me.MC2_WinTextField.Controls.Add(Me.MC2_WinMsg2Label)
		Me.MC2_WinTextField.Controls.Add(Me.MC2_WinMsg1Label)
		Me.MC2_WinTextField.Location = New System.Drawing.Point(7, 19)
		Me.MC2_WinTextField.Name = "MC2_WinTextField"
		Me.MC2_WinTextField.Size = New System.Drawing.Size(215, 94)
		Me.MC2_WinTextField.TabIndex = 0
		Me.MC2_WinTextField.TabStop = false
		Me.MC2_WinTextField.Text = "テキスト"
		'
		'MC2_WinMsg3Txt
		'
		Me.MC2_WinMsg3Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinMsg3Txt.Location = New System.Drawing.Point(36, 66)
		Me.MC2_WinMsg3Txt.Multiline = true
		Me.MC2_WinMsg3Txt.Name = "MC2_WinMsg3Txt"
		Me.MC2_WinMsg3Txt.Size = New System.Drawing.Size(166, 19)
		Me.MC2_WinMsg3Txt.TabIndex = 5
		Me.MC2_WinMsg3Txt.Tag = "1_2"
		'
		'MC2_WinMsg2Txt
		'
		Me.MC2_WinMsg2Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinMsg2Txt.Location = New System.Drawing.Point(36, 42)
		Me.MC2_WinMsg2Txt.Multiline = true
		Me.MC2_WinMsg2Txt.Name = "MC2_WinMsg2Txt"
		Me.MC2_WinMsg2Txt.Size = New System.Drawing.Size(166, 19)
		Me.MC2_WinMsg2Txt.TabIndex = 3
		Me.MC2_WinMsg2Txt.Tag = "1_1"
		'
		'MC2_WinMsg1Txt
		'
		Me.MC2_WinMsg1Txt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinMsg1Txt.Location = New System.Drawing.Point(36, 18)
		Me.MC2_WinMsg1Txt.Multiline = true
		Me.MC2_WinMsg1Txt.Name = "MC2_WinMsg1Txt"
		Me.MC2_WinMsg1Txt.Size = New System.Drawing.Size(166, 19)
		Me.MC2_WinMsg1Txt.TabIndex = 1
		Me.MC2_WinMsg1Txt.Tag = "1_0"
		'
		'MC2_WinMsg3Label
		'
		Me.MC2_WinMsg3Label.AutoSize = true
		Me.MC2_WinMsg3Label.Location = New System.Drawing.Point(15, 69)
		Me.MC2_WinMsg3Label.Name = "MC2_WinMsg3Label"
		Me.MC2_WinMsg3Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_WinMsg3Label.TabIndex = 4
		Me.MC2_WinMsg3Label.Text = "3："
		'
		'MC2_WinMsg2Label
		'
		Me.MC2_WinMsg2Label.AutoSize = true
		Me.MC2_WinMsg2Label.Location = New System.Drawing.Point(15, 45)
		Me.MC2_WinMsg2Label.Name = "MC2_WinMsg2Label"
		Me.MC2_WinMsg2Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_WinMsg2Label.TabIndex = 2
		Me.MC2_WinMsg2Label.Text = "2："
		'
		'MC2_WinMsg1Label
		'
		Me.MC2_WinMsg1Label.AutoSize = true
		Me.MC2_WinMsg1Label.Location = New System.Drawing.Point(15, 21)
		Me.MC2_WinMsg1Label.Name = "MC2_WinMsg1Label"
		Me.MC2_WinMsg1Label.Size = New System.Drawing.Size(17, 12)
		Me.MC2_WinMsg1Label.TabIndex = 0
		Me.MC2_WinMsg1Label.Text = "1："
		'
		'MC2_WinGraphicsField
		'
		Me.MC2_WinGraphicsField.Controls.Add(Me.MC2_WinFaceImgSetBtn)
		Me.MC2_WinGraphicsField.Controls.Add(Me.MC2_WinFaceImgTxt)
		Me.MC2_WinGraphicsField.Controls.Add(Me.MC2_WinFaceImgLabel)
		Me.MC2_WinGraphicsField.Controls.Add(Me.MC2_WinImgSetBtn)
		Me.MC2_WinGraphicsField.Controls.Add(Me.MC2_WinImgTxt)
		Me.MC2_WinGraphicsField.Controls.Add(Me.MC2_WinImgLabel)
		Me.MC2_WinGraphicsField.Location = New System.Drawing.Point(7, 19)
		Me.MC2_WinGraphicsField.Name = "MC2_WinGraphicsField"
		Me.MC2_WinGraphicsField.Size = New System.Drawing.Size(229, 75)
		Me.MC2_WinGraphicsField.TabIndex = 0
		Me.MC2_WinGraphicsField.TabStop = false
		Me.MC2_WinGraphicsField.Text = "グラフィック"
		'
		'MC2_WinFaceImgSetBtn
		'
		Me.MC2_WinFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
		Me.MC2_WinFaceImgSetBtn.Name = "MC2_WinFaceImgSetBtn"
		Me.MC2_WinFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinFaceImgSetBtn.TabIndex = 5
		Me.MC2_WinFaceImgSetBtn.Tag = "1"
		Me.MC2_WinFaceImgSetBtn.Text = "設定..."
		Me.MC2_WinFaceImgSetBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinFaceImgTxt
		'
		Me.MC2_WinFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinFaceImgTxt.Location = New System.Drawing.Point(63, 45)
		Me.MC2_WinFaceImgTxt.Name = "MC2_WinFaceImgTxt"
		Me.MC2_WinFaceImgTxt.ReadOnly = true
		Me.MC2_WinFaceImgTxt.Size = New System.Drawing.Size(102, 19)
		Me.MC2_WinFaceImgTxt.TabIndex = 4
		Me.MC2_WinFaceImgTxt.Tag = "1"
		'
		'MC2_WinFaceImgLabel
		'
		Me.MC2_WinFaceImgLabel.AutoSize = true
		Me.MC2_WinFaceImgLabel.Location = New System.Drawing.Point(15, 48)
		Me.MC2_WinFaceImgLabel.Name = "MC2_WinFaceImgLabel"
		Me.MC2_WinFaceImgLabel.Size = New System.Drawing.Size(44, 12)
		Me.MC2_WinFaceImgLabel.TabIndex = 3
		Me.MC2_WinFaceImgLabel.Text = "フェイス："
		'
		'MC2_WinImgSetBtn
		'
		Me.MC2_WinImgSetBtn.Location = New System.Drawing.Point(171, 18)
		Me.MC2_WinImgSetBtn.Name = "MC2_WinImgSetBtn"
		Me.MC2_WinImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_WinImgSetBtn.TabIndex = 2
		Me.MC2_WinImgSetBtn.Tag = "1"
		Me.MC2_WinImgSetBtn.Text = "設定..."
		Me.MC2_WinImgSetBtn.UseVisualStyleBackColor = true
		'
		'MC2_WinImgTxt
		'
		Me.MC2_WinImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_WinImgTxt.Location = New System.Drawing.Point(63, 20)
		Me.MC2_WinImgTxt.Name = "MC2_WinImgTxt"
		Me.MC2_WinImgTxt.ReadOnly = true
		Me.MC2_WinImgTxt.Size = New System.Drawing.Size(102, 19)
		Me.MC2_WinImgTxt.TabIndex = 1
		Me.MC2_WinImgTxt.Tag = "1"
		'
		'MC2_WinImgLabel
		'
		Me.MC2_WinImgLabel.AutoSize = true
		Me.MC2_WinImgLabel.Location = New System.Drawing.Point(15, 23)
		Me.MC2_WinImgLabel.Name = "MC2_WinImgLabel"
		Me.MC2_WinImgLabel.Size = New System.Drawing.Size(37, 12)
		Me.MC2_WinImgLabel.TabIndex = 0
		Me.MC2_WinImgLabel.Text = "メイン："
		'
		'MC2_LevelSettingField
		'
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_InputLimitTimeLabel2)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_InputLimitTimeTxt)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_InputLimitTimeLabel1)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_TypeMissSubTimeLabel2)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_TypeMissSubTimeTxt)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_TypeMissSubTimeLabel1)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_DefQuestionSetBtn)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_DefQuestionTxt)
		Me.MC2_LevelSettingField.Controls.Add(Me.MC2_DefQuestionLabel)
		Me.MC2_LevelSettingField.Location = New System.Drawing.Point(7, 200)
		Me.MC2_LevelSettingField.Name = "MC2_LevelSettingField"
		Me.MC2_LevelSettingField.Size = New System.Drawing.Size(243, 112)
		Me.MC2_LevelSettingField.TabIndex = 1
		Me.MC2_LevelSettingField.TabStop = false
		Me.MC2_LevelSettingField.Text = "難易度設定"
		'
		'MC2_InputLimitTimeLabel2
		'
		Me.MC2_InputLimitTimeLabel2.AutoSize = true
		Me.MC2_InputLimitTimeLabel2.Location = New System.Drawing.Point(218, 80)
		Me.MC2_InputLimitTimeLabel2.Name = "MC2_InputLimitTimeLabel2"
		Me.MC2_InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
		Me.MC2_InputLimitTimeLabel2.TabIndex = 8
		Me.MC2_InputLimitTimeLabel2.Text = "ms"
		'
		'MC2_InputLimitTimeTxt
		'
		Me.MC2_InputLimitTimeTxt.Location = New System.Drawing.Point(171, 78)
		Me.MC2_InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
		Me.MC2_InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.MC2_InputLimitTimeTxt.Name = "MC2_InputLimitTimeTxt"
		Me.MC2_InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
		Me.MC2_InputLimitTimeTxt.TabIndex = 7
		Me.MC2_InputLimitTimeTxt.Tag = "1"
		Me.MC2_InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
		'
		'MC2_InputLimitTimeLabel1
		'
		Me.MC2_InputLimitTimeLabel1.AutoSize = true
		Me.MC2_InputLimitTimeLabel1.Location = New System.Drawing.Point(10, 80)
		Me.MC2_InputLimitTimeLabel1.Name = "MC2_InputLimitTimeLabel1"
		Me.MC2_InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
		Me.MC2_InputLimitTimeLabel1.TabIndex = 6
		Me.MC2_InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
		'
		'MC2_TypeMissSubTimeLabel2
		'
		Me.MC2_TypeMissSubTimeLabel2.AutoSize = true
		Me.MC2_TypeMissSubTimeLabel2.Location = New System.Drawing.Point(172, 54)
		Me.MC2_TypeMissSubTimeLabel2.Name = "MC2_TypeMissSubTimeLabel2"
		Me.MC2_TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
		Me.MC2_TypeMissSubTimeLabel2.TabIndex = 5
		Me.MC2_TypeMissSubTimeLabel2.Text = "ms"
		'
		'MC2_TypeMissSubTimeTxt
		'
		Me.MC2_TypeMissSubTimeTxt.Location = New System.Drawing.Point(125, 52)
		Me.MC2_TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
		Me.MC2_TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.MC2_TypeMissSubTimeTxt.Name = "MC2_TypeMissSubTimeTxt"
		Me.MC2_TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
		Me.MC2_TypeMissSubTimeTxt.TabIndex = 4
		Me.MC2_TypeMissSubTimeTxt.Tag = "1"
		Me.MC2_TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
		'
		'MC2_TypeMissSubTimeLabel1
		'
		Me.MC2_TypeMissSubTimeLabel1.AutoSize = true
		Me.MC2_TypeMissSubTimeLabel1.Location = New System.Drawing.Point(10, 54)
		Me.MC2_TypeMissSubTimeLabel1.Name = "MC2_TypeMissSubTimeLabel1"
		Me.MC2_TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
		Me.MC2_TypeMissSubTimeLabel1.TabIndex = 3
		Me.MC2_TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
		'
		'MC2_DefQuestionSetBtn
		'
		Me.MC2_DefQuestionSetBtn.Location = New System.Drawing.Point(187, 20)
		Me.MC2_DefQuestionSetBtn.Name = "MC2_DefQuestionSetBtn"
		Me.MC2_DefQuestionSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_DefQuestionSetBtn.TabIndex = 2
		Me.MC2_DefQuestionSetBtn.Tag = "1"
		Me.MC2_DefQuestionSetBtn.Text = "設定..."
		Me.MC2_DefQuestionSetBtn.UseVisualStyleBackColor = true
		'
		'MC2_DefQuestionTxt
		'
		Me.MC2_DefQuestionTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_DefQuestionTxt.Location = New System.Drawing.Point(46, 22)
		Me.MC2_DefQuestionTxt.Name = "MC2_DefQuestionTxt"
		Me.MC2_DefQuestionTxt.ReadOnly = true
		Me.MC2_DefQuestionTxt.Size = New System.Drawing.Size(136, 19)
		Me.MC2_DefQuestionTxt.TabIndex = 1
		Me.MC2_DefQuestionTxt.Tag = "1"
		'
		'MC2_DefQuestionLabel
		'
		Me.MC2_DefQuestionLabel.AutoSize = true
		Me.MC2_DefQuestionLabel.Location = New System.Drawing.Point(10, 25)
		Me.MC2_DefQuestionLabel.Name = "MC2_DefQuestionLabel"
		Me.MC2_DefQuestionLabel.Size = New System.Drawing.Size(35, 12)
		Me.MC2_DefQuestionLabel.TabIndex = 0
		Me.MC2_DefQuestionLabel.Text = "問題："
		'
		'MC2_PrevField
		'
		Me.MC2_PrevField.Controls.Add(Me.MC2_PrevBtn)
		Me.MC2_PrevField.Location = New System.Drawing.Point(7, 1402)
		Me.MC2_PrevField.Name = "MC2_PrevField"
		Me.MC2_PrevField.Size = New System.Drawing.Size(136, 60)
		Me.MC2_PrevField.TabIndex = 5
		Me.MC2_PrevField.TabStop = false
		Me.MC2_PrevField.Text = "ゲームプレビュー"
		'
		'MC2_PrevBtn
		'
		Me.MC2_PrevBtn.Location = New System.Drawing.Point(32, 22)
		Me.MC2_PrevBtn.Name = "MC2_PrevBtn"
		Me.MC2_PrevBtn.Size = New System.Drawing.Size(72, 23)
		Me.MC2_PrevBtn.TabIndex = 0
		Me.MC2_PrevBtn.Tag = "1"
		Me.MC2_PrevBtn.Text = "プレビュー"
		Me.MC2_PrevBtn.UseVisualStyleBackColor = true
		'
		'MC2_BasicSettingField
		'
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_BGMSetBtn)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_BGMTxt)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_BGMLabel)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_C_LifeLabel2)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_C_LifeTxt)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_C_LifeLabel1)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_C_NameTxt)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_C_NameLabel)
		Me.MC2_BasicSettingField.Controls.Add(Me.MC2_DefaultGraphicsField)
		Me.MC2_BasicSettingField.Location = New System.Drawing.Point(7, 3)
		Me.MC2_BasicSettingField.Name = "MC2_BasicSettingField"
		Me.MC2_BasicSettingField.Size = New System.Drawing.Size(243, 191)
		Me.MC2_BasicSettingField.TabIndex = 0
		Me.MC2_BasicSettingField.TabStop = false
		Me.MC2_BasicSettingField.Text = "基本設定"
		'
		'MC2_BGMSetBtn
		'
		Me.MC2_BGMSetBtn.Location = New System.Drawing.Point(188, 158)
		Me.MC2_BGMSetBtn.Name = "MC2_BGMSetBtn"
		Me.MC2_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC2_BGMSetBtn.TabIndex = 8
		Me.MC2_BGMSetBtn.Tag = "1"
		Me.MC2_BGMSetBtn.Text = "設定..."
		Me.MC2_BGMSetBtn.UseVisualStyleBackColor = true
		'
		'MC2_BGMTxt
		'
		Me.MC2_BGMTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC2_BGMTxt.Location = New System.Drawing.Point(50, 160)
		Me.MC2_BGMTxt.Name = "MC2_BGMTxt"
		Me.MC2_BGMTxt.ReadOnly = true
		Me.MC2_BGMTxt.Size = New System.Drawing.Size(132, 19)
		Me.MC2_BGMTxt.TabIndex = 7
		Me.MC2_BGMTxt.Tag = "1"
		'
		'MC2_BGMLabel
		'
		Me.MC2_BGMLabel.AutoSize = true
		Me.MC2_BGMLabel.Location = New System.Drawing.Point(10, 163)
		Me.MC2_BGMLabel.Name = "MC2_BGMLabel"
		Me.MC2_BGMLabel.Size = New System.Drawing.Size(36, 12)
		Me.MC2_BGMLabel.TabIndex = 6
		Me.MC2_BGMLabel.Text = "BGM："
		'
		'MC2_C_LifeLabel2
		'
		Me.MC2_C_LifeLabel2.AutoSize = true
		Me.MC2_C_LifeLabel2.Location = New System.Drawing.Point(101, 47)
		Me.MC2_C_LifeLabel2.Name = "MC2_C_LifeLabel2"
		Me.MC2_C_LifeLabel2.Size = New System.Drawing.Size(137, 12)
		Me.MC2_C_LifeLabel2.TabIndex = 4
		Me.MC2_C_LifeLabel2.Text = "※指定可能範囲 (1～999)"
	End Sub
End Class
