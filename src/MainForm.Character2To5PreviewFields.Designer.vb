Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these fields WithEvents lets any Handles clause on them bind automatically.
    ''' Assigning a different control to a field moves those handlers to the new control and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents MC1_BGMTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_BGMLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_LevelSettingField As System.Windows.Forms.GroupBox
    Friend WithEvents MC1_DefQuestionSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_DefQuestionTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_DefQuestionLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_InputLimitTimeLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a NumericUpDown, so its value comes back as a Decimal clamped to the control's
    ''' Minimum and Maximum. It is not free text like the TextBox fields.
    ''' </summary>
    Friend WithEvents MC1_InputLimitTimeTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents MC1_InputLimitTimeLabel1 As System.Windows.Forms.Label
    Friend WithEvents MC1_TypeMissSubTimeLabel2 As System.Windows.Forms.Label
    Friend WithEvents MC1_TypeMissSubTimeTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents MC1_TypeMissSubTimeLabel1 As System.Windows.Forms.Label
    Friend WithEvents MC1_WinSettingField As System.Windows.Forms.GroupBox
    Friend WithEvents MC1_WinGraphicsField As System.Windows.Forms.GroupBox
    Friend WithEvents MC1_WinFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_WinFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_WinFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_WinImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_WinImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_WinImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_WinMsgField As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' The MC2, MC3 and MC4 groups repeat the same picture-box suffixes. Renaming one field
    ''' here does not rename its Handles clauses or designer references, so those stop compiling
    ''' until they match.
    ''' </summary>
    Friend WithEvents MC2_LimitBarPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_C_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_P_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_C_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_P_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_C_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_P_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_InputWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC2_TempMainPic As System.Windows.Forms.PictureBox

    Friend WithEvents MC3_LimitBarPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_C_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_P_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_C_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_P_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_C_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_P_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_InputWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC3_TempMainPic As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Being Friend, these controls are reachable from anywhere in the assembly, not only from
    ''' this form. A change to their type or name reaches every caller in the project.
    ''' </summary>
    Friend WithEvents MC4_SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MC4_ImageField As System.Windows.Forms.GroupBox
    Friend WithEvents MC4_ImgFieldPanel As System.Windows.Forms.Panel
    Friend WithEvents MC4_ImagePanel As System.Windows.Forms.Panel
    Friend WithEvents MC4_LimitBarPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_C_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_P_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_C_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_P_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_C_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_P_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_InputWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_TempMainPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_TempFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_FacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_MsgWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC4_PropertyField As System.Windows.Forms.GroupBox
    Friend WithEvents MC4_PropertyPanel As System.Windows.Forms.Panel

    Friend WithEvents MC5_SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MC5_ImageField As System.Windows.Forms.GroupBox
    Friend WithEvents MC5_ImgFieldPanel As System.Windows.Forms.Panel
    Friend WithEvents MC5_ImagePanel As System.Windows.Forms.Panel
    Friend WithEvents MC5_LimitBarPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC5_C_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC5_P_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC5_C_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC5_P_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC5_C_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC5_P_LifeGaugeBgPic As System.Windows.Forms.PictureBox

End Class
