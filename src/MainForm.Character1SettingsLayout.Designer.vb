Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'MC1_LoseVoice3SetBtn
        '
        Me.MC1_LoseVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC1_LoseVoice3SetBtn.Name = "MC1_LoseVoice3SetBtn"
        Me.MC1_LoseVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_LoseVoice3SetBtn.TabIndex = 8
        Me.MC1_LoseVoice3SetBtn.Tag = "0_2"
        Me.MC1_LoseVoice3SetBtn.Text = "設定..."
        Me.MC1_LoseVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseVoice2SetBtn
        '
        Me.MC1_LoseVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC1_LoseVoice2SetBtn.Name = "MC1_LoseVoice2SetBtn"
        Me.MC1_LoseVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_LoseVoice2SetBtn.TabIndex = 5
        Me.MC1_LoseVoice2SetBtn.Tag = "0_1"
        Me.MC1_LoseVoice2SetBtn.Text = "設定..."
        Me.MC1_LoseVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseVoice1SetBtn
        '
        Me.MC1_LoseVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC1_LoseVoice1SetBtn.Name = "MC1_LoseVoice1SetBtn"
        Me.MC1_LoseVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_LoseVoice1SetBtn.TabIndex = 2
        Me.MC1_LoseVoice1SetBtn.Tag = "0_0"
        Me.MC1_LoseVoice1SetBtn.Text = "設定..."
        Me.MC1_LoseVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseVoice3Txt
        '
        Me.MC1_LoseVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC1_LoseVoice3Txt.Name = "MC1_LoseVoice3Txt"
        Me.MC1_LoseVoice3Txt.ReadOnly = True
        Me.MC1_LoseVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC1_LoseVoice3Txt.TabIndex = 7
        Me.MC1_LoseVoice3Txt.Tag = "0_2"
        '
        'MC1_LoseVoice2Txt
        '
        Me.MC1_LoseVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC1_LoseVoice2Txt.Name = "MC1_LoseVoice2Txt"
        Me.MC1_LoseVoice2Txt.ReadOnly = True
        Me.MC1_LoseVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC1_LoseVoice2Txt.TabIndex = 4
        Me.MC1_LoseVoice2Txt.Tag = "0_1"
        '
        'MC1_LoseVoice1Txt
        '
        Me.MC1_LoseVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC1_LoseVoice1Txt.Name = "MC1_LoseVoice1Txt"
        Me.MC1_LoseVoice1Txt.ReadOnly = True
        Me.MC1_LoseVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC1_LoseVoice1Txt.TabIndex = 1
        Me.MC1_LoseVoice1Txt.Tag = "0_0"
        '
        'MC1_LoseVoice3Label
        '
        Me.MC1_LoseVoice3Label.AutoSize = True
        Me.MC1_LoseVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC1_LoseVoice3Label.Name = "MC1_LoseVoice3Label"
        Me.MC1_LoseVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_LoseVoice3Label.TabIndex = 6
        Me.MC1_LoseVoice3Label.Text = "3："
        '
        'MC1_LoseVoice2Label
        '
        Me.MC1_LoseVoice2Label.AutoSize = True
        Me.MC1_LoseVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC1_LoseVoice2Label.Name = "MC1_LoseVoice2Label"
        Me.MC1_LoseVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_LoseVoice2Label.TabIndex = 3
        Me.MC1_LoseVoice2Label.Text = "2："
        '
        'MC1_LoseVoice1Label
        '
        Me.MC1_LoseVoice1Label.AutoSize = True
        Me.MC1_LoseVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC1_LoseVoice1Label.Name = "MC1_LoseVoice1Label"
        Me.MC1_LoseVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_LoseVoice1Label.TabIndex = 0
        Me.MC1_LoseVoice1Label.Text = "1："
        '
        'MC1_LoseTextField
        '
        Me.MC1_LoseTextField.Controls.Add(Me.MC1_LoseMsg3Txt)
        Me.MC1_LoseTextField.Controls.Add(Me.MC1_LoseMsg2Txt)
        Me.MC1_LoseTextField.Controls.Add(Me.MC1_LoseMsg1Txt)
        Me.MC1_LoseTextField.Controls.Add(Me.MC1_LoseMsg3Label)
        Me.MC1_LoseTextField.Controls.Add(Me.MC1_LoseMsg2Label)
        Me.MC1_LoseTextField.Controls.Add(Me.MC1_LoseMsg1Label)
        Me.MC1_LoseTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC1_LoseTextField.Name = "MC1_LoseTextField"
        Me.MC1_LoseTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC1_LoseTextField.TabIndex = 0
        Me.MC1_LoseTextField.TabStop = False
        Me.MC1_LoseTextField.Text = "テキスト"
        '
        'MC1_LoseMsg3Txt
        '
        Me.MC1_LoseMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC1_LoseMsg3Txt.Multiline = True
        Me.MC1_LoseMsg3Txt.Name = "MC1_LoseMsg3Txt"
        Me.MC1_LoseMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC1_LoseMsg3Txt.TabIndex = 5
        Me.MC1_LoseMsg3Txt.Tag = "0_2"
        '
        'MC1_LoseMsg2Txt
        '
        Me.MC1_LoseMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC1_LoseMsg2Txt.Multiline = True
        Me.MC1_LoseMsg2Txt.Name = "MC1_LoseMsg2Txt"
        Me.MC1_LoseMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC1_LoseMsg2Txt.TabIndex = 3
        Me.MC1_LoseMsg2Txt.Tag = "0_1"
        '
        'MC1_LoseMsg1Txt
        '
        Me.MC1_LoseMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC1_LoseMsg1Txt.Multiline = True
        Me.MC1_LoseMsg1Txt.Name = "MC1_LoseMsg1Txt"
        Me.MC1_LoseMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC1_LoseMsg1Txt.TabIndex = 1
        Me.MC1_LoseMsg1Txt.Tag = "0_0"
        '
        'MC1_LoseMsg3Label
        '
        Me.MC1_LoseMsg3Label.AutoSize = True
        Me.MC1_LoseMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC1_LoseMsg3Label.Name = "MC1_LoseMsg3Label"
        Me.MC1_LoseMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_LoseMsg3Label.TabIndex = 4
        Me.MC1_LoseMsg3Label.Text = "3："
        '
        'MC1_LoseMsg2Label
        '
        Me.MC1_LoseMsg2Label.AutoSize = True
        Me.MC1_LoseMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC1_LoseMsg2Label.Name = "MC1_LoseMsg2Label"
        Me.MC1_LoseMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_LoseMsg2Label.TabIndex = 2
        Me.MC1_LoseMsg2Label.Text = "2："
        '
        'MC1_LoseMsg1Label
        '
        Me.MC1_LoseMsg1Label.AutoSize = True
        Me.MC1_LoseMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC1_LoseMsg1Label.Name = "MC1_LoseMsg1Label"
        Me.MC1_LoseMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_LoseMsg1Label.TabIndex = 0
        Me.MC1_LoseMsg1Label.Text = "1："
        '
        'MC1_LoseGraphicsField
        '
        Me.MC1_LoseGraphicsField.Controls.Add(Me.MC1_LoseFaceImgSetBtn)
        Me.MC1_LoseGraphicsField.Controls.Add(Me.MC1_LoseFaceImgTxt)
        Me.MC1_LoseGraphicsField.Controls.Add(Me.MC1_LoseFaceImgLabel)
        Me.MC1_LoseGraphicsField.Controls.Add(Me.MC1_LoseImgSetBtn)
        Me.MC1_LoseGraphicsField.Controls.Add(Me.MC1_LoseImgTxt)
        Me.MC1_LoseGraphicsField.Controls.Add(Me.MC1_LoseImgLabel)
        Me.MC1_LoseGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC1_LoseGraphicsField.Name = "MC1_LoseGraphicsField"
        Me.MC1_LoseGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC1_LoseGraphicsField.TabIndex = 0
        Me.MC1_LoseGraphicsField.TabStop = False
        Me.MC1_LoseGraphicsField.Text = "グラフィック"
        '
        'MC1_LoseFaceImgSetBtn
        '
        Me.MC1_LoseFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC1_LoseFaceImgSetBtn.Name = "MC1_LoseFaceImgSetBtn"
        Me.MC1_LoseFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_LoseFaceImgSetBtn.TabIndex = 5
        Me.MC1_LoseFaceImgSetBtn.Tag = "0"
        Me.MC1_LoseFaceImgSetBtn.Text = "設定..."
        Me.MC1_LoseFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseFaceImgTxt
        '
        Me.MC1_LoseFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_LoseFaceImgTxt.Name = "MC1_LoseFaceImgTxt"
        Me.MC1_LoseFaceImgTxt.ReadOnly = True
        Me.MC1_LoseFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC1_LoseFaceImgTxt.TabIndex = 4
        Me.MC1_LoseFaceImgTxt.Tag = "0"
        '
        'MC1_LoseFaceImgLabel
        '
        Me.MC1_LoseFaceImgLabel.AutoSize = True
        Me.MC1_LoseFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_LoseFaceImgLabel.Name = "MC1_LoseFaceImgLabel"
        Me.MC1_LoseFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_LoseFaceImgLabel.TabIndex = 3
        Me.MC1_LoseFaceImgLabel.Text = "フェイス："
        '
        'MC1_LoseImgSetBtn
        '
        Me.MC1_LoseImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC1_LoseImgSetBtn.Name = "MC1_LoseImgSetBtn"
        Me.MC1_LoseImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_LoseImgSetBtn.TabIndex = 2
        Me.MC1_LoseImgSetBtn.Tag = "0"
        Me.MC1_LoseImgSetBtn.Text = "設定..."
        Me.MC1_LoseImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_LoseImgTxt
        '
        Me.MC1_LoseImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_LoseImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_LoseImgTxt.Name = "MC1_LoseImgTxt"
        Me.MC1_LoseImgTxt.ReadOnly = True
        Me.MC1_LoseImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC1_LoseImgTxt.TabIndex = 1
        Me.MC1_LoseImgTxt.Tag = "0"
        '
        'MC1_LoseImgLabel
        '
        Me.MC1_LoseImgLabel.AutoSize = True
        Me.MC1_LoseImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_LoseImgLabel.Name = "MC1_LoseImgLabel"
        Me.MC1_LoseImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_LoseImgLabel.TabIndex = 0
        Me.MC1_LoseImgLabel.Text = "メイン："
        '
        'MC1_WinSettingField
        '
        Me.MC1_WinSettingField.Controls.Add(Me.MC1_WinMsgField)
        Me.MC1_WinSettingField.Controls.Add(Me.MC1_WinGraphicsField)
        Me.MC1_WinSettingField.Location = New System.Drawing.Point(7, 318)
        Me.MC1_WinSettingField.Name = "MC1_WinSettingField"
        Me.MC1_WinSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC1_WinSettingField.TabIndex = 2
        Me.MC1_WinSettingField.TabStop = False
        Me.MC1_WinSettingField.Text = "入力成功時"
        '
        'MC1_WinMsgField
        '
        Me.MC1_WinMsgField.Controls.Add(Me.MC1_WinVoiceField)
        Me.MC1_WinMsgField.Controls.Add(Me.MC1_WinTextField)
        Me.MC1_WinMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC1_WinMsgField.Name = "MC1_WinMsgField"
        Me.MC1_WinMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC1_WinMsgField.TabIndex = 1
        Me.MC1_WinMsgField.TabStop = False
        Me.MC1_WinMsgField.Text = "メッセージ"
        '
        'MC1_WinVoiceField
        '
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice3SetBtn)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice2SetBtn)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice1SetBtn)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice3Txt)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice2Txt)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice1Txt)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice3Label)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice2Label)
        Me.MC1_WinVoiceField.Controls.Add(Me.MC1_WinVoice1Label)
        Me.MC1_WinVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC1_WinVoiceField.Name = "MC1_WinVoiceField"
        Me.MC1_WinVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC1_WinVoiceField.TabIndex = 1
        Me.MC1_WinVoiceField.TabStop = False
        Me.MC1_WinVoiceField.Text = "音声"
        '
        'MC1_WinVoice3SetBtn
        '
        Me.MC1_WinVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC1_WinVoice3SetBtn.Name = "MC1_WinVoice3SetBtn"
        Me.MC1_WinVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_WinVoice3SetBtn.TabIndex = 8
        Me.MC1_WinVoice3SetBtn.Tag = "0_2"
        Me.MC1_WinVoice3SetBtn.Text = "設定..."
        Me.MC1_WinVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinVoice2SetBtn
        '
        Me.MC1_WinVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC1_WinVoice2SetBtn.Name = "MC1_WinVoice2SetBtn"
        Me.MC1_WinVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_WinVoice2SetBtn.TabIndex = 5
        Me.MC1_WinVoice2SetBtn.Tag = "0_1"
        Me.MC1_WinVoice2SetBtn.Text = "設定..."
        Me.MC1_WinVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinVoice1SetBtn
        '
        Me.MC1_WinVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC1_WinVoice1SetBtn.Name = "MC1_WinVoice1SetBtn"
        Me.MC1_WinVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_WinVoice1SetBtn.TabIndex = 2
        Me.MC1_WinVoice1SetBtn.Tag = "0_0"
        Me.MC1_WinVoice1SetBtn.Text = "設定..."
        Me.MC1_WinVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinVoice3Txt
        '
        Me.MC1_WinVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC1_WinVoice3Txt.Name = "MC1_WinVoice3Txt"
        Me.MC1_WinVoice3Txt.ReadOnly = True
        Me.MC1_WinVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC1_WinVoice3Txt.TabIndex = 7
        Me.MC1_WinVoice3Txt.Tag = "0_2"
        '
        'MC1_WinVoice2Txt
        '
        Me.MC1_WinVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC1_WinVoice2Txt.Name = "MC1_WinVoice2Txt"
        Me.MC1_WinVoice2Txt.ReadOnly = True
        Me.MC1_WinVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC1_WinVoice2Txt.TabIndex = 4
        Me.MC1_WinVoice2Txt.Tag = "0_1"
        '
        'MC1_WinVoice1Txt
        '
        Me.MC1_WinVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC1_WinVoice1Txt.Name = "MC1_WinVoice1Txt"
        Me.MC1_WinVoice1Txt.ReadOnly = True
        Me.MC1_WinVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC1_WinVoice1Txt.TabIndex = 1
        Me.MC1_WinVoice1Txt.Tag = "0_0"
        '
        'MC1_WinVoice3Label
        '
        Me.MC1_WinVoice3Label.AutoSize = True
        Me.MC1_WinVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC1_WinVoice3Label.Name = "MC1_WinVoice3Label"
        Me.MC1_WinVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_WinVoice3Label.TabIndex = 6
        Me.MC1_WinVoice3Label.Text = "3："
        '
        'MC1_WinVoice2Label
        '
        Me.MC1_WinVoice2Label.AutoSize = True
        Me.MC1_WinVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC1_WinVoice2Label.Name = "MC1_WinVoice2Label"
        Me.MC1_WinVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_WinVoice2Label.TabIndex = 3
        Me.MC1_WinVoice2Label.Text = "2："
        '
        'MC1_WinVoice1Label
        '
        Me.MC1_WinVoice1Label.AutoSize = True
        Me.MC1_WinVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC1_WinVoice1Label.Name = "MC1_WinVoice1Label"
        Me.MC1_WinVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_WinVoice1Label.TabIndex = 0
        Me.MC1_WinVoice1Label.Text = "1："
        '
        'MC1_WinTextField
        '
        Me.MC1_WinTextField.Controls.Add(Me.MC1_WinMsg3Txt)
        Me.MC1_WinTextField.Controls.Add(Me.MC1_WinMsg2Txt)
        Me.MC1_WinTextField.Controls.Add(Me.MC1_WinMsg1Txt)
        Me.MC1_WinTextField.Controls.Add(Me.MC1_WinMsg3Label)
        Me.MC1_WinTextField.Controls.Add(Me.MC1_WinMsg2Label)
        Me.MC1_WinTextField.Controls.Add(Me.MC1_WinMsg1Label)
        Me.MC1_WinTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC1_WinTextField.Name = "MC1_WinTextField"
        Me.MC1_WinTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC1_WinTextField.TabIndex = 0
        Me.MC1_WinTextField.TabStop = False
        Me.MC1_WinTextField.Text = "テキスト"
        '
        'MC1_WinMsg3Txt
        '
        Me.MC1_WinMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC1_WinMsg3Txt.Multiline = True
        Me.MC1_WinMsg3Txt.Name = "MC1_WinMsg3Txt"
        Me.MC1_WinMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC1_WinMsg3Txt.TabIndex = 5
        Me.MC1_WinMsg3Txt.Tag = "0_2"
        '
        'MC1_WinMsg2Txt
        '
        Me.MC1_WinMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC1_WinMsg2Txt.Multiline = True
        Me.MC1_WinMsg2Txt.Name = "MC1_WinMsg2Txt"
        Me.MC1_WinMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC1_WinMsg2Txt.TabIndex = 3
        Me.MC1_WinMsg2Txt.Tag = "0_1"
        '
        'MC1_WinMsg1Txt
        '
        Me.MC1_WinMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC1_WinMsg1Txt.Multiline = True
        Me.MC1_WinMsg1Txt.Name = "MC1_WinMsg1Txt"
        Me.MC1_WinMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC1_WinMsg1Txt.TabIndex = 1
        Me.MC1_WinMsg1Txt.Tag = "0_0"
        '
        'MC1_WinMsg3Label
        '
        Me.MC1_WinMsg3Label.AutoSize = True
        Me.MC1_WinMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC1_WinMsg3Label.Name = "MC1_WinMsg3Label"
        Me.MC1_WinMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_WinMsg3Label.TabIndex = 4
        Me.MC1_WinMsg3Label.Text = "3："
        '
        'MC1_WinMsg2Label
        '
        Me.MC1_WinMsg2Label.AutoSize = True
        Me.MC1_WinMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC1_WinMsg2Label.Name = "MC1_WinMsg2Label"
        Me.MC1_WinMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_WinMsg2Label.TabIndex = 2
        Me.MC1_WinMsg2Label.Text = "2："
        '
        'MC1_WinMsg1Label
        '
        Me.MC1_WinMsg1Label.AutoSize = True
        Me.MC1_WinMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC1_WinMsg1Label.Name = "MC1_WinMsg1Label"
        Me.MC1_WinMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC1_WinMsg1Label.TabIndex = 0
        Me.MC1_WinMsg1Label.Text = "1："
        '
        'MC1_WinGraphicsField
        '
        Me.MC1_WinGraphicsField.Controls.Add(Me.MC1_WinFaceImgSetBtn)
        Me.MC1_WinGraphicsField.Controls.Add(Me.MC1_WinFaceImgTxt)
        Me.MC1_WinGraphicsField.Controls.Add(Me.MC1_WinFaceImgLabel)
        Me.MC1_WinGraphicsField.Controls.Add(Me.MC1_WinImgSetBtn)
        Me.MC1_WinGraphicsField.Controls.Add(Me.MC1_WinImgTxt)
        Me.MC1_WinGraphicsField.Controls.Add(Me.MC1_WinImgLabel)
        Me.MC1_WinGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC1_WinGraphicsField.Name = "MC1_WinGraphicsField"
        Me.MC1_WinGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC1_WinGraphicsField.TabIndex = 0
        Me.MC1_WinGraphicsField.TabStop = False
        Me.MC1_WinGraphicsField.Text = "グラフィック"
        '
        'MC1_WinFaceImgSetBtn
        '
        Me.MC1_WinFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC1_WinFaceImgSetBtn.Name = "MC1_WinFaceImgSetBtn"
        Me.MC1_WinFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_WinFaceImgSetBtn.TabIndex = 5
        Me.MC1_WinFaceImgSetBtn.Tag = "0"
        Me.MC1_WinFaceImgSetBtn.Text = "設定..."
        Me.MC1_WinFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinFaceImgTxt
        '
        Me.MC1_WinFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_WinFaceImgTxt.Name = "MC1_WinFaceImgTxt"
        Me.MC1_WinFaceImgTxt.ReadOnly = True
        Me.MC1_WinFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC1_WinFaceImgTxt.TabIndex = 4
        Me.MC1_WinFaceImgTxt.Tag = "0"
        '
        'MC1_WinFaceImgLabel
        '
        Me.MC1_WinFaceImgLabel.AutoSize = True
        Me.MC1_WinFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_WinFaceImgLabel.Name = "MC1_WinFaceImgLabel"
        Me.MC1_WinFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_WinFaceImgLabel.TabIndex = 3
        Me.MC1_WinFaceImgLabel.Text = "フェイス："
        '
        'MC1_WinImgSetBtn
        '
        Me.MC1_WinImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC1_WinImgSetBtn.Name = "MC1_WinImgSetBtn"
        Me.MC1_WinImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_WinImgSetBtn.TabIndex = 2
        Me.MC1_WinImgSetBtn.Tag = "0"
        Me.MC1_WinImgSetBtn.Text = "設定..."
        Me.MC1_WinImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_WinImgTxt
        '
        Me.MC1_WinImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_WinImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_WinImgTxt.Name = "MC1_WinImgTxt"
        Me.MC1_WinImgTxt.ReadOnly = True
        Me.MC1_WinImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC1_WinImgTxt.TabIndex = 1
        Me.MC1_WinImgTxt.Tag = "0"
        '
        'MC1_WinImgLabel
        '
        Me.MC1_WinImgLabel.AutoSize = True
        Me.MC1_WinImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_WinImgLabel.Name = "MC1_WinImgLabel"
        Me.MC1_WinImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_WinImgLabel.TabIndex = 0
        Me.MC1_WinImgLabel.Text = "メイン："
        '
        'MC1_LevelSettingField
        '
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_InputLimitTimeLabel2)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_InputLimitTimeTxt)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_InputLimitTimeLabel1)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_TypeMissSubTimeLabel2)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_TypeMissSubTimeTxt)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_TypeMissSubTimeLabel1)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_DefQuestionSetBtn)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_DefQuestionTxt)
        Me.MC1_LevelSettingField.Controls.Add(Me.MC1_DefQuestionLabel)
        Me.MC1_LevelSettingField.Location = New System.Drawing.Point(7, 200)
        Me.MC1_LevelSettingField.Name = "MC1_LevelSettingField"
        Me.MC1_LevelSettingField.Size = New System.Drawing.Size(243, 112)
        Me.MC1_LevelSettingField.TabIndex = 1
        Me.MC1_LevelSettingField.TabStop = False
        Me.MC1_LevelSettingField.Text = "難易度設定"
        '
        'MC1_InputLimitTimeLabel2
        '
        Me.MC1_InputLimitTimeLabel2.AutoSize = True
        Me.MC1_InputLimitTimeLabel2.Location = New System.Drawing.Point(218, 80)
        Me.MC1_InputLimitTimeLabel2.Name = "MC1_InputLimitTimeLabel2"
        Me.MC1_InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC1_InputLimitTimeLabel2.TabIndex = 8
        Me.MC1_InputLimitTimeLabel2.Text = "ms"
        '
        'MC1_InputLimitTimeTxt
        '
        Me.MC1_InputLimitTimeTxt.Location = New System.Drawing.Point(171, 78)
        Me.MC1_InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC1_InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC1_InputLimitTimeTxt.Name = "MC1_InputLimitTimeTxt"
        Me.MC1_InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC1_InputLimitTimeTxt.TabIndex = 7
        Me.MC1_InputLimitTimeTxt.Tag = "0"
        Me.MC1_InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'MC1_InputLimitTimeLabel1
        '
        Me.MC1_InputLimitTimeLabel1.AutoSize = True
        Me.MC1_InputLimitTimeLabel1.Location = New System.Drawing.Point(10, 80)
        Me.MC1_InputLimitTimeLabel1.Name = "MC1_InputLimitTimeLabel1"
        Me.MC1_InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
        Me.MC1_InputLimitTimeLabel1.TabIndex = 6
        Me.MC1_InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
        '
        'MC1_TypeMissSubTimeLabel2
        '
        Me.MC1_TypeMissSubTimeLabel2.AutoSize = True
        Me.MC1_TypeMissSubTimeLabel2.Location = New System.Drawing.Point(172, 54)
        Me.MC1_TypeMissSubTimeLabel2.Name = "MC1_TypeMissSubTimeLabel2"
        Me.MC1_TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC1_TypeMissSubTimeLabel2.TabIndex = 5
        Me.MC1_TypeMissSubTimeLabel2.Text = "ms"
        '
        'MC1_TypeMissSubTimeTxt
        '
        Me.MC1_TypeMissSubTimeTxt.Location = New System.Drawing.Point(125, 52)
        Me.MC1_TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC1_TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC1_TypeMissSubTimeTxt.Name = "MC1_TypeMissSubTimeTxt"
        Me.MC1_TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC1_TypeMissSubTimeTxt.TabIndex = 4
        Me.MC1_TypeMissSubTimeTxt.Tag = "0"
        Me.MC1_TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'MC1_TypeMissSubTimeLabel1
        '
        Me.MC1_TypeMissSubTimeLabel1.AutoSize = True
        Me.MC1_TypeMissSubTimeLabel1.Location = New System.Drawing.Point(10, 54)
        Me.MC1_TypeMissSubTimeLabel1.Name = "MC1_TypeMissSubTimeLabel1"
        Me.MC1_TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
        Me.MC1_TypeMissSubTimeLabel1.TabIndex = 3
        Me.MC1_TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
        '
        'MC1_DefQuestionSetBtn
        '
        Me.MC1_DefQuestionSetBtn.Location = New System.Drawing.Point(187, 20)
        Me.MC1_DefQuestionSetBtn.Name = "MC1_DefQuestionSetBtn"
        Me.MC1_DefQuestionSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_DefQuestionSetBtn.TabIndex = 2
        Me.MC1_DefQuestionSetBtn.Tag = "0"
        Me.MC1_DefQuestionSetBtn.Text = "設定..."
        Me.MC1_DefQuestionSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_DefQuestionTxt
        '
        Me.MC1_DefQuestionTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_DefQuestionTxt.Location = New System.Drawing.Point(46, 22)
        Me.MC1_DefQuestionTxt.Name = "MC1_DefQuestionTxt"
        Me.MC1_DefQuestionTxt.ReadOnly = True
        Me.MC1_DefQuestionTxt.Size = New System.Drawing.Size(136, 19)
        Me.MC1_DefQuestionTxt.TabIndex = 1
        Me.MC1_DefQuestionTxt.Tag = "0"
        '
        'MC1_DefQuestionLabel
        '
        Me.MC1_DefQuestionLabel.AutoSize = True
        Me.MC1_DefQuestionLabel.Location = New System.Drawing.Point(10, 25)
        Me.MC1_DefQuestionLabel.Name = "MC1_DefQuestionLabel"
        Me.MC1_DefQuestionLabel.Size = New System.Drawing.Size(35, 12)
        Me.MC1_DefQuestionLabel.TabIndex = 0
        Me.MC1_DefQuestionLabel.Text = "問題："
        '
        'MC1_PrevField
        '
        Me.MC1_PrevField.Controls.Add(Me.MC1_PrevBtn)
        Me.MC1_PrevField.Location = New System.Drawing.Point(7, 1402)
        Me.MC1_PrevField.Name = "MC1_PrevField"
        Me.MC1_PrevField.Size = New System.Drawing.Size(136, 60)
        Me.MC1_PrevField.TabIndex = 5
        Me.MC1_PrevField.TabStop = False
        Me.MC1_PrevField.Text = "ゲームプレビュー"
        '
        'MC1_PrevBtn
        '
        Me.MC1_PrevBtn.Location = New System.Drawing.Point(32, 22)
        Me.MC1_PrevBtn.Name = "MC1_PrevBtn"
        Me.MC1_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC1_PrevBtn.TabIndex = 0
        Me.MC1_PrevBtn.Tag = "0"
        Me.MC1_PrevBtn.Text = "プレビュー"
        Me.MC1_PrevBtn.UseVisualStyleBackColor = True
        '
        'MC1_BasicSettingField
        '
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_BGMSetBtn)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_BGMTxt)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_BGMLabel)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_C_LifeLabel2)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_C_LifeTxt)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_C_LifeLabel1)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_C_NameTxt)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_C_NameLabel)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_DefaultGraphicsField)
        Me.MC1_BasicSettingField.Location = New System.Drawing.Point(7, 3)
        Me.MC1_BasicSettingField.Name = "MC1_BasicSettingField"
        Me.MC1_BasicSettingField.Size = New System.Drawing.Size(243, 191)
        Me.MC1_BasicSettingField.TabIndex = 0
        Me.MC1_BasicSettingField.TabStop = False
        Me.MC1_BasicSettingField.Text = "基本設定"
        '
        'MC1_BGMSetBtn
        '
        Me.MC1_BGMSetBtn.Location = New System.Drawing.Point(188, 158)
        Me.MC1_BGMSetBtn.Name = "MC1_BGMSetBtn"
        Me.MC1_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_BGMSetBtn.TabIndex = 8
        Me.MC1_BGMSetBtn.Tag = "0"
        Me.MC1_BGMSetBtn.Text = "設定..."
        Me.MC1_BGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_BGMTxt
        '
        Me.MC1_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_BGMTxt.Location = New System.Drawing.Point(50, 160)
        Me.MC1_BGMTxt.Name = "MC1_BGMTxt"
        Me.MC1_BGMTxt.ReadOnly = True
        Me.MC1_BGMTxt.Size = New System.Drawing.Size(132, 19)
        Me.MC1_BGMTxt.TabIndex = 7
        Me.MC1_BGMTxt.Tag = "0"
        '
        'MC1_BGMLabel
        '
        Me.MC1_BGMLabel.AutoSize = True
        Me.MC1_BGMLabel.Location = New System.Drawing.Point(10, 163)
        Me.MC1_BGMLabel.Name = "MC1_BGMLabel"
        Me.MC1_BGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.MC1_BGMLabel.TabIndex = 6
        Me.MC1_BGMLabel.Text = "BGM："
        '
        'MC1_C_LifeLabel2
        '
        Me.MC1_C_LifeLabel2.AutoSize = True
        Me.MC1_C_LifeLabel2.Location = New System.Drawing.Point(101, 47)
        Me.MC1_C_LifeLabel2.Name = "MC1_C_LifeLabel2"
        Me.MC1_C_LifeLabel2.Size = New System.Drawing.Size(137, 12)
        Me.MC1_C_LifeLabel2.TabIndex = 4
        Me.MC1_C_LifeLabel2.Text = "※指定可能範囲 (1～999)"
        '
        'MC1_C_LifeTxt
        '
        Me.MC1_C_LifeTxt.Location = New System.Drawing.Point(59, 45)
        Me.MC1_C_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.MC1_C_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MC1_C_LifeTxt.Name = "MC1_C_LifeTxt"
        Me.MC1_C_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.MC1_C_LifeTxt.TabIndex = 3
        Me.MC1_C_LifeTxt.Tag = "0"
        Me.MC1_C_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'MC1_C_LifeLabel1
        '
        Me.MC1_C_LifeLabel1.AutoSize = True
        Me.MC1_C_LifeLabel1.Location = New System.Drawing.Point(10, 47)
        Me.MC1_C_LifeLabel1.Name = "MC1_C_LifeLabel1"
        Me.MC1_C_LifeLabel1.Size = New System.Drawing.Size(48, 12)
        Me.MC1_C_LifeLabel1.TabIndex = 2
        Me.MC1_C_LifeLabel1.Text = "ライフ数："
        '
        'MC1_C_NameTxt
        '
        Me.MC1_C_NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_C_NameTxt.Location = New System.Drawing.Point(87, 20)
        Me.MC1_C_NameTxt.Name = "MC1_C_NameTxt"
        Me.MC1_C_NameTxt.Size = New System.Drawing.Size(148, 19)
        Me.MC1_C_NameTxt.TabIndex = 1
        Me.MC1_C_NameTxt.Tag = "0"
        '
        'MC1_C_NameLabel
        '
        Me.MC1_C_NameLabel.AutoSize = True
        Me.MC1_C_NameLabel.Location = New System.Drawing.Point(10, 23)
        Me.MC1_C_NameLabel.Name = "MC1_C_NameLabel"
        Me.MC1_C_NameLabel.Size = New System.Drawing.Size(75, 12)
        Me.MC1_C_NameLabel.TabIndex = 0
        Me.MC1_C_NameLabel.Text = "キャラクター名："
        '
        'MC1_DefaultGraphicsField
        '
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_DefFaceImgSetBtn)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_DefFaceImgTxt)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_DefFaceImgLabel)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_DefaultImgSetBtn)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_DefaultImgTxt)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_DefaultImgLabel)
        Me.MC1_DefaultGraphicsField.Location = New System.Drawing.Point(7, 76)
        Me.MC1_DefaultGraphicsField.Name = "MC1_DefaultGraphicsField"
        Me.MC1_DefaultGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC1_DefaultGraphicsField.TabIndex = 5
        Me.MC1_DefaultGraphicsField.TabStop = False
        Me.MC1_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
        'MC1_DefFaceImgSetBtn
        '
        Me.MC1_DefFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC1_DefFaceImgSetBtn.Name = "MC1_DefFaceImgSetBtn"
        Me.MC1_DefFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_DefFaceImgSetBtn.TabIndex = 5
        Me.MC1_DefFaceImgSetBtn.Tag = "0"
        Me.MC1_DefFaceImgSetBtn.Text = "設定..."
        Me.MC1_DefFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_DefFaceImgTxt
        '
        Me.MC1_DefFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_DefFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_DefFaceImgTxt.Name = "MC1_DefFaceImgTxt"
        Me.MC1_DefFaceImgTxt.ReadOnly = True
        Me.MC1_DefFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_DefFaceImgTxt.TabIndex = 4
        Me.MC1_DefFaceImgTxt.Tag = "0"
        '
        'MC1_DefFaceImgLabel
        '
        Me.MC1_DefFaceImgLabel.AutoSize = True
        Me.MC1_DefFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_DefFaceImgLabel.Name = "MC1_DefFaceImgLabel"
        Me.MC1_DefFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_DefFaceImgLabel.TabIndex = 3
        Me.MC1_DefFaceImgLabel.Text = "フェイス："
        '
        'MC1_DefaultImgSetBtn
        '
        Me.MC1_DefaultImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC1_DefaultImgSetBtn.Name = "MC1_DefaultImgSetBtn"
        Me.MC1_DefaultImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_DefaultImgSetBtn.TabIndex = 2
        Me.MC1_DefaultImgSetBtn.Tag = "0"
        Me.MC1_DefaultImgSetBtn.Text = "設定..."
        Me.MC1_DefaultImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_DefaultImgTxt
        '
        Me.MC1_DefaultImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_DefaultImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_DefaultImgTxt.Name = "MC1_DefaultImgTxt"
        Me.MC1_DefaultImgTxt.ReadOnly = True
        Me.MC1_DefaultImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_DefaultImgTxt.TabIndex = 1
        Me.MC1_DefaultImgTxt.Tag = "0"
        '
        'MC1_DefaultImgLabel
        '
        Me.MC1_DefaultImgLabel.AutoSize = True
        Me.MC1_DefaultImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_DefaultImgLabel.Name = "MC1_DefaultImgLabel"
        Me.MC1_DefaultImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_DefaultImgLabel.TabIndex = 0
        Me.MC1_DefaultImgLabel.Text = "メイン："
        '
        'MF_Char2Page
        '
        Me.MF_Char2Page.Controls.Add(Me.MC2_SplitContainer)
        Me.MF_Char2Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char2Page.Name = "MF_Char2Page"
        Me.MF_Char2Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char2Page.TabIndex = 2
        Me.MF_Char2Page.Text = "キャラクター2"
        Me.MF_Char2Page.UseVisualStyleBackColor = True
        '
        'MC2_SplitContainer
        '
        Me.MC2_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC2_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC2_SplitContainer.Name = "MC2_SplitContainer"
        '
        'MC2_SplitContainer.Panel1
        '
        Me.MC2_SplitContainer.Panel1.Controls.Add(Me.MC2_ImageField)
        '
        'MC2_SplitContainer.Panel2
        '
        Me.MC2_SplitContainer.Panel2.Controls.Add(Me.MC2_PropertyField)
        Me.MC2_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC2_SplitContainer.SplitterDistance = 505
        Me.MC2_SplitContainer.TabIndex = 0
        '
        'MC2_ImageField
        '
        Me.MC2_ImageField.Controls.Add(Me.MC2_ImgFieldPanel)
        Me.MC2_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC2_ImageField.Name = "MC2_ImageField"
        Me.MC2_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC2_ImageField.TabIndex = 0
        Me.MC2_ImageField.TabStop = False
        Me.MC2_ImageField.Text = "イメージ"
        '
        'MC2_ImgFieldPanel
        '
        Me.MC2_ImgFieldPanel.AutoScroll = True
        Me.MC2_ImgFieldPanel.Controls.Add(Me.MC2_ImagePanel)
        Me.MC2_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC2_ImgFieldPanel.Name = "MC2_ImgFieldPanel"
        Me.MC2_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC2_ImgFieldPanel.TabIndex = 0
        '
        'MC2_ImagePanel
        '
        Me.MC2_ImagePanel.AutoScroll = True
        Me.MC2_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_LifeCountPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_LimitBarPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_C_NamePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_P_NamePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_C_LifeGaugePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_P_LifeGaugePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_C_LifeGaugeBgPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_P_LifeGaugeBgPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_InputWndPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempMainPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempFacePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_FacePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_MsgWndPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_MainPic)
        Me.MC2_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC2_ImagePanel.Name = "MC2_ImagePanel"
        Me.MC2_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC2_ImagePanel.TabIndex = 0
        '
        'MC2_LifeCountPic
        '
        Me.MC2_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        Me.MC2_LifeCountPic.Name = "MC2_LifeCountPic"
        Me.MC2_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_LifeCountPic.TabIndex = 189
        Me.MC2_LifeCountPic.TabStop = False
        Me.MC2_LifeCountPic.Visible = False
        '
        'MC2_LimitBarPic
        '
        Me.MC2_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        Me.MC2_LimitBarPic.Name = "MC2_LimitBarPic"
        Me.MC2_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_LimitBarPic.TabIndex = 188
        Me.MC2_LimitBarPic.TabStop = False
        Me.MC2_LimitBarPic.Visible = False
        '
        'MC2_C_NamePic
        '
        Me.MC2_C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_C_NamePic.Location = New System.Drawing.Point(183, 4)
        Me.MC2_C_NamePic.Name = "MC2_C_NamePic"
        Me.MC2_C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_C_NamePic.TabIndex = 187
        Me.MC2_C_NamePic.TabStop = False
        Me.MC2_C_NamePic.Visible = False
        '
        'MC2_P_NamePic
        '
        Me.MC2_P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_P_NamePic.Location = New System.Drawing.Point(75, 4)
        Me.MC2_P_NamePic.Name = "MC2_P_NamePic"
        Me.MC2_P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_P_NamePic.TabIndex = 186
        Me.MC2_P_NamePic.TabStop = False
        Me.MC2_P_NamePic.Visible = False
        '
        'MC2_C_LifeGaugePic
        '
        Me.MC2_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        Me.MC2_C_LifeGaugePic.Name = "MC2_C_LifeGaugePic"
        Me.MC2_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_C_LifeGaugePic.TabIndex = 185
        Me.MC2_C_LifeGaugePic.TabStop = False
        '
        'MC2_P_LifeGaugePic
        '
        Me.MC2_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        Me.MC2_P_LifeGaugePic.Name = "MC2_P_LifeGaugePic"
        Me.MC2_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_P_LifeGaugePic.TabIndex = 183
        Me.MC2_P_LifeGaugePic.TabStop = False
        '
        'MC2_C_LifeGaugeBgPic
        '
        Me.MC2_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        Me.MC2_C_LifeGaugeBgPic.Name = "MC2_C_LifeGaugeBgPic"
        Me.MC2_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_C_LifeGaugeBgPic.TabIndex = 184
        Me.MC2_C_LifeGaugeBgPic.TabStop = False
        '
        'MC2_P_LifeGaugeBgPic
        '
        Me.MC2_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        Me.MC2_P_LifeGaugeBgPic.Name = "MC2_P_LifeGaugeBgPic"
        Me.MC2_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_P_LifeGaugeBgPic.TabIndex = 182
        Me.MC2_P_LifeGaugeBgPic.TabStop = False
        Me.MC2_P_LifeGaugeBgPic.Visible = False
        '
        'MC2_InputWndPic
        '
        Me.MC2_InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_InputWndPic.Location = New System.Drawing.Point(3, 40)
        Me.MC2_InputWndPic.Name = "MC2_InputWndPic"
        Me.MC2_InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_InputWndPic.TabIndex = 180
        Me.MC2_InputWndPic.TabStop = False
        '
        'MC2_TempMainPic
        '
        Me.MC2_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempMainPic.Location = New System.Drawing.Point(3, 76)
        Me.MC2_TempMainPic.Name = "MC2_TempMainPic"
        Me.MC2_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempMainPic.TabIndex = 179
        Me.MC2_TempMainPic.TabStop = False
        Me.MC2_TempMainPic.Visible = False
        '
        'MC2_TempFacePic
        '
        Me.MC2_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempFacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC2_TempFacePic.Name = "MC2_TempFacePic"
        Me.MC2_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC2_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempFacePic.TabIndex = 145
        Me.MC2_TempFacePic.TabStop = False
        Me.MC2_TempFacePic.Tag = "0"
        Me.MC2_TempFacePic.Visible = False
        '
        'MC2_FacePic
        '
        Me.MC2_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC2_FacePic.Name = "MC2_FacePic"
        Me.MC2_FacePic.Size = New System.Drawing.Size(85, 85)
    End Sub
End Class
