Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The RadioButton arrays below follow the same layout as the other one-dimensional arrays in
    ''' this class, which MakeControlArray fills from designer controls. Most hold six controls,
    ''' index 0 for entry 1 through index 5 for entry 6. The CountDown arrays hold four controls
    ''' each, indexes 0 to 3. Code can therefore reach one entry's control through an index instead
    ''' of naming each designer control.
    ''' </summary>
    Public CountDownTextPrev() As RadioButton
    Public CountDownImgPrev() As RadioButton
    Public InfoImgPrev() As RadioButton
    Public DecidImgPrev() As RadioButton
    Public InfoMsgPrev() As RadioButton
    ''' <summary>
    ''' The TextBox arrays follow the same index rule. A text box and the button beside it share an
    ''' index, so InfoImgTxt(2) and InfoImgSetBtn(2) are both entry 3's controls. Ro_SelectBtnImgTxt
    ''' runs in parallel with SelectBtnImgTxt, so index k in both belongs to the same entry.
    ''' </summary>
    Public CountDownTextTxt() As TextBox
    Public CountDownImgTxt() As TextBox
    Public SelectBtnImgTxt() As TextBox
    Public Ro_SelectBtnImgTxt() As TextBox
    Public InfoImgTxt() As TextBox
    Public DecidImgTxt() As TextBox
    Public InfoMsgTxt() As TextBox
    Public InfoVoiceTxt() As TextBox
    Public C_NameTxt() As TextBox
    Public DefaultImgTxt() As TextBox
    Public DefFaceImgTxt() As TextBox
    Public MainBGMTxt() As TextBox
    Public WinImgTxt() As TextBox
    Public LoseImgTxt() As TextBox
    Public WinFaceImgTxt() As TextBox
    Public LoseFaceImgTxt() As TextBox
    ''' <summary>
    ''' Each Button array is filled in the same entry order as its partner TextBox array. A handler
    ''' that finds index k for a button can use index k in the matching text box array without any
    ''' lookup. Every array here has six elements except CountDownImgSetBtn, which has four.
    ''' </summary>
    Public CountDownImgSetBtn() As Button
    Public SelectBtnImgSetBtn() As Button
    Public Ro_SelectBtnImgSetBtn() As Button
    Public InfoImgSetBtn() As Button
    Public DecidImgSetBtn() As Button
    Public InfoVoiceSetBtn() As Button
    Public ThumbnailAddBtn() As Button
    Public ThumbnailEditBtn() As Button
    Public ThumbnailDelBtn() As Button
    Public ThumbnailUpBtn() As Button
    Public ThumbnailDownBtn() As Button
    Public DefaultImgSetBtn() As Button
    Public DefFaceImgSetBtn() As Button
    Public MainBGMSetBtn() As Button
    Public DefQuestionSetBtn() As Button
    Public WinImgSetBtn() As Button
    Public LoseImgSetBtn() As Button
    Public WinFaceImgSetBtn() As Button
    Public LoseFaceImgSetBtn() As Button
    Public WinEventReqAddBtn() As Button
    Public WinEventReqEditBtn() As Button
    Public WinEventReqDelBtn() As Button
    Public LoseEventReqAddBtn() As Button
    Public LoseEventReqEditBtn() As Button
    Public LoseEventReqDelBtn() As Button
    Public GamePrevBtn() As Button
    Public EventAddBtn() As Button
    Public EventUpBtn() As Button
    Public EventDownBtn() As Button
    Public RouteSetBtn() As Button
    Public LabelAddBtn() As Button
    Public LabelUpBtn() As Button
    Public LabelDownBtn() As Button
    Public ScriptAddBtn() As Button
    Public ScriptUpBtn() As Button
    Public ScriptDownBtn() As Button
    Public EventPrevBtn() As Button
    Public GO_CharImgSetBtn() As Button
    ''' <summary>
    ''' The NumericUpDown arrays are six long, one control per entry. SelectBtnLeftTxt and
    ''' SelectBtnTopTxt are paired by index, so element k of each belongs to the same entry's page.
    ''' </summary>
    Public SelectBtnLeftTxt() As NumericUpDown
    Public SelectBtnTopTxt() As NumericUpDown
    Public C_LifeTxt() As NumericUpDown
    Public TypeMissSubTimeTxt() As NumericUpDown
    Public InputLimitTimeTxt() As NumericUpDown
    ''' <summary>
    ''' Built from Char1SelectPic to Char6SelectPic. It is a different array from SelectBtnPic,
    ''' which MakeControlArray fills from the Char*SelectBtnPic controls.
    ''' </summary>
    Public SelectPic() As PictureBox
    ''' <summary>
    ''' The Label arrays are indexed by entry like the rest. Each one is filled from the MC*_ or
    ''' Char* label with the matching number, for example DefFaceImgLabel(0) is MC1_DefFaceImgLabel.
    ''' </summary>
    Public InfoVoiceLabel() As Label
    Public DefFaceImgLabel() As Label
    Public WinFaceImgLabel() As Label
    Public LoseFaceImgLabel() As Label
    ''' <summary>
    ''' The GroupBox arrays are six long. ThumbnailMoveField comes from the Char*ThumbnailMoveField
    ''' controls, and the Win and Lose voice fields come from the MC*_ controls, with index k always
    ''' meaning entry k + 1.
    ''' </summary>
    Public ThumbnailMoveField() As GroupBox
    Public WinVoiceField() As GroupBox
    Public LoseVoiceField() As GroupBox
    ''' <summary>
    ''' Built from MC1_ImagePanel to MC6_ImagePanel. The MC prefix number minus one gives the index
    ''' here and in every other MC-based array.
    ''' </summary>
    Public ImagePanel() As Panel
    ''' <summary>
    ''' There are four TabPage arrays, one per settings area: select buttons, main form, thumbnails
    ''' and event editing. Each holds one page per entry, so index k selects entry k + 1's page in
    ''' whichever area is used.
    ''' </summary>
    Public MainFormTabPage() As TabPage
    Public SelectBtnTabPage() As TabPage
    Public ThumbnailTabPage() As TabPage
    Public EventEditTabPage() As TabPage
    ''' <summary>
    ''' These two arrays are declared Friend rather than Public, so code outside this assembly
    ''' cannot reach them. Like the Public arrays, they are filled per entry from MC1_ through MC6_
    ''' controls.
    ''' </summary>
    Friend TempMainPic() As PictureBox
    Friend TempFacePic() As PictureBox
    ''' <summary>
    ''' The two-dimensional arrays are indexed (entry, slot). The first index runs 0 to 5 for the
    ''' entries and the second runs 0 to 2 for the three message or voice slots. For example,
    ''' WinMsgTxt(3, 1) is MC4_WinMsg2Txt.
    ''' </summary>
    Public WinMsgTxt(,) As TextBox
    Public LoseMsgTxt(,) As TextBox
    Public WinVoiceTxt(,) As TextBox
    Public LoseVoiceTxt(,) As TextBox
    ''' <summary>
    ''' These button arrays have the same 6 by 3 shape as the voice text arrays. WinVoiceSetBtn(i,
    ''' k) sits beside WinVoiceTxt(i, k), and LoseVoiceSetBtn(i, k) sits beside LoseVoiceTxt(i, k).
    ''' </summary>
    Public WinVoiceSetBtn(,) As Button
    Public LoseVoiceSetBtn(,) As Button

    ''' <summary>
    ''' Both fields share the type MsgDraw and are declared in one statement. MakeControlArray does
    ''' not assign them, so they stay Nothing until some code sets them.
    ''' </summary>
    Public md_InfoWnd, md_MsgWnd As MsgDraw
    ''' <summary>
    ''' MakeControlArray does not touch these scalar fields. They keep the language defaults until
    ''' assigned: 0 for the Integers, 0.0 for ScreenScale, False for IsDragging and Point.Empty for
    ''' DiffPoint.
    ''' </summary>
    Private _FontSize As Integer
    Private IPW_Margin As Integer
    Public ScreenScale As Single
    Private IsDragging As Boolean
    Private DiffPoint As Point

    '============================================================================
    '=== デザイナーのコントロールからコントロール配列を作成 =========================
    '============================================================================
    ' Entry n's controls go to index n - 1, the index the shared handlers read from the sender's
    ' Tag. AppStarting calls this before EventConnectSetting and ParentControlSetting.
    Private Sub MakeControlArray()
        ' The two counters are used only by the life-picture loops at the end of the method. i
        ' runs over the six entries (0 to 5) and j over the nine life slots (0 to 8).
        Dim i, j As Integer    'For構文カウンタ

        '//エントリー設定
        EntryNoLabel = New Label() {EntryNo1Label, EntryNo2Label, EntryNo3Label,
                                    EntryNo4Label, EntryNo5Label, EntryNo6Label}
        ' The order in each array literal fixes each control's index. EntryCharName1Txt becomes
        ' index 0 and EntryCharName6Txt becomes index 5. The label, name, requirement and
        ' set-button arrays must keep this same order so that index k means one entry in all of
        ' them.
        EntryCharNameTxt = New TextBox() {EntryCharName1Txt, EntryCharName2Txt, EntryCharName3Txt,
                                          EntryCharName4Txt, EntryCharName5Txt, EntryCharName6Txt}
        EntryReqTxt = New TextBox() {EntryReq1Txt, EntryReq2Txt, EntryReq3Txt,
                                     EntryReq4Txt, EntryReq5Txt, EntryReq6Txt}
        EntryCharSetBtn = New Button() {EntryChar1SetBtn, EntryChar2SetBtn, EntryChar3SetBtn,
                                        EntryChar4SetBtn, EntryChar5SetBtn, EntryChar6SetBtn}

        '//キャラ選択画面
        SelectBtnTabPage = New TabPage() {Char1SelectBtnPage, Char2SelectBtnPage, Char3SelectBtnPage,
                                          Char4SelectBtnPage, Char5SelectBtnPage, Char6SelectBtnPage}
        ' Character-select arrays. Every one lists Char1 through Char6 in order, so index k always
        ' refers to the same entry as SelectBtnTabPage(k) above.
        SelectBtnPic = New PictureBox() {Char1SelectBtnPic, Char2SelectBtnPic, Char3SelectBtnPic,
                                         Char4SelectBtnPic, Char5SelectBtnPic, Char6SelectBtnPic}
        SelectPic = New PictureBox() {Char1SelectPic, Char2SelectPic, Char3SelectPic,
                                      Char4SelectPic, Char5SelectPic, Char6SelectPic}
        ' The image path box and its set button share an index per entry. Reordering one literal
        ' without the other would make a button act on another entry's text box.
        SelectBtnImgTxt = New TextBox() {Char1SelectBtnImgTxt, Char2SelectBtnImgTxt, Char3SelectBtnImgTxt,
                                         Char4SelectBtnImgTxt, Char5SelectBtnImgTxt, Char6SelectBtnImgTxt}
        SelectBtnImgSetBtn = New Button() {Char1SelectBtnImgSetBtn, Char2SelectBtnImgSetBtn, Char3SelectBtnImgSetBtn,
                                           Char4SelectBtnImgSetBtn, Char5SelectBtnImgSetBtn, Char6SelectBtnImgSetBtn}
        ' The Ro_ arrays mirror SelectBtnImgTxt and SelectBtnImgSetBtn element for element. They
        ' are built from the Ro_Char1 through Ro_Char6 controls in the same order.
        Ro_SelectBtnImgTxt = New TextBox() {Ro_Char1SelectBtnImgTxt, Ro_Char2SelectBtnImgTxt, Ro_Char3SelectBtnImgTxt,
                                            Ro_Char4SelectBtnImgTxt, Ro_Char5SelectBtnImgTxt, Ro_Char6SelectBtnImgTxt}
        Ro_SelectBtnImgSetBtn = New Button() {Ro_Char1SelectBtnImgSetBtn, Ro_Char2SelectBtnImgSetBtn, Ro_Char3SelectBtnImgSetBtn,
                                              Ro_Char4SelectBtnImgSetBtn, Ro_Char5SelectBtnImgSetBtn, Ro_Char6SelectBtnImgSetBtn}
        ' This left-position array and the SelectBtnTopTxt array that follows each take six
        ' NumericUpDown controls. Element k of both belongs to entry k + 1.
        SelectBtnLeftTxt = New NumericUpDown() {Char1SelectBtnLeftTxt, Char2SelectBtnLeftTxt, Char3SelectBtnLeftTxt,
                                                Char4SelectBtnLeftTxt, Char5SelectBtnLeftTxt, Char6SelectBtnLeftTxt}
        SelectBtnTopTxt = New NumericUpDown() {Char1SelectBtnTopTxt, Char2SelectBtnTopTxt, Char3SelectBtnTopTxt,
                                               Char4SelectBtnTopTxt, Char5SelectBtnTopTxt, Char6SelectBtnTopTxt}
        ' The Info, Decid and InfoMsg radio-button arrays are each listed Char1 to Char6. Each
        ' radio button shares its index with the text box of the same group, for example
        ' InfoImgPrev(4) with InfoImgTxt(4).
        InfoImgPrev = New RadioButton() {Char1InfoImgPrev, Char2InfoImgPrev, Char3InfoImgPrev,
                                         Char4InfoImgPrev, Char5InfoImgPrev, Char6InfoImgPrev}
        InfoImgTxt = New TextBox() {Char1InfoImgTxt, Char2InfoImgTxt, Char3InfoImgTxt,
                                    Char4InfoImgTxt, Char5InfoImgTxt, Char6InfoImgTxt}
        InfoImgSetBtn = New Button() {Char1InfoImgSetBtn, Char2InfoImgSetBtn, Char3InfoImgSetBtn,
                                      Char4InfoImgSetBtn, Char5InfoImgSetBtn, Char6InfoImgSetBtn}
        DecidImgPrev = New RadioButton() {Char1DecidImgPrev, Char2DecidImgPrev, Char3DecidImgPrev,
                                          Char4DecidImgPrev, Char5DecidImgPrev, Char6DecidImgPrev}
        DecidImgTxt = New TextBox() {Char1DecidImgTxt, Char2DecidImgTxt, Char3DecidImgTxt,
                                     Char4DecidImgTxt, Char5DecidImgTxt, Char6DecidImgTxt}
        DecidImgSetBtn = New Button() {Char1DecidImgSetBtn, Char2DecidImgSetBtn, Char3DecidImgSetBtn,
                                       Char4DecidImgSetBtn, Char5DecidImgSetBtn, Char6DecidImgSetBtn}
        InfoMsgPrev = New RadioButton() {Char1InfoMsgPrev, Char2InfoMsgPrev, Char3InfoMsgPrev,
                                         Char4InfoMsgPrev, Char5InfoMsgPrev, Char6InfoMsgPrev}
        InfoMsgTxt = New TextBox() {Char1InfoMsgTxt, Char2InfoMsgTxt, Char3InfoMsgTxt,
                                    Char4InfoMsgTxt, Char5InfoMsgTxt, Char6InfoMsgTxt}
        ' InfoVoiceTxt, InfoVoiceSetBtn and InfoVoiceLabel form a per-entry triple. The same index
        ' reaches the text box, its button and its label.
        InfoVoiceTxt = New TextBox() {Char1InfoVoiceTxt, Char2InfoVoiceTxt, Char3InfoVoiceTxt,
                                      Char4InfoVoiceTxt, Char5InfoVoiceTxt, Char6InfoVoiceTxt}
        InfoVoiceSetBtn = New Button() {Char1InfoVoiceSetBtn, Char2InfoVoiceSetBtn, Char3InfoVoiceSetBtn,
                                        Char4InfoVoiceSetBtn, Char5InfoVoiceSetBtn, Char6InfoVoiceSetBtn}
        InfoVoiceLabel = New Label() {Char1InfoVoiceLabel, Char2InfoVoiceLabel, Char3InfoVoiceLabel,
                                      Char4InfoVoiceLabel, Char5InfoVoiceLabel, Char6InfoVoiceLabel}

        '//メインフォーム（対戦シーン・素材・勝敗設定）
        MainFormTabPage = New TabPage() {MF_Char1Page, MF_Char2Page, MF_Char3Page,
                                         MF_Char4Page, MF_Char5Page, MF_Char6Page}
        ' Main-form arrays. The controls come from MC1_ through MC6_, and prefix number n goes to
        ' index n - 1. This block holds panels, picture boxes, text boxes, numeric boxes, buttons
        ' and grids for each entry, all indexed the same way.
        ImagePanel = New Panel() {MC1_ImagePanel, MC2_ImagePanel, MC3_ImagePanel,
                                  MC4_ImagePanel, MC5_ImagePanel, MC6_ImagePanel}
        ' The picture-box arrays from MainPic through FacePic each take the MC*_ control with the
        ' matching name. One index gives every picture on one entry's image panel.
        MainPic = New PictureBox() {MC1_MainPic, MC2_MainPic, MC3_MainPic,
                                    MC4_MainPic, MC5_MainPic, MC6_MainPic}
        P_LifeGaugeBgPic = New PictureBox() {MC1_P_LifeGaugeBgPic, MC2_P_LifeGaugeBgPic, MC3_P_LifeGaugeBgPic,
                                             MC4_P_LifeGaugeBgPic, MC5_P_LifeGaugeBgPic, MC6_P_LifeGaugeBgPic}
        P_LifeGaugePic = New PictureBox() {MC1_P_LifeGaugePic, MC2_P_LifeGaugePic, MC3_P_LifeGaugePic,
                                           MC4_P_LifeGaugePic, MC5_P_LifeGaugePic, MC6_P_LifeGaugePic}
        P_NamePic = New PictureBox() {MC1_P_NamePic, MC2_P_NamePic, MC3_P_NamePic,
                                      MC4_P_NamePic, MC5_P_NamePic, MC6_P_NamePic}
        C_LifeGaugeBgPic = New PictureBox() {MC1_C_LifeGaugeBgPic, MC2_C_LifeGaugeBgPic, MC3_C_LifeGaugeBgPic,
                                             MC4_C_LifeGaugeBgPic, MC5_C_LifeGaugeBgPic, MC6_C_LifeGaugeBgPic}
        C_LifeGaugePic = New PictureBox() {MC1_C_LifeGaugePic, MC2_C_LifeGaugePic, MC3_C_LifeGaugePic,
                                           MC4_C_LifeGaugePic, MC5_C_LifeGaugePic, MC6_C_LifeGaugePic}
        C_NamePic = New PictureBox() {MC1_C_NamePic, MC2_C_NamePic, MC3_C_NamePic,
                                      MC4_C_NamePic, MC5_C_NamePic, MC6_C_NamePic}
        LifeCountPic = New PictureBox() {MC1_LifeCountPic, MC2_LifeCountPic, MC3_LifeCountPic,
                                         MC4_LifeCountPic, MC5_LifeCountPic, MC6_LifeCountPic}
        InputWndPic = New PictureBox() {MC1_InputWndPic, MC2_InputWndPic, MC3_InputWndPic,
                                        MC4_InputWndPic, MC5_InputWndPic, MC6_InputWndPic}
        LimitBarPic = New PictureBox() {MC1_LimitBarPic, MC2_LimitBarPic, MC3_LimitBarPic,
                                        MC4_LimitBarPic, MC5_LimitBarPic, MC6_LimitBarPic}
        MsgWndPic = New PictureBox() {MC1_MsgWndPic, MC2_MsgWndPic, MC3_MsgWndPic,
                                      MC4_MsgWndPic, MC5_MsgWndPic, MC6_MsgWndPic}
        FacePic = New PictureBox() {MC1_FacePic, MC2_FacePic, MC3_FacePic,
                                    MC4_FacePic, MC5_FacePic, MC6_FacePic}
        ' TempMainPic and TempFacePic are filled like the other MC picture arrays. Because their
        ' fields are Friend, only code in this assembly reads them.
        TempMainPic = New PictureBox() {MC1_TempMainPic, MC2_TempMainPic, MC3_TempMainPic,
                                        MC4_TempMainPic, MC5_TempMainPic, MC6_TempMainPic}
        TempFacePic = New PictureBox() {MC1_TempFacePic, MC2_TempFacePic, MC3_TempFacePic,
                                        MC4_TempFacePic, MC5_TempFacePic, MC6_TempFacePic}
        C_NameTxt = New TextBox() {MC1_C_NameTxt, MC2_C_NameTxt, MC3_C_NameTxt,
                                   MC4_C_NameTxt, MC5_C_NameTxt, MC6_C_NameTxt}
        ' C_LifeTxt takes the six MC*_C_LifeTxt NumericUpDown controls. It sits beside C_NameTxt
        ' by index, so both describe the same entry.
        C_LifeTxt = New NumericUpDown() {MC1_C_LifeTxt, MC2_C_LifeTxt, MC3_C_LifeTxt,
                                         MC4_C_LifeTxt, MC5_C_LifeTxt, MC6_C_LifeTxt}
        ' Each image or sound path text box in this block is followed by its set button.
        ' DefaultImg, DefFaceImg, MainBGM and DefQuestion all keep the text-box and button pair at
        ' one index.
        DefaultImgTxt = New TextBox() {MC1_DefaultImgTxt, MC2_DefaultImgTxt, MC3_DefaultImgTxt,
                                       MC4_DefaultImgTxt, MC5_DefaultImgTxt, MC6_DefaultImgTxt}
        DefaultImgSetBtn = New Button() {MC1_DefaultImgSetBtn, MC2_DefaultImgSetBtn, MC3_DefaultImgSetBtn,
                                         MC4_DefaultImgSetBtn, MC5_DefaultImgSetBtn, MC6_DefaultImgSetBtn}
        DefFaceImgTxt = New TextBox() {MC1_DefFaceImgTxt, MC2_DefFaceImgTxt, MC3_DefFaceImgTxt,
                                       MC4_DefFaceImgTxt, MC5_DefFaceImgTxt, MC6_DefFaceImgTxt}
        DefFaceImgSetBtn = New Button() {MC1_DefFaceImgSetBtn, MC2_DefFaceImgSetBtn, MC3_DefFaceImgSetBtn,
                                         MC4_DefFaceImgSetBtn, MC5_DefFaceImgSetBtn, MC6_DefFaceImgSetBtn}
        DefFaceImgLabel = New Label() {MC1_DefFaceImgLabel, MC2_DefFaceImgLabel, MC3_DefFaceImgLabel,
                                       MC4_DefFaceImgLabel, MC5_DefFaceImgLabel, MC6_DefFaceImgLabel}
        MainBGMTxt = New TextBox() {MC1_BGMTxt, MC2_BGMTxt, MC3_BGMTxt,
                                    MC4_BGMTxt, MC5_BGMTxt, MC6_BGMTxt}
        MainBGMSetBtn = New Button() {MC1_BGMSetBtn, MC2_BGMSetBtn, MC3_BGMSetBtn,
                                      MC4_BGMSetBtn, MC5_BGMSetBtn, MC6_BGMSetBtn}
        DefQuestionTxt = New TextBox() {MC1_DefQuestionTxt, MC2_DefQuestionTxt, MC3_DefQuestionTxt,
                                        MC4_DefQuestionTxt, MC5_DefQuestionTxt, MC6_DefQuestionTxt}
        DefQuestionSetBtn = New Button() {MC1_DefQuestionSetBtn, MC2_DefQuestionSetBtn, MC3_DefQuestionSetBtn,
                                          MC4_DefQuestionSetBtn, MC5_DefQuestionSetBtn, MC6_DefQuestionSetBtn}
        ' TypeMissSubTimeTxt and InputLimitTimeTxt are NumericUpDown arrays, one control per
        ' entry. Both come from MC1_ to MC6_ in order.
        TypeMissSubTimeTxt = New NumericUpDown() {MC1_TypeMissSubTimeTxt, MC2_TypeMissSubTimeTxt, MC3_TypeMissSubTimeTxt,
                                                  MC4_TypeMissSubTimeTxt, MC5_TypeMissSubTimeTxt, MC6_TypeMissSubTimeTxt}
        InputLimitTimeTxt = New NumericUpDown() {MC1_InputLimitTimeTxt, MC2_InputLimitTimeTxt, MC3_InputLimitTimeTxt,
                                                 MC4_InputLimitTimeTxt, MC5_InputLimitTimeTxt, MC6_InputLimitTimeTxt}
        ' The Win group gathers image and face paths, their buttons, the face label and the voice
        ' GroupBox. The Lose group below uses the same layout, so code can handle win and lose
        ' side by side with one entry index.
        WinImgTxt = New TextBox() {MC1_WinImgTxt, MC2_WinImgTxt, MC3_WinImgTxt,
                                   MC4_WinImgTxt, MC5_WinImgTxt, MC6_WinImgTxt}
        WinImgSetBtn = New Button() {MC1_WinImgSetBtn, MC2_WinImgSetBtn, MC3_WinImgSetBtn,
                                     MC4_WinImgSetBtn, MC5_WinImgSetBtn, MC6_WinImgSetBtn}
        WinFaceImgTxt = New TextBox() {MC1_WinFaceImgTxt, MC2_WinFaceImgTxt, MC3_WinFaceImgTxt,
                                       MC4_WinFaceImgTxt, MC5_WinFaceImgTxt, MC6_WinFaceImgTxt}
        WinFaceImgSetBtn = New Button() {MC1_WinFaceImgSetBtn, MC2_WinFaceImgSetBtn, MC3_WinFaceImgSetBtn,
                                         MC4_WinFaceImgSetBtn, MC5_WinFaceImgSetBtn, MC6_WinFaceImgSetBtn}
        WinFaceImgLabel = New Label() {MC1_WinFaceImgLabel, MC2_WinFaceImgLabel, MC3_WinFaceImgLabel,
                                       MC4_WinFaceImgLabel, MC5_WinFaceImgLabel, MC6_WinFaceImgLabel}
        WinVoiceField = New GroupBox() {MC1_WinVoiceField, MC2_WinVoiceField, MC3_WinVoiceField,
                                        MC4_WinVoiceField, MC5_WinVoiceField, MC6_WinVoiceField}
        LoseImgTxt = New TextBox() {MC1_LoseImgTxt, MC2_LoseImgTxt, MC3_LoseImgTxt,
                                    MC4_LoseImgTxt, MC5_LoseImgTxt, MC6_LoseImgTxt}
        LoseImgSetBtn = New Button() {MC1_LoseImgSetBtn, MC2_LoseImgSetBtn, MC3_LoseImgSetBtn,
                                      MC4_LoseImgSetBtn, MC5_LoseImgSetBtn, MC6_LoseImgSetBtn}
        LoseFaceImgTxt = New TextBox() {MC1_LoseFaceImgTxt, MC2_LoseFaceImgTxt, MC3_LoseFaceImgTxt,
                                        MC4_LoseFaceImgTxt, MC5_LoseFaceImgTxt, MC6_LoseFaceImgTxt}
        LoseFaceImgSetBtn = New Button() {MC1_LoseFaceImgSetBtn, MC2_LoseFaceImgSetBtn, MC3_LoseFaceImgSetBtn,
                                          MC4_LoseFaceImgSetBtn, MC5_LoseFaceImgSetBtn, MC6_LoseFaceImgSetBtn}
        LoseFaceImgLabel = New Label() {MC1_LoseFaceImgLabel, MC2_LoseFaceImgLabel, MC3_LoseFaceImgLabel,
                                        MC4_LoseFaceImgLabel, MC5_LoseFaceImgLabel, MC6_LoseFaceImgLabel}
        LoseVoiceField = New GroupBox() {MC1_LoseVoiceField, MC2_LoseVoiceField, MC3_LoseVoiceField,
                                         MC4_LoseVoiceField, MC5_LoseVoiceField, MC6_LoseVoiceField}
        ' Each event requirement grid comes with add, edit and delete buttons. The grid and its
        ' three buttons share an index, so a button's index selects the grid it acts on.
        WinEventReqList = New DataGridView() {MC1_WinEventReqList, MC2_WinEventReqList, MC3_WinEventReqList,
                                              MC4_WinEventReqList, MC5_WinEventReqList, MC6_WinEventReqList}
        WinEventReqAddBtn = New Button() {MC1_WinEventReqAddBtn, MC2_WinEventReqAddBtn, MC3_WinEventReqAddBtn,
                                          MC4_WinEventReqAddBtn, MC5_WinEventReqAddBtn, MC6_WinEventReqAddBtn}
        WinEventReqEditBtn = New Button() {MC1_WinEventReqEditBtn, MC2_WinEventReqEditBtn, MC3_WinEventReqEditBtn,
                                           MC4_WinEventReqEditBtn, MC5_WinEventReqEditBtn, MC6_WinEventReqEditBtn}
        ' The sixth element here is MC6_WinEventDelBtn. A search for MC6_WinEventReqDelBtn will
        ' not reach the control stored at index 5.
        WinEventReqDelBtn = New Button() {MC1_WinEventReqDelBtn, MC2_WinEventReqDelBtn, MC3_WinEventReqDelBtn,
                                          MC4_WinEventReqDelBtn, MC5_WinEventReqDelBtn, MC6_WinEventDelBtn}
        LoseEventReqList = New DataGridView() {MC1_LoseEventReqList, MC2_LoseEventReqList, MC3_LoseEventReqList,
                                               MC4_LoseEventReqList, MC5_LoseEventReqList, MC6_LoseEventReqList}
        LoseEventReqAddBtn = New Button() {MC1_LoseEventReqAddBtn, MC2_LoseEventReqAddBtn, MC3_LoseEventReqAddBtn,
                                           MC4_LoseEventReqAddBtn, MC5_LoseEventReqAddBtn, MC6_LoseEventReqAddBtn}
        LoseEventReqEditBtn = New Button() {MC1_LoseEventReqEditBtn, MC2_LoseEventReqEditBtn, MC3_LoseEventReqEditBtn,
                                            MC4_LoseEventReqEditBtn, MC5_LoseEventReqEditBtn, MC6_LoseEventReqEditBtn}
        LoseEventReqDelBtn = New Button() {MC1_LoseEventReqDelBtn, MC2_LoseEventReqDelBtn, MC3_LoseEventReqDelBtn,
                                           MC4_LoseEventReqDelBtn, MC5_LoseEventReqDelBtn, MC6_LoseEventReqDelBtn}
        ' GamePrevBtn is built from the MC*_PrevBtn controls. EventPrevBtn further down is built
        ' from the EC*_PrevBtn controls, so the two arrays hold different buttons even though both
        ' sets are named PrevBtn.
        GamePrevBtn = New Button() {MC1_PrevBtn, MC2_PrevBtn, MC3_PrevBtn,
                                    MC4_PrevBtn, MC5_PrevBtn, MC6_PrevBtn}

        '//EXTRAサムネイル設定
        ThumbnailTabPage = New TabPage() {Char1ThumbnailPage, Char2ThumbnailPage, Char3ThumbnailPage,
                                          Char4ThumbnailPage, Char5ThumbnailPage, Char6ThumbnailPage}
        ' Each thumbnail grid is paired by index with its add, edit, delete, up and down buttons
        ' and its move GroupBox. All of them come from Char1 to Char6.
        ThumbnailList = New DataGridView() {Char1ThumbnailList, Char2ThumbnailList, Char3ThumbnailList,
                                            Char4ThumbnailList, Char5ThumbnailList, Char6ThumbnailList}
        ThumbnailAddBtn = New Button() {Char1ThumbnailAddBtn, Char2ThumbnailAddBtn, Char3ThumbnailAddBtn,
                                        Char4ThumbnailAddBtn, Char5ThumbnailAddBtn, Char6ThumbnailAddBtn}
        ThumbnailEditBtn = New Button() {Char1ThumbnailEditBtn, Char2ThumbnailEditBtn, Char3ThumbnailEditBtn,
                                         Char4ThumbnailEditBtn, Char5ThumbnailEditBtn, Char6ThumbnailEditBtn}
        ThumbnailDelBtn = New Button() {Char1ThumbnailDelBtn, Char2ThumbnailDelBtn, Char3ThumbnailDelBtn,
                                        Char4ThumbnailDelBtn, Char5ThumbnailDelBtn, Char6ThumbnailDelBtn}
        ThumbnailUpBtn = New Button() {Char1ThumbnailUpBtn, Char2ThumbnailUpBtn, Char3ThumbnailUpBtn,
                                       Char4ThumbnailUpBtn, Char5ThumbnailUpBtn, Char6ThumbnailUpBtn}
        ThumbnailDownBtn = New Button() {Char1ThumbnailDownBtn, Char2ThumbnailDownBtn, Char3ThumbnailDownBtn,
                                         Char4ThumbnailDownBtn, Char5ThumbnailDownBtn, Char6ThumbnailDownBtn}
        ThumbnailMoveField = New GroupBox() {Char1ThumbnailMoveField, Char2ThumbnailMoveField, Char3ThumbnailMoveField,
                                             Char4ThumbnailMoveField, Char5ThumbnailMoveField, Char6ThumbnailMoveField}

        '//イベント編集
        EventEditTabPage = New TabPage() {EE_Char1Page, EE_Char2Page, EE_Char3Page,
                                          EE_Char4Page, EE_Char5Page, EE_Char6Page}
        ' Event-editing arrays. The controls come from EC1_ through EC6_, and prefix n goes to
        ' index n - 1 as with MC. The event, label and script lists each sit at the same index as
        ' their buttons.
        EventList = New ListBox() {EC1_EventList, EC2_EventList, EC3_EventList,
                                   EC4_EventList, EC5_EventList, EC6_EventList}
        EventAddBtn = New Button() {EC1_EventAddBtn, EC2_EventAddBtn, EC3_EventAddBtn,
                                    EC4_EventAddBtn, EC5_EventAddBtn, EC6_EventAddBtn}
        EventEditBtn = New Button() {EC1_EventEditBtn, EC2_EventEditBtn, EC3_EventEditBtn,
                                     EC4_EventEditBtn, EC5_EventEditBtn, EC6_EventEditBtn}
        EventDelBtn = New Button() {EC1_EventDelBtn, EC2_EventDelBtn, EC3_EventDelBtn,
                                    EC4_EventDelBtn, EC5_EventDelBtn, EC6_EventDelBtn}
        EventUpBtn = New Button() {EC1_EventUpBtn, EC2_EventUpBtn, EC3_EventUpBtn,
                                   EC4_EventUpBtn, EC5_EventUpBtn, EC6_EventUpBtn}
        EventDownBtn = New Button() {EC1_EventDownBtn, EC2_EventDownBtn, EC3_EventDownBtn,
                                     EC4_EventDownBtn, EC5_EventDownBtn, EC6_EventDownBtn}
        RouteSetBtn = New Button() {EC1_RouteSetBtn, EC2_RouteSetBtn, EC3_RouteSetBtn,
                                    EC4_RouteSetBtn, EC5_RouteSetBtn, EC6_RouteSetBtn}
        LabelList = New ListBox() {EC1_LabelList, EC2_LabelList, EC3_LabelList,
                                   EC4_LabelList, EC5_LabelList, EC6_LabelList}
        LabelAddBtn = New Button() {EC1_LabelAddBtn, EC2_LabelAddBtn, EC3_LabelAddBtn,
                                    EC4_LabelAddBtn, EC5_LabelAddBtn, EC6_LabelAddBtn}
        LabelEditBtn = New Button() {EC1_LabelEditBtn, EC2_LabelEditBtn, EC3_LabelEditBtn,
                                     EC4_LabelEditBtn, EC5_LabelEditBtn, EC6_LabelEditBtn}
        LabelDelBtn = New Button() {EC1_LabelDelBtn, EC2_LabelDelBtn, EC3_LabelDelBtn,
                                    EC4_LabelDelBtn, EC5_LabelDelBtn, EC6_LabelDelBtn}
        LabelUpBtn = New Button() {EC1_LabelUpBtn, EC2_LabelUpBtn, EC3_LabelUpBtn,
                                   EC4_LabelUpBtn, EC5_LabelUpBtn, EC6_LabelUpBtn}
        LabelDownBtn = New Button() {EC1_LabelDownBtn, EC2_LabelDownBtn, EC3_LabelDownBtn,
                                     EC4_LabelDownBtn, EC5_LabelDownBtn, EC6_LabelDownBtn}
        LabelMoveField = New GroupBox() {EC1_LabelMoveField, EC2_LabelMoveField, EC3_LabelMoveField,
                                         EC4_LabelMoveField, EC5_LabelMoveField, EC6_LabelMoveField}
        ' ScriptList and ScriptSubList are two separate ListBox arrays per entry. Both are indexed
        ' by entry like the script buttons that follow.
        ScriptList = New ListBox() {EC1_ScriptList, EC2_ScriptList, EC3_ScriptList,
                                    EC4_ScriptList, EC5_ScriptList, EC6_ScriptList}
        ScriptSubList = New ListBox() {EC1_ScriptSubList, EC2_ScriptSubList, EC3_ScriptSubList,
                                       EC4_ScriptSubList, EC5_ScriptSubList, EC6_ScriptSubList}
        ' ScriptAddCmb is a ComboBox array that shares its index with ScriptAddBtn. Element k of
        ' each belongs to entry k + 1's event page.
        ScriptAddCmb = New ComboBox() {EC1_ScriptAddCmb, EC2_ScriptAddCmb, EC3_ScriptAddCmb,
                                       EC4_ScriptAddCmb, EC5_ScriptAddCmb, EC6_ScriptAddCmb}
        ScriptAddBtn = New Button() {EC1_ScriptAddBtn, EC2_ScriptAddBtn, EC3_ScriptAddBtn,
                                     EC4_ScriptAddBtn, EC5_ScriptAddBtn, EC6_ScriptAddBtn}
        ScriptEditBtn = New Button() {EC1_ScriptEditBtn, EC2_ScriptEditBtn, EC3_ScriptEditBtn,
                                      EC4_ScriptEditBtn, EC5_ScriptEditBtn, EC6_ScriptEditBtn}
        ScriptDelBtn = New Button() {EC1_ScriptDelBtn, EC2_ScriptDelBtn, EC3_ScriptDelBtn,
                                     EC4_ScriptDelBtn, EC5_ScriptDelBtn, EC6_ScriptDelBtn}
        ScriptAllDelBtn = New Button() {EC1_ScriptAllDelBtn, EC2_ScriptAllDelBtn, EC3_ScriptAllDelBtn,
                                        EC4_ScriptAllDelBtn, EC5_ScriptAllDelBtn, EC6_ScriptAllDelBtn}
        ScriptUpBtn = New Button() {EC1_ScriptUpBtn, EC2_ScriptUpBtn, EC3_ScriptUpBtn,
                                    EC4_ScriptUpBtn, EC5_ScriptUpBtn, EC6_ScriptUpBtn}
        ScriptDownBtn = New Button() {EC1_ScriptDownBtn, EC2_ScriptDownBtn, EC3_ScriptDownBtn,
                                      EC4_ScriptDownBtn, EC5_ScriptDownBtn, EC6_ScriptDownBtn}
        ScriptMoveField = New GroupBox() {EC1_ScriptMoveField, EC2_ScriptMoveField, EC3_ScriptMoveField,
                                          EC4_ScriptMoveField, EC5_ScriptMoveField, EC6_ScriptMoveField}
        EventPrevBtn = New Button() {EC1_PrevBtn, EC2_PrevBtn, EC3_PrevBtn,
                                     EC4_PrevBtn, EC5_PrevBtn, EC6_PrevBtn}

        '//ゲームオーバー画面
        GO_CharImgPrev = New RadioButton() {GO_Char1ImgPrev, GO_Char2ImgPrev, GO_Char3ImgPrev,
                                            GO_Char4ImgPrev, GO_Char5ImgPrev, GO_Char6ImgPrev}
        ' Game-over arrays. Radio button, text box and set button share an index from GO_Char1
        ' through GO_Char6.
        GO_CharImgTxt = New TextBox() {GO_Char1ImgTxt, GO_Char2ImgTxt, GO_Char3ImgTxt,
                                       GO_Char4ImgTxt, GO_Char5ImgTxt, GO_Char6ImgTxt}
        GO_CharImgSetBtn = New Button() {GO_Char1ImgSetBtn, GO_Char2ImgSetBtn, GO_Char3ImgSetBtn,
                                         GO_Char4ImgSetBtn, GO_Char5ImgSetBtn, GO_Char6ImgSetBtn}

        '//勝利・敗北メッセージとボイス（エントリー, 0～2）
        WinMsgTxt = New TextBox(,) {{MC1_WinMsg1Txt, MC1_WinMsg2Txt, MC1_WinMsg3Txt},
                                    {MC2_WinMsg1Txt, MC2_WinMsg2Txt, MC2_WinMsg3Txt},
                                    {MC3_WinMsg1Txt, MC3_WinMsg2Txt, MC3_WinMsg3Txt},
                                    {MC4_WinMsg1Txt, MC4_WinMsg2Txt, MC4_WinMsg3Txt},
                                    {MC5_WinMsg1Txt, MC5_WinMsg2Txt, MC5_WinMsg3Txt},
                                    {MC6_WinMsg1Txt, MC6_WinMsg2Txt, MC6_WinMsg3Txt}}
        ' In each two-dimensional literal, every inner row is one entry. Row 0 is MC1 and row 5 is
        ' MC6, and the three columns are slots 1 to 3 of that entry. LoseMsgTxt(5, 2) is
        ' MC6_LoseMsg3Txt.
        LoseMsgTxt = New TextBox(,) {{MC1_LoseMsg1Txt, MC1_LoseMsg2Txt, MC1_LoseMsg3Txt},
                                     {MC2_LoseMsg1Txt, MC2_LoseMsg2Txt, MC2_LoseMsg3Txt},
                                     {MC3_LoseMsg1Txt, MC3_LoseMsg2Txt, MC3_LoseMsg3Txt},
                                     {MC4_LoseMsg1Txt, MC4_LoseMsg2Txt, MC4_LoseMsg3Txt},
                                     {MC5_LoseMsg1Txt, MC5_LoseMsg2Txt, MC5_LoseMsg3Txt},
                                     {MC6_LoseMsg1Txt, MC6_LoseMsg2Txt, MC6_LoseMsg3Txt}}
        WinVoiceTxt = New TextBox(,) {{MC1_WinVoice1Txt, MC1_WinVoice2Txt, MC1_WinVoice3Txt},
                                      {MC2_WinVoice1Txt, MC2_WinVoice2Txt, MC2_WinVoice3Txt},
                                      {MC3_WinVoice1Txt, MC3_WinVoice2Txt, MC3_WinVoice3Txt},
                                      {MC4_WinVoice1Txt, MC4_WinVoice2Txt, MC4_WinVoice3Txt},
                                      {MC5_WinVoice1Txt, MC5_WinVoice2Txt, MC5_WinVoice3Txt},
                                      {MC6_WinVoice1Txt, MC6_WinVoice2Txt, MC6_WinVoice3Txt}}
        LoseVoiceTxt = New TextBox(,) {{MC1_LoseVoice1Txt, MC1_LoseVoice2Txt, MC1_LoseVoice3Txt},
                                       {MC2_LoseVoice1Txt, MC2_LoseVoice2Txt, MC2_LoseVoice3Txt},
                                       {MC3_LoseVoice1Txt, MC3_LoseVoice2Txt, MC3_LoseVoice3Txt},
                                       {MC4_LoseVoice1Txt, MC4_LoseVoice2Txt, MC4_LoseVoice3Txt},
                                       {MC5_LoseVoice1Txt, MC5_LoseVoice2Txt, MC5_LoseVoice3Txt},
                                       {MC6_LoseVoice1Txt, MC6_LoseVoice2Txt, MC6_LoseVoice3Txt}}
        ' The button grids use exactly the row and column order of the voice text grids above. A
        ' set button and its text box are then found with the same pair of indexes.
        WinVoiceSetBtn = New Button(,) {{MC1_WinVoice1SetBtn, MC1_WinVoice2SetBtn, MC1_WinVoice3SetBtn},
                                        {MC2_WinVoice1SetBtn, MC2_WinVoice2SetBtn, MC2_WinVoice3SetBtn},
                                        {MC3_WinVoice1SetBtn, MC3_WinVoice2SetBtn, MC3_WinVoice3SetBtn},
                                        {MC4_WinVoice1SetBtn, MC4_WinVoice2SetBtn, MC4_WinVoice3SetBtn},
                                        {MC5_WinVoice1SetBtn, MC5_WinVoice2SetBtn, MC5_WinVoice3SetBtn},
                                        {MC6_WinVoice1SetBtn, MC6_WinVoice2SetBtn, MC6_WinVoice3SetBtn}}
        LoseVoiceSetBtn = New Button(,) {{MC1_LoseVoice1SetBtn, MC1_LoseVoice2SetBtn, MC1_LoseVoice3SetBtn},
                                         {MC2_LoseVoice1SetBtn, MC2_LoseVoice2SetBtn, MC2_LoseVoice3SetBtn},
                                         {MC3_LoseVoice1SetBtn, MC3_LoseVoice2SetBtn, MC3_LoseVoice3SetBtn},
                                         {MC4_LoseVoice1SetBtn, MC4_LoseVoice2SetBtn, MC4_LoseVoice3SetBtn},
                                         {MC5_LoseVoice1SetBtn, MC5_LoseVoice2SetBtn, MC5_LoseVoice3SetBtn},
                                         {MC6_LoseVoice1SetBtn, MC6_LoseVoice2SetBtn, MC6_LoseVoice3SetBtn}}

        '//カウントダウン設定（0～3）
        CountDownTextPrev = New RadioButton() {CountDownText1Prev, CountDownText2Prev,
                                               CountDownText3Prev, CountDownText4Prev}
        ' Countdown arrays have four elements, indexes 0 to 3, not six. Loops over them must stop
        ' at 3, not at the entry count.
        CountDownTextTxt = New TextBox() {CountDownText1Txt, CountDownText2Txt,
                                          CountDownText3Txt, CountDownText4Txt}
        CountDownImgPrev = New RadioButton() {CountDownImg1Prev, CountDownImg2Prev,
                                              CountDownImg3Prev, CountDownImg4Prev}
        CountDownImgTxt = New TextBox() {CountDownImg1Txt, CountDownImg2Txt,
                                         CountDownImg3Txt, CountDownImg4Txt}
        CountDownImgSetBtn = New Button() {CountDownImg1SetBtn, CountDownImg2SetBtn,
                                           CountDownImg3SetBtn, CountDownImg4SetBtn}

        '//EXTRAステージセレクトシーン（0～8）
        ThumbnailPic = New PictureBox() {ThumbnailPic1, ThumbnailPic2, ThumbnailPic3, ThumbnailPic4, ThumbnailPic5,
                                         ThumbnailPic6, ThumbnailPic7, ThumbnailPic8, ThumbnailPic9}

        '//ライフ画像（デザイナーに無いため、ここで作成する）
        ReDim MC_LifePic(8)
        ' ReDim without Preserve creates new arrays with every element Nothing. MC_LifePic gets 9
        ' slots (0 to 8), and LifePic gets 6 by 9 slots: entry 0 to 5 by slot 0 to 8. Each slot
        ' depends on the MakePictureBox calls below to be filled.
        ReDim LifePic(5, 8)
        ' The outer loop walks the nine slots and the inner loop the six entries. For each j, the
        ' call to MakePictureBox for MC_LifePic(j) comes before the six calls for LifePic(0, j)
        ' through LifePic(5, j).
        For j = 0 To 8
            ' The element is passed with the base name "MC_LifePic" and j as text as the suffix,
            ' so slot 7 gets the suffix "7".
            MakePictureBox(MC_LifePic(j), "MC_LifePic", j.ToString)
            For i = 0 To 5
                ' The suffix joins the entry and slot with an underscore. For i = 2 and j = 7 it
                ' becomes "2_7", so every call in the loop gets its own suffix.
                MakePictureBox(LifePic(i, j), "LifePic", i & "_" & j)
            Next
        Next

    End Sub

End Class
