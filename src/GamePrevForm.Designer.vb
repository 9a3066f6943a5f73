<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GamePrevForm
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GamePrevForm))
        Me.QuestionList = New System.Windows.Forms.ListBox()
        Me.LoseFacePic = New System.Windows.Forms.PictureBox()
        Me.WinFacePic = New System.Windows.Forms.PictureBox()
        Me.LifeCountPic = New System.Windows.Forms.PictureBox()
        Me.C_NamePic = New System.Windows.Forms.PictureBox()
        Me.P_NamePic = New System.Windows.Forms.PictureBox()
        Me.LimitBarPic = New System.Windows.Forms.PictureBox()
        Me.C_LifeGaugePic = New System.Windows.Forms.PictureBox()
        Me.P_LifeGaugePic = New System.Windows.Forms.PictureBox()
        Me.C_LifeGaugeBgPic = New System.Windows.Forms.PictureBox()
        Me.P_LifeGaugeBgPic = New System.Windows.Forms.PictureBox()
        Me.FacePic = New System.Windows.Forms.PictureBox()
        Me.CountDownPic = New System.Windows.Forms.PictureBox()
        Me.InputWndPic = New System.Windows.Forms.PictureBox()
        Me.MsgWndPic = New System.Windows.Forms.PictureBox()
        Me.LosePic = New System.Windows.Forms.PictureBox()
        Me.BackupMainPic = New System.Windows.Forms.PictureBox()
        Me.WinPic = New System.Windows.Forms.PictureBox()
        Me.ExeEventScript = New System.Windows.Forms.ListBox()
        Me.RightStandPic = New System.Windows.Forms.PictureBox()
        Me.LeftStandPic = New System.Windows.Forms.PictureBox()
        Me.CenterStandPic = New System.Windows.Forms.PictureBox()
        Me.GameOverPic = New System.Windows.Forms.PictureBox()
        Me.EventScript = New System.Windows.Forms.ListBox()
        Me.TempMainPic = New System.Windows.Forms.PictureBox()
        Me.MainPic = New System.Windows.Forms.PictureBox()
        Me.QuakeBgPic = New System.Windows.Forms.PictureBox()
        Me.DrawNextQuestionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SelectEffectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IPW_EffectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.QuakeEffectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WaitNextQuestionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CountDownEffectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InputRemainingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ResourceCheckTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BackupFacePic = New System.Windows.Forms.PictureBox()
        CType(Me.LoseFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountDownPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LosePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightStandPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftStandPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterStandPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuakeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QuestionList
        '
        Me.QuestionList.FormattingEnabled = True
        Me.QuestionList.ItemHeight = 12
        Me.QuestionList.Location = New System.Drawing.Point(120, 128)
        Me.QuestionList.Name = "QuestionList"
        Me.QuestionList.Size = New System.Drawing.Size(67, 16)
        Me.QuestionList.TabIndex = 205
        Me.QuestionList.Visible = False
        '
        'LoseFacePic
        '
        Me.LoseFacePic.BackColor = System.Drawing.Color.Transparent
        Me.LoseFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoseFacePic.Location = New System.Drawing.Point(372, 84)
        Me.LoseFacePic.Name = "LoseFacePic"
        Me.LoseFacePic.Size = New System.Drawing.Size(30, 30)
        Me.LoseFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoseFacePic.TabIndex = 203
        Me.LoseFacePic.TabStop = False
        Me.LoseFacePic.Visible = False
        '
        'WinFacePic
        '
        Me.WinFacePic.BackColor = System.Drawing.Color.Transparent
        Me.WinFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinFacePic.Location = New System.Drawing.Point(336, 84)
        Me.WinFacePic.Name = "WinFacePic"
        Me.WinFacePic.Size = New System.Drawing.Size(30, 30)
        Me.WinFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WinFacePic.TabIndex = 202
        Me.WinFacePic.TabStop = False
        Me.WinFacePic.Visible = False
        '
        'LifeCountPic
        '
        Me.LifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.LifeCountPic.Location = New System.Drawing.Point(192, 84)
        Me.LifeCountPic.Name = "LifeCountPic"
        Me.LifeCountPic.Size = New System.Drawing.Size(30, 30)
        Me.LifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LifeCountPic.TabIndex = 198
        Me.LifeCountPic.TabStop = False
        Me.LifeCountPic.Visible = False
        '
        'C_NamePic
        '
        Me.C_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.C_NamePic.Location = New System.Drawing.Point(408, 48)
        Me.C_NamePic.Name = "C_NamePic"
        Me.C_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.C_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C_NamePic.TabIndex = 200
        Me.C_NamePic.TabStop = False
        Me.C_NamePic.Visible = False
        '
        'P_NamePic
        '
        Me.P_NamePic.BackColor = System.Drawing.Color.Transparent
        Me.P_NamePic.Location = New System.Drawing.Point(372, 48)
        Me.P_NamePic.Name = "P_NamePic"
        Me.P_NamePic.Size = New System.Drawing.Size(30, 30)
        Me.P_NamePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P_NamePic.TabIndex = 199
        Me.P_NamePic.TabStop = False
        Me.P_NamePic.Visible = False
        '
        'LimitBarPic
        '
        Me.LimitBarPic.BackColor = System.Drawing.Color.Transparent
        Me.LimitBarPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitBarPic.Location = New System.Drawing.Point(264, 84)
        Me.LimitBarPic.Name = "LimitBarPic"
        Me.LimitBarPic.Size = New System.Drawing.Size(30, 30)
        Me.LimitBarPic.TabIndex = 192
        Me.LimitBarPic.TabStop = False
        Me.LimitBarPic.Visible = False
        '
        'C_LifeGaugePic
        '
        Me.C_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.C_LifeGaugePic.Location = New System.Drawing.Point(264, 48)
        Me.C_LifeGaugePic.Name = "C_LifeGaugePic"
        Me.C_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.C_LifeGaugePic.TabIndex = 191
        Me.C_LifeGaugePic.TabStop = False
        Me.C_LifeGaugePic.Visible = False
        '
        'P_LifeGaugePic
        '
        Me.P_LifeGaugePic.BackColor = System.Drawing.Color.Transparent
        Me.P_LifeGaugePic.Location = New System.Drawing.Point(228, 48)
        Me.P_LifeGaugePic.Name = "P_LifeGaugePic"
        Me.P_LifeGaugePic.Size = New System.Drawing.Size(30, 30)
        Me.P_LifeGaugePic.TabIndex = 189
        Me.P_LifeGaugePic.TabStop = False
        Me.P_LifeGaugePic.Visible = False
        '
        'C_LifeGaugeBgPic
        '
        Me.C_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.C_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C_LifeGaugeBgPic.Location = New System.Drawing.Point(336, 48)
        Me.C_LifeGaugeBgPic.Name = "C_LifeGaugeBgPic"
        Me.C_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.C_LifeGaugeBgPic.TabIndex = 190
        Me.C_LifeGaugeBgPic.TabStop = False
        Me.C_LifeGaugeBgPic.Visible = False
        '
        'P_LifeGaugeBgPic
        '
        Me.P_LifeGaugeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.P_LifeGaugeBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_LifeGaugeBgPic.Location = New System.Drawing.Point(300, 48)
        Me.P_LifeGaugeBgPic.Name = "P_LifeGaugeBgPic"
        Me.P_LifeGaugeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.P_LifeGaugeBgPic.TabIndex = 188
        Me.P_LifeGaugeBgPic.TabStop = False
        Me.P_LifeGaugeBgPic.Visible = False
        '
        'FacePic
        '
        Me.FacePic.BackColor = System.Drawing.Color.Transparent
        Me.FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FacePic.Location = New System.Drawing.Point(300, 84)
        Me.FacePic.Name = "FacePic"
        Me.FacePic.Size = New System.Drawing.Size(30, 30)
        Me.FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FacePic.TabIndex = 177
        Me.FacePic.TabStop = False
        Me.FacePic.Visible = False
        '
        'CountDownPic
        '
        Me.CountDownPic.BackColor = System.Drawing.Color.Transparent
        Me.CountDownPic.Location = New System.Drawing.Point(408, 12)
        Me.CountDownPic.Name = "CountDownPic"
        Me.CountDownPic.Size = New System.Drawing.Size(30, 30)
        Me.CountDownPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CountDownPic.TabIndex = 195
        Me.CountDownPic.TabStop = False
        Me.CountDownPic.Visible = False
        '
        'InputWndPic
        '
        Me.InputWndPic.BackColor = System.Drawing.Color.Transparent
        Me.InputWndPic.Location = New System.Drawing.Point(156, 12)
        Me.InputWndPic.Name = "InputWndPic"
        Me.InputWndPic.Size = New System.Drawing.Size(30, 30)
        Me.InputWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InputWndPic.TabIndex = 171
        Me.InputWndPic.TabStop = False
        Me.InputWndPic.Visible = False
        '
        'MsgWndPic
        '
        Me.MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MsgWndPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MsgWndPic.Location = New System.Drawing.Point(120, 12)
        Me.MsgWndPic.Name = "MsgWndPic"
        Me.MsgWndPic.Size = New System.Drawing.Size(30, 30)
        Me.MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MsgWndPic.TabIndex = 176
        Me.MsgWndPic.TabStop = False
        Me.MsgWndPic.Visible = False
        '
        'LosePic
        '
        Me.LosePic.BackColor = System.Drawing.Color.Transparent
        Me.LosePic.Location = New System.Drawing.Point(48, 84)
        Me.LosePic.Name = "LosePic"
        Me.LosePic.Size = New System.Drawing.Size(30, 30)
        Me.LosePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LosePic.TabIndex = 197
        Me.LosePic.TabStop = False
        Me.LosePic.Visible = False
        '
        'BackupMainPic
        '
        Me.BackupMainPic.BackColor = System.Drawing.Color.Transparent
        Me.BackupMainPic.Location = New System.Drawing.Point(12, 120)
        Me.BackupMainPic.Name = "BackupMainPic"
        Me.BackupMainPic.Size = New System.Drawing.Size(30, 30)
        Me.BackupMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BackupMainPic.TabIndex = 196
        Me.BackupMainPic.TabStop = False
        Me.BackupMainPic.Visible = False
        '
        'WinPic
        '
        Me.WinPic.BackColor = System.Drawing.Color.Transparent
        Me.WinPic.Location = New System.Drawing.Point(12, 84)
        Me.WinPic.Name = "WinPic"
        Me.WinPic.Size = New System.Drawing.Size(30, 30)
        Me.WinPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WinPic.TabIndex = 193
        Me.WinPic.TabStop = False
        Me.WinPic.Visible = False
        '
        'ExeEventScript
        '
        Me.ExeEventScript.FormattingEnabled = True
        Me.ExeEventScript.ItemHeight = 12
        Me.ExeEventScript.Location = New System.Drawing.Point(120, 106)
        Me.ExeEventScript.Name = "ExeEventScript"
        Me.ExeEventScript.Size = New System.Drawing.Size(67, 16)
        Me.ExeEventScript.TabIndex = 187
        Me.ExeEventScript.Visible = False
        '
        'RightStandPic
        '
        Me.RightStandPic.BackColor = System.Drawing.Color.Transparent
        Me.RightStandPic.Location = New System.Drawing.Point(192, 48)
        Me.RightStandPic.Name = "RightStandPic"
        Me.RightStandPic.Size = New System.Drawing.Size(30, 30)
        Me.RightStandPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RightStandPic.TabIndex = 185
        Me.RightStandPic.TabStop = False
        Me.RightStandPic.Visible = False
        '
        'LeftStandPic
        '
        Me.LeftStandPic.BackColor = System.Drawing.Color.Transparent
        Me.LeftStandPic.Location = New System.Drawing.Point(156, 48)
        Me.LeftStandPic.Name = "LeftStandPic"
        Me.LeftStandPic.Size = New System.Drawing.Size(30, 30)
        Me.LeftStandPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LeftStandPic.TabIndex = 184
        Me.LeftStandPic.TabStop = False
        Me.LeftStandPic.Visible = False
        '
        'CenterStandPic
        '
        Me.CenterStandPic.BackColor = System.Drawing.Color.Transparent
        Me.CenterStandPic.Location = New System.Drawing.Point(120, 48)
        Me.CenterStandPic.Name = "CenterStandPic"
        Me.CenterStandPic.Size = New System.Drawing.Size(30, 30)
        Me.CenterStandPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CenterStandPic.TabIndex = 183
        Me.CenterStandPic.TabStop = False
        Me.CenterStandPic.Visible = False
        '
        'GameOverPic
        '
        Me.GameOverPic.BackColor = System.Drawing.Color.Transparent
        Me.GameOverPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GameOverPic.Location = New System.Drawing.Point(12, 48)
        Me.GameOverPic.Name = "GameOverPic"
        Me.GameOverPic.Size = New System.Drawing.Size(30, 30)
        Me.GameOverPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GameOverPic.TabIndex = 182
        Me.GameOverPic.TabStop = False
        Me.GameOverPic.Visible = False
        '
        'EventScript
        '
        Me.EventScript.FormattingEnabled = True
        Me.EventScript.ItemHeight = 12
        Me.EventScript.Location = New System.Drawing.Point(120, 84)
        Me.EventScript.Name = "EventScript"
        Me.EventScript.Size = New System.Drawing.Size(67, 16)
        Me.EventScript.TabIndex = 181
        Me.EventScript.Visible = False
        '
        'TempMainPic
        '
        Me.TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.TempMainPic.Location = New System.Drawing.Point(48, 12)
        Me.TempMainPic.Name = "TempMainPic"
        Me.TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempMainPic.TabIndex = 174
        Me.TempMainPic.TabStop = False
        Me.TempMainPic.Visible = False
        '
        'MainPic
        '
        Me.MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MainPic.Location = New System.Drawing.Point(12, 12)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(30, 30)
        Me.MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPic.TabIndex = 173
        Me.MainPic.TabStop = False
        '
        'QuakeBgPic
        '
        Me.QuakeBgPic.BackColor = System.Drawing.Color.Transparent
        Me.QuakeBgPic.Location = New System.Drawing.Point(48, 48)
        Me.QuakeBgPic.Name = "QuakeBgPic"
        Me.QuakeBgPic.Size = New System.Drawing.Size(30, 30)
        Me.QuakeBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QuakeBgPic.TabIndex = 186
        Me.QuakeBgPic.TabStop = False
        Me.QuakeBgPic.Visible = False
        '
        'DrawNextQuestionTimer
        '
        Me.DrawNextQuestionTimer.Interval = 500
        '
        'IPW_EffectTimer
        '
        Me.IPW_EffectTimer.Interval = 10
        '
        'QuakeEffectTimer
        '
        Me.QuakeEffectTimer.Interval = 50
        '
        'WaitNextQuestionTimer
        '
        Me.WaitNextQuestionTimer.Interval = 10
        '
        'CountDownEffectTimer
        '
        Me.CountDownEffectTimer.Interval = 1000
        '
        'InputRemainingTimer
        '
        Me.InputRemainingTimer.Interval = 10
        '
        'BackupFacePic
        '
        Me.BackupFacePic.BackColor = System.Drawing.Color.Transparent
        Me.BackupFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BackupFacePic.Location = New System.Drawing.Point(408, 84)
        Me.BackupFacePic.Name = "BackupFacePic"
        Me.BackupFacePic.Size = New System.Drawing.Size(30, 30)
        Me.BackupFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BackupFacePic.TabIndex = 204
        Me.BackupFacePic.TabStop = False
        Me.BackupFacePic.Visible = False
        '
        'GamePrevForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(479, 480)
        Me.Controls.Add(Me.QuestionList)
        Me.Controls.Add(Me.BackupFacePic)
        Me.Controls.Add(Me.LoseFacePic)
        Me.Controls.Add(Me.WinFacePic)
        Me.Controls.Add(Me.LifeCountPic)
        Me.Controls.Add(Me.C_NamePic)
        Me.Controls.Add(Me.P_NamePic)
        Me.Controls.Add(Me.LimitBarPic)
        Me.Controls.Add(Me.C_LifeGaugePic)
        Me.Controls.Add(Me.P_LifeGaugePic)
        Me.Controls.Add(Me.C_LifeGaugeBgPic)
        Me.Controls.Add(Me.P_LifeGaugeBgPic)
        Me.Controls.Add(Me.FacePic)
        Me.Controls.Add(Me.CountDownPic)
        Me.Controls.Add(Me.InputWndPic)
        Me.Controls.Add(Me.MsgWndPic)
        Me.Controls.Add(Me.LosePic)
        Me.Controls.Add(Me.BackupMainPic)
        Me.Controls.Add(Me.WinPic)
        Me.Controls.Add(Me.ExeEventScript)
        Me.Controls.Add(Me.RightStandPic)
        Me.Controls.Add(Me.LeftStandPic)
        Me.Controls.Add(Me.CenterStandPic)
        Me.Controls.Add(Me.GameOverPic)
        Me.Controls.Add(Me.EventScript)
        Me.Controls.Add(Me.TempMainPic)
        Me.Controls.Add(Me.MainPic)
        Me.Controls.Add(Me.QuakeBgPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GamePrevForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "無題"
        CType(Me.LoseFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_NamePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_NamePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitBarPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_LifeGaugePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_LifeGaugePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountDownPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LosePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightStandPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftStandPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterStandPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuakeBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QuestionList As System.Windows.Forms.ListBox
    Friend WithEvents LoseFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents WinFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents LifeCountPic As System.Windows.Forms.PictureBox
    Friend WithEvents C_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents P_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents LimitBarPic As System.Windows.Forms.PictureBox
    Friend WithEvents C_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents P_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents C_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents P_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents FacePic As System.Windows.Forms.PictureBox
    Friend WithEvents CountDownPic As System.Windows.Forms.PictureBox
    Friend WithEvents InputWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MsgWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents LosePic As System.Windows.Forms.PictureBox
    Friend WithEvents BackupMainPic As System.Windows.Forms.PictureBox
    Friend WithEvents WinPic As System.Windows.Forms.PictureBox
    Friend WithEvents ExeEventScript As System.Windows.Forms.ListBox
    Friend WithEvents RightStandPic As System.Windows.Forms.PictureBox
    Friend WithEvents LeftStandPic As System.Windows.Forms.PictureBox
    Friend WithEvents CenterStandPic As System.Windows.Forms.PictureBox
    Friend WithEvents GameOverPic As System.Windows.Forms.PictureBox
    Friend WithEvents EventScript As System.Windows.Forms.ListBox
    Friend WithEvents TempMainPic As System.Windows.Forms.PictureBox
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents QuakeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents DrawNextQuestionTimer As System.Windows.Forms.Timer
    Friend WithEvents SelectEffectTimer As System.Windows.Forms.Timer
    Friend WithEvents IPW_EffectTimer As System.Windows.Forms.Timer
    Friend WithEvents QuakeEffectTimer As System.Windows.Forms.Timer
    Friend WithEvents WaitNextQuestionTimer As System.Windows.Forms.Timer
    Friend WithEvents CountDownEffectTimer As System.Windows.Forms.Timer
    Friend WithEvents InputRemainingTimer As System.Windows.Forms.Timer
    Friend WithEvents ResourceCheckTimer As System.Windows.Forms.Timer
    Friend WithEvents BackupFacePic As System.Windows.Forms.PictureBox
End Class
