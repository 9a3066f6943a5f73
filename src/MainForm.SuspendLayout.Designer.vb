Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'QuestionList
        '
        Me.QuestionList = New System.Windows.Forms.DataGridView()
        '
        'QuestionList_Kana
        '
        Me.QuestionList_Kana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'QuestionList_Question
        '
        Me.QuestionList_Question = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'QuestionList_Roman
        '
        Me.QuestionList_Roman = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'QuestionNameEditField
        '
        Me.QuestionNameEditField = New System.Windows.Forms.GroupBox()
        '
        'QuestionNameEditBtn
        '
        Me.QuestionNameEditBtn = New System.Windows.Forms.Button()
        '
        'QuestionNameMoveField
        '
        Me.QuestionNameMoveField = New System.Windows.Forms.GroupBox()
        '
        'QuestionNameDownBtn
        '
        Me.QuestionNameDownBtn = New System.Windows.Forms.Button()
        '
        'QuestionNameUpBtn
        '
        Me.QuestionNameUpBtn = New System.Windows.Forms.Button()
        '
        'QuestionNameDelBtn
        '
        Me.QuestionNameDelBtn = New System.Windows.Forms.Button()
        '
        'QuestionNameAddBtn
        '
        Me.QuestionNameAddBtn = New System.Windows.Forms.Button()
        '
        'QuestionNameList
        '
        Me.QuestionNameList = New System.Windows.Forms.ListBox()
        '
        'RomanSettingField
        '
        Me.RomanSettingField = New System.Windows.Forms.GroupBox()
        '
        'RomanOptLabel_Lx
        '
        Me.RomanOptLabel_Lx = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Tya
        '
        Me.RomanOptLabel_Tya = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Zya
        '
        Me.RomanOptLabel_Zya = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Sya
        '
        Me.RomanOptLabel_Sya = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_N
        '
        Me.RomanOptLabel_N = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Hu
        '
        Me.RomanOptLabel_Hu = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Tu
        '
        Me.RomanOptLabel_Tu = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Ti
        '
        Me.RomanOptLabel_Ti = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Zi
        '
        Me.RomanOptLabel_Zi = New System.Windows.Forms.Label()
        '
        'RomanOptLabel_Si
        '
        Me.RomanOptLabel_Si = New System.Windows.Forms.Label()
        '
        'RomanOptCmb_Lx
        '
        Me.RomanOptCmb_Lx = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Tya
        '
        Me.RomanOptCmb_Tya = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Zya
        '
        Me.RomanOptCmb_Zya = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Sya
        '
        Me.RomanOptCmb_Sya = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_N
        '
        Me.RomanOptCmb_N = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Hu
        '
        Me.RomanOptCmb_Hu = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Tu
        '
        Me.RomanOptCmb_Tu = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Ti
        '
        Me.RomanOptCmb_Ti = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Zi
        '
        Me.RomanOptCmb_Zi = New System.Windows.Forms.ComboBox()
        '
        'RomanOptCmb_Si
        '
        Me.RomanOptCmb_Si = New System.Windows.Forms.ComboBox()
        '
        'ColorDialog
        '
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        '
        'SaveProjectFileDialog
        '
        Me.SaveProjectFileDialog = New System.Windows.Forms.SaveFileDialog()
        '
        'OpenProjectFileDialog
        '
        Me.OpenProjectFileDialog = New System.Windows.Forms.OpenFileDialog()
        '
        'ResourceCheckTimer
        '
        Me.ResourceCheckTimer = New System.Windows.Forms.Timer(Me.components)
        '
        'OpenQuestionFileDialog
        '
        Me.OpenQuestionFileDialog = New System.Windows.Forms.OpenFileDialog()
        '
        'SaveQuestionFileDialog
        '
        Me.SaveQuestionFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.DesignTab.SuspendLayout()
        Me.TittleFormPage.SuspendLayout()
        Me.T_SplitContainer.Panel1.SuspendLayout()
        Me.T_SplitContainer.Panel2.SuspendLayout()
        Me.T_SplitContainer.SuspendLayout()
        Me.T_ImageField.SuspendLayout()
        Me.T_ImgFieldPanel.SuspendLayout()
        Me.T_ImagePanel.SuspendLayout()
        CType(Me.TempTittlePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtraPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExitPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtraBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExitBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TittlePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempTittleBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_PropertyField.SuspendLayout()
        Me.T_PropertyPanel.SuspendLayout()
        Me.MsgSpeedField.SuspendLayout()
        CType(Me.MsgSpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExtraBtnField.SuspendLayout()
        Me.ExtraBtnSizeField.SuspendLayout()
        Me.ExtraBtnPosField.SuspendLayout()
        CType(Me.ExtraBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtraBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScreenSettingField.SuspendLayout()
        Me.ScreenSizeField.SuspendLayout()
        Me.ScreenRatioField.SuspendLayout()
        Me.SoundVolumeField.SuspendLayout()
        Me.Voice_VolControlField.SuspendLayout()
        CType(Me.Voice_VolControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SE_VolControlField.SuspendLayout()
        CType(Me.SE_VolControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BGM_VolControlField.SuspendLayout()
        CType(Me.BGM_VolControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExitBtnField.SuspendLayout()
        Me.ExitBtnSizeField.SuspendLayout()
        Me.ExitBtnPosField.SuspendLayout()
        CType(Me.ExitBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExitBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartBtnField.SuspendLayout()
        Me.StartBtnSizeField.SuspendLayout()
        CType(Me.T_BtnHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BtnWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartBtnPosField.SuspendLayout()
        CType(Me.StartBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_BasicInfoField.SuspendLayout()
        Me.ExtraModeField.SuspendLayout()
        Me.PlayModeField.SuspendLayout()
        Me.CharEntryField.SuspendLayout()
        Me.IconField.SuspendLayout()
        CType(Me.IconPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CharSelectFormPage.SuspendLayout()
        Me.CS_SplitContainer.Panel1.SuspendLayout()
        Me.CS_SplitContainer.Panel2.SuspendLayout()
        Me.CS_SplitContainer.SuspendLayout()
        Me.CS_ImageField.SuspendLayout()
        Me.CS_ImgFieldPanel.SuspendLayout()
        Me.CS_ImagePanel.SuspendLayout()
        CType(Me.Char6SelectPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char6SelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip.SuspendLayout()
        CType(Me.Char4SelectPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char4SelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char5SelectPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char5SelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempSelectBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoWndBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IW_FramePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecidPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char3SelectPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char2SelectPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char1SelectPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharDecidPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharInfoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char3SelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char2SelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char1SelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempInfoWndBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempSelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CS_PropertyField.SuspendLayout()
        Me.CS_PropertyPanel.SuspendLayout()
        Me.SelectBtnField.SuspendLayout()
        Me.SelectBtnTab.SuspendLayout()
        Me.Char1SelectBtnPage.SuspendLayout()
        Me.Char1SelectBtnSizeField.SuspendLayout()
        CType(Me.SelectBtnHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectBtnWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char1SelectBtnPosField.SuspendLayout()
        CType(Me.Char1SelectBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char1SelectBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char2SelectBtnPage.SuspendLayout()
        Me.Char2SelectBtnSizeField.SuspendLayout()
        Me.Char2SelectBtnPosField.SuspendLayout()
        CType(Me.Char2SelectBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char2SelectBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char3SelectBtnPage.SuspendLayout()
        Me.Char3SelectBtnSizeField.SuspendLayout()
        Me.Char3SelectBtnPosField.SuspendLayout()
        CType(Me.Char3SelectBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char3SelectBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char4SelectBtnPage.SuspendLayout()
        Me.Char4SelectBtnSizeField.SuspendLayout()
        Me.Char4SelectBtnPosField.SuspendLayout()
        CType(Me.Char4SelectBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char4SelectBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char5SelectBtnPage.SuspendLayout()
        Me.Char5SelectBtnSizeField.SuspendLayout()
        Me.Char5SelectBtnPosField.SuspendLayout()
        CType(Me.Char5SelectBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char5SelectBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char6SelectBtnPage.SuspendLayout()
        Me.Char6SelectBtnSizeField.SuspendLayout()
        Me.Char6SelectBtnPosField.SuspendLayout()
        CType(Me.Char6SelectBtnTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Char6SelectBtnLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CS_BasicSettingField.SuspendLayout()
        Me.SelectBackGroundField.SuspendLayout()
        Me.SelectBgColorField.SuspendLayout()
        Me.SelectSoundField.SuspendLayout()
        Me.InfoVoiceField.SuspendLayout()
        Me.InfoWndField.SuspendLayout()
        Me.InfoMsgField.SuspendLayout()
        Me.IW_FontField.SuspendLayout()
        Me.IW_ShadowColorField.SuspendLayout()
        Me.IW_FontStyleField.SuspendLayout()
        Me.IW_FontColorField.SuspendLayout()
        Me.IW_BgColorField.SuspendLayout()
        Me.InfoWndSizeField.SuspendLayout()
        CType(Me.InfoWndHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoWndWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoWndPosField.SuspendLayout()
        CType(Me.InfoWndTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoWndLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoGraphicsField.SuspendLayout()
        Me.DecidSettingField.SuspendLayout()
        Me.DecidImgSizeField.SuspendLayout()
        CType(Me.DecidImgHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecidImgWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DecidImgPosField.SuspendLayout()
        CType(Me.DecidImgTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecidImgLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IntroSettingField.SuspendLayout()
        Me.InfoImgSizeField.SuspendLayout()
        CType(Me.InfoImgHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoImgWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoImgPosField.SuspendLayout()
        CType(Me.InfoImgTopTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoImgLeftTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainFormPage.SuspendLayout()
        Me.MainFormTab.SuspendLayout()
        Me.MF_CommonDesignPage.SuspendLayout()
        Me.MC_SplitContainer.Panel1.SuspendLayout()
        Me.MC_SplitContainer.Panel2.SuspendLayout()
        Me.MC_SplitContainer.SuspendLayout()
        Me.MC_ImageField.SuspendLayout()
        Me.MC_ImgFieldPanel.SuspendLayout()
        Me.MC_ImagePanel.SuspendLayout()
        CType(Me.TempLifePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountDownPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IPW_FramePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MW_FramePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC_PropertyField.SuspendLayout()
        Me.MC_PropertyPanel.SuspendLayout()
        Me.MC_SEField.SuspendLayout()
        Me.EffectField.SuspendLayout()
        Me.CountDownEffectField.SuspendLayout()
        Me.CountDownImgField.SuspendLayout()
        Me.CountDownImgSizeField.SuspendLayout()
        CType(Me.CountDownImgHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountDownImgWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CountDownTextField.SuspendLayout()
        CType(Me.CountDownIntervalTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QuakeEffectField.SuspendLayout()
        Me.PlayerSettingField.SuspendLayout()
        CType(Me.P_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_LifeModeField.SuspendLayout()
        Me.P_LifeOptionField.SuspendLayout()
        Me.StandImgSizeField.SuspendLayout()
        CType(Me.StandImgHeightTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StandImgWidthTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LifeGaugeField.SuspendLayout()
        Me.LifeFontField.SuspendLayout()
        Me.LifeFontStyle.SuspendLayout()
        Me.LifeBorderStyleFiled.SuspendLayout()
        Me.LifeColorField.SuspendLayout()
        Me.LifeBgColorField.SuspendLayout()
        Me.InputWndField.SuspendLayout()
        Me.IPW_OptionField.SuspendLayout()
        CType(Me.QuestionIntervalTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IPW_FontField.SuspendLayout()
        Me.IPW_FontColorField.SuspendLayout()
        Me.IPW_AfterColorField.SuspendLayout()
        Me.IPW_TypeMissColorField.SuspendLayout()
        Me.IPW_BasicColorField.SuspendLayout()
        Me.IPW_ShadowColorField.SuspendLayout()
        Me.IPW_PrevField.SuspendLayout()
        Me.QuestionSampleField.SuspendLayout()
        Me.LimitBarField.SuspendLayout()
        Me.LimitBarBorderStyleFiled.SuspendLayout()
        Me.LimitBarColorField.SuspendLayout()
        Me.IPW_BgColorField.SuspendLayout()
        Me.MC_OptionField.SuspendLayout()
        Me.MsgWndField.SuspendLayout()
        Me.MW_RectColorField.SuspendLayout()
        Me.MW_FontField.SuspendLayout()
        Me.MW_ShadowColorField.SuspendLayout()
        Me.MW_FontStyleField.SuspendLayout()
        Me.MW_FontColorField.SuspendLayout()
        Me.MW_BgColorField.SuspendLayout()
        Me.MF_Char1Page.SuspendLayout()
        Me.MC1_SplitContainer.Panel1.SuspendLayout()
        Me.MC1_SplitContainer.Panel2.SuspendLayout()
        Me.MC1_SplitContainer.SuspendLayout()
        Me.MC1_ImageField.SuspendLayout()
        Me.MC1_ImgFieldPanel.SuspendLayout()
        Me.MC1_ImagePanel.SuspendLayout()
        CType(Me.MC1_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_PropertyField.SuspendLayout()
        Me.MC1_PropertyPanel.SuspendLayout()
        Me.MC1_EventReqSettingField.SuspendLayout()
        Me.MC1_LoseEventReqSettingField.SuspendLayout()
        CType(Me.MC1_LoseEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_WinEventReqSettingField.SuspendLayout()
        CType(Me.MC1_WinEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_LoseSettingField.SuspendLayout()
        Me.MC1_LoseMsgField.SuspendLayout()
        Me.MC1_LoseVoiceField.SuspendLayout()
        Me.MC1_LoseTextField.SuspendLayout()
        Me.MC1_LoseGraphicsField.SuspendLayout()
        Me.MC1_WinSettingField.SuspendLayout()
        Me.MC1_WinMsgField.SuspendLayout()
        Me.MC1_WinVoiceField.SuspendLayout()
        Me.MC1_WinTextField.SuspendLayout()
        Me.MC1_WinGraphicsField.SuspendLayout()
        Me.MC1_LevelSettingField.SuspendLayout()
        CType(Me.MC1_InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_PrevField.SuspendLayout()
        Me.MC1_BasicSettingField.SuspendLayout()
        CType(Me.MC1_C_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char2Page.SuspendLayout()
        Me.MC2_SplitContainer.Panel1.SuspendLayout()
        Me.MC2_SplitContainer.Panel2.SuspendLayout()
        Me.MC2_SplitContainer.SuspendLayout()
        Me.MC2_ImageField.SuspendLayout()
        Me.MC2_ImgFieldPanel.SuspendLayout()
        Me.MC2_ImagePanel.SuspendLayout()
        CType(Me.MC2_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_PropertyField.SuspendLayout()
        Me.MC2_PropertyPanel.SuspendLayout()
        Me.MC2_EventReqSettingField.SuspendLayout()
        Me.MC2_LoseEventReqSettingField.SuspendLayout()
        CType(Me.MC2_LoseEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_WinEventReqSettingField.SuspendLayout()
        CType(Me.MC2_WinEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_LoseSettingField.SuspendLayout()
        Me.MC2_LoseMsgField.SuspendLayout()
        Me.MC2_LoseVoiceField.SuspendLayout()
        Me.MC2_LoseTextField.SuspendLayout()
        Me.MC2_LoseGraphicsField.SuspendLayout()
        Me.MC2_WinSettingField.SuspendLayout()
        Me.MC2_WinMsgField.SuspendLayout()
        Me.MC2_WinVoiceField.SuspendLayout()
        Me.MC2_WinTextField.SuspendLayout()
        Me.MC2_WinGraphicsField.SuspendLayout()
        Me.MC2_LevelSettingField.SuspendLayout()
        CType(Me.MC2_InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_PrevField.SuspendLayout()
        Me.MC2_BasicSettingField.SuspendLayout()
        CType(Me.MC2_C_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char3Page.SuspendLayout()
        Me.MC3_SplitContainer.Panel1.SuspendLayout()
        Me.MC3_SplitContainer.Panel2.SuspendLayout()
        Me.MC3_SplitContainer.SuspendLayout()
        Me.MC3_ImageField.SuspendLayout()
        Me.MC3_ImgFieldPanel.SuspendLayout()
        Me.MC3_ImagePanel.SuspendLayout()
        CType(Me.MC3_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_PropertyField.SuspendLayout()
        Me.MC3_PropertyPanel.SuspendLayout()
        Me.MC3_EventReqSettingField.SuspendLayout()
        Me.MC3_LoseEventReqSettingField.SuspendLayout()
        CType(Me.MC3_LoseEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_WinEventReqSettingField.SuspendLayout()
        CType(Me.MC3_WinEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_LoseSettingField.SuspendLayout()
        Me.MC3_LoseMsgField.SuspendLayout()
        Me.MC3_LoseVoiceField.SuspendLayout()
        Me.MC3_LoseTextField.SuspendLayout()
        Me.MC3_LoseGraphicsField.SuspendLayout()
        Me.MC3_WinSettingField.SuspendLayout()
        Me.MC3_WinMsgField.SuspendLayout()
        Me.MC3_WinVoiceField.SuspendLayout()
        Me.MC3_WinTextField.SuspendLayout()
        Me.MC3_WinGraphicsField.SuspendLayout()
        Me.MC3_LevelSettingField.SuspendLayout()
        CType(Me.MC3_InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_PrevField.SuspendLayout()
        Me.MC3_BasicSettingField.SuspendLayout()
        CType(Me.MC3_C_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char4Page.SuspendLayout()
        Me.MC4_SplitContainer.Panel1.SuspendLayout()
        Me.MC4_SplitContainer.Panel2.SuspendLayout()
        Me.MC4_SplitContainer.SuspendLayout()
        Me.MC4_ImageField.SuspendLayout()
        Me.MC4_ImgFieldPanel.SuspendLayout()
        Me.MC4_ImagePanel.SuspendLayout()
        CType(Me.MC4_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC4_PropertyField.SuspendLayout()
        Me.MC4_PropertyPanel.SuspendLayout()
        Me.MC4_EventReqSettingField.SuspendLayout()
        Me.MC4_LoseEventReqSettingField.SuspendLayout()
        CType(Me.MC4_LoseEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC4_WinEventReqSettingField.SuspendLayout()
        CType(Me.MC4_WinEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC4_LoseSettingField.SuspendLayout()
        Me.MC4_LoseMsgField.SuspendLayout()
        Me.MC4_LoseVoiceField.SuspendLayout()
        Me.MC4_LoseTextField.SuspendLayout()
        Me.MC4_LoseGraphicsField.SuspendLayout()
        Me.MC4_WinSettingField.SuspendLayout()
        Me.MC4_WinMsgField.SuspendLayout()
        Me.MC4_WinVoiceField.SuspendLayout()
        Me.MC4_WinTextField.SuspendLayout()
        Me.MC4_WinGraphicsField.SuspendLayout()
        Me.MC4_LevelSettingField.SuspendLayout()
        CType(Me.MC4_InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC4_TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC4_PrevField.SuspendLayout()
        Me.MC4_BasicSettingField.SuspendLayout()
        CType(Me.MC4_C_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC4_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char5Page.SuspendLayout()
        Me.MC5_SplitContainer.Panel1.SuspendLayout()
        Me.MC5_SplitContainer.Panel2.SuspendLayout()
        Me.MC5_SplitContainer.SuspendLayout()
        Me.MC5_ImageField.SuspendLayout()
        Me.MC5_ImgFieldPanel.SuspendLayout()
        Me.MC5_ImagePanel.SuspendLayout()
        CType(Me.MC5_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC5_PropertyField.SuspendLayout()
        Me.MC5_PropertyPanel.SuspendLayout()
        Me.MC5_EventReqSettingField.SuspendLayout()
        Me.MC5_LoseEventReqSettingField.SuspendLayout()
        CType(Me.MC5_LoseEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC5_WinEventReqSettingField.SuspendLayout()
        CType(Me.MC5_WinEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC5_LoseSettingField.SuspendLayout()
        Me.MC5_LoseMsgField.SuspendLayout()
        Me.MC5_LoseVoiceField.SuspendLayout()
        Me.MC5_LoseTextField.SuspendLayout()
        Me.MC5_LoseGraphicsField.SuspendLayout()
        Me.MC5_WinSettingField.SuspendLayout()
        Me.MC5_WinMsgField.SuspendLayout()
        Me.MC5_WinVoiceField.SuspendLayout()
        Me.MC5_WinTextField.SuspendLayout()
        Me.MC5_WinGraphicsField.SuspendLayout()
        Me.MC5_LevelSettingField.SuspendLayout()
        CType(Me.MC5_InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC5_TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC5_PrevField.SuspendLayout()
        Me.MC5_BasicSettingField.SuspendLayout()
        CType(Me.MC5_C_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC5_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char6Page.SuspendLayout()
        Me.MC6_SplitContainer.Panel1.SuspendLayout()
        Me.MC6_SplitContainer.Panel2.SuspendLayout()
        Me.MC6_SplitContainer.SuspendLayout()
        Me.MC6_ImageField.SuspendLayout()
        Me.MC6_ImgFieldPanel.SuspendLayout()
        Me.MC6_ImagePanel.SuspendLayout()
        CType(Me.MC6_LifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_LimitBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_C_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_P_NamePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_C_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_P_LifeGaugePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_C_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_P_LifeGaugeBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_InputWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC6_PropertyField.SuspendLayout()
        Me.MC6_PropertyPanel.SuspendLayout()
        Me.MC6_EventReqSettingField.SuspendLayout()
        Me.MC6_LoseEventReqSettingField.SuspendLayout()
        CType(Me.MC6_LoseEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC6_WinEventReqSettingField.SuspendLayout()
        CType(Me.MC6_WinEventReqList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC6_LoseSettingField.SuspendLayout()
        Me.MC6_LoseMsgField.SuspendLayout()
        Me.MC6_LoseVoiceField.SuspendLayout()
        Me.MC6_LoseTextField.SuspendLayout()
        Me.MC6_LoseGraphicsField.SuspendLayout()
        Me.MC6_WinSettingField.SuspendLayout()
        Me.MC6_WinMsgField.SuspendLayout()
        Me.MC6_WinVoiceField.SuspendLayout()
        Me.MC6_WinTextField.SuspendLayout()
        Me.MC6_WinGraphicsField.SuspendLayout()
        Me.MC6_LevelSettingField.SuspendLayout()
        CType(Me.MC6_InputLimitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC6_TypeMissSubTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC6_PrevField.SuspendLayout()
        Me.MC6_BasicSettingField.SuspendLayout()
        CType(Me.MC6_C_LifeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC6_DefaultGraphicsField.SuspendLayout()
        Me.ExtraFormPage.SuspendLayout()
        Me.EX_SplitContainer.Panel1.SuspendLayout()
        Me.EX_SplitContainer.Panel2.SuspendLayout()
        Me.EX_SplitContainer.SuspendLayout()
        Me.EX_ImageField.SuspendLayout()
        Me.EX_ImgFieldPanel.SuspendLayout()
        Me.EX_ImagePanel.SuspendLayout()
        CType(Me.MonoBlindPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlindPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempExtraBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtraBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EX_PropertyField.SuspendLayout()
        Me.EX_PropertyPanel.SuspendLayout()
        Me.ExtraPrevField.SuspendLayout()
        Me.ExtraSoundField.SuspendLayout()
        Me.ExtraFontField.SuspendLayout()
        Me.ExtraFontColorField.SuspendLayout()
        Me.SelectPageColorField.SuspendLayout()
        Me.LinkColorField.SuspendLayout()
        Me.ThumbnailField.SuspendLayout()
        Me.ThumbnailTab.SuspendLayout()
        Me.Char1ThumbnailPage.SuspendLayout()
        Me.Char1ThumbnailMoveField.SuspendLayout()
        CType(Me.Char1ThumbnailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char2ThumbnailPage.SuspendLayout()
        Me.Char2ThumbnailMoveField.SuspendLayout()
        CType(Me.Char2ThumbnailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char3ThumbnailPage.SuspendLayout()
        Me.Char3ThumbnailMoveField.SuspendLayout()
        CType(Me.Char3ThumbnailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char4ThumbnailPage.SuspendLayout()
        Me.Char4ThumbnailMoveField.SuspendLayout()
        CType(Me.Char4ThumbnailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char5ThumbnailPage.SuspendLayout()
        Me.Char5ThumbnailMoveField.SuspendLayout()
        CType(Me.Char5ThumbnailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Char6ThumbnailPage.SuspendLayout()
        Me.Char6ThumbnailMoveField.SuspendLayout()
        CType(Me.Char6ThumbnailList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExtraBackGroundField.SuspendLayout()
        Me.ExtraBgColorField.SuspendLayout()
        Me.ExtraOptionField.SuspendLayout()
        Me.EventEditPage.SuspendLayout()
        Me.EventEditTab.SuspendLayout()
        Me.EE_Char1Page.SuspendLayout()
        Me.EC1_LabelField.SuspendLayout()
        Me.EC1_LabelMoveField.SuspendLayout()
        Me.EC1_ScriptField.SuspendLayout()
        Me.EC1_ScriptEditField.SuspendLayout()
        Me.EC1_ScriptMoveField.SuspendLayout()
        Me.EC1_ScriptAddField.SuspendLayout()
        Me.EC1_EventField.SuspendLayout()
        Me.EC1_EventMoveField.SuspendLayout()
        Me.EE_Char2Page.SuspendLayout()
        Me.EC2_LabelField.SuspendLayout()
        Me.EC2_LabelMoveField.SuspendLayout()
        Me.EC2_ScriptField.SuspendLayout()
        Me.EC2_ScriptEditField.SuspendLayout()
        Me.EC2_ScriptMoveField.SuspendLayout()
        Me.EC2_ScriptAddField.SuspendLayout()
        Me.EC2_EventField.SuspendLayout()
        Me.EC2_EventMoveField.SuspendLayout()
        Me.EE_Char3Page.SuspendLayout()
        Me.EC3_LabelField.SuspendLayout()
        Me.EC3_LabelMoveField.SuspendLayout()
        Me.EC3_ScriptField.SuspendLayout()
        Me.EC3_ScriptEditField.SuspendLayout()
        Me.EC3_ScriptMoveField.SuspendLayout()
        Me.EC3_ScriptAddField.SuspendLayout()
        Me.EC3_EventField.SuspendLayout()
        Me.EC3_EventMoveField.SuspendLayout()
        Me.EE_Char4Page.SuspendLayout()
        Me.EC4_LabelField.SuspendLayout()
        Me.EC4_LabelMoveField.SuspendLayout()
        Me.EC4_ScriptField.SuspendLayout()
        Me.EC4_ScriptEditField.SuspendLayout()
        Me.EC4_ScriptMoveField.SuspendLayout()
        Me.EC4_ScriptAddField.SuspendLayout()
        Me.EC4_EventField.SuspendLayout()
        Me.EC4_EventMoveField.SuspendLayout()
        Me.EE_Char5Page.SuspendLayout()
        Me.EC5_LabelField.SuspendLayout()
        Me.EC5_LabelMoveField.SuspendLayout()
        Me.EC5_ScriptField.SuspendLayout()
        Me.EC5_ScriptEditField.SuspendLayout()
        Me.EC5_ScriptMoveField.SuspendLayout()
        Me.EC5_ScriptAddField.SuspendLayout()
        Me.EC5_EventField.SuspendLayout()
        Me.EC5_EventMoveField.SuspendLayout()
        Me.EE_Char6Page.SuspendLayout()
        Me.EC6_LabelField.SuspendLayout()
        Me.EC6_LabelMoveField.SuspendLayout()
        Me.EC6_ScriptField.SuspendLayout()
        Me.EC6_ScriptEditField.SuspendLayout()
        Me.EC6_ScriptMoveField.SuspendLayout()
        Me.EC6_ScriptAddField.SuspendLayout()
        Me.EC6_EventField.SuspendLayout()
        Me.EC6_EventMoveField.SuspendLayout()
        Me.GameOverFormPage.SuspendLayout()
        Me.GO_SplitContainer.Panel1.SuspendLayout()
        Me.GO_SplitContainer.Panel2.SuspendLayout()
        Me.GO_SplitContainer.SuspendLayout()
        Me.GO_ImageField.SuspendLayout()
        Me.GO_ImgFieldPanel.SuspendLayout()
        Me.GO_ImagePanel.SuspendLayout()
        CType(Me.TempGameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GO_PropertyField.SuspendLayout()
        Me.GO_PropertyPanel.SuspendLayout()
        Me.GameOverBGMField.SuspendLayout()
        Me.GameOverGraphicsField.SuspendLayout()
        Me.GameOverOptionField.SuspendLayout()
        Me.GO_CharGraphicsField.SuspendLayout()
        Me.GO_CommonGraphicsField.SuspendLayout()
        Me.StaffrollPage.SuspendLayout()
        Me.SR_EditField.SuspendLayout()
        Me.StaffrollSettingField.SuspendLayout()
        Me.SR_PropertyField.SuspendLayout()
        Me.StaffrollPrevImgField.SuspendLayout()
        Me.StaffrollBGMField.SuspendLayout()
        Me.StaffrollModeField.SuspendLayout()
        Me.QuestionEditPage.SuspendLayout()
        Me.FileManagementField.SuspendLayout()
        Me.QuestionEditField.SuspendLayout()
        Me.QuestionMoveField.SuspendLayout()
        CType(Me.QuestionList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QuestionNameEditField.SuspendLayout()
        Me.QuestionNameMoveField.SuspendLayout()
        Me.RomanSettingField.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ビルドBToolStripMenuItem, Me.デバッグDToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(804, 26)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くOToolStripMenuItem, Me.toolStripSeparator, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.toolStripSeparator1, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Image = CType(resources.GetObject("新規作成NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(198, 6)
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(198, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'ビルドBToolStripMenuItem
        '
        Me.ビルドBToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ビルド開始UToolStripMenuItem})
        Me.ビルドBToolStripMenuItem.Name = "ビルドBToolStripMenuItem"
        Me.ビルドBToolStripMenuItem.Size = New System.Drawing.Size(74, 22)
        Me.ビルドBToolStripMenuItem.Text = "ビルド(&B)"
        '
        'ビルド開始UToolStripMenuItem
        '
        Me.ビルド開始UToolStripMenuItem.Name = "ビルド開始UToolStripMenuItem"
        Me.ビルド開始UToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ビルド開始UToolStripMenuItem.Text = "ビルド開始(&U)"
        '
        'デバッグDToolStripMenuItem
        '
        Me.デバッグDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.デバッグ開始SToolStripMenuItem})
        Me.デバッグDToolStripMenuItem.Name = "デバッグDToolStripMenuItem"
        Me.デバッグDToolStripMenuItem.Size = New System.Drawing.Size(87, 22)
        Me.デバッグDToolStripMenuItem.Text = "デバッグ(&D)"
        '
        'デバッグ開始SToolStripMenuItem
        '
        Me.デバッグ開始SToolStripMenuItem.Name = "デバッグ開始SToolStripMenuItem"
        Me.デバッグ開始SToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.デバッグ開始SToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.デバッグ開始SToolStripMenuItem.Text = "デバッグ開始(&S)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オンラインヘルプHToolStripMenuItem, Me.WebページへWToolStripMenuItem, Me.toolStripSeparator2, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'オンラインヘルプHToolStripMenuItem
        '
        Me.オンラインヘルプHToolStripMenuItem.Name = "オンラインヘルプHToolStripMenuItem"
        Me.オンラインヘルプHToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.オンラインヘルプHToolStripMenuItem.Text = "オンラインヘルプ(&H)"
        '
        'WebページへWToolStripMenuItem
        '
        Me.WebページへWToolStripMenuItem.Name = "WebページへWToolStripMenuItem"
        Me.WebページへWToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WebページへWToolStripMenuItem.Text = "Webページへ(&W)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripButton, Me.開くOToolStripButton, Me.上書き保存SToolStripButton, Me.toolStripSeparator3, Me.ビルド開始UToolStripButton, Me.toolStripSeparator4, Me.デバッグ開始SToolStripButton, Me.ToolStripSeparator5, Me.オンラインヘルプHToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(804, 25)
        Me.ToolStrip.TabIndex = 1
        Me.ToolStrip.Text = "ToolStrip"
        '
        '新規作成NToolStripButton
        '
        Me.新規作成NToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.新規作成NToolStripButton.Image = CType(resources.GetObject("新規作成NToolStripButton.Image"), System.Drawing.Image)
        Me.新規作成NToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripButton.Name = "新規作成NToolStripButton"
        Me.新規作成NToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.新規作成NToolStripButton.Text = "新規作成(&N)"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.開くOToolStripButton.Image = CType(resources.GetObject("開くOToolStripButton.Image"), System.Drawing.Image)
        Me.開くOToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.開くOToolStripButton.Text = "開く(&O)"
        '
        '上書き保存SToolStripButton
        '
        Me.上書き保存SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.上書き保存SToolStripButton.Image = CType(resources.GetObject("上書き保存SToolStripButton.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripButton.Name = "上書き保存SToolStripButton"
        Me.上書き保存SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.上書き保存SToolStripButton.Text = "上書き保存(&S)"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ビルド開始UToolStripButton
        '
        Me.ビルド開始UToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ビルド開始UToolStripButton.Image = CType(resources.GetObject("ビルド開始UToolStripButton.Image"), System.Drawing.Image)
        Me.ビルド開始UToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ビルド開始UToolStripButton.Name = "ビルド開始UToolStripButton"
        Me.ビルド開始UToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ビルド開始UToolStripButton.Text = "ビルド開始(&U)"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'デバッグ開始SToolStripButton
        '
        Me.デバッグ開始SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.デバッグ開始SToolStripButton.Image = CType(resources.GetObject("デバッグ開始SToolStripButton.Image"), System.Drawing.Image)
        Me.デバッグ開始SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.デバッグ開始SToolStripButton.Name = "デバッグ開始SToolStripButton"
        Me.デバッグ開始SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.デバッグ開始SToolStripButton.Text = "デバッグ開始(&S)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'オンラインヘルプHToolStripButton
        '
        Me.オンラインヘルプHToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.オンラインヘルプHToolStripButton.Image = CType(resources.GetObject("オンラインヘルプHToolStripButton.Image"), System.Drawing.Image)
        Me.オンラインヘルプHToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.オンラインヘルプHToolStripButton.Name = "オンラインヘルプHToolStripButton"
        Me.オンラインヘルプHToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.オンラインヘルプHToolStripButton.Text = "オンラインヘルプ(&H)"
        '
        'DesignTab
        '
        Me.DesignTab.Controls.Add(Me.TittleFormPage)
        Me.DesignTab.Controls.Add(Me.CharSelectFormPage)
        Me.DesignTab.Controls.Add(Me.MainFormPage)
        Me.DesignTab.Controls.Add(Me.ExtraFormPage)
        Me.DesignTab.Controls.Add(Me.EventEditPage)
        Me.DesignTab.Controls.Add(Me.GameOverFormPage)
        Me.DesignTab.Controls.Add(Me.StaffrollPage)
        Me.DesignTab.Controls.Add(Me.QuestionEditPage)
        Me.DesignTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DesignTab.Location = New System.Drawing.Point(0, 51)
        Me.DesignTab.Name = "DesignTab"
        Me.DesignTab.SelectedIndex = 0
        Me.DesignTab.Size = New System.Drawing.Size(804, 562)
        Me.DesignTab.TabIndex = 2
        '
        'TittleFormPage
        '
        Me.TittleFormPage.Controls.Add(Me.T_SplitContainer)
        Me.TittleFormPage.Location = New System.Drawing.Point(4, 22)
        Me.TittleFormPage.Name = "TittleFormPage"
        Me.TittleFormPage.Size = New System.Drawing.Size(796, 536)
        Me.TittleFormPage.TabIndex = 5
        Me.TittleFormPage.Text = "タイトル画面"
        Me.TittleFormPage.UseVisualStyleBackColor = True
        '
        'T_SplitContainer
        '
        Me.T_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.T_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.T_SplitContainer.Name = "T_SplitContainer"
        '
        'T_SplitContainer.Panel1
        '
        Me.T_SplitContainer.Panel1.Controls.Add(Me.T_ImageField)
        '
        'T_SplitContainer.Panel2
        '
        Me.T_SplitContainer.Panel2.Controls.Add(Me.T_PropertyField)
        Me.T_SplitContainer.Size = New System.Drawing.Size(796, 536)
        Me.T_SplitContainer.SplitterDistance = 506
        Me.T_SplitContainer.TabIndex = 0
        '
        'T_ImageField
        '
        Me.T_ImageField.Controls.Add(Me.T_ImgFieldPanel)
        Me.T_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.T_ImageField.Name = "T_ImageField"
        Me.T_ImageField.Size = New System.Drawing.Size(506, 536)
        Me.T_ImageField.TabIndex = 0
        Me.T_ImageField.TabStop = False
        Me.T_ImageField.Text = "イメージ"
        '
        'T_ImgFieldPanel
        '
        Me.T_ImgFieldPanel.AutoScroll = True
        Me.T_ImgFieldPanel.Controls.Add(Me.T_ImagePanel)
        Me.T_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.T_ImgFieldPanel.Name = "T_ImgFieldPanel"
        Me.T_ImgFieldPanel.Size = New System.Drawing.Size(500, 518)
        Me.T_ImgFieldPanel.TabIndex = 0
        '
        'T_ImagePanel
        '
        Me.T_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.T_ImagePanel.Controls.Add(Me.TempTittlePic)
        Me.T_ImagePanel.Controls.Add(Me.ExtraPic)
        Me.T_ImagePanel.Controls.Add(Me.ExitPic)
        Me.T_ImagePanel.Controls.Add(Me.StartPic)
        Me.T_ImagePanel.Controls.Add(Me.ExtraBtnPic)
        Me.T_ImagePanel.Controls.Add(Me.ExitBtnPic)
        Me.T_ImagePanel.Controls.Add(Me.StartBtnPic)
        Me.T_ImagePanel.Controls.Add(Me.TittlePic)
        Me.T_ImagePanel.Controls.Add(Me.TempTittleBtnPic)
        Me.T_ImagePanel.Location = New System.Drawing.Point(10, 6)
        Me.T_ImagePanel.Name = "T_ImagePanel"
        Me.T_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.T_ImagePanel.TabIndex = 0
        '
        'TempTittlePic
        '
        Me.TempTittlePic.BackColor = System.Drawing.Color.Transparent
        Me.TempTittlePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempTittlePic.Location = New System.Drawing.Point(3, 3)
        Me.TempTittlePic.Name = "TempTittlePic"
        Me.TempTittlePic.Size = New System.Drawing.Size(30, 30)
    End Sub


End Class
