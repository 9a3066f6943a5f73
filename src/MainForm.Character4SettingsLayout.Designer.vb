Option Explicit On
Option Strict On

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()

        Me.MC4_LoseVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_LoseVoice3Label.TabIndex = 6
        Me.MC4_LoseVoice3Label.Text = "3："
        Me.MC4_LoseVoice2Label.AutoSize = True
        Me.MC4_LoseVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC4_LoseVoice2Label.Name = "MC4_LoseVoice2Label"
        Me.MC4_LoseVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_LoseVoice2Label.TabIndex = 3
        Me.MC4_LoseVoice2Label.Text = "2："
        Me.MC4_LoseVoice1Label.AutoSize = True
        Me.MC4_LoseVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC4_LoseVoice1Label.Name = "MC4_LoseVoice1Label"
        Me.MC4_LoseVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_LoseVoice1Label.TabIndex = 0
        Me.MC4_LoseVoice1Label.Text = "1："
        Me.MC4_LoseTextField.Controls.Add(Me.MC4_LoseMsg3Txt)
        Me.MC4_LoseTextField.Controls.Add(Me.MC4_LoseMsg2Txt)
        Me.MC4_LoseTextField.Controls.Add(Me.MC4_LoseMsg1Txt)
        Me.MC4_LoseTextField.Controls.Add(Me.MC4_LoseMsg3Label)
        Me.MC4_LoseTextField.Controls.Add(Me.MC4_LoseMsg2Label)
        Me.MC4_LoseTextField.Controls.Add(Me.MC4_LoseMsg1Label)
        Me.MC4_LoseTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC4_LoseTextField.Name = "MC4_LoseTextField"
        Me.MC4_LoseTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC4_LoseTextField.TabIndex = 0
        Me.MC4_LoseTextField.TabStop = False
        Me.MC4_LoseTextField.Text = "テキスト"
        Me.MC4_LoseMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC4_LoseMsg3Txt.Multiline = True
        Me.MC4_LoseMsg3Txt.Name = "MC4_LoseMsg3Txt"
        Me.MC4_LoseMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC4_LoseMsg3Txt.TabIndex = 5
        Me.MC4_LoseMsg3Txt.Tag = "3_2"
        Me.MC4_LoseMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC4_LoseMsg2Txt.Multiline = True
        Me.MC4_LoseMsg2Txt.Name = "MC4_LoseMsg2Txt"
        Me.MC4_LoseMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC4_LoseMsg2Txt.TabIndex = 3
        Me.MC4_LoseMsg2Txt.Tag = "3_1"
        Me.MC4_LoseMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC4_LoseMsg1Txt.Multiline = True
        Me.MC4_LoseMsg1Txt.Name = "MC4_LoseMsg1Txt"
        Me.MC4_LoseMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC4_LoseMsg1Txt.TabIndex = 1
        Me.MC4_LoseMsg1Txt.Tag = "3_0"
        Me.MC4_LoseMsg3Label.AutoSize = True
        Me.MC4_LoseMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC4_LoseMsg3Label.Name = "MC4_LoseMsg3Label"
        Me.MC4_LoseMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_LoseMsg3Label.TabIndex = 4
        Me.MC4_LoseMsg3Label.Text = "3："
        Me.MC4_LoseMsg2Label.AutoSize = True
        Me.MC4_LoseMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC4_LoseMsg2Label.Name = "MC4_LoseMsg2Label"
        Me.MC4_LoseMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_LoseMsg2Label.TabIndex = 2
        Me.MC4_LoseMsg2Label.Text = "2："
        Me.MC4_LoseMsg1Label.AutoSize = True
        Me.MC4_LoseMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC4_LoseMsg1Label.Name = "MC4_LoseMsg1Label"
        Me.MC4_LoseMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_LoseMsg1Label.TabIndex = 0
        Me.MC4_LoseMsg1Label.Text = "1："
        Me.MC4_LoseGraphicsField.Controls.Add(Me.MC4_LoseFaceImgSetBtn)
        Me.MC4_LoseGraphicsField.Controls.Add(Me.MC4_LoseFaceImgTxt)
        Me.MC4_LoseGraphicsField.Controls.Add(Me.MC4_LoseFaceImgLabel)
        Me.MC4_LoseGraphicsField.Controls.Add(Me.MC4_LoseImgSetBtn)
        Me.MC4_LoseGraphicsField.Controls.Add(Me.MC4_LoseImgTxt)
        Me.MC4_LoseGraphicsField.Controls.Add(Me.MC4_LoseImgLabel)
        Me.MC4_LoseGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC4_LoseGraphicsField.Name = "MC4_LoseGraphicsField"
        Me.MC4_LoseGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC4_LoseGraphicsField.TabIndex = 0
        Me.MC4_LoseGraphicsField.TabStop = False
        Me.MC4_LoseGraphicsField.Text = "グラフィック"
        Me.MC4_LoseFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC4_LoseFaceImgSetBtn.Name = "MC4_LoseFaceImgSetBtn"
        Me.MC4_LoseFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseFaceImgSetBtn.TabIndex = 5
        Me.MC4_LoseFaceImgSetBtn.Tag = "3"
        Me.MC4_LoseFaceImgSetBtn.Text = "設定..."
        Me.MC4_LoseFaceImgSetBtn.UseVisualStyleBackColor = True
        Me.MC4_LoseFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC4_LoseFaceImgTxt.Name = "MC4_LoseFaceImgTxt"
        Me.MC4_LoseFaceImgTxt.ReadOnly = True
        Me.MC4_LoseFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC4_LoseFaceImgTxt.TabIndex = 4
        Me.MC4_LoseFaceImgTxt.Tag = "3"
        Me.MC4_LoseFaceImgLabel.AutoSize = True
        Me.MC4_LoseFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC4_LoseFaceImgLabel.Name = "MC4_LoseFaceImgLabel"
        Me.MC4_LoseFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC4_LoseFaceImgLabel.TabIndex = 3
        Me.MC4_LoseFaceImgLabel.Text = "フェイス："
        Me.MC4_LoseImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC4_LoseImgSetBtn.Name = "MC4_LoseImgSetBtn"
        Me.MC4_LoseImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_LoseImgSetBtn.TabIndex = 2
        Me.MC4_LoseImgSetBtn.Tag = "3"
        Me.MC4_LoseImgSetBtn.Text = "設定..."
        Me.MC4_LoseImgSetBtn.UseVisualStyleBackColor = True
        Me.MC4_LoseImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_LoseImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC4_LoseImgTxt.Name = "MC4_LoseImgTxt"
        Me.MC4_LoseImgTxt.ReadOnly = True
        Me.MC4_LoseImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC4_LoseImgTxt.TabIndex = 1
        Me.MC4_LoseImgTxt.Tag = "3"
        Me.MC4_LoseImgLabel.AutoSize = True
        Me.MC4_LoseImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC4_LoseImgLabel.Name = "MC4_LoseImgLabel"
        Me.MC4_LoseImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC4_LoseImgLabel.TabIndex = 0
        Me.MC4_LoseImgLabel.Text = "メイン："
        Me.MC4_WinSettingField.Controls.Add(Me.MC4_WinMsgField)
        Me.MC4_WinSettingField.Controls.Add(Me.MC4_WinGraphicsField)
        Me.MC4_WinSettingField.Location = New System.Drawing.Point(7, 318)
        Me.MC4_WinSettingField.Name = "MC4_WinSettingField"
        Me.MC4_WinSettingField.Size = New System.Drawing.Size(243, 326)
        Me.MC4_WinSettingField.TabIndex = 2
        Me.MC4_WinSettingField.TabStop = False
        Me.MC4_WinSettingField.Text = "入力成功時"
        Me.MC4_WinMsgField.Controls.Add(Me.MC4_WinVoiceField)
        Me.MC4_WinMsgField.Controls.Add(Me.MC4_WinTextField)
        Me.MC4_WinMsgField.Location = New System.Drawing.Point(7, 100)
        Me.MC4_WinMsgField.Name = "MC4_WinMsgField"
        Me.MC4_WinMsgField.Size = New System.Drawing.Size(229, 220)
        Me.MC4_WinMsgField.TabIndex = 1
        Me.MC4_WinMsgField.TabStop = False
        Me.MC4_WinMsgField.Text = "メッセージ"
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice3SetBtn)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice2SetBtn)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice1SetBtn)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice3Txt)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice2Txt)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice1Txt)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice3Label)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice2Label)
        Me.MC4_WinVoiceField.Controls.Add(Me.MC4_WinVoice1Label)
        Me.MC4_WinVoiceField.Location = New System.Drawing.Point(7, 119)
        Me.MC4_WinVoiceField.Name = "MC4_WinVoiceField"
        Me.MC4_WinVoiceField.Size = New System.Drawing.Size(215, 95)
        Me.MC4_WinVoiceField.TabIndex = 1
        Me.MC4_WinVoiceField.TabStop = False
        Me.MC4_WinVoiceField.Text = "音声"
        Me.MC4_WinVoice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.MC4_WinVoice3SetBtn.Name = "MC4_WinVoice3SetBtn"
        Me.MC4_WinVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinVoice3SetBtn.TabIndex = 8
        Me.MC4_WinVoice3SetBtn.Tag = "3_2"
        Me.MC4_WinVoice3SetBtn.Text = "設定..."
        Me.MC4_WinVoice3SetBtn.UseVisualStyleBackColor = True
        Me.MC4_WinVoice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.MC4_WinVoice2SetBtn.Name = "MC4_WinVoice2SetBtn"
        Me.MC4_WinVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinVoice2SetBtn.TabIndex = 5
        Me.MC4_WinVoice2SetBtn.Tag = "3_1"
        Me.MC4_WinVoice2SetBtn.Text = "設定..."
        Me.MC4_WinVoice2SetBtn.UseVisualStyleBackColor = True
        Me.MC4_WinVoice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.MC4_WinVoice1SetBtn.Name = "MC4_WinVoice1SetBtn"
        Me.MC4_WinVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinVoice1SetBtn.TabIndex = 2
        Me.MC4_WinVoice1SetBtn.Tag = "3_0"
        Me.MC4_WinVoice1SetBtn.Text = "設定..."
        Me.MC4_WinVoice1SetBtn.UseVisualStyleBackColor = True
        Me.MC4_WinVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinVoice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC4_WinVoice3Txt.Name = "MC4_WinVoice3Txt"
        Me.MC4_WinVoice3Txt.ReadOnly = True
        Me.MC4_WinVoice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC4_WinVoice3Txt.TabIndex = 7
        Me.MC4_WinVoice3Txt.Tag = "3_2"
        Me.MC4_WinVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinVoice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC4_WinVoice2Txt.Name = "MC4_WinVoice2Txt"
        Me.MC4_WinVoice2Txt.ReadOnly = True
        Me.MC4_WinVoice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC4_WinVoice2Txt.TabIndex = 4
        Me.MC4_WinVoice2Txt.Tag = "3_1"
        Me.MC4_WinVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinVoice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC4_WinVoice1Txt.Name = "MC4_WinVoice1Txt"
        Me.MC4_WinVoice1Txt.ReadOnly = True
        Me.MC4_WinVoice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.MC4_WinVoice1Txt.TabIndex = 1
        Me.MC4_WinVoice1Txt.Tag = "3_0"
        Me.MC4_WinVoice3Label.AutoSize = True
        Me.MC4_WinVoice3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC4_WinVoice3Label.Name = "MC4_WinVoice3Label"
        Me.MC4_WinVoice3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_WinVoice3Label.TabIndex = 6
        Me.MC4_WinVoice3Label.Text = "3："
        Me.MC4_WinVoice2Label.AutoSize = True
        Me.MC4_WinVoice2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC4_WinVoice2Label.Name = "MC4_WinVoice2Label"
        Me.MC4_WinVoice2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_WinVoice2Label.TabIndex = 3
        Me.MC4_WinVoice2Label.Text = "2："
        Me.MC4_WinVoice1Label.AutoSize = True
        Me.MC4_WinVoice1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC4_WinVoice1Label.Name = "MC4_WinVoice1Label"
        Me.MC4_WinVoice1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_WinVoice1Label.TabIndex = 0
        Me.MC4_WinVoice1Label.Text = "1："
        Me.MC4_WinTextField.Controls.Add(Me.MC4_WinMsg3Txt)
        Me.MC4_WinTextField.Controls.Add(Me.MC4_WinMsg2Txt)
        Me.MC4_WinTextField.Controls.Add(Me.MC4_WinMsg1Txt)
        Me.MC4_WinTextField.Controls.Add(Me.MC4_WinMsg3Label)
        Me.MC4_WinTextField.Controls.Add(Me.MC4_WinMsg2Label)
        Me.MC4_WinTextField.Controls.Add(Me.MC4_WinMsg1Label)
        Me.MC4_WinTextField.Location = New System.Drawing.Point(7, 19)
        Me.MC4_WinTextField.Name = "MC4_WinTextField"
        Me.MC4_WinTextField.Size = New System.Drawing.Size(215, 94)
        Me.MC4_WinTextField.TabIndex = 0
        Me.MC4_WinTextField.TabStop = False
        Me.MC4_WinTextField.Text = "テキスト"
        Me.MC4_WinMsg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinMsg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.MC4_WinMsg3Txt.Multiline = True
        Me.MC4_WinMsg3Txt.Name = "MC4_WinMsg3Txt"
        Me.MC4_WinMsg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC4_WinMsg3Txt.TabIndex = 5
        Me.MC4_WinMsg3Txt.Tag = "3_2"
        Me.MC4_WinMsg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinMsg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.MC4_WinMsg2Txt.Multiline = True
        Me.MC4_WinMsg2Txt.Name = "MC4_WinMsg2Txt"
        Me.MC4_WinMsg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC4_WinMsg2Txt.TabIndex = 3
        Me.MC4_WinMsg2Txt.Tag = "3_1"
        Me.MC4_WinMsg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinMsg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.MC4_WinMsg1Txt.Multiline = True
        Me.MC4_WinMsg1Txt.Name = "MC4_WinMsg1Txt"
        Me.MC4_WinMsg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.MC4_WinMsg1Txt.TabIndex = 1
        Me.MC4_WinMsg1Txt.Tag = "3_0"
        Me.MC4_WinMsg3Label.AutoSize = True
        Me.MC4_WinMsg3Label.Location = New System.Drawing.Point(15, 69)
        Me.MC4_WinMsg3Label.Name = "MC4_WinMsg3Label"
        Me.MC4_WinMsg3Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_WinMsg3Label.TabIndex = 4
        Me.MC4_WinMsg3Label.Text = "3："
        Me.MC4_WinMsg2Label.AutoSize = True
        Me.MC4_WinMsg2Label.Location = New System.Drawing.Point(15, 45)
        Me.MC4_WinMsg2Label.Name = "MC4_WinMsg2Label"
        Me.MC4_WinMsg2Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_WinMsg2Label.TabIndex = 2
        Me.MC4_WinMsg2Label.Text = "2："
        Me.MC4_WinMsg1Label.AutoSize = True
        Me.MC4_WinMsg1Label.Location = New System.Drawing.Point(15, 21)
        Me.MC4_WinMsg1Label.Name = "MC4_WinMsg1Label"
        Me.MC4_WinMsg1Label.Size = New System.Drawing.Size(17, 12)
        Me.MC4_WinMsg1Label.TabIndex = 0
        Me.MC4_WinMsg1Label.Text = "1："
        Me.MC4_WinGraphicsField.Controls.Add(Me.MC4_WinFaceImgSetBtn)
        Me.MC4_WinGraphicsField.Controls.Add(Me.MC4_WinFaceImgTxt)
        Me.MC4_WinGraphicsField.Controls.Add(Me.MC4_WinFaceImgLabel)
        Me.MC4_WinGraphicsField.Controls.Add(Me.MC4_WinImgSetBtn)
        Me.MC4_WinGraphicsField.Controls.Add(Me.MC4_WinImgTxt)
        Me.MC4_WinGraphicsField.Controls.Add(Me.MC4_WinImgLabel)
        Me.MC4_WinGraphicsField.Location = New System.Drawing.Point(7, 19)
        Me.MC4_WinGraphicsField.Name = "MC4_WinGraphicsField"
        Me.MC4_WinGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC4_WinGraphicsField.TabIndex = 0
        Me.MC4_WinGraphicsField.TabStop = False
        Me.MC4_WinGraphicsField.Text = "グラフィック"
        Me.MC4_WinFaceImgSetBtn.Location = New System.Drawing.Point(171, 43)
        Me.MC4_WinFaceImgSetBtn.Name = "MC4_WinFaceImgSetBtn"
        Me.MC4_WinFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinFaceImgSetBtn.TabIndex = 5
        Me.MC4_WinFaceImgSetBtn.Tag = "3"
        Me.MC4_WinFaceImgSetBtn.Text = "設定..."
        Me.MC4_WinFaceImgSetBtn.UseVisualStyleBackColor = True
        Me.MC4_WinFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC4_WinFaceImgTxt.Name = "MC4_WinFaceImgTxt"
        Me.MC4_WinFaceImgTxt.ReadOnly = True
        Me.MC4_WinFaceImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC4_WinFaceImgTxt.TabIndex = 4
        Me.MC4_WinFaceImgTxt.Tag = "3"
        Me.MC4_WinFaceImgLabel.AutoSize = True
        Me.MC4_WinFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC4_WinFaceImgLabel.Name = "MC4_WinFaceImgLabel"
        Me.MC4_WinFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC4_WinFaceImgLabel.TabIndex = 3
        Me.MC4_WinFaceImgLabel.Text = "フェイス："
        Me.MC4_WinImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MC4_WinImgSetBtn.Name = "MC4_WinImgSetBtn"
        Me.MC4_WinImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_WinImgSetBtn.TabIndex = 2
        Me.MC4_WinImgSetBtn.Tag = "3"
        Me.MC4_WinImgSetBtn.Text = "設定..."
        Me.MC4_WinImgSetBtn.UseVisualStyleBackColor = True
        Me.MC4_WinImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_WinImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC4_WinImgTxt.Name = "MC4_WinImgTxt"
        Me.MC4_WinImgTxt.ReadOnly = True
        Me.MC4_WinImgTxt.Size = New System.Drawing.Size(102, 19)
        Me.MC4_WinImgTxt.TabIndex = 1
        Me.MC4_WinImgTxt.Tag = "3"
        Me.MC4_WinImgLabel.AutoSize = True
        Me.MC4_WinImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC4_WinImgLabel.Name = "MC4_WinImgLabel"
        Me.MC4_WinImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC4_WinImgLabel.TabIndex = 0
        Me.MC4_WinImgLabel.Text = "メイン："
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_InputLimitTimeLabel2)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_InputLimitTimeTxt)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_InputLimitTimeLabel1)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_TypeMissSubTimeLabel2)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_TypeMissSubTimeTxt)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_TypeMissSubTimeLabel1)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_DefQuestionSetBtn)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_DefQuestionTxt)
        Me.MC4_LevelSettingField.Controls.Add(Me.MC4_DefQuestionLabel)
        Me.MC4_LevelSettingField.Location = New System.Drawing.Point(7, 200)
        Me.MC4_LevelSettingField.Name = "MC4_LevelSettingField"
        Me.MC4_LevelSettingField.Size = New System.Drawing.Size(243, 112)
        Me.MC4_LevelSettingField.TabIndex = 1
        Me.MC4_LevelSettingField.TabStop = False
        Me.MC4_LevelSettingField.Text = "難易度設定"
        Me.MC4_InputLimitTimeLabel2.AutoSize = True
        Me.MC4_InputLimitTimeLabel2.Location = New System.Drawing.Point(218, 80)
        Me.MC4_InputLimitTimeLabel2.Name = "MC4_InputLimitTimeLabel2"
        Me.MC4_InputLimitTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC4_InputLimitTimeLabel2.TabIndex = 8
        Me.MC4_InputLimitTimeLabel2.Text = "ms"
        Me.MC4_InputLimitTimeTxt.Location = New System.Drawing.Point(171, 78)
        Me.MC4_InputLimitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC4_InputLimitTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC4_InputLimitTimeTxt.Name = "MC4_InputLimitTimeTxt"
        Me.MC4_InputLimitTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC4_InputLimitTimeTxt.TabIndex = 7
        Me.MC4_InputLimitTimeTxt.Tag = "3"
        Me.MC4_InputLimitTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC4_InputLimitTimeLabel1.AutoSize = True
        Me.MC4_InputLimitTimeLabel1.Location = New System.Drawing.Point(10, 80)
        Me.MC4_InputLimitTimeLabel1.Name = "MC4_InputLimitTimeLabel1"
        Me.MC4_InputLimitTimeLabel1.Size = New System.Drawing.Size(160, 12)
        Me.MC4_InputLimitTimeLabel1.TabIndex = 6
        Me.MC4_InputLimitTimeLabel1.Text = "入力制限時間（一文字当たり）："
        Me.MC4_TypeMissSubTimeLabel2.AutoSize = True
        Me.MC4_TypeMissSubTimeLabel2.Location = New System.Drawing.Point(172, 54)
        Me.MC4_TypeMissSubTimeLabel2.Name = "MC4_TypeMissSubTimeLabel2"
        Me.MC4_TypeMissSubTimeLabel2.Size = New System.Drawing.Size(20, 12)
        Me.MC4_TypeMissSubTimeLabel2.TabIndex = 5
        Me.MC4_TypeMissSubTimeLabel2.Text = "ms"
        Me.MC4_TypeMissSubTimeTxt.Location = New System.Drawing.Point(125, 52)
        Me.MC4_TypeMissSubTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC4_TypeMissSubTimeTxt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MC4_TypeMissSubTimeTxt.Name = "MC4_TypeMissSubTimeTxt"
        Me.MC4_TypeMissSubTimeTxt.Size = New System.Drawing.Size(45, 19)
        Me.MC4_TypeMissSubTimeTxt.TabIndex = 4
        Me.MC4_TypeMissSubTimeTxt.Tag = "3"
        Me.MC4_TypeMissSubTimeTxt.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC4_TypeMissSubTimeLabel1.AutoSize = True
        Me.MC4_TypeMissSubTimeLabel1.Location = New System.Drawing.Point(10, 54)
        Me.MC4_TypeMissSubTimeLabel1.Name = "MC4_TypeMissSubTimeLabel1"
        Me.MC4_TypeMissSubTimeLabel1.Size = New System.Drawing.Size(114, 12)
        Me.MC4_TypeMissSubTimeLabel1.TabIndex = 3
        Me.MC4_TypeMissSubTimeLabel1.Text = "タイプミス時の減タイム："
        Me.MC4_DefQuestionSetBtn.Location = New System.Drawing.Point(187, 20)
        Me.MC4_DefQuestionSetBtn.Name = "MC4_DefQuestionSetBtn"
        Me.MC4_DefQuestionSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_DefQuestionSetBtn.TabIndex = 2
        Me.MC4_DefQuestionSetBtn.Tag = "3"
        Me.MC4_DefQuestionSetBtn.Text = "設定..."
        Me.MC4_DefQuestionSetBtn.UseVisualStyleBackColor = True
        Me.MC4_DefQuestionTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_DefQuestionTxt.Location = New System.Drawing.Point(46, 22)
        Me.MC4_DefQuestionTxt.Name = "MC4_DefQuestionTxt"
        Me.MC4_DefQuestionTxt.ReadOnly = True
        Me.MC4_DefQuestionTxt.Size = New System.Drawing.Size(136, 19)
        Me.MC4_DefQuestionTxt.TabIndex = 1
        Me.MC4_DefQuestionTxt.Tag = "3"
        Me.MC4_DefQuestionLabel.AutoSize = True
        Me.MC4_DefQuestionLabel.Location = New System.Drawing.Point(10, 25)
        Me.MC4_DefQuestionLabel.Name = "MC4_DefQuestionLabel"
        Me.MC4_DefQuestionLabel.Size = New System.Drawing.Size(35, 12)
        Me.MC4_DefQuestionLabel.TabIndex = 0
        Me.MC4_DefQuestionLabel.Text = "問題："
        Me.MC4_PrevField.Controls.Add(Me.MC4_PrevBtn)
        Me.MC4_PrevField.Location = New System.Drawing.Point(7, 1402)
        Me.MC4_PrevField.Name = "MC4_PrevField"
        Me.MC4_PrevField.Size = New System.Drawing.Size(136, 60)
        Me.MC4_PrevField.TabIndex = 5
        Me.MC4_PrevField.TabStop = False
        Me.MC4_PrevField.Text = "ゲームプレビュー"
        Me.MC4_PrevBtn.Location = New System.Drawing.Point(32, 22)
        Me.MC4_PrevBtn.Name = "MC4_PrevBtn"
        Me.MC4_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC4_PrevBtn.TabIndex = 0
        Me.MC4_PrevBtn.Tag = "3"
        Me.MC4_PrevBtn.Text = "プレビュー"
        Me.MC4_PrevBtn.UseVisualStyleBackColor = True
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_BGMSetBtn)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_BGMTxt)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_BGMLabel)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_C_LifeLabel2)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_C_LifeTxt)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_C_LifeLabel1)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_C_NameTxt)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_C_NameLabel)
        Me.MC4_BasicSettingField.Controls.Add(Me.MC4_DefaultGraphicsField)
        Me.MC4_BasicSettingField.Location = New System.Drawing.Point(7, 3)
        Me.MC4_BasicSettingField.Name = "MC4_BasicSettingField"
        Me.MC4_BasicSettingField.Size = New System.Drawing.Size(243, 191)
        Me.MC4_BasicSettingField.TabIndex = 0
        Me.MC4_BasicSettingField.TabStop = False
        Me.MC4_BasicSettingField.Text = "基本設定"
        Me.MC4_BGMSetBtn.Location = New System.Drawing.Point(188, 158)
        Me.MC4_BGMSetBtn.Name = "MC4_BGMSetBtn"
        Me.MC4_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_BGMSetBtn.TabIndex = 8
        Me.MC4_BGMSetBtn.Tag = "3"
        Me.MC4_BGMSetBtn.Text = "設定..."
        Me.MC4_BGMSetBtn.UseVisualStyleBackColor = True
        Me.MC4_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_BGMTxt.Location = New System.Drawing.Point(50, 160)
        Me.MC4_BGMTxt.Name = "MC4_BGMTxt"
        Me.MC4_BGMTxt.ReadOnly = True
        Me.MC4_BGMTxt.Size = New System.Drawing.Size(132, 19)
        Me.MC4_BGMTxt.TabIndex = 7
        Me.MC4_BGMTxt.Tag = "3"
        Me.MC4_BGMLabel.AutoSize = True
        Me.MC4_BGMLabel.Location = New System.Drawing.Point(10, 163)
        Me.MC4_BGMLabel.Name = "MC4_BGMLabel"
        Me.MC4_BGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.MC4_BGMLabel.TabIndex = 6
        Me.MC4_BGMLabel.Text = "BGM："
        Me.MC4_C_LifeLabel2.AutoSize = True
        Me.MC4_C_LifeLabel2.Location = New System.Drawing.Point(101, 47)
        Me.MC4_C_LifeLabel2.Name = "MC4_C_LifeLabel2"
        Me.MC4_C_LifeLabel2.Size = New System.Drawing.Size(137, 12)
        Me.MC4_C_LifeLabel2.TabIndex = 4
        Me.MC4_C_LifeLabel2.Text = "※指定可能範囲 (1～999)"
        Me.MC4_C_LifeTxt.Location = New System.Drawing.Point(59, 45)
        Me.MC4_C_LifeTxt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.MC4_C_LifeTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MC4_C_LifeTxt.Name = "MC4_C_LifeTxt"
        Me.MC4_C_LifeTxt.Size = New System.Drawing.Size(40, 19)
        Me.MC4_C_LifeTxt.TabIndex = 3
        Me.MC4_C_LifeTxt.Tag = "3"
        Me.MC4_C_LifeTxt.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.MC4_C_LifeLabel1.AutoSize = True
        Me.MC4_C_LifeLabel1.Location = New System.Drawing.Point(10, 47)
        Me.MC4_C_LifeLabel1.Name = "MC4_C_LifeLabel1"
        Me.MC4_C_LifeLabel1.Size = New System.Drawing.Size(48, 12)
        Me.MC4_C_LifeLabel1.TabIndex = 2
        Me.MC4_C_LifeLabel1.Text = "ライフ数："
        Me.MC4_C_NameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_C_NameTxt.Location = New System.Drawing.Point(87, 20)
        Me.MC4_C_NameTxt.Name = "MC4_C_NameTxt"
        Me.MC4_C_NameTxt.Size = New System.Drawing.Size(148, 19)
        Me.MC4_C_NameTxt.TabIndex = 1
        Me.MC4_C_NameTxt.Tag = "3"
        Me.MC4_C_NameLabel.AutoSize = True
        Me.MC4_C_NameLabel.Location = New System.Drawing.Point(10, 23)
        Me.MC4_C_NameLabel.Name = "MC4_C_NameLabel"
        Me.MC4_C_NameLabel.Size = New System.Drawing.Size(75, 12)
        Me.MC4_C_NameLabel.TabIndex = 0
        Me.MC4_C_NameLabel.Text = "キャラクター名："
        Me.MC4_DefaultGraphicsField.Controls.Add(Me.MC4_DefFaceImgSetBtn)
        Me.MC4_DefaultGraphicsField.Controls.Add(Me.MC4_DefFaceImgTxt)
        Me.MC4_DefaultGraphicsField.Controls.Add(Me.MC4_DefFaceImgLabel)
        Me.MC4_DefaultGraphicsField.Controls.Add(Me.MC4_DefaultImgSetBtn)
        Me.MC4_DefaultGraphicsField.Controls.Add(Me.MC4_DefaultImgTxt)
        Me.MC4_DefaultGraphicsField.Controls.Add(Me.MC4_DefaultImgLabel)
        Me.MC4_DefaultGraphicsField.Location = New System.Drawing.Point(7, 76)
        Me.MC4_DefaultGraphicsField.Name = "MC4_DefaultGraphicsField"
        Me.MC4_DefaultGraphicsField.Size = New System.Drawing.Size(229, 75)
        Me.MC4_DefaultGraphicsField.TabIndex = 5
        Me.MC4_DefaultGraphicsField.TabStop = False
        Me.MC4_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        Me.MC4_DefFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC4_DefFaceImgSetBtn.Name = "MC4_DefFaceImgSetBtn"
        Me.MC4_DefFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_DefFaceImgSetBtn.TabIndex = 5
        Me.MC4_DefFaceImgSetBtn.Tag = "3"
        Me.MC4_DefFaceImgSetBtn.Text = "設定..."
        Me.MC4_DefFaceImgSetBtn.UseVisualStyleBackColor = True
        Me.MC4_DefFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_DefFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC4_DefFaceImgTxt.Name = "MC4_DefFaceImgTxt"
        Me.MC4_DefFaceImgTxt.ReadOnly = True
        Me.MC4_DefFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC4_DefFaceImgTxt.TabIndex = 4
        Me.MC4_DefFaceImgTxt.Tag = "3"
        Me.MC4_DefFaceImgLabel.AutoSize = True
        Me.MC4_DefFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC4_DefFaceImgLabel.Name = "MC4_DefFaceImgLabel"
        Me.MC4_DefFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC4_DefFaceImgLabel.TabIndex = 3
        Me.MC4_DefFaceImgLabel.Text = "フェイス："
        Me.MC4_DefaultImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC4_DefaultImgSetBtn.Name = "MC4_DefaultImgSetBtn"
        Me.MC4_DefaultImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC4_DefaultImgSetBtn.TabIndex = 2
        Me.MC4_DefaultImgSetBtn.Tag = "3"
        Me.MC4_DefaultImgSetBtn.Text = "設定..."
        Me.MC4_DefaultImgSetBtn.UseVisualStyleBackColor = True
        Me.MC4_DefaultImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC4_DefaultImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC4_DefaultImgTxt.Name = "MC4_DefaultImgTxt"
        Me.MC4_DefaultImgTxt.ReadOnly = True
        Me.MC4_DefaultImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC4_DefaultImgTxt.TabIndex = 1
        Me.MC4_DefaultImgTxt.Tag = "3"
        Me.MC4_DefaultImgLabel.AutoSize = True
        Me.MC4_DefaultImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC4_DefaultImgLabel.Name = "MC4_DefaultImgLabel"
        Me.MC4_DefaultImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC4_DefaultImgLabel.TabIndex = 0
        Me.MC4_DefaultImgLabel.Text = "メイン："
        Me.MF_Char5Page.Controls.Add(Me.MC5_SplitContainer)
        Me.MF_Char5Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char5Page.Name = "MF_Char5Page"
        Me.MF_Char5Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char5Page.TabIndex = 7
        Me.MF_Char5Page.Text = "キャラクター5"
        Me.MF_Char5Page.UseVisualStyleBackColor = True
        Me.MC5_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC5_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC5_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC5_SplitContainer.Name = "MC5_SplitContainer"
        Me.MC5_SplitContainer.Panel1.Controls.Add(Me.MC5_ImageField)
        Me.MC5_SplitContainer.Panel2.Controls.Add(Me.MC5_PropertyField)
        Me.MC5_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC5_SplitContainer.SplitterDistance = 505
        Me.MC5_SplitContainer.TabIndex = 0
        Me.MC5_ImageField.Controls.Add(Me.MC5_ImgFieldPanel)
        Me.MC5_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC5_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC5_ImageField.Name = "MC5_ImageField"
        Me.MC5_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC5_ImageField.TabIndex = 0
        Me.MC5_ImageField.TabStop = False
        Me.MC5_ImageField.Text = "イメージ"
        Me.MC5_ImgFieldPanel.AutoScroll = True
        Me.MC5_ImgFieldPanel.Controls.Add(Me.MC5_ImagePanel)
        Me.MC5_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC5_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC5_ImgFieldPanel.Name = "MC5_ImgFieldPanel"
        Me.MC5_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC5_ImgFieldPanel.TabIndex = 0
        Me.MC5_ImagePanel.AutoScroll = True
        Me.MC5_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_LifeCountPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_LimitBarPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_C_NamePic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_P_NamePic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_C_LifeGaugePic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_P_LifeGaugePic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_C_LifeGaugeBgPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_P_LifeGaugeBgPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_InputWndPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_TempFacePic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_TempMainPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_FacePic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_MsgWndPic)
        Me.MC5_ImagePanel.Controls.Add(Me.MC5_MainPic)
        Me.MC5_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC5_ImagePanel.Name = "MC5_ImagePanel"
        Me.MC5_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC5_ImagePanel.TabIndex = 0
        Me.MC5_LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_LifeCountPic.Location = New System.Drawing.Point(219, 4)
        Me.MC5_LifeCountPic.Name = "MC5_LifeCountPic"
        Me.MC5_LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_LifeCountPic.TabIndex = 178
        Me.MC5_LifeCountPic.TabStop = False
        Me.MC5_LifeCountPic.Visible = False
        Me.MC5_LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_LimitBarPic.Location = New System.Drawing.Point(111, 40)
        Me.MC5_LimitBarPic.Name = "MC5_LimitBarPic"
        Me.MC5_LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_LimitBarPic.TabIndex = 177
        Me.MC5_LimitBarPic.TabStop = False
        Me.MC5_LimitBarPic.Visible = False
        Me.MC5_C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_C_NamePic.Location = New System.Drawing.Point(183, 4)
        Me.MC5_C_NamePic.Name = "MC5_C_NamePic"
        Me.MC5_C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_C_NamePic.TabIndex = 176
        Me.MC5_C_NamePic.TabStop = False
        Me.MC5_C_NamePic.Visible = False
        Me.MC5_P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_P_NamePic.Location = New System.Drawing.Point(75, 4)
        Me.MC5_P_NamePic.Name = "MC5_P_NamePic"
        Me.MC5_P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_P_NamePic.TabIndex = 175
        Me.MC5_P_NamePic.TabStop = False
        Me.MC5_P_NamePic.Visible = False
        Me.MC5_C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_C_LifeGaugePic.Location = New System.Drawing.Point(147, 4)
        Me.MC5_C_LifeGaugePic.Name = "MC5_C_LifeGaugePic"
        Me.MC5_C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_C_LifeGaugePic.TabIndex = 174
        Me.MC5_C_LifeGaugePic.TabStop = False
        Me.MC5_P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_P_LifeGaugePic.Location = New System.Drawing.Point(39, 4)
        Me.MC5_P_LifeGaugePic.Name = "MC5_P_LifeGaugePic"
        Me.MC5_P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_P_LifeGaugePic.TabIndex = 172
        Me.MC5_P_LifeGaugePic.TabStop = False
        Me.MC5_C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_C_LifeGaugeBgPic.Location = New System.Drawing.Point(111, 4)
        Me.MC5_C_LifeGaugeBgPic.Name = "MC5_C_LifeGaugeBgPic"
        Me.MC5_C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_C_LifeGaugeBgPic.TabIndex = 173
        Me.MC5_C_LifeGaugeBgPic.TabStop = False
        Me.MC5_P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_P_LifeGaugeBgPic.Location = New System.Drawing.Point(3, 4)
        Me.MC5_P_LifeGaugeBgPic.Name = "MC5_P_LifeGaugeBgPic"
        Me.MC5_P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_P_LifeGaugeBgPic.TabIndex = 171
        Me.MC5_P_LifeGaugeBgPic.TabStop = False
        Me.MC5_P_LifeGaugeBgPic.Visible = False
        Me.MC5_InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_InputWndPic.Location = New System.Drawing.Point(3, 40)
        Me.MC5_InputWndPic.Name = "MC5_InputWndPic"
        Me.MC5_InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_InputWndPic.TabIndex = 169
        Me.MC5_InputWndPic.TabStop = False
        Me.MC5_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_TempFacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC5_TempFacePic.Name = "MC5_TempFacePic"
        Me.MC5_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC5_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_TempFacePic.TabIndex = 132
        Me.MC5_TempFacePic.TabStop = False
        Me.MC5_TempFacePic.Tag = "0"
        Me.MC5_TempFacePic.Visible = False
        Me.MC5_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_TempMainPic.Location = New System.Drawing.Point(3, 76)
        Me.MC5_TempMainPic.Name = "MC5_TempMainPic"
        Me.MC5_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC5_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_TempMainPic.TabIndex = 119
        Me.MC5_TempMainPic.TabStop = False
        Me.MC5_TempMainPic.Visible = False
        Me.MC5_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC5_FacePic.Name = "MC5_FacePic"
        Me.MC5_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC5_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_FacePic.TabIndex = 83
        Me.MC5_FacePic.TabStop = False
        Me.MC5_FacePic.Tag = "0"
        Me.MC5_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC5_MsgWndPic.Name = "MC5_MsgWndPic"
        Me.MC5_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC5_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_MsgWndPic.TabIndex = 82
        Me.MC5_MsgWndPic.TabStop = False
        Me.MC5_MsgWndPic.Tag = "0"
        Me.MC5_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC5_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC5_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC5_MainPic.Name = "MC5_MainPic"
        Me.MC5_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC5_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC5_MainPic.TabIndex = 118
        Me.MC5_MainPic.TabStop = False
        Me.MC5_MainPic.Tag = "0"
        Me.MC5_PropertyField.Controls.Add(Me.MC5_PropertyPanel)
        Me.MC5_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC5_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC5_PropertyField.Name = "MC5_PropertyField"
        Me.MC5_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC5_PropertyField.TabIndex = 0
        Me.MC5_PropertyField.TabStop = False
        Me.MC5_PropertyField.Text = "プロパティ"
        Me.MC5_PropertyPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MC5_PropertyPanel.AutoScroll = True
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_DummyField)
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_EventReqSettingField)
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_LoseSettingField)
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_WinSettingField)
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_LevelSettingField)
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_PrevField)
        Me.MC5_PropertyPanel.Controls.Add(Me.MC5_BasicSettingField)
        Me.MC5_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC5_PropertyPanel.Name = "MC5_PropertyPanel"
        Me.MC5_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC5_PropertyPanel.TabIndex = 0
        Me.MC5_DummyField.Location = New System.Drawing.Point(149, 1402)
    End Sub

End Class
