''' <summary>
''' Holds a project's settings as public fields and has no methods, so other code reads and writes
''' the fields directly: title screen, answer-select form, information and message windows, typing
''' input, life bar, countdown, per-character data, extra gallery, game over and staff roll. Colours
''' are stored as separate A, R, G and B bytes. Per-character and per-entry data use fixed arrays
''' with slots 0 to 5, and lists of varying length use jagged arrays. Below the class, My.Settings
''' returns one shared MySettings instance; in a Windows Forms build its first access also hooks
''' saving at shutdown.
''' </summary>
Public Class ProjectSetting

    Public VersionInfo As Integer

    Public GameTittle As String
    ''' <summary>
    ''' Every String field here, image and sound paths included, starts as Nothing until assigned.
    ''' That null value is not the literal text "Nothing" that PictureDraw compares against to skip
    ''' drawing.
    ''' </summary>
    Public IconImg As String

    '[Title]
    Public TittleImg As String                                   '背景用の画像（ファイルパス）
    Public PRImg As String                                       'ロゴ用の画像（ファイルパス）
    Public TittleBGM As String                                   'BGM用の音楽ファイル（ファイルパス）
    Public TittleSE As String                                    'SE用の効果音ファイル（ファイルパス）
    ''' <summary>
    ''' EntryCount starts at 6, which matches EntrySetting(5). A Visual Basic array bound is the
    ''' last index, so EntrySetting has slots 0 to 5, six in all, and a loop from 0 to EntryCount -
    ''' 1 stays in range.
    ''' </summary>
    Public EntryCount As Integer = 6 'エントリー上限数
    Public EntrySetting(5) As String

    '[TittleGrid]
    '項目『プレイもーど,かうんとあっぷ,こんてぃにゅーもーど』
    Public PlayMode As Short
    Public ExtraMode As Short
    Public StartBtnImg As String                                 'スタートボタン：デフォルト画像（ファイルパス）
    Public Ro_StartBtnImg As String                              'スタートボタン：カーソルオーバー時画像（ファイルパス）
    ''' <summary>
    ''' Point and Size fields are value types, so an unassigned one is (0, 0) rather than Nothing; a
    ''' button at the origin with size 0 x 0 is the default state.
    ''' </summary>
    Public StartBtn_Point As Point                               'スタートボタン：画像座標
    Public TittleBtn_Size As Size                                'タイトルボタン：画像サイズ（ヘッダーが指定されている場合、ヘッダーのサイズ）
    Public ExitBtnImg As String                                  'げーむしゅーりょーボタン：デフォルト画像（ファイルパス）
    Public Ro_ExitBtnImg As String                               'げーむしゅーりょーボタン：カーソルオーバー時画像（ファイルパス）
    Public ExitBtn_Point As Point                                'げーむしゅーりょーボタン：画像座標
    Public ExtraBtnImg As String                                 'えくすとらボタン：デフォルト画像（ファイルパス）
    Public Ro_ExtraBtnImg As String                              'えくすとらボタン：カーソルオーバー時画像（ファイルパス）
    Public ExtraBtn_Point As Point                               'えくすとらボタン：画像座標
    ''' <summary>
    ''' Volumes and message speed are plain Integers with no range check in this class; any bounds
    ''' belong to the code that assigns or applies them.
    ''' </summary>
    Public BGMVolume As Integer                                  'BGM音量
    Public SEVolume As Integer                                   'SE音量（結果SEとタイトルSEにのみ適用）
    Public VoiceVolume As Integer                                '音声音量
    Public VoiceOpt As Boolean                                   '音声オプション
    Public MsgSpeed As Integer                                   '文字送り速度

    Public ScreenRatio As Short                                  '画面縦横比
    Public ScreenSize As Short                                   '画面サイズ
    Public Resol_Width As Integer                                '解像度
    Public Resol_Height As Integer

    Public SelectForm_UnEnabled As Boolean                       '回答選択フォーム：Enabled false フラグ
    Public InfoPic_UnEnabled As Boolean                          '回答選択フォーム：インフォメーション・ピクチャーボックス Enabled false フラグ
    Public InfoWnd_UnEnabled As Boolean                          '回答選択フォーム：インフォメーション・ウィンドウ　Enabled false フラグ
    Public SelectBtn_MonoEffect As Boolean                       '回答選択フォーム：回答選択ボタン モノトーン加工フラグ
    Public SelectBtn_UnVisible As Boolean                        '回答選択フォーム：回答選択ボタン Visible false フラグー
    Public SelectBgImg As String                                 '回答選択フォーム：背景画像ファイルパス
    ''' <summary>
    ''' Each colour is split into four Bytes from 0 to 255, which Color.FromArgb(A, R, G, B) can
    ''' combine. All start at 0, which is fully transparent black until set, and the same pattern
    ''' repeats for every _A/_R/_G/_B group below.
    ''' </summary>
    Public SelectBgColor_A As Byte                               'ARGB A
    Public SelectBgColor_R As Byte                               'ARGB R
    Public SelectBgColor_G As Byte                               'ARGB G
    Public SelectBgColor_B As Byte                               'ARGB B
    ''' <summary>
    ''' SelectBtnImg, Ro_SelectBtnImg, SelectBtn_Point and SelectBtn_ZOrder each declare six slots,
    ''' 0 to 5, so one index can address the matching entry in all four. SelectBtn_Size is a single
    ''' size with no per-slot value.
    ''' </summary>
    Public SelectBtnImg(5) As String
    Public Ro_SelectBtnImg(5) As String
    Public SelectBtn_Point(5) As Point
    Public SelectBtn_Size As Size
    Public SelectBtn_ZOrder(5) As Integer

    'InfoImg_Opt
    Public InfoImgPrevMode As Short
    ''' <summary>
    ''' The PrevIndex fields are Shorts starting at 0. When used to index a six-slot array such as
    ''' InfoImg, only 0 to 5 are in range.
    ''' </summary>
    Public InfoImgPrevIndex As Short                             '質問見本画像：現在のプレビュー（描画中）Index
    Public InfoImg(5) As String                                  '現在の質問に対するヒントになるImg名
    Public InfoImg_Point As Point                                'インフォメーションピクチャーボックス：座標
    Public InfoImg_Size As Size                                  'インフォメーションピクチャーボックス：サイズ

    Public DecidImgPrevIndex As Short
    ''' <summary>
    ''' DecidImg follows the same layout as InfoImg: six path slots plus one shared point and one
    ''' shared size.
    ''' </summary>
    Public DecidImg(5) As String
    Public DecidImg_Point As Point
    Public DecidImg_Size As Size

    '枠（インフォメーションウィンドウ）
    Public IW_FrameImg As String                                 'インフォメーションウィンドウ：枠画像ファイルパス
    Public InfoWnd_Point As Point                                'インフォメーションウィンドウ：座標
    Public InfoWnd_Size As Size                                  'インフォメーションウィンドウ：サイズ
    Public IW_BgColor_A As Byte                                  'ARGB A
    Public IW_BgColor_R As Byte                                  'ARGB R
    Public IW_BgColor_G As Byte                                  'ARGB G
    Public IW_BgColor_B As Byte                                  'ARGB B
    Public IW_BgColorOpt As Boolean                              'インフォメーションウィンドウ：背景色反映オプション 
    Public IW_FontColor_A As Byte                                'ARGB A
    Public IW_FontColor_R As Byte                                'ARGB R
    Public IW_FontColor_G As Byte                                'ARGB G
    Public IW_FontColor_B As Byte                                'ARGB B
    ''' <summary>
    ''' FontStyle is a flags enumeration, so values such as FontStyle.Bold Or FontStyle.Italic can
    ''' be stored together in this one field.
    ''' </summary>
    Public IW_FontStyle As FontStyle                             'インフォメーションウィンドウ：フォントスタイル
    Public IW_ShadowColor_A As Byte                              'ARGB A
    Public IW_ShadowColor_R As Byte                              'ARGB R
    Public IW_ShadowColor_G As Byte                              'ARGB G
    Public IW_ShadowColor_B As Byte
    Public IW_ShadowOpt As Boolean                               'インフォメーションウィンドウ：影反映オプション


    Public InfoMsgPrevIndex As Short                             '回答選択:プレビューインデックス
    ''' <summary>
    ''' InfoMsg and InfoVoice also have six slots, the same count as InfoImg and the select-button
    ''' arrays.
    ''' </summary>
    Public InfoMsg(5) As String                                  '現在の質問に対する回答候補の文章
    Public SelectBGM As String                                   '選択時BGM用音楽ファイル（ファイルパス）
    Public SelectSE As String                                    '選択時SE用効果音ファイル（ファイルパス）

    Public InfoVoice(5) As String                                '現在の質問に対する回答候補(選択時)のVoice

    '[TypingGrid】
    '項目『ふぇいすぴくちゃー Ｅn・D,イベント暗示,ライフ非表示』
    Public FacePic_UnEnabled As Boolean                          'キャラクターボイス表示：ふぇいすぴくちゃー Enabled false フラグー
    Public EventBGM_Enabled As Boolean                           'イベント暗示BGM(スタックなのでリピートには未対応)：SEとして処理
    Public Life_UnVisible As Boolean                             'ライフの非表示

    Public MW_FrameImg As String                                 'メッセージウィンドウ：枠画像ファイルパス
    Public MW_BgColor_A As Byte                                  'ARGB A
    Public MW_BgColor_R As Byte                                  'ARGB R
    Public MW_BgColor_G As Byte                                  'ARGB G
    Public MW_BgColor_B As Byte                                  'ARGB B
    Public MW_BgColorOpt As Boolean                              'メッセージウィンドウ：背景色反映オプション 
    Public MW_FontColor_A As Byte                                'ARGB A
    Public MW_FontColor_R As Byte                                'ARGB R
    Public MW_FontColor_G As Byte                                'ARGB G
    Public MW_FontColor_B As Byte                                'ARGB B
    Public MW_FontStyle As FontStyle                             'メッセージウィンドウ：フォントスタイル
    Public MW_ShadowColor_A As Byte                              'ARGB A
    Public MW_ShadowColor_R As Byte                              'ARGB R
    Public MW_ShadowColor_G As Byte                              'ARGB G
    Public MW_ShadowColor_B As Byte
    Public MW_ShadowOpt As Boolean                               'メッセージウィンドウ：影反映オプション

    Public MW_RectColor_A As Byte                                'メッセージウィンドウ：文字編集：網掛け色：ARGB A
    Public MW_RectColor_R As Byte                                'ARGB R
    Public MW_RectColor_G As Byte                                'ARGB G
    Public MW_RectColor_B As Byte

    Public IPW_FrameImg As String
    Public IPW_BgColor_A As Byte
    Public IPW_BgColor_R As Byte
    Public IPW_BgColor_G As Byte
    Public IPW_BgColor_B As Byte
    Public IPW_BgColorOpt As Boolean
    Public IPW_FontColor_A As Byte
    Public IPW_FontColor_R As Byte
    Public IPW_FontColor_G As Byte
    Public IPW_FontColor_B As Byte
    ''' <summary>
    ''' The input window keeps separate four-byte groups for font, TypeMiss, After and Shadow
    ''' colours, so each can be set independently.
    ''' </summary>
    Public IPW_TypeMissColor_A As Byte
    Public IPW_TypeMissColor_R As Byte
    Public IPW_TypeMissColor_G As Byte
    Public IPW_TypeMissColor_B As Byte
    Public IPW_AfterColor_A As Byte
    Public IPW_AfterColor_R As Byte
    Public IPW_AfterColor_G As Byte
    Public IPW_AfterColor_B As Byte
    Public IPW_ShadowColor_A As Byte
    Public IPW_ShadowColor_R As Byte
    Public IPW_ShadowColor_G As Byte
    Public IPW_ShadowColor_B As Byte
    Public IPW_ShadowOpt As Boolean

    Public LimitBarColor_A As Byte                               '制限時間(ライフ)バー：バー色
    Public LimitBarColor_R As Byte
    Public LimitBarColor_G As Byte
    Public LimitBarColor_B As Byte
    ''' <summary>
    ''' Uses the Windows Forms BorderStyle enumeration, so the allowed values are None, FixedSingle
    ''' and Fixed3D.
    ''' </summary>
    Public LimitBarBorderStyle As BorderStyle

    Public InputOpt As Short                                     '入力オプション
    Public RomanStyle As Short                                   'ローマ字入力方式

    Public AlphaOpt As Boolean                                   '回答選択方式：英語オプション
    Public QuestionInterval As Integer                           '質問間隔※現状使用していない

    Public Kana_UnEnabled As Boolean                             'かな表示タイピング：入力欄 Enabled false フラグー
    Public IPW_Prev As Short                                     '入力後文字表示:プレビューインデックス
    ''' <summary>
    ''' KanaSample and QuestionSample start with a single slot, index 0. Holding more entries needs
    ''' ReDim Preserve, or a new array assigned to the field.
    ''' </summary>
    Public KanaSample(0) As String                               'かな表示タイピング：入力後表示項目
    Public QuestionSample(0) As String                           '入力後文字表示見本

    '［life_Grid］
    Public LifeBgColor_A As Byte                                 'ライフバー：背景色：ARGB A
    Public LifeBgColor_R As Byte                                 'ARGB R
    Public LifeBgColor_G As Byte                                 'ARGB G
    Public LifeBgColor_B As Byte                                 'ARGB B
    Public LifeBgColorOpt As Boolean                             'ライフバー：背景反映オプション
    Public LifeColor_A As Byte                                   'ライフバー：バー色
    Public LifeColor_R As Byte
    Public LifeColor_G As Byte
    Public LifeColor_B As Byte
    Public LifeBorderStyle As BorderStyle                        'ライフバー：テキストボックスのborderstyle
    Public LifeFontStyle As FontStyle                            'ライフバー：フォントスタイル
    Public P_Name As String                                      'プレイヤー用設定：名前
    Public P_Life As Integer                                     'プレイヤー用設定：ライフ
    Public P_LifeMode As Short                                   'プレイヤー用設定：ライフ表示方式
    Public P_LifeImg As String                                   'プレイヤー用設定：ライフバー　ふぇいすぴくちゃー
    Public P_LifeOpt As Short                                    'プレイヤー用設定：HPオプション

    'カウントダウン開始演出
    Public CountDownEffect As Short                              'カウントダウン開始演出：演出：コンボ番号
    Public CountDownTextPrevIndex As Short                       'カウントダウン開始演出：文字：プレビューindex;SelectedIndex
    ''' <summary>
    ''' CountDownText and CountDownImg each have four slots, 0 to 3, while the comment beside them
    ''' names stages only for 0 to 2.
    ''' </summary>
    Public CountDownText(3) As String                            '０・準備　１・３２１　２・いざ！
    Public CountDownImgPrevIndex As Short                        'カウントダウン開始演出：画像：プレビューindex;SelectedIndex
    Public CountDownImg(3) As String                             'カウントダウン開始演出：画像ファイルパス
    Public CountDownImg_Size As Size                             'カウントダウン開始演出：画像サイズ
    Public CountDownInterval As Integer                          'カウントダウン開始演出：「いざ!」後、スタートまでのインターバル

    Public WinQuakeEffect As Boolean                             '勝利演出：クライマックスゾーンinに使用
    Public LoseQuakeEffect As Boolean                            '敗北演出：敗北演出：コンボ画面揺れ
    Public QuakeBlink As Integer                                 '揺れ幅
    Public StandImg_Size As Size                                 '立ち絵画像サイズ(共通)


    Public ClickSE As String                                     '選択SE：単語選択時のSE
    Public WinSE As String                                       '勝利時SE
    Public LoseSE As String                                      '敗北時SE
    Public TypeMissSE As String                                  'タイプミス時SE

    'キャラクター設定（全キャラ・全コース共通設定)
    Public C_Name(5) As String                                   'キャラクター名
    Public C_Life(5) As Integer                                  'キャラクターライフ

    'キャラクター設定（全コース設定)
    Public DefaultImg(5) As String                               'デフォルト描画画像
    Public DefFaceImg(5) As String                               '表情グラフィック
    Public MainBGM(5) As String                                  'メインBGM用音楽ファイル（ファイルパス）

    '項目『次の質問、タイプミス減少量、策定制限Ｔｉｍｅ』
    Public DefQuestion(5) As String                              'デフォルト質問
    ''' <summary>
    ''' The time values are Integers per character and are 0 until assigned.
    ''' </summary>
    Public TypeMissSubTime(5) As Integer                         'タイプミス減少量
    Public InputLimitTime(5) As Integer                          '策定制限Ｔｉｍｅ

    Public WinImg(5) As String                                   '勝利した場合に変化する画像
    Public WinfaceImg(5) As String                               '表情変化画像
    ''' <summary>
    ''' WinMsg, WinVoice, LoseMsg and LoseVoice are jagged arrays. The outer array has six slots,
    ''' and each slot is Nothing until a String array of any length is assigned to it. WinMsg(i)(j)
    ''' can be read only after WinMsg(i) has been set, and different characters may hold different
    ''' numbers of lines.
    ''' </summary>
    Public WinMsg(5)() As String                                 '勝利した場合の文字
    Public WinVoice(5)() As String                               '勝利した場合の音声
    Public LoseImg(5) As String                                  '敗北した場合に変化する画像
    Public LoseFaceImg(5) As String                              '表情変化画像
    Public LoseMsg(5)() As String                                '敗北した場合の文字
    Public LoseVoice(5)() As String                              '敗北した場合の音声
    Public WinEventReq(5) As String                              '勝利した場合に開かれるイベント名(複数繰り返し可)
    Public LoseEventReq(5) As String                             '敗北した場合に開かれるイベント名(複数繰り返し可)

    'Extra_Setting
    Public Thumbnail_MonoEffect As Boolean                      'イベント一覧：サムネイルモノトーン加工フラグ
    Public ExtraBgImg As String                                 'Extraの背景画像ファイルパス
    Public ExtraBgColor_A As Byte                               'Extraの背景色 ARGB A
    Public ExtraBgColor_R As Byte                               'Extraの背景色 ARGB R
    Public ExtraBgColor_G As Byte                               'Extraの背景色 ARGB G
    Public ExtraBgColor_B As Byte                               'Extraの背景色 ARGB B
    Public LinkColor_A As Byte                                  'Extraのリンク色 ARGB A
    Public LinkColor_R As Byte                                  'Extraのリンク色 ARGB R
    Public LinkColor_G As Byte                                  'Extraのリンク色 ARGB G
    Public LinkColor_B As Byte                                  'Extraのリンク色 ARGB B
    Public SelectPageColor_A As Byte                            '選択されているページの色 ARGB A
    Public SelectPageColor_R As Byte                            '選択されているページの色 ARGB R
    Public SelectPageColor_G As Byte                            '選択されているページの色 ARGB G
    Public SelectPageColor_B As Byte                            '選択されているページ色のARGB B
    Public BlindImg As String                                   'Extra Set用Image
    Public ThumbnailSetting(5) As String                        'Extraイベント一覧:サムネイル用画像

    Public ExtraBGM As String                                   'Extra専用メインBGM（複数繰り返し不可）
    Public ExtraSE As String                                    'selectSE

    ''' <summary>
    ''' EventName, EventScript and RouteSetting use the same jagged layout: six outer slots, each
    ''' holding its own array of any length once assigned.
    ''' </summary>
    Public EventName(5)() As String                             '各イベント（CG／予告）で使用するキャラ名(複数不可)
    Public EventScript(5)() As String                           '各イベントの文
    Public RouteSetting(5)() As String                          '各ルートにおける各イベント名（CG／予告兼用）

    '[Gameover]
    '項目『ゲームオーバー演出対象コース』
    '                  ・手動終了を選択すればチェックボックスが反転してチェックは消える
    Public GameOverOpt As Boolean
    Public GO_CommonImg As String                               'ゲームオーバー共通画像
    ''' <summary>
    ''' GO_CharImg has six slots, 0 to 5, alongside the single GO_CommonImg path.
    ''' </summary>
    Public GO_CharImg(5) As String                              '各キャラクターのゲームオーバー時画像
    Public GO_CharImgPrevIndex As Short                         'ゲームオーバー共通画像のプレビューindex
    Public GameOverBGM As String                                'ゲームオーバー用音楽ファイル

    '[Staffroll]
    '項目『エンディング演出対象コース』
    '                  ・手動終了を選択すればチェックボックスが反転してチェックは消える
    Public StaffrollMsg As String                               'スタッフロール用文字
    Public StaffrollMode As Short
    Public StaffrollBGM As String                               'エンディング用音楽ファイル
    Public StaffrollPrevImg As String                           '描画用画像

    '###################################################################
    '###--------------------------------------------------------------###
    '###################################################################

    'Question CorrectAnswer（質問、正答）これだけ統合不可
    Public QuestionName(0) As String
    Public QuestionData(0) As String

    '### 追加項目
    Public RomanOpt_Si As Short                                 '入力オプション：ローマ字オプション：し
    Public RomanOpt_Zi As Short                                 'ローマ字オプション：じ
    Public RomanOpt_Ti As Short                                 'ローマ字オプション：ち
    Public RomanOpt_Tu As Short                                 'ローマ字オプション：つ
    Public RomanOpt_Hu As Short                                 'ローマ字オプション：ふ
    Public RomanOpt_N As Short                                  'ローマ字オプション：ん
    Public RomanOpt_Sya As Short                                'ローマ字オプション：しゃしゅしょ
    Public RomanOpt_Zya As Short                                'ローマ字オプション：じゃじゅじょ
    Public RomanOpt_Tya As Short                                'ローマ字オプション：ちゃちゅちょ
    Public RomanOpt_Lx As Short                                 'ローマ字オプション：小文字プレフィックシス ※現在はＬとＸは統合
End Class


Namespace My

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Created once when the type is first used. ApplicationSettingsBase.Synchronized returns a
        ''' synchronized wrapper, so settings access from several threads is serialized.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings 自動保存機能"
#If _MyType = "WindowsForms" Then
        ''' <summary>
        ''' Records whether the Shutdown handler has already been attached, so that it is attached
        ''' only once.
        ''' </summary>
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            ' Runs on My.Application.Shutdown and saves only when the application's save-on-exit
            ' setting is on; when it is off, unsaved changes are not written at exit.
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                   ' Double-checked locking: the outer test skips the lock on later reads, and the
                   ' inner test stops two threads that both passed the outer test from each adding
                   ' the handler, which would save twice. This block exists only when _MyType is
                   ' "WindowsForms"; other builds return the instance without hooking autosave.
                   If Not addedHandler Then
                        SyncLock addedHandlerLockObject
                            If Not addedHandler Then
                                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                                addedHandler = True
                            End If
                        End SyncLock
                    End If
#End If
                ' Returns the same wrapped instance on every call.
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming MySettingsProperty.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Maketype_dt.My.MySettings
            Get
                ' My.Settings always goes through MySettings.Default, so in a Windows Forms build
                ' its first use also registers the autosave handler.
                Return Global.Maketype_dt.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
