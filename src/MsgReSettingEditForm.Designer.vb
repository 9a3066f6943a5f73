<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgReSettingEditForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MsgReSettingEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.TextField = New System.Windows.Forms.GroupBox
        Me.VoiceField = New System.Windows.Forms.GroupBox
        Me.MsgTxt3 = New System.Windows.Forms.TextBox
        Me.Msg3Label = New System.Windows.Forms.Label
        Me.MsgTxt2 = New System.Windows.Forms.TextBox
        Me.Msg2Label = New System.Windows.Forms.Label
        Me.MsgTxt1 = New System.Windows.Forms.TextBox
        Me.Msg1Label = New System.Windows.Forms.Label
        Me.VoiceSetBtn3 = New System.Windows.Forms.Button
        Me.VoiceTxt3 = New System.Windows.Forms.TextBox
        Me.Voice3Label = New System.Windows.Forms.Label
        Me.VoiceSetBtn2 = New System.Windows.Forms.Button
        Me.VoiceTxt2 = New System.Windows.Forms.TextBox
        Me.Voice2Label = New System.Windows.Forms.Label
        Me.VoiceSetBtn1 = New System.Windows.Forms.Button
        Me.VoiceTxt1 = New System.Windows.Forms.TextBox
        Me.Voice1Label = New System.Windows.Forms.Label
        Me.TextField.SuspendLayout()
        Me.VoiceField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(146, 206)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 3
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(50, 206)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 2
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'TextField
        '
        Me.TextField.Controls.Add(Me.MsgTxt3)
        Me.TextField.Controls.Add(Me.Msg3Label)
        Me.TextField.Controls.Add(Me.MsgTxt2)
        Me.TextField.Controls.Add(Me.Msg2Label)
        Me.TextField.Controls.Add(Me.MsgTxt1)
        Me.TextField.Controls.Add(Me.Msg1Label)
        Me.TextField.Location = New System.Drawing.Point(5, 3)
        Me.TextField.Name = "TextField"
        Me.TextField.Size = New System.Drawing.Size(260, 94)
        Me.TextField.TabIndex = 0
        Me.TextField.TabStop = False
        Me.TextField.Text = "テキスト"
        '
        'MsgTxt3
        '
        Me.MsgTxt3.BackColor = System.Drawing.SystemColors.Window
        Me.MsgTxt3.Location = New System.Drawing.Point(36, 66)
        Me.MsgTxt3.Name = "MsgTxt3"
        Me.MsgTxt3.Size = New System.Drawing.Size(210, 19)
        Me.MsgTxt3.TabIndex = 5
        Me.MsgTxt3.Tag = "2"
        '
        'Msg3Label
        '
        Me.Msg3Label.AutoSize = True
        Me.Msg3Label.Location = New System.Drawing.Point(15, 69)
        Me.Msg3Label.Name = "Msg3Label"
        Me.Msg3Label.Size = New System.Drawing.Size(17, 12)
        Me.Msg3Label.TabIndex = 4
        Me.Msg3Label.Text = "3："
        '
        'MsgTxt2
        '
        Me.MsgTxt2.BackColor = System.Drawing.SystemColors.Window
        Me.MsgTxt2.Location = New System.Drawing.Point(36, 42)
        Me.MsgTxt2.Name = "MsgTxt2"
        Me.MsgTxt2.Size = New System.Drawing.Size(210, 19)
        Me.MsgTxt2.TabIndex = 3
        Me.MsgTxt2.Tag = "1"
        '
        'Msg2Label
        '
        Me.Msg2Label.AutoSize = True
        Me.Msg2Label.Location = New System.Drawing.Point(15, 45)
        Me.Msg2Label.Name = "Msg2Label"
        Me.Msg2Label.Size = New System.Drawing.Size(17, 12)
        Me.Msg2Label.TabIndex = 2
        Me.Msg2Label.Text = "2："
        '
        'MsgTxt1
        '
        Me.MsgTxt1.BackColor = System.Drawing.SystemColors.Window
        Me.MsgTxt1.Location = New System.Drawing.Point(36, 18)
        Me.MsgTxt1.Name = "MsgTxt1"
        Me.MsgTxt1.Size = New System.Drawing.Size(210, 19)
        Me.MsgTxt1.TabIndex = 1
        Me.MsgTxt1.Tag = "0"
        '
        'Msg1Label
        '
        Me.Msg1Label.AutoSize = True
        Me.Msg1Label.Location = New System.Drawing.Point(15, 21)
        Me.Msg1Label.Name = "Msg1Label"
        Me.Msg1Label.Size = New System.Drawing.Size(17, 12)
        Me.Msg1Label.TabIndex = 0
        Me.Msg1Label.Text = "1："
        '
        'VoiceField
        '
        Me.VoiceField.Controls.Add(Me.VoiceSetBtn3)
        Me.VoiceField.Controls.Add(Me.VoiceTxt3)
        Me.VoiceField.Controls.Add(Me.Voice3Label)
        Me.VoiceField.Controls.Add(Me.VoiceSetBtn2)
        Me.VoiceField.Controls.Add(Me.VoiceTxt2)
        Me.VoiceField.Controls.Add(Me.Voice2Label)
        Me.VoiceField.Controls.Add(Me.VoiceSetBtn1)
        Me.VoiceField.Controls.Add(Me.VoiceTxt1)
        Me.VoiceField.Controls.Add(Me.Voice1Label)
        Me.VoiceField.Location = New System.Drawing.Point(5, 103)
        Me.VoiceField.Name = "VoiceField"
        Me.VoiceField.Size = New System.Drawing.Size(260, 95)
        Me.VoiceField.TabIndex = 1
        Me.VoiceField.TabStop = False
        Me.VoiceField.Text = "音声"
        '
        'VoiceSetBtn3
        '
        Me.VoiceSetBtn3.Location = New System.Drawing.Point(204, 64)
        Me.VoiceSetBtn3.Name = "VoiceSetBtn3"
        Me.VoiceSetBtn3.Size = New System.Drawing.Size(47, 23)
        Me.VoiceSetBtn3.TabIndex = 8
        Me.VoiceSetBtn3.Tag = "2"
        Me.VoiceSetBtn3.Text = "設定..."
        Me.VoiceSetBtn3.UseVisualStyleBackColor = True
        '
        'VoiceTxt3
        '
        Me.VoiceTxt3.BackColor = System.Drawing.SystemColors.Window
        Me.VoiceTxt3.Location = New System.Drawing.Point(36, 66)
        Me.VoiceTxt3.Name = "VoiceTxt3"
        Me.VoiceTxt3.ReadOnly = True
        Me.VoiceTxt3.Size = New System.Drawing.Size(162, 19)
        Me.VoiceTxt3.TabIndex = 7
        Me.VoiceTxt3.Tag = "2"
        '
        'Voice3Label
        '
        Me.Voice3Label.AutoSize = True
        Me.Voice3Label.Location = New System.Drawing.Point(15, 69)
        Me.Voice3Label.Name = "Voice3Label"
        Me.Voice3Label.Size = New System.Drawing.Size(17, 12)
        Me.Voice3Label.TabIndex = 6
        Me.Voice3Label.Text = "3："
        '
        'VoiceSetBtn2
        '
        Me.VoiceSetBtn2.Location = New System.Drawing.Point(204, 40)
        Me.VoiceSetBtn2.Name = "VoiceSetBtn2"
        Me.VoiceSetBtn2.Size = New System.Drawing.Size(47, 23)
        Me.VoiceSetBtn2.TabIndex = 5
        Me.VoiceSetBtn2.Tag = "1"
        Me.VoiceSetBtn2.Text = "設定..."
        Me.VoiceSetBtn2.UseVisualStyleBackColor = True
        '
        'VoiceTxt2
        '
        Me.VoiceTxt2.BackColor = System.Drawing.SystemColors.Window
        Me.VoiceTxt2.Location = New System.Drawing.Point(36, 42)
        Me.VoiceTxt2.Name = "VoiceTxt2"
        Me.VoiceTxt2.ReadOnly = True
        Me.VoiceTxt2.Size = New System.Drawing.Size(162, 19)
        Me.VoiceTxt2.TabIndex = 4
        Me.VoiceTxt2.Tag = "1"
        '
        'Voice2Label
        '
        Me.Voice2Label.AutoSize = True
        Me.Voice2Label.Location = New System.Drawing.Point(15, 45)
        Me.Voice2Label.Name = "Voice2Label"
        Me.Voice2Label.Size = New System.Drawing.Size(17, 12)
        Me.Voice2Label.TabIndex = 3
        Me.Voice2Label.Text = "2："
        '
        'VoiceSetBtn1
        '
        Me.VoiceSetBtn1.Location = New System.Drawing.Point(204, 16)
        Me.VoiceSetBtn1.Name = "VoiceSetBtn1"
        Me.VoiceSetBtn1.Size = New System.Drawing.Size(47, 23)
        Me.VoiceSetBtn1.TabIndex = 2
        Me.VoiceSetBtn1.Tag = "0"
        Me.VoiceSetBtn1.Text = "設定..."
        Me.VoiceSetBtn1.UseVisualStyleBackColor = True
        '
        'VoiceTxt1
        '
        Me.VoiceTxt1.BackColor = System.Drawing.SystemColors.Window
        Me.VoiceTxt1.Location = New System.Drawing.Point(36, 18)
        Me.VoiceTxt1.Name = "VoiceTxt1"
        Me.VoiceTxt1.ReadOnly = True
        Me.VoiceTxt1.Size = New System.Drawing.Size(162, 19)
        Me.VoiceTxt1.TabIndex = 1
        Me.VoiceTxt1.Tag = "0"
        '
        'Voice1Label
        '
        Me.Voice1Label.AutoSize = True
        Me.Voice1Label.Location = New System.Drawing.Point(15, 21)
        Me.Voice1Label.Name = "Voice1Label"
        Me.Voice1Label.Size = New System.Drawing.Size(17, 12)
        Me.Voice1Label.TabIndex = 0
        Me.Voice1Label.Text = "1："
        '
        'MsgReSettingEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 239)
        Me.Controls.Add(Me.VoiceField)
        Me.Controls.Add(Me.TextField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MsgReSettingEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "メッセージ設定"
        Me.TextField.ResumeLayout(False)
        Me.TextField.PerformLayout()
        Me.VoiceField.ResumeLayout(False)
        Me.VoiceField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents TextField As System.Windows.Forms.GroupBox
    Friend WithEvents VoiceField As System.Windows.Forms.GroupBox
    Friend WithEvents MsgTxt3 As System.Windows.Forms.TextBox
    Friend WithEvents Msg3Label As System.Windows.Forms.Label
    Friend WithEvents MsgTxt2 As System.Windows.Forms.TextBox
    Friend WithEvents Msg2Label As System.Windows.Forms.Label
    Friend WithEvents MsgTxt1 As System.Windows.Forms.TextBox
    Friend WithEvents Msg1Label As System.Windows.Forms.Label
    Friend WithEvents VoiceSetBtn3 As System.Windows.Forms.Button
    Friend WithEvents VoiceTxt3 As System.Windows.Forms.TextBox
    Friend WithEvents Voice3Label As System.Windows.Forms.Label
    Friend WithEvents VoiceSetBtn2 As System.Windows.Forms.Button
    Friend WithEvents VoiceTxt2 As System.Windows.Forms.TextBox
    Friend WithEvents Voice2Label As System.Windows.Forms.Label
    Friend WithEvents VoiceSetBtn1 As System.Windows.Forms.Button
    Friend WithEvents VoiceTxt1 As System.Windows.Forms.TextBox
    Friend WithEvents Voice1Label As System.Windows.Forms.Label
End Class
