Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '〜Ｗｉｎｄｏｗｓ フォーム デザイナで生成されたコード〜
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.MC5_DummyField.Name = "MC5_DummyField"
        Me.MC5_DummyField.Size = New System.Drawing.Size(101, 60)
        Me.MC5_DummyField.TabIndex = 6
        Me.MC5_DummyField.TabStop = False
        '
        'MC5_EventReqSettingField
        '
        Me.MC5_EventReqSettingField.Controls.Add(Me.MC5_LoseEventReqSettingField)
        Me.MC5_EventReqSettingField.Controls.Add(Me.MC5_WinEventReqSettingField)
        Me.MC5_EventReqSettingField.Location = New System.Drawing.Point(7, 982)
        Me.MC5_EventReqSettingField.Name = "MC5_EventReqSettingField"
        Me.MC5_EventReqSettingField.Size = New System.Drawing.Size(243, 414)
        Me.MC5_EventReqSettingField.TabIndex = 4
        Me.MC5_EventReqSettingField.TabStop = False
        Me.MC5_EventReqSettingField.Text = "イベント発生条件"
        '
        'MC5_LoseEventReqSettingField
        '
        Me.MC5_LoseEventReqSettingField.Controls.Add(Me.MC5_LoseEventReqList)
        Me.MC5_LoseEventReqSettingField.Controls.Add(Me.MC5_LoseEventReqDelBtn)
        Me.MC5_LoseEventReqSettingField.Controls.Add(Me.MC5_LoseEventReqEditBtn)
        Me.MC5_LoseEventReqSettingField.Controls.Add(Me.MC5_LoseEventReqAddBtn)
        Me.MC5_LoseEventReqSettingField.Location = New System.Drawing.Point(7, 217)
        Me.MC5_LoseEventReqSettingField.Name = "MC5_LoseEventReqSettingField"
        Me.MC5_LoseEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC5_LoseEventReqSettingField.TabIndex = 1
        Me.MC5_LoseEventReqSettingField.TabStop = False
        Me.MC5_LoseEventReqSettingField.Text = "入力失敗時（プレイヤーのライフが対象）"
        '
        'MC5_LoseEventReqList
        '
        Me.MC5_LoseEventReqList.AllowUserToAddRows = False
        Me.MC5_LoseEventReqList.AllowUserToDeleteRows = False
        Me.MC5_LoseEventReqList.AllowUserToResizeColumns = False
        Me.MC5_LoseEventReqList.AllowUserToResizeRows = False
        Me.MC5_LoseEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC5_LoseEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC5_LoseEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC5_LoseEventReqList_Life_Sort, Me.MC5_LoseEventReqList_Life, Me.MC5_LoseEventReqList_EventName})
        Me.MC5_LoseEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC5_LoseEventReqList.MultiSelect = False
        Me.MC5_LoseEventReqList.Name = "MC5_LoseEventReqList"
        Me.MC5_LoseEventReqList.ReadOnly = True
        Me.MC5_LoseEventReqList.RowHeadersVisible = False
        Me.MC5_LoseEventReqList.RowTemplate.Height = 21
        Me.MC5_LoseEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC5_LoseEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC5_LoseEventReqList.StandardTab = True
        Me.MC5_LoseEventReqList.TabIndex = 0
        Me.MC5_LoseEventReqList.Tag = "4"
        '
        'MC5_LoseEventReqList_Life_Sort
        '
        Me.MC5_LoseEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC5_LoseEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC5_LoseEventReqList_Life_Sort.Name = "MC5_LoseEventReqList_Life_Sort"
        Me.MC5_LoseEventReqList_Life_Sort.ReadOnly = True
        Me.MC5_LoseEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC5_LoseEventReqList_Life_Sort.Visible = False
        '
        'MC5_LoseEventReqList_Life
        '
        Me.MC5_LoseEventReqList_Life.FillWeight = 87.78377!
        Me.MC5_LoseEventReqList_Life.HeaderText = "ライフ数"
        Me.MC5_LoseEventReqList_Life.Name = "MC5_LoseEventReqList_Life"
        Me.MC5_LoseEventReqList_Life.ReadOnly = True
        Me.MC5_LoseEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC5_LoseEventReqList_EventName
        '
        Me.MC5_LoseEventReqList_EventName.FillWeight = 166.5309!
        Me.MC5_LoseEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC5_LoseEventReqList_EventName.Name = "MC5_LoseEventReqList_EventName"
        Me.MC5_LoseEventReqList_EventName.ReadOnly = True
        Me.MC5_LoseEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC5_LoseEventReqDelBtn
        '
        Me.MC5_LoseEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC5_LoseEventReqDelBtn.Name = "MC5_LoseEventReqDelBtn"
        Me.MC5_LoseEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseEventReqDelBtn.TabIndex = 3
        Me.MC5_LoseEventReqDelBtn.Tag = "4"
        Me.MC5_LoseEventReqDelBtn.Text = "削除"
        Me.MC5_LoseEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseEventReqEditBtn
        '
        Me.MC5_LoseEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC5_LoseEventReqEditBtn.Name = "MC5_LoseEventReqEditBtn"
        Me.MC5_LoseEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseEventReqEditBtn.TabIndex = 2
        Me.MC5_LoseEventReqEditBtn.Tag = "4"
        Me.MC5_LoseEventReqEditBtn.Text = "編集"
        Me.MC5_LoseEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseEventReqAddBtn
        '
        Me.MC5_LoseEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC5_LoseEventReqAddBtn.Name = "MC5_LoseEventReqAddBtn"
        Me.MC5_LoseEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseEventReqAddBtn.TabIndex = 1
        Me.MC5_LoseEventReqAddBtn.Tag = "4"
        Me.MC5_LoseEventReqAddBtn.Text = "追加"
        Me.MC5_LoseEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinEventReqSettingField
        '
        Me.MC5_WinEventReqSettingField.Controls.Add(Me.MC5_WinEventReqList)
        Me.MC5_WinEventReqSettingField.Controls.Add(Me.MC5_WinEventReqDelBtn)
        Me.MC5_WinEventReqSettingField.Controls.Add(Me.MC5_WinEventReqEditBtn)
        Me.MC5_WinEventReqSettingField.Controls.Add(Me.MC5_WinEventReqAddBtn)
        Me.MC5_WinEventReqSettingField.Location = New System.Drawing.Point(7, 19)
        Me.MC5_WinEventReqSettingField.Name = "MC5_WinEventReqSettingField"
        Me.MC5_WinEventReqSettingField.Size = New System.Drawing.Size(229, 191)
        Me.MC5_WinEventReqSettingField.TabIndex = 0
        Me.MC5_WinEventReqSettingField.TabStop = False
        Me.MC5_WinEventReqSettingField.Text = "入力成功時（キャラクターのライフが対象）"
        '
        'MC5_WinEventReqList
        '
        Me.MC5_WinEventReqList.AllowUserToAddRows = False
        Me.MC5_WinEventReqList.AllowUserToDeleteRows = False
        Me.MC5_WinEventReqList.AllowUserToResizeColumns = False
        Me.MC5_WinEventReqList.AllowUserToResizeRows = False
        Me.MC5_WinEventReqList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MC5_WinEventReqList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MC5_WinEventReqList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MC5_WinEventReqList_Life_Sort, Me.MC5_WinEventReqList_Life, Me.MC5_WinEventReqList_EventName})
        Me.MC5_WinEventReqList.Location = New System.Drawing.Point(7, 22)
        Me.MC5_WinEventReqList.MultiSelect = False
        Me.MC5_WinEventReqList.Name = "MC5_WinEventReqList"
        Me.MC5_WinEventReqList.ReadOnly = True
        Me.MC5_WinEventReqList.RowHeadersVisible = False
        Me.MC5_WinEventReqList.RowTemplate.Height = 21
        Me.MC5_WinEventReqList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MC5_WinEventReqList.Size = New System.Drawing.Size(215, 127)
        Me.MC5_WinEventReqList.StandardTab = True
        Me.MC5_WinEventReqList.TabIndex = 0
        Me.MC5_WinEventReqList.Tag = "4"
        '
        'MC5_WinEventReqList_Life_Sort
        '
        Me.MC5_WinEventReqList_Life_Sort.FillWeight = 45.68528!
        Me.MC5_WinEventReqList_Life_Sort.HeaderText = "ライフ数（ソート用）"
        Me.MC5_WinEventReqList_Life_Sort.Name = "MC5_WinEventReqList_Life_Sort"
        Me.MC5_WinEventReqList_Life_Sort.ReadOnly = True
        Me.MC5_WinEventReqList_Life_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MC5_WinEventReqList_Life_Sort.Visible = False
        '
        'MC5_WinEventReqList_Life
        '
        Me.MC5_WinEventReqList_Life.FillWeight = 87.78377!
        Me.MC5_WinEventReqList_Life.HeaderText = "ライフ数"
        Me.MC5_WinEventReqList_Life.Name = "MC5_WinEventReqList_Life"
        Me.MC5_WinEventReqList_Life.ReadOnly = True
        Me.MC5_WinEventReqList_Life.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC5_WinEventReqList_EventName
        '
        Me.MC5_WinEventReqList_EventName.FillWeight = 166.5309!
        Me.MC5_WinEventReqList_EventName.HeaderText = "呼出イベント"
        Me.MC5_WinEventReqList_EventName.Name = "MC5_WinEventReqList_EventName"
        Me.MC5_WinEventReqList_EventName.ReadOnly = True
        Me.MC5_WinEventReqList_EventName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MC5_WinEventReqDelBtn
        '
        Me.MC5_WinEventReqDelBtn.Location = New System.Drawing.Point(170, 157)
        Me.MC5_WinEventReqDelBtn.Name = "MC5_WinEventReqDelBtn"
        Me.MC5_WinEventReqDelBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinEventReqDelBtn.TabIndex = 3
        Me.MC5_WinEventReqDelBtn.Tag = "4"
        Me.MC5_WinEventReqDelBtn.Text = "削除"
        Me.MC5_WinEventReqDelBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinEventReqEditBtn
        '
        Me.MC5_WinEventReqEditBtn.Location = New System.Drawing.Point(117, 157)
        Me.MC5_WinEventReqEditBtn.Name = "MC5_WinEventReqEditBtn"
        Me.MC5_WinEventReqEditBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinEventReqEditBtn.TabIndex = 2
        Me.MC5_WinEventReqEditBtn.Tag = "4"
        Me.MC5_WinEventReqEditBtn.Text = "編集"
        Me.MC5_WinEventReqEditBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinEventReqAddBtn
        '
        Me.MC5_WinEventReqAddBtn.Location = New System.Drawing.Point(64, 157)
        Me.MC5_WinEventReqAddBtn.Name = "MC5_WinEventReqAddBtn"
        Me.MC5_WinEventReqAddBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinEventReqAddBtn.TabIndex = 1
        Me.MC5_WinEventReqAddBtn.Tag = "4"
        Me.MC5_WinEventReqAddBtn.Text = "追加"
        Me.MC5_WinEventReqAddBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseSettingField
        '
        Me.MC5_LoseSettingField.Controls.Add(Me.MC5_LoseMsgField)
        Me.MC5_LoseSettingField.Controls.Add(Me.MC5_LoseGraphicsField)
        Me.MC5_LoseSettingField.Location = New System.Drawing.Point(7, 650)
        Me.MC5_LoseSettingField.Name = "MC5_LoseSettingField"
        Me.MC5_LoseSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC5_LoseSettingField.TabIndex = 3
        Me.MC5_LoseSettingField.TabStop = False
        Me.MC5_LoseSettingField.Text = "入力失敗時"
        '
        'MC5_LoseMsgField
        '
        Me.MC5_LoseMsgField.Controls.Add(Me.MC5_LoseVoiceField)
        Me.MC5_LoseMsgField.Controls.Add(Me.MC5_LoseTextField)
        Me.MC5_LoseMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC5_LoseMsgField.Name = "MC5_LoseMsgField"
        Me.MC5_LoseMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC5_LoseMsgField.TabIndex = 1
        Me.MC5_LoseMsgField.TabStop = False
        Me.MC5_LoseMsgField.Text = "メッセージ"
        '
        'MC5_LoseVoiceField
        '
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice3SetBtn)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice2SetBtn)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice1SetBtn)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice3Txt)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice2Txt)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice1Txt)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice3Label)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice2Label)
        Me.MC5_LoseVoiceField.Controls.Add(Me.MC5_LoseVoice1Label)
        Me.MC5_LoseVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC5_LoseVoiceField.Name = "MC5_LoseVoiceField"
        Me.MC5_LoseVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC5_LoseVoiceField.TabIndex = 1
        Me.MC5_LoseVoiceField.TabStop = False
        Me.MC5_LoseVoiceField.Text = "音声"
        '
        'MC5_LoseVoice3SetBtn
        '
        Me.MC5_LoseVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC5_LoseVoice3SetBtn.Name = "MC5_LoseVoice3SetBtn"
        Me.MC5_LoseVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseVoice3SetBtn.TabIndex = 8
        Me.MC5_LoseVoice3SetBtn.Tag = "4_2"
        Me.MC5_LoseVoice3SetBtn.Text = "設定..."
        Me.MC5_LoseVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseVoice2SetBtn
        '
        Me.MC5_LoseVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC5_LoseVoice2SetBtn.Name = "MC5_LoseVoice2SetBtn"
        Me.MC5_LoseVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseVoice2SetBtn.TabIndex = 5
        Me.MC5_LoseVoice2SetBtn.Tag = "4_1"
        Me.MC5_LoseVoice2SetBtn.Text = "設定..."
        Me.MC5_LoseVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseVoice1SetBtn
        '
        Me.MC5_LoseVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC5_LoseVoice1SetBtn.Name = "MC5_LoseVoice1SetBtn"
        Me.MC5_LoseVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseVoice1SetBtn.TabIndex = 2
        Me.MC5_LoseVoice1SetBtn.Tag = "4_0"
        Me.MC5_LoseVoice1SetBtn.Text = "設定..."
        Me.MC5_LoseVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseVoice3Txt
        '
        Me.MC5_LoseVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC5_LoseVoice3Txt.Name = "MC5_LoseVoice3Txt"
        Me.MC5_LoseVoice3Txt.ReadOnly = True
        Me.MC5_LoseVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC5_LoseVoice3Txt.TabIndex = 7
        Me.MC5_LoseVoice3Txt.Tag = "4_2"
        '
        'MC5_LoseVoice2Txt
        '
        Me.MC5_LoseVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC5_LoseVoice2Txt.Name = "MC5_LoseVoice2Txt"
        Me.MC5_LoseVoice2Txt.ReadOnly = True
        Me.MC5_LoseVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC5_LoseVoice2Txt.TabIndex = 4
        Me.MC5_LoseVoice2Txt.Tag = "4_1"
        '
        'MC5_LoseVoice1Txt
        '
        Me.MC5_LoseVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC5_LoseVoice1Txt.Name = "MC5_LoseVoice1Txt"
        Me.MC5_LoseVoice1Txt.ReadOnly = True
        Me.MC5_LoseVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC5_LoseVoice1Txt.TabIndex = 1
        Me.MC5_LoseVoice1Txt.Tag = "4_0"
        '
        'MC5_LoseVoice3Label
        '
        Me.MC5_LoseVoice3Label.AutoSize = True
        Me.MC5_LoseVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC5_LoseVoice3Label.Name = "MC5_LoseVoice3Label"
        Me.MC5_LoseVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_LoseVoice3Label.TabIndex = 6
        Me.MC5_LoseVoice3Label.Text = "3："
        '
        'MC5_LoseVoice2Label
        '
        Me.MC5_LoseVoice2Label.AutoSize = True
        Me.MC5_LoseVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC5_LoseVoice2Label.Name = "MC5_LoseVoice2Label"
        Me.MC5_LoseVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_LoseVoice2Label.TabIndex = 3
        Me.MC5_LoseVoice2Label.Text = "2："
        '
        'MC5_LoseVoice1Label
        '
        Me.MC5_LoseVoice1Label.AutoSize = True
        Me.MC5_LoseVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC5_LoseVoice1Label.Name = "MC5_LoseVoice1Label"
        Me.MC5_LoseVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_LoseVoice1Label.TabIndex = 0
        Me.MC5_LoseVoice1Label.Text = "1："
        '
        'MC5_LoseTextField
        '
        Me.MC5_LoseTextField.Controls.Add(Me.MC5_LoseMsg3Txt)
        Me.MC5_LoseTextField.Controls.Add(Me.MC5_LoseMsg2Txt)
        Me.MC5_LoseTextField.Controls.Add(Me.MC5_LoseMsg1Txt)
        Me.MC5_LoseTextField.Controls.Add(Me.MC5_LoseMsg3Label)
        Me.MC5_LoseTextField.Controls.Add(Me.MC5_LoseMsg2Label)
        Me.MC5_LoseTextField.Controls.Add(Me.MC5_LoseMsg1Label)
        Me.MC5_LoseTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC5_LoseTextField.Name = "MC5_LoseTextField"
        Me.MC5_LoseTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC5_LoseTextField.TabIndex = 0
        Me.MC5_LoseTextField.TabStop = False
        Me.MC5_LoseTextField.Text = "テキスト"
        '
        'MC5_LoseMsg3Txt
        '
        Me.MC5_LoseMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC5_LoseMsg3Txt.Multiline = True
        Me.MC5_LoseMsg3Txt.Name = "MC5_LoseMsg3Txt"
        Me.MC5_LoseMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC5_LoseMsg3Txt.TabIndex = 5
        Me.MC5_LoseMsg3Txt.Tag = "4_2"
        '
        'MC5_LoseMsg2Txt
        '
        Me.MC5_LoseMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC5_LoseMsg2Txt.Multiline = True
        Me.MC5_LoseMsg2Txt.Name = "MC5_LoseMsg2Txt"
        Me.MC5_LoseMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC5_LoseMsg2Txt.TabIndex = 3
        Me.MC5_LoseMsg2Txt.Tag = "4_1"
        '
        'MC5_LoseMsg1Txt
        '
        Me.MC5_LoseMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC5_LoseMsg1Txt.Multiline = True
        Me.MC5_LoseMsg1Txt.Name = "MC5_LoseMsg1Txt"
        Me.MC5_LoseMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC5_LoseMsg1Txt.TabIndex = 1
        Me.MC5_LoseMsg1Txt.Tag = "4_0"
        '
        'MC5_LoseMsg3Label
        '
        Me.MC5_LoseMsg3Label.AutoSize = True
        Me.MC5_LoseMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC5_LoseMsg3Label.Name = "MC5_LoseMsg3Label"
        Me.MC5_LoseMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_LoseMsg3Label.TabIndex = 4
        Me.MC5_LoseMsg3Label.Text = "3："
        '
        'MC5_LoseMsg2Label
        '
        Me.MC5_LoseMsg2Label.AutoSize = True
        Me.MC5_LoseMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC5_LoseMsg2Label.Name = "MC5_LoseMsg2Label"
        Me.MC5_LoseMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_LoseMsg2Label.TabIndex = 2
        Me.MC5_LoseMsg2Label.Text = "2："
        '
        'MC5_LoseMsg1Label
        '
        Me.MC5_LoseMsg1Label.AutoSize = True
        Me.MC5_LoseMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC5_LoseMsg1Label.Name = "MC5_LoseMsg1Label"
        Me.MC5_LoseMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_LoseMsg1Label.TabIndex = 0
        Me.MC5_LoseMsg1Label.Text = "1："
        '
        'MC5_LoseGraphicsField
        '
        Me.MC5_LoseGraphicsField.Controls.Add(Me.MC5_LoseFaceImgSetBtn)
        Me.MC5_LoseGraphicsField.Controls.Add(Me.MC5_LoseFaceImgTxt)
        Me.MC5_LoseGraphicsField.Controls.Add(Me.MC5_LoseFaceImgLabel)
        Me.MC5_LoseGraphicsField.Controls.Add(Me.MC5_LoseImgSetBtn)
        Me.MC5_LoseGraphicsField.Controls.Add(Me.MC5_LoseImgTxt)
        Me.MC5_LoseGraphicsField.Controls.Add(Me.MC5_LoseImgLabel)
        Me.MC5_LoseGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC5_LoseGraphicsField.Name = "MC5_LoseGraphicsField"
        Me.MC5_LoseGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC5_LoseGraphicsField.TabIndex = 0
        Me.MC5_LoseGraphicsField.TabStop = False
        Me.MC5_LoseGraphicsField.Text = "グラフィック"
        '
        'MC5_LoseFaceImgSetBtn
        '
        Me.MC5_LoseFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC5_LoseFaceImgSetBtn.Name = "MC5_LoseFaceImgSetBtn"
        Me.MC5_LoseFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseFaceImgSetBtn.TabIndex = 5
        Me.MC5_LoseFaceImgSetBtn.Tag = "4"
        Me.MC5_LoseFaceImgSetBtn.Text = "設定..."
        Me.MC5_LoseFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseFaceImgTxt
        '
        Me.MC5_LoseFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC5_LoseFaceImgTxt.Name = "MC5_LoseFaceImgTxt"
        Me.MC5_LoseFaceImgTxt.ReadOnly = True
        Me.MC5_LoseFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC5_LoseFaceImgTxt.TabIndex = 4
        Me.MC5_LoseFaceImgTxt.Tag = "4"
        '
        'MC5_LoseFaceImgLabel
        '
        Me.MC5_LoseFaceImgLabel.AutoSize = True
        Me.MC5_LoseFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC5_LoseFaceImgLabel.Name = "MC5_LoseFaceImgLabel"
        Me.MC5_LoseFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC5_LoseFaceImgLabel.TabIndex = 3
        Me.MC5_LoseFaceImgLabel.Text = "フェイス："
        '
        'MC5_LoseImgSetBtn
        '
        Me.MC5_LoseImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC5_LoseImgSetBtn.Name = "MC5_LoseImgSetBtn"
        Me.MC5_LoseImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_LoseImgSetBtn.TabIndex = 2
        Me.MC5_LoseImgSetBtn.Tag = "4"
        Me.MC5_LoseImgSetBtn.Text = "設定..."
        Me.MC5_LoseImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_LoseImgTxt
        '
        Me.MC5_LoseImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_LoseImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC5_LoseImgTxt.Name = "MC5_LoseImgTxt"
        Me.MC5_LoseImgTxt.ReadOnly = True
        Me.MC5_LoseImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC5_LoseImgTxt.TabIndex = 1
        Me.MC5_LoseImgTxt.Tag = "4"
        '
        'MC5_LoseImgLabel
        '
        Me.MC5_LoseImgLabel.AutoSize = True
        Me.MC5_LoseImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC5_LoseImgLabel.Name = "MC5_LoseImgLabel"
        Me.MC5_LoseImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC5_LoseImgLabel.TabIndex = 0
        Me.MC5_LoseImgLabel.Text = "メイン："
        '
        'MC5_WinSettingField
        '
        Me.MC5_WinSettingField.Controls.Add(Me.MC5_WinMsgField)
        Me.MC5_WinSettingField.Controls.Add(Me.MC5_WinGraphicsField)
        Me.MC5_WinSettingField.Location = New System.Drawing.Point(7, 318)
        Me.MC5_WinSettingField.Name = "MC5_WinSettingField"
        Me.MC5_WinSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC5_WinSettingField.TabIndex = 2
        Me.MC5_WinSettingField.TabStop = False
        Me.MC5_WinSettingField.Text = "入力成功時"
        '
        'MC5_WinMsgField
        '
        Me.MC5_WinMsgField.Controls.Add(Me.MC5_WinVoiceField)
        Me.MC5_WinMsgField.Controls.Add(Me.MC5_WinTextField)
        Me.MC5_WinMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC5_WinMsgField.Name = "MC5_WinMsgField"
        Me.MC5_WinMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC5_WinMsgField.TabIndex = 1
        Me.MC5_WinMsgField.TabStop = False
        Me.MC5_WinMsgField.Text = "メッセージ"
        '
        'MC5_WinVoiceField
        '
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice3SetBtn)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice2SetBtn)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice1SetBtn)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice3Txt)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice2Txt)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice1Txt)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice3Label)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice2Label)
        Me.MC5_WinVoiceField.Controls.Add(Me.MC5_WinVoice1Label)
        Me.MC5_WinVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC5_WinVoiceField.Name = "MC5_WinVoiceField"
        Me.MC5_WinVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC5_WinVoiceField.TabIndex = 1
        Me.MC5_WinVoiceField.TabStop = False
        Me.MC5_WinVoiceField.Text = "音声"
        '
        'MC5_WinVoice3SetBtn
        '
        Me.MC5_WinVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC5_WinVoice3SetBtn.Name = "MC5_WinVoice3SetBtn"
        Me.MC5_WinVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinVoice3SetBtn.TabIndex = 8
        Me.MC5_WinVoice3SetBtn.Tag = "4_2"
        Me.MC5_WinVoice3SetBtn.Text = "設定..."
        Me.MC5_WinVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinVoice2SetBtn
        '
        Me.MC5_WinVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC5_WinVoice2SetBtn.Name = "MC5_WinVoice2SetBtn"
        Me.MC5_WinVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinVoice2SetBtn.TabIndex = 5
        Me.MC5_WinVoice2SetBtn.Tag = "4_1"
        Me.MC5_WinVoice2SetBtn.Text = "設定..."
        Me.MC5_WinVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinVoice1SetBtn
        '
        Me.MC5_WinVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC5_WinVoice1SetBtn.Name = "MC5_WinVoice1SetBtn"
        Me.MC5_WinVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinVoice1SetBtn.TabIndex = 2
        Me.MC5_WinVoice1SetBtn.Tag = "4_0"
        Me.MC5_WinVoice1SetBtn.Text = "設定..."
        Me.MC5_WinVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinVoice3Txt
        '
        Me.MC5_WinVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC5_WinVoice3Txt.Name = "MC5_WinVoice3Txt"
        Me.MC5_WinVoice3Txt.ReadOnly = True
        Me.MC5_WinVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC5_WinVoice3Txt.TabIndex = 7
        Me.MC5_WinVoice3Txt.Tag = "4_2"
        '
        'MC5_WinVoice2Txt
        '
        Me.MC5_WinVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC5_WinVoice2Txt.Name = "MC5_WinVoice2Txt"
        Me.MC5_WinVoice2Txt.ReadOnly = True
        Me.MC5_WinVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC5_WinVoice2Txt.TabIndex = 4
        Me.MC5_WinVoice2Txt.Tag = "4_1"
        '
        'MC5_WinVoice1Txt
        '
        Me.MC5_WinVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC5_WinVoice1Txt.Name = "MC5_WinVoice1Txt"
        Me.MC5_WinVoice1Txt.ReadOnly = True
        Me.MC5_WinVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC5_WinVoice1Txt.TabIndex = 1
        Me.MC5_WinVoice1Txt.Tag = "4_0"
        '
        'MC5_WinVoice3Label
        '
        Me.MC5_WinVoice3Label.AutoSize = True
        Me.MC5_WinVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC5_WinVoice3Label.Name = "MC5_WinVoice3Label"
        Me.MC5_WinVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_WinVoice3Label.TabIndex = 6
        Me.MC5_WinVoice3Label.Text = "3："
        '
        'MC5_WinVoice2Label
        '
        Me.MC5_WinVoice2Label.AutoSize = True
        Me.MC5_WinVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC5_WinVoice2Label.Name = "MC5_WinVoice2Label"
        Me.MC5_WinVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_WinVoice2Label.TabIndex = 3
        Me.MC5_WinVoice2Label.Text = "2："
        '
        'MC5_WinVoice1Label
        '
        Me.MC5_WinVoice1Label.AutoSize = True
        Me.MC5_WinVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC5_WinVoice1Label.Name = "MC5_WinVoice1Label"
        Me.MC5_WinVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_WinVoice1Label.TabIndex = 0
        Me.MC5_WinVoice1Label.Text = "1："
        '
        'MC5_WinTextField
        '
        Me.MC5_WinTextField.Controls.Add(Me.MC5_WinMsg3Txt)
        Me.MC5_WinTextField.Controls.Add(Me.MC5_WinMsg2Txt)
        Me.MC5_WinTextField.Controls.Add(Me.MC5_WinMsg1Txt)
        Me.MC5_WinTextField.Controls.Add(Me.MC5_WinMsg3Label)
        Me.MC5_WinTextField.Controls.Add(Me.MC5_WinMsg2Label)
        Me.MC5_WinTextField.Controls.Add(Me.MC5_WinMsg1Label)
        Me.MC5_WinTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC5_WinTextField.Name = "MC5_WinTextField"
        Me.MC5_WinTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC5_WinTextField.TabIndex = 0
        Me.MC5_WinTextField.TabStop = False
        Me.MC5_WinTextField.Text = "テキスト"
        '
        'MC5_WinMsg3Txt
        '
        Me.MC5_WinMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC5_WinMsg3Txt.Multiline = True
        Me.MC5_WinMsg3Txt.Name = "MC5_WinMsg3Txt"
        Me.MC5_WinMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC5_WinMsg3Txt.TabIndex = 5
        Me.MC5_WinMsg3Txt.Tag = "4_2"
        '
        'MC5_WinMsg2Txt
        '
        Me.MC5_WinMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC5_WinMsg2Txt.Multiline = True
        Me.MC5_WinMsg2Txt.Name = "MC5_WinMsg2Txt"
        Me.MC5_WinMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC5_WinMsg2Txt.TabIndex = 3
        Me.MC5_WinMsg2Txt.Tag = "4_1"
        '
        'MC5_WinMsg1Txt
        '
        Me.MC5_WinMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC5_WinMsg1Txt.Multiline = True
        Me.MC5_WinMsg1Txt.Name = "MC5_WinMsg1Txt"
        Me.MC5_WinMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC5_WinMsg1Txt.TabIndex = 1
        Me.MC5_WinMsg1Txt.Tag = "4_0"
        '
        'MC5_WinMsg3Label
        '
        Me.MC5_WinMsg3Label.AutoSize = True
        Me.MC5_WinMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC5_WinMsg3Label.Name = "MC5_WinMsg3Label"
        Me.MC5_WinMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_WinMsg3Label.TabIndex = 4
        Me.MC5_WinMsg3Label.Text = "3："
        '
        'MC5_WinMsg2Label
        '
        Me.MC5_WinMsg2Label.AutoSize = True
        Me.MC5_WinMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC5_WinMsg2Label.Name = "MC5_WinMsg2Label"
        Me.MC5_WinMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_WinMsg2Label.TabIndex = 2
        Me.MC5_WinMsg2Label.Text = "2："
        '
        'MC5_WinMsg1Label
        '
        Me.MC5_WinMsg1Label.AutoSize = True
        Me.MC5_WinMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC5_WinMsg1Label.Name = "MC5_WinMsg1Label"
        Me.MC5_WinMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC5_WinMsg1Label.TabIndex = 0
        Me.MC5_WinMsg1Label.Text = "1："
        '
        'MC5_WinGraphicsField
        '
        Me.MC5_WinGraphicsField.Controls.Add(Me.MC5_WinFaceImgSetBtn)
        Me.MC5_WinGraphicsField.Controls.Add(Me.MC5_WinFaceImgTxt)
        Me.MC5_WinGraphicsField.Controls.Add(Me.MC5_WinFaceImgLabel)
        Me.MC5_WinGraphicsField.Controls.Add(Me.MC5_WinImgSetBtn)
        Me.MC5_WinGraphicsField.Controls.Add(Me.MC5_WinImgTxt)
        Me.MC5_WinGraphicsField.Controls.Add(Me.MC5_WinImgLabel)
        Me.MC5_WinGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC5_WinGraphicsField.Name = "MC5_WinGraphicsField"
        Me.MC5_WinGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC5_WinGraphicsField.TabIndex = 0
        Me.MC5_WinGraphicsField.TabStop = False
        Me.MC5_WinGraphicsField.Text = "グラフィック"
        '
        'MC5_WinFaceImgSetBtn
        '
        Me.MC5_WinFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC5_WinFaceImgSetBtn.Name = "MC5_WinFaceImgSetBtn"
        Me.MC5_WinFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinFaceImgSetBtn.TabIndex = 5
        Me.MC5_WinFaceImgSetBtn.Tag = "4"
        Me.MC5_WinFaceImgSetBtn.Text = "設定..."
        Me.MC5_WinFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinFaceImgTxt
        '
        Me.MC5_WinFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC5_WinFaceImgTxt.Name = "MC5_WinFaceImgTxt"
        Me.MC5_WinFaceImgTxt.ReadOnly = True
        Me.MC5_WinFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC5_WinFaceImgTxt.TabIndex = 4
        Me.MC5_WinFaceImgTxt.Tag = "4"
        '
        'MC5_WinFaceImgLabel
        '
        Me.MC5_WinFaceImgLabel.AutoSize = True
        Me.MC5_WinFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC5_WinFaceImgLabel.Name = "MC5_WinFaceImgLabel"
        Me.MC5_WinFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC5_WinFaceImgLabel.TabIndex = 3
        Me.MC5_WinFaceImgLabel.Text = "フェイス："
        '
        'MC5_WinImgSetBtn
        '
        Me.MC5_WinImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC5_WinImgSetBtn.Name = "MC5_WinImgSetBtn"
        Me.MC5_WinImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_WinImgSetBtn.TabIndex = 2
        Me.MC5_WinImgSetBtn.Tag = "4"
        Me.MC5_WinImgSetBtn.Text = "設定..."
        Me.MC5_WinImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_WinImgTxt
        '
        Me.MC5_WinImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_WinImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC5_WinImgTxt.Name = "MC5_WinImgTxt"
        Me.MC5_WinImgTxt.ReadOnly = True
        Me.MC5_WinImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC5_WinImgTxt.TabIndex = 1
        Me.MC5_WinImgTxt.Tag = "4"
        '
        'MC5_WinImgLabel
        '
        Me.MC5_WinImgLabel.AutoSize = True
        Me.MC5_WinImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC5_WinImgLabel.Name = "MC5_WinImgLabel"
        Me.MC5_WinImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC5_WinImgLabel.TabIndex = 0
        Me.MC5_WinImgLabel.Text = "メイン："
        '
        'MC5_LevelSettingField
        '
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_InputLimitTimeLabel2)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_InputLimitTimeTxt)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_InputLimitTimeLabel1)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_TypeMissSubTimeLabel2)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_TypeMissSubTimeTxt)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_TypeMissSubTimeLabel1)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_DefQuestionSetBtn)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_DefQuestionTxt)
        Me.MC5_LevelSettingField.Controls.Add(Me.MC5_DefQuestionLabel)
        Me.MC5_LevelSettingField.Location = New System.Drawing.Point(7, 200)
        Me.MC5_LevelSettingField.Name = "MC5_LevelSettingField"
        Me.MC5_LevelSettingField.Size = New System.Drawing.Size(243, 112)
        Me.MC5_LevelSettingField.TabIndex = 1
        Me.MC5_LevelSettingField.TabStop = False
        Me.MC5_LevelSettingField.Text = "難易度設定"
        '
        'MC5_InputLimitTimeLabel2
        '
        Me.MC5_InputLimitTimeLabel2.AutoSize = True
        Me.MC5_InputLimitTimeLabel2.Location = New System.Drawing.Point(218, 80)
        Me.MC5_InputLimitTimeLabel2.Name = "MC5_InputLimitTimeLabel2"
        Me.MC5_InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC5_InputLimitTimeLabel2.TabIndex = 8
        Me.MC5_InputLimitTimeLabel2.Text = "ms"
        '
        'MC5_InputLimitTimeTxt
        '
        Me.MC5_InputLimitTimeTxt.Location = New System.Drawing.Point(171, 78)
        Me.MC5_InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC5_InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC5_InputLimitTimeTxt.Name = "MC5_InputLimitTimeTxt"
        Me.MC5_InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC5_InputLimitTimeTxt.TabIndex = 7
        Me.MC5_InputLimitTimeTxt.Tag = "4"
        Me.MC5_InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'MC5_InputLimitTimeLabel1
        '
        Me.MC5_InputLimitTimeLabel1.AutoSize = True
        Me.MC5_InputLimitTimeLabel1.Location = New System.Drawing.Point(10, 80)
        Me.MC5_InputLimitTimeLabel1.Name = "MC5_InputLimitTimeLabel1"
        Me.MC5_InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
        Me.MC5_InputLimitTimeLabel1.TabIndex = 6
        Me.MC5_InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
        '
        'MC5_TypeMissSubTimeLabel2
        '
        Me.MC5_TypeMissSubTimeLabel2.AutoSize = True
        Me.MC5_TypeMissSubTimeLabel2.Location = New System.Drawing.Point(172, 54)
        Me.MC5_TypeMissSubTimeLabel2.Name = "MC5_TypeMissSubTimeLabel2"
        Me.MC5_TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC5_TypeMissSubTimeLabel2.TabIndex = 5
        Me.MC5_TypeMissSubTimeLabel2.Text = "ms"
        '
        'MC5_TypeMissSubTimeTxt
        '
        Me.MC5_TypeMissSubTimeTxt.Location = New System.Drawing.Point(125, 52)
        Me.MC5_TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC5_TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC5_TypeMissSubTimeTxt.Name = "MC5_TypeMissSubTimeTxt"
        Me.MC5_TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC5_TypeMissSubTimeTxt.TabIndex = 4
        Me.MC5_TypeMissSubTimeTxt.Tag = "4"
        Me.MC5_TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'MC5_TypeMissSubTimeLabel1
        '
        Me.MC5_TypeMissSubTimeLabel1.AutoSize = True
        Me.MC5_TypeMissSubTimeLabel1.Location = New System.Drawing.Point(10, 54)
        Me.MC5_TypeMissSubTimeLabel1.Name = "MC5_TypeMissSubTimeLabel1"
        Me.MC5_TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
        Me.MC5_TypeMissSubTimeLabel1.TabIndex = 3
        Me.MC5_TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
        '
        'MC5_DefQuestionSetBtn
        '
        Me.MC5_DefQuestionSetBtn.Location = New System.Drawing.Point(187, 20)
        Me.MC5_DefQuestionSetBtn.Name = "MC5_DefQuestionSetBtn"
        Me.MC5_DefQuestionSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_DefQuestionSetBtn.TabIndex = 2
        Me.MC5_DefQuestionSetBtn.Tag = "4"
        Me.MC5_DefQuestionSetBtn.Text = "設定..."
        Me.MC5_DefQuestionSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_DefQuestionTxt
        '
        Me.MC5_DefQuestionTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_DefQuestionTxt.Location = New System.Drawing.Point(46, 22)
        Me.MC5_DefQuestionTxt.Name = "MC5_DefQuestionTxt"
        Me.MC5_DefQuestionTxt.ReadOnly = True
        Me.MC5_DefQuestionTxt.Size = New System.Drawing.Size(136, 19)
        Me.MC5_DefQuestionTxt.TabIndex = 1
        Me.MC5_DefQuestionTxt.Tag = "4"
        '
        'MC5_DefQuestionLabel
        '
        Me.MC5_DefQuestionLabel.AutoSize = True
        Me.MC5_DefQuestionLabel.Location = New System.Drawing.Point(10, 25)
        Me.MC5_DefQuestionLabel.Name = "MC5_DefQuestionLabel"
        Me.MC5_DefQuestionLabel.Size = New System.Drawing.Size(35, 12)
        Me.MC5_DefQuestionLabel.TabIndex = 0
        Me.MC5_DefQuestionLabel.Text = "問題："
        '
        'MC5_PrevField
        '
        Me.MC5_PrevField.Controls.Add(Me.MC5_PrevBtn)
        Me.MC5_PrevField.Location = New System.Drawing.Point(7, 1402)
        Me.MC5_PrevField.Name = "MC5_PrevField"
        Me.MC5_PrevField.Size = New System.Drawing.Size(136, 60)
        Me.MC5_PrevField.TabIndex = 5
        Me.MC5_PrevField.TabStop = False
        Me.MC5_PrevField.Text = "ゲームプレビュー"
        '
        'MC5_PrevBtn
        '
        Me.MC5_PrevBtn.Location = New System.Drawing.Point(32, 22)
        Me.MC5_PrevBtn.Name = "MC5_PrevBtn"
        Me.MC5_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC5_PrevBtn.TabIndex = 0
        Me.MC5_PrevBtn.Tag = "4"
        Me.MC5_PrevBtn.Text = "プレビュー"
        Me.MC5_PrevBtn.UseVisualStyleBackColor = True
        '
        'MC5_BasicSettingField
        '
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_BGMSetBtn)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_BGMTxt)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_BGMLabel)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_C_LifeLabel2)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_C_LifeTxt)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_C_LifeLabel1)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_C_NameTxt)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_C_NameLabel)
        Me.MC5_BasicSettingField.Controls.Add(Me.MC5_DefaultGraphicsField)
        Me.MC5_BasicSettingField.Location = New System.Drawing.Point(7, 3)
        Me.MC5_BasicSettingField.Name = "MC5_BasicSettingField"
        Me.MC5_BasicSettingField.Size = New System.Drawing.Size(243, 191)
        Me.MC5_BasicSettingField.TabIndex = 0
        Me.MC5_BasicSettingField.TabStop = False
        Me.MC5_BasicSettingField.Text = "基本設定"
        '
        'MC5_BGMSetBtn
        '
        Me.MC5_BGMSetBtn.Location = New System.Drawing.Point(188, 158)
        Me.MC5_BGMSetBtn.Name = "MC5_BGMSetBtn"
        Me.MC5_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC5_BGMSetBtn.TabIndex = 8
        Me.MC5_BGMSetBtn.Tag = "4"
        Me.MC5_BGMSetBtn.Text = "設定..."
        Me.MC5_BGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC5_BGMTxt
        '
        Me.MC5_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_BGMTxt.Location = New System.Drawing.Point(50, 160)
        Me.MC5_BGMTxt.Name = "MC5_BGMTxt"
        Me.MC5_BGMTxt.ReadOnly = True
        Me.MC5_BGMTxt.Size = New System.Drawing.Size(132, 19)
        Me.MC5_BGMTxt.TabIndex = 7
        Me.MC5_BGMTxt.Tag = "4"
        '
        'MC5_BGMLabel
        '
        Me.MC5_BGMLabel.AutoSize = True
        Me.MC5_BGMLabel.Location = New System.Drawing.Point(10, 163)
        Me.MC5_BGMLabel.Name = "MC5_BGMLabel"
        Me.MC5_BGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.MC5_BGMLabel.TabIndex = 6
        Me.MC5_BGMLabel.Text = "BGM："
        '
        'MC5_C_LifeLabel2
        '
        Me.MC5_C_LifeLabel2.AutoSize = True
        Me.MC5_C_LifeLabel2.Location = New System.Drawing.Point(101, 47)
        Me.MC5_C_LifeLabel2.Name = "MC5_C_LifeLabel2"
        Me.MC5_C_LifeLabel2.Size = New System.Drawing.Size(137, 12)
        Me.MC5_C_LifeLabel2.TabIndex = 4
        Me.MC5_C_LifeLabel2.Text = "※指定可能範囲 (1～999)"
        '
        'MC5_C_LifeTxt
        '
        Me.MC5_C_LifeTxt.Location = New System.Drawing.Point(59, 45)
        Me.MC5_C_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.MC5_C_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MC5_C_LifeTxt.Name = "MC5_C_LifeTxt"
        Me.MC5_C_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.MC5_C_LifeTxt.TabIndex = 3
        Me.MC5_C_LifeTxt.Tag = "4"
        Me.MC5_C_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'MC5_C_LifeLabel1
        '
        Me.MC5_C_LifeLabel1.AutoSize = True
        Me.MC5_C_LifeLabel1.Location = New System.Drawing.Point(10, 47)
        Me.MC5_C_LifeLabel1.Name = "MC5_C_LifeLabel1"
        Me.MC5_C_LifeLabel1.Size = New System.Drawing.Size(48, 12)
        Me.MC5_C_LifeLabel1.TabIndex = 2
        Me.MC5_C_LifeLabel1.Text = "ライフ数："
        '
        'MC5_C_NameTxt
        '
        Me.MC5_C_NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC5_C_NameTxt.Location = New System.Drawing.Point(87, 20)
        Me.MC5_C_NameTxt.Name = "MC5_C_NameTxt"
        Me.MC5_C_NameTxt.Size = New System.Drawing.Size(148, 19)
        Me.MC5_C_NameTxt.TabIndex = 1
        Me.MC5_C_NameTxt.Tag = "4"
        '
        'MC5_C_NameLabel
        '
        Me.MC5_C_NameLabel.AutoSize = True
        Me.MC5_C_NameLabel.Location = New System.Drawing.Point(10, 23)
        Me.MC5_C_NameLabel.Name = "MC5_C_NameLabel"
        Me.MC5_C_NameLabel.Size = New System.Drawing.Size(75, 12)
        Me.MC5_C_NameLabel.TabIndex = 0
        Me.MC5_C_NameLabel.Text = "キャラクター名："
        '
        'MC5_DefaultGraphicsField
        '
        Me.MC5_DefaultGraphicsField.Controls.Add(Me.MC5_DefFaceImgSetBtn)
        Me.MC5_DefaultGraphicsField.Controls.Add(Me.MC5_DefFaceImgTxt)
        Me.MC5_DefaultGraphicsField.Controls.Add(Me.MC5_DefFaceImgLabel)
        Me.MC5_DefaultGraphicsField.Controls.Add(Me.MC5_DefaultImgSetBtn)
        Me.MC5_DefaultGraphicsField.Controls.Add(Me.MC5_DefaultImgTxt)
        Me.MC5_DefaultGraphicsField.Controls.Add(Me.MC5_DefaultImgLabel)
        Me.MC5_DefaultGraphicsField.Location = New System.Drawing.Point(7, 76)
        Me.MC5_DefaultGraphicsField.Name = "MC5_DefaultGraphicsField"
        Me.MC5_DefaultGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC5_DefaultGraphicsField.TabIndex = 5
        Me.MC5_DefaultGraphicsField.TabStop = False
        Me.MC5_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
    End Sub

End Class
