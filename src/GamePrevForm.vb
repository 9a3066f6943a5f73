''' <summary>
''' GamePrevForm plays one character's typing battle as a preview, built from a ProjectSetting and
''' from controls and images already prepared on MainForm. Load lays out the screen and splits the
''' question and event texts at "$$" into QuestionList and EventScript. It then runs the opening
''' event, or the event and label given by PrevEventName and PrevLabel, or starts the round at once.
''' A round is a chain of timers: IPW_EffectTimer opens the input window, CountDownEffectTimer shows
''' the countdown, KeyPress checks each typed character while InputRemainingTimer drains the limit
''' bar, then QuakeEffectTimer, WaitNextQuestionTimer and DrawNextQuestionTimer lead to the next
''' question or to an event chosen by life thresholds. Events run line by line through
''' ScriptProcessing and pause for a click or a choice; the flags EventShowFlag, InputState,
''' SelectFlag and PressKeyCancel decide which input handler acts at any moment.
''' </summary>
Public Class GamePrevForm
    Private CharIndex As Int16 'キャラクターインデックス
    Private EventFlag As Boolean 'イベント使用の有無フラグ
    ''' <summary>
    ''' Nearly every setting read from it is indexed by CharIndex, so one form previews exactly one
    ''' character.
    ''' </summary>
    Private ps As ProjectSetting
    Private md_MsgWnd As MsgDraw 'メッセージウィンドウのメッセージ描画クラスのインスタンス保持
    Private ms As MciSound   'サウンドクラスのインスタンス保持
    Private mr As MakeRoman  'ローマ字変換処理クラスのインスタンス保持
    Public P_LifePic() As PictureBox 'プレイヤーライフコントロール配列変数
    Public StandPic() As PictureBox  'キャラクター立ち絵表示用コントロール配列変数
    Private IPW_Font As Font  'インプットワンドウのフォントを保持するフィールド
    Private IPW_KanaFont As Font  'インプットワンドウの仮名表記のフォントを保持するフィールド
    Private Life_Font As Font 'ライフのフォントを保持するフィールド
    ''' <summary>
    ''' AdminEventName(k) names the k-th event in EventScript order, and AdminLabelName(k) and
    ''' AdminLabelFlag(k) are parallel arrays of that event's labels and their run flags.
    ''' SetEventAdminInfo builds them, SetExeLabelFlag sets flags, and the route checks in
    ''' EventProcessing and RouteJudgment read them.
    ''' </summary>
    Private AdminEventName() As String 'イベント名を保持する配列変数
    Private AdminLabelName()() As String 'イベントラベル名を保持する格子状配列変数
    Private AdminLabelFlag()() As Boolean 'ラベル実行フラグを保持する格子状配列変数
    ''' <summary>
    ''' Set by KeyDown and cleared by KeyUp, so a held key acts once and auto-repeat is ignored.
    ''' </summary>
    Private PressKey As Boolean = False   'キーボードの押下フラグ
    ''' <summary>
    ''' When True, the next KeyPress is swallowed and the flag is cleared. EventStartSetting sets
    ''' it, and the paths that return to questions after an event clear it first.
    ''' </summary>
    Private PressKeyCancel As Boolean     '押したキーを無視するフラグ
    Private PrevExitFlag As Boolean = False '終了フラグ
    ''' <summary>
    ''' During the opening effect, MW_Effect_Left moves 20 pixels left and MW_Effect_Width grows 40
    ''' pixels per tick, so the window widens equally from its centre.
    ''' </summary>
    Private MW_Effect_Left, MW_Effect_Width As Integer 'インプットワンドウエフェクト計算用フィールド
    Private EventShowFlag As Boolean  'イベント実行中フラグ
    Private ExeEventName As String 'イベント名を保持するフィールド
    ''' <summary>
    ''' Index into ExeEventScript of the next line ScriptProcessing will read. SetLinePointer and
    ''' the choice jump set it to the line after a label.
    ''' </summary>
    Private LinePointer As Integer 'スクリプトの行番号のポインタ
    Private MsgWndDrawFlag As Boolean '次の画像描画中にメッセージ表示フラグ
    ''' <summary>
    ''' Row of WinEventReq or LoseEventReq whose life threshold is tested next; each advances by one
    ''' per request event run.
    ''' </summary>
    Private WinReqIndex, LoseReqIndex As Integer 'イベントリクエスト実行中のカウンタ変数
    ''' <summary>
    ''' True when the life just lost has already passed the next request row's threshold as well.
    ''' DrawNextQuestion then restarts DrawNextQuestionTimer instead of drawing a question, and
    ''' EventStartSetting and EventEndSetting skip their save and restore so chained events share
    ''' one screen backup.
    ''' </summary>
    Private NextEventFlag As Boolean
    Private EventBGM As String '現在再生中のBGMを保持するフィールド
    ''' <summary>
    ''' One row per choice: column 0 is the text shown, column 1 is the label jumped to when it is
    ''' picked.
    ''' </summary>
    Private SelectStr(,) As String   '選択肢の数値と文字列を保持する格子状配列変数
    Private SelectStrSize() As Size   '選択肢の描画サイズを保持する配列変数
    Private SelectStrPoint() As Point '選択肢の描画座標を保持する配列変数
    Private ChoiceSelectNo As Int16    '選択している選択肢インデックス
    Private SelectFlag As Boolean      '選択肢使用中フラグ
    Private SelectBlink As Boolean     '選択肢描画エフェクト用点滅フラグ
    Private BlinkCount As Integer      '点滅カウント
    Private MW_RectColor As Color      '選択肢用使用矩形の色を保持するフィールド
    ''' <summary>
    ''' TempStandPic_ZOrder(position) holds that stand position's layer, where 2 is on top.
    ''' StandPic_ZOrder(layer) is the inverse and holds the position drawn at that layer. Positions
    ''' follow StandPic: 0 centre, 1 left, 2 right.
    ''' </summary>
    Private TempStandPic_ZOrder(2) As Integer 'キャラクター立ち絵の表示優先順位保持用配列（一時保存用）
    Private StandPic_ZOrder(2) As Integer 'キャラクター立ち絵の表示優先順位保持用配列
    Private StandPicFlag(2) As Boolean '立ち絵表示フラグ
    ''' <summary>
    ''' Holds one "event//route$$" entry per event, built in Load and searched by EventProcessing.
    ''' </summary>
    Private RouteSetting As String  'イベントルート設定保持文字列
    ''' <summary>
    ''' Rows filled by SetEventReq: column 0 is a life threshold and column 1 an event name, tested
    ''' in order by DrawNextQuestionTimer.
    ''' </summary>
    Private WinEventReq(,) As String 'イベントリクエストの設定を保持するフィールド
    Private LoseEventReq(,) As String
    Private CountDownIndex As Integer 'カウントダウンエフェクト実行中のカウンタ変数
    Private QuestionNo As Integer     '問題リストのインデックス変数
    Private InputPos As Integer       'インプットワンドウの入力位置
    Private InputState As Boolean    'インプットワンドウのキー入力受付中フラグ
    Private QuestionErrCount As Int16 '連続問題設定エラーカウンタ
    ''' <summary>
    ''' Also used as the index into QuakeEffect, so 0 picks the failure setting and 1 the success
    ''' setting.
    ''' </summary>
    Private EffectsGiven As Int16     '入力成功(1)・失敗(0)の効果状況を保持する変数
    Private WinPicFlag, LosePicFlag As Boolean 'グラフィック表示成功時フラグ
    Private WinFacePicFlag, LoseFacePicFlag As Boolean 'グラフィック表示成功時フラグ
    Private CountDownItem() As String 'カウントダウンエフェクト設定のリストを保持する配列変数
    ''' <summary>
    ''' Index 1 is the success quake and index 0 the failure quake, matching EffectsGiven.
    ''' </summary>
    Private QuakeEffect(1) As Boolean  '使用画像のエフェクト実行時フラグ
    Private P_LifeValue As Integer    'プレイヤーライフ値を管理するフィールド
    Private C_LifeValue As Integer    'コンピューターライフ値を管理するフィールド
    Private LifeGauge_Size As Size    'ライフ値ゲージのサイズを保持するフィールド
    Private AllInputCount As Integer  'ゲーム中すべてのキーボード入力カウント
    Private InputCount As Integer     '正解したキーボード入力カウント
    Private MissCount As Integer      'キーボード入力ミスカウント
    Private DefQuestion As String     'カスタムセッティング時の指定問題名を保持する文字列
    ''' <summary>
    ''' A shuffled list of question indices; QuestionNo walks through it, and Kana, Question and
    ''' Roman are read at RndInt(QuestionNo).
    ''' </summary>
    Private RndInt() As Int32         'ランダム数値要素配列変数
    Private Kana() As String          '問題の表記（仮名）要素保持格子状配列変数
    Private Question() As String      '問題の説明要素保持格子状配列変数
    Private Roman() As String         '問題の表記（ローマ字）要素保持格子状配列変数
    Private KanaStr, QuestionStr, RomanStr As String 'インプットワンドウで使用している問題の文字列保持文字列変数
    Private KanaStr_Point, QuestionStr_Point, RomanStr_Point As Point 'インプットワンドウの文字列表示座標を保持する変数
    Private RomanStr_Size As Size
    ''' <summary>
    ''' These times count InputRemainingTimer ticks, one unit per tick. The limit of a question is
    ''' its roman length times CharInputLimitTime, for example 6 × 50 = 300.
    ''' </summary>
    Private TypeMissSubTime As Int32      'タイプミス発生時に減らす制限時間を保持する変数
    Private CharInputLimitTime As Integer '1文字当たりの制限時間を保持する変数
    Private InputLimitTime As Integer     '問題単位での制限時間を保持する変数
    Private InputRemainingTime As Integer '問題単位での残り時間を保持する変数
    Public LimitBarPic_Size As Size       '残り時間ゲージのサイズを保持する変数
    Private InputWnd_Point As Point       'ゲームプレビュー時のインプットワンドウの座標を保持するフィールド
    Private InputWnd_Size As Size         'ゲームプレビュー時のインプットワンドウのサイズを保持するフィールド
    Private IPW_Margin As Integer         'インプットワンドウ内の文字列の四隅からの間隔を保持する変数
    Private IPW_FontColor As Color        '入力する文字の色を保持するフィールド
    Private IPW_TypeMissColor As Color    'インプットワンドウのタイプミスカラーを保持するフィールド
    Private IPW_AfterColor As Color       'インプットワンドウの入力済み文字列のカラーを保持するフィールド
    Private IPW_ShadowColor As Color      'インプットワンドウの影の色を保持するフィールド
    ''' <summary>
    ''' Load packs these arrays with the configured slots only and keeps at least one entry, so a
    ''' random index over their length always finds a message and voice pair.
    ''' </summary>
    Private WinMsg As String()            '入力成功時のメッセージ用文字列を保持する要素数３の配列
    Private WinVoice As String()          '入力成功時の音声ファイルパスを保持する要素数３の配列
    Private LoseMsg As String()           '入力失敗時のメッセージ用文字列を保持する要素数３の配列
    Private LoseVoice As String()         '入力失敗時の音声ファイルパスを保持する要素数３の配列
    ''' <summary>
    ''' When PrevEventName is Nothing, Load runs the opening event. When PrevLabel is not Nothing,
    ''' the event starts at that label, ignores the routes, and the preview closes where the script
    ''' ends.
    ''' </summary>
    Protected PrevEventName As String     'イベントプレビュー（EventPrevForm）で実行するイベント名
    Protected PrevLabel As String         'イベントプレビューで実行を開始するラベル名（ゲームプレビューではNothing）

    ''' <summary>
    ''' Only stores the arguments; every control, image and data setup waits for the Load event.
    ''' </summary>
    Public Sub New(ByVal _CharIndex As Int16, ByVal _EventFlag As Boolean, ByVal _ps As ProjectSetting)

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        EventFlag = _EventFlag
        ps = _ps
    End Sub

    'プレビューフォームロード時
    Private Sub GamePrevForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty GameTittle leaves the designer's caption in place.
        If ps.GameTittle <> "" Then
            Me.Text = ps.GameTittle
        End If
        ' The string "Nothing" marks an unset file path throughout the settings. An icon file that
        ' fails to load only shows an error box, and the form keeps its current icon.
        If ps.IconImg <> "Nothing" And My.Computer.FileSystem.FileExists(ps.IconImg) Then
            Try
                Me.Icon = New Icon(ps.IconImg)
            Catch ex As Exception
                MessageBox.Show(MainForm.GetFileName(ps.IconImg, True) & " はアイコンとして使用できるピクチャではありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        '必要なコントロールのペアレントの設定
        MainPic.Controls.Add(InputWndPic)
        ' These overlays become children of MainPic, so their locations are relative to MainPic,
        ' which is placed at the client origin by SetGamePrevFormCtrlProperty.
        InputWndPic.Controls.Add(LimitBarPic)
        MainPic.Controls.Add(MsgWndPic)
        MainPic.Controls.Add(FacePic)
        MainPic.Controls.Add(C_LifeGaugeBgPic)
        C_LifeGaugeBgPic.Controls.Add(C_LifeGaugePic)
        C_LifeGaugePic.Visible = True
        ' P_LifeMode 0 shows the player's life as a gauge with name plates. Any other mode uses
        ' icons, where P_LifeOpt 0 means one icon plus a "×count" label and any other value means
        ' one icon per life.
        If ps.P_LifeMode = 0 Then
            MainPic.Controls.Add(P_LifeGaugeBgPic)
            P_LifeGaugeBgPic.Controls.Add(P_LifeGaugePic)
            P_LifeGaugePic.Visible = True
            MainPic.Controls.Add(P_NamePic)
            MainPic.Controls.Add(C_NamePic)
        ElseIf ps.P_LifeOpt = 0 Then
            MainPic.Controls.Add(LifeCountPic)
        End If
        ' The order of this array gives the position numbers used by stand picture commands and
        ' the Z-order arrays: 0 centre, 1 left, 2 right.
        StandPic = New PictureBox() {CenterStandPic, LeftStandPic, RightStandPic}
        'プレイヤーライフ数分のライフコントロールの設定と追加
        If ps.P_LifeMode = 1 Then
            ' Layout is suspended while the icon boxes are created and added, then resumed without
            ' an immediate layout pass.
            Me.SuspendLayout()
            If ps.P_LifeOpt = 0 Then
                ReDim P_LifePic(0)
                MakePictureBox(P_LifePic(0), "P_LifePic_", 0)
            Else
                ' One icon per life, for example P_Life 3 gives P_LifePic(0) to P_LifePic(2).
                ReDim P_LifePic(ps.P_Life - 1)
                For i As Integer = 0 To ps.P_Life - 1
                    MakePictureBox(P_LifePic(i), "P_LifePic_", i)
                Next
            End If
            ' MakePictureBox makes each icon hidden at 30×30. P_LifePic must exist before
            ' SetGamePrevFormCtrlProperty runs below, because that sub sizes every icon from
            ' MainForm.MC_LifePic.
            MainPic.Controls.AddRange(P_LifePic)
            Me.ResumeLayout(False)
        End If
        'コントロールのプロパティの設定
        SetGamePrevFormCtrlProperty()
        'MsgDrawクラスのインスタンスの初期化
        md_MsgWnd = New MsgDraw(MsgWndPic, MainForm.MW_FramePic)
        'サウンドクラスのインスタンス初期化
        ms = New MciSound(ps)
        'Romanクラスのインスタンス化
        mr = New MakeRoman
        'フォントのプロパティの設定と指定
        Dim IPW_FontSize As Integer
        Dim Margin_Size As Integer
        ' Sizes follow the screen height: 480 gives a 10 point font and 12 pixel margin, 600 gives
        ' 13 and 15, and any other height gives 16 and 19. The kana font is 60 percent rounded, so
        ' 6, 8 or 10 points.
        If ps.Resol_Height = 480 Then
            IPW_FontSize = 10
            Margin_Size = 12
        ElseIf ps.Resol_Height = 600 Then
            IPW_FontSize = 13
            Margin_Size = 15
        Else
            IPW_FontSize = 16
            Margin_Size = 19
        End If
        IPW_Font = New Font("MS UI Gothic", IPW_FontSize, FontStyle.Bold)
        IPW_KanaFont = New Font("MS UI Gothic", CInt(IPW_FontSize * 0.6), FontStyle.Regular)
        Life_Font = New Font("MS UI Gothic", IPW_FontSize, ps.LifeFontStyle)
        'インプットワンドウのフォント四隅からの間隔（マージン）の設定
        IPW_Margin = Margin_Size
        'メッセージボックスの背景、フォントプロパティの設定
        MsgWndPic.BackColor = MainForm.MC_MsgWndPic.BackColor
        ' The message window and the input window share Margin_Size, which is why
        ' DrawCountDownEffect can use md_MsgWnd.MW_Margin where IPW_Margin would give the same
        ' value.
        md_MsgWnd.MW_Margin = Margin_Size
        md_MsgWnd.fnt = New Font("MS UI Gothic", IPW_FontSize, ps.MW_FontStyle)
        md_MsgWnd.FontColor = Color.FromArgb(ps.MW_FontColor_A, ps.MW_FontColor_R, ps.MW_FontColor_G, ps.MW_FontColor_B)
        md_MsgWnd.ShadowOpt = ps.MW_ShadowOpt
        md_MsgWnd.ShadowColor = Color.FromArgb(ps.MW_ShadowColor_A, ps.MW_ShadowColor_R, ps.MW_ShadowColor_G, ps.MW_ShadowColor_B)
        '矩形オプションの色の設定
        MW_RectColor = Color.FromArgb(ps.MW_RectColor_A, ps.MW_RectColor_R, ps.MW_RectColor_G, ps.MW_RectColor_B)
        ' Called after the font, colours and shadow are set, so the empty window is drawn with the
        ' final settings.
        md_MsgWnd.DrawMsgStr("")
        'インプットワンドウの背景、フォントプロパティの設定
        InputWndPic.BackColor = MainForm.MC_InputWndPic.BackColor
        ' Colours are built from the separate ARGB components stored in the settings, as are the
        ' message and rectangle colours above.
        IPW_FontColor = Color.FromArgb(ps.IPW_FontColor_A, ps.IPW_FontColor_R, ps.IPW_FontColor_G, ps.IPW_FontColor_B)
        IPW_TypeMissColor = Color.FromArgb(ps.IPW_TypeMissColor_A, ps.IPW_TypeMissColor_R, ps.IPW_TypeMissColor_G, ps.IPW_TypeMissColor_B)
        IPW_AfterColor = Color.FromArgb(ps.IPW_AfterColor_A, ps.IPW_AfterColor_R, ps.IPW_AfterColor_G, ps.IPW_AfterColor_B)
        IPW_ShadowColor = Color.FromArgb(ps.IPW_ShadowColor_A, ps.IPW_ShadowColor_R, ps.IPW_ShadowColor_G, ps.IPW_ShadowColor_B)
        '残り時間ゲージの背景、枠のスタイルの設定の設定
        LimitBarPic.BackColor = MainForm.MC_LimitBarPic.BackColor
        LimitBarPic.BorderStyle = ps.LimitBarBorderStyle
        'ライフのゲージの背景と枠のスタイルの設定
        C_LifeGaugeBgPic.BackColor = MainForm.MC_C_LifeGaugeBgPic.BackColor
        C_LifeGaugeBgPic.BorderStyle = ps.LifeBorderStyle
        C_LifeGaugePic.BackColor = MainForm.MC_C_LifeGaugePic.BackColor
        'プレイヤーのライフゲージの背景、枠のスタイルの設定
        If ps.P_LifeMode = 0 Then
            P_LifeGaugeBgPic.BackColor = MainForm.MC_P_LifeGaugeBgPic.BackColor
            P_LifeGaugeBgPic.BorderStyle = ps.LifeBorderStyle
            P_LifeGaugePic.BackColor = MainForm.MC_P_LifeGaugePic.BackColor
        Else
            ' Each life icon gets its own stretched copy of MainForm.TempLifePic.
            ImageCopy(MainForm.TempLifePic, P_LifePic(0))
            If ps.P_LifeOpt = 1 Then
                For i As Integer = 1 To ps.P_Life - 1
                    ImageCopy(MainForm.TempLifePic, P_LifePic(i))
                Next
            End If
        End If
        '画面のグラフィック設定と復元
        ImageCopy(MainForm.TempMainPic(CharIndex), MainPic)
        '失敗成功時のメイン画面のセットとデータの保持、フェイス画像が存在する場合、読み込み
        WinPicFlag = PictureDraw.PrevLoadPicture(WinPic, ps.WinImg(CharIndex))
        LosePicFlag = PictureDraw.PrevLoadPicture(LosePic, ps.LoseImg(CharIndex))
        '失敗成功時のフェイス画像のセットとデータの保持、フェイス画像が存在する場合、読み込み
        If ps.FacePic_UnEnabled = False Then
            ' The starting face image is copied before the success and failure faces are loaded,
            ' and none of this happens when face images are disabled.
            ImageCopy(MainForm.TempFacePic(CharIndex), FacePic)
            WinFacePicFlag = PictureDraw.PrevLoadPicture(WinFacePic, ps.WinfaceImg(CharIndex))
            LoseFacePicFlag = PictureDraw.PrevLoadPicture(LoseFacePic, ps.LoseFaceImg(CharIndex))
        End If
        'メッセージボックス内容表示
        MsgWndPic.Visible = True
        'フェイス画像表示
        If ps.FacePic_UnEnabled = False Then FacePic.Visible = True
        'カスタムセッティングするキーの問題リストを格納する
        Dim EndFlag As Boolean = False '終端フラグ
        ' Each question entry is split at "$$" into list lines between "<question name>" and
        ' "</question name>". Only text followed by "$$" becomes a line, so "a$$b$$" gives "a" and
        ' "b", and any text after the last "$$" is dropped.
        Dim AllStr As String 'データ保持変数
        Dim TagPoint As Integer 'タグポインタ保持
        For i As Integer = 0 To ps.QuestionName.Length - 1
            '問題リストをダブルリストに格納
            QuestionList.Items.Add("<question " & ps.QuestionName(i) & ">")
            AllStr = ps.QuestionData(i)
            EndFlag = False
            While EndFlag = False
                TagPoint = AllStr.IndexOf("$$")
                If TagPoint > -1 Then
                    QuestionList.Items.Add(AllStr.Remove(TagPoint))
                    AllStr = AllStr.Substring(TagPoint + 2)
                ElseIf TagPoint = -1 Then
                    EndFlag = True
                End If
            End While
            QuestionList.Items.Add("</question " & ps.QuestionName(i) & ">")
        Next
        'カスタムセッティングで指定された問題を読み込み
        DefQuestion = ps.DefQuestion(CharIndex)
        ' Finds the opening marker of the character's chosen question set and passes the index of
        ' its first question line. When no marker matches, no question data is read here.
        For i As Integer = 0 To QuestionList.Items.Count - 1
            If "<question " & DefQuestion & ">" = CStr(QuestionList.Items(i)) Then
                'iは現在のリストインデックス
                ReadQuestionData(DefQuestion, (i + 1))
                Exit For
            End If
        Next
        'タイプミス発生時の減制限時間をロード
        TypeMissSubTime = ps.TypeMissSubTime(CharIndex)
        'キャラクタ毎の入力制限時間の設定
        CharInputLimitTime = ps.InputLimitTime(CharIndex)
        '問題表示の間隔（ミリ秒単位）の設定
        DrawNextQuestionTimer.Interval = ps.QuestionInterval
        'カウントダウン表示の間隔（ミリ秒単位）の設定
        CountDownEffectTimer.Interval = ps.CountDownInterval
        'ボイス再生カウントをセット
        Dim V_Count As Integer = 0
        'インプットワンドウ勝利時のメッセージ&ボイスデータをロード
        For i As Integer = 0 To 2
            If ps.WinMsg(CharIndex)(i) <> "" Or ps.WinVoice(CharIndex)(i) <> "Nothing" Then
                ReDim Preserve WinMsg(V_Count), WinVoice(V_Count)
                WinMsg(V_Count) = ps.WinMsg(CharIndex)(i)
                WinVoice(V_Count) = ps.WinVoice(CharIndex)(i)
                V_Count += 1
            End If
        Next
        ' With nothing configured, a single empty message and the "Nothing" voice stand in, so
        ' later random picks have an entry.
        If V_Count = 0 Then
            ReDim WinMsg(0), WinVoice(0)
            WinMsg(0) = "" : WinVoice(0) = "Nothing"
        End If
        V_Count = 0
        'インプットワンドウ失敗時のメッセージ&ボイスデータをロード
        For i As Integer = 0 To 2
            If ps.LoseMsg(CharIndex)(i) <> "" Or ps.LoseVoice(CharIndex)(i) <> "Nothing" Then
                ReDim Preserve LoseMsg(V_Count), LoseVoice(V_Count)
                LoseMsg(V_Count) = ps.LoseMsg(CharIndex)(i)
                LoseVoice(V_Count) = ps.LoseVoice(CharIndex)(i)
                V_Count += 1
            End If
        Next
        If V_Count = 0 Then
            ReDim LoseMsg(0), LoseVoice(0)
            LoseMsg(0) = "" : LoseVoice(0) = "Nothing"
        End If
        V_Count = 0
        'カウントダウンアイテムのロード
        Select Case ps.CountDownEffect
            ' CountDownEffect 1 collects the non-empty countdown texts and 2 the configured image
            ' paths. Any other value leaves CountDownItem unset, and IPW_EffectTimer then skips
            ' the countdown.
            Case 1
                For i As Integer = 0 To 3
                    If ps.CountDownText(i) <> "" Then
                        ReDim Preserve CountDownItem(V_Count)
                        CountDownItem(V_Count) = ps.CountDownText(i)
                        V_Count += 1
                    End If
                Next
                If V_Count = 0 Then
                    ReDim CountDownItem(0)
                    CountDownItem(0) = ""
                End If
            Case 2
                For i As Integer = 0 To 3
                    If ps.CountDownImg(i) <> "Nothing" Then
                        ReDim Preserve CountDownItem(V_Count)
                        CountDownItem(V_Count) = ps.CountDownImg(i)
                        V_Count += 1
                    End If
                Next
                If V_Count = 0 Then
                    ReDim CountDownItem(0)
                    CountDownItem(0) = "Nothing"
                End If
        End Select
        '成功、失敗時のエフェクトの有無の設定
        QuakeEffect(1) = ps.WinQuakeEffect
        QuakeEffect(0) = ps.LoseQuakeEffect
        ' Starting state before any question: no choices shown, input closed, no swallowed key and
        ' all counters zero.
        SelectFlag = False       '選択肢表示中フラグに表示していない事を表すFalseを設定
        MsgWndDrawFlag = True 'メッセージウィンドウ描画と問題開始フラグにTrueを設定
        InputState = False       'インプットワンドウ入力受付中フラグに入力停止中をあらわすFalseを設定
        PressKeyCancel = False     'キー押下無効中フラグのクリア
        QuestionNo = 0 'インプットワンドウ問題番号をクリア
        InputPos = 0   'インプットワンドウ位置をクリア
        AllInputCount = 0 'キーボード総入力カウントをクリア
        InputCount = 0    'キーボード成功入力カウントをクリア
        MissCount = 0     'キーボードミス入力カウントをクリア
        ' Event mode resets the three stand pictures, loads the event scripts and request tables,
        ' saves the screen and runs the first event. Without events the round starts at once.
        If EventFlag = True Then 'イベントを利用する場合、設定を行いオープニングイベントを実行
            For i As Integer = 0 To 2
                TempStandPic_ZOrder(i) = i '一時キャラクター立ち絵優先レイヤー設定（保持用）
                StandPic_ZOrder(i) = i '立ち絵優先レイヤー設定（プレビュー用）
                StandPicFlag(i) = False '立ち絵表示フラグをクリア
                ' Each stand box gets a blank bitmap of its size, so ReDrawStandPic can draw all
                ' three layers even before a picture is loaded.
                PictureBoxImgFormat(StandPic(i)) '立ち絵表示用ピクチャーボックスの描画クリア
            Next
            ' Same "$$" splitting as the questions, wrapped in "<event name>" and "</event name>"
            ' markers, in ps.EventName order.
            For i As Integer = 0 To ps.EventName(CharIndex).Length - 1
                'イベントをダブルリストに格納
                EventScript.Items.Add("<event " & ps.EventName(CharIndex)(i) & ">")
                AllStr = ps.EventScript(CharIndex)(i)
                EndFlag = False
                While EndFlag = False
                    TagPoint = AllStr.IndexOf("$$")
                    If TagPoint > -1 Then
                        EventScript.Items.Add(AllStr.Remove(TagPoint))
                        AllStr = AllStr.Substring(TagPoint + 2)
                    ElseIf TagPoint = -1 Then
                        EndFlag = True
                    End If
                End While
                EventScript.Items.Add("</event " & ps.EventName(CharIndex)(i) & ">")
            Next
            'イベントの管理者情報を設定し、イベント所在配列変数に格納
            SetEventAdminInfo()
            'イベントルート設定の設定
            RouteSetting = ""
            ' Entries keep the event order, for example event "A" with route "R" adds "A//R$$".
            For i As Integer = 0 To ps.EventName(CharIndex).Length - 1
                RouteSetting &= ps.EventName(CharIndex)(i) & "//" & ps.RouteSetting(CharIndex)(i) & "$$"
            Next
            'イベントリクエスト設定の取得
            SetEventReq(WinEventReq, ps.WinEventReq(CharIndex))
            ' Must follow SetEventAdminInfo is not required here, but both request tables must be
            ' filled before DrawNextQuestionTimer first runs with EventFlag True.
            SetEventReq(LoseEventReq, ps.LoseEventReq(CharIndex))
            'ゲームオーバー時の移行画像指定
            If ps.GameOverOpt = False Then
                ' GameOverOpt False takes one common game over image; True takes the character's
                ' own.
                PictureDraw.PrevLoadPicture(GameOverPic, ps.GO_CommonImg)
            Else
                PictureDraw.PrevLoadPicture(GameOverPic, ps.GO_CharImg(CharIndex))
            End If
            ' Request indices start at the first row of each table, and no event is running or
            ' chained yet.
            WinReqIndex = 0 '成功時のリクエストイベントインデックス変数をクリア
            LoseReqIndex = 0 '失敗時のリクエストイベントインデックス変数をクリア
            EventShowFlag = False 'イベント実行中フラグをクリア
            NextEventFlag = False
            EventBGM = "Nothing"
            ' BackupMainPic is the screen that GameStartSetting restores after the opening.
            ' TempMainPic is the background that ReDrawStandPic layers stand pictures onto.
            ImageCopy(MainPic, BackupMainPic) 'メイン画像を保持
            ImageCopy(MainPic, TempMainPic) 'メイン画像を保持（リフレッシュ用）
            If ps.FacePic_UnEnabled = False Then
                ImageCopy(FacePic, BackupFacePic)
            End If
            'オープニングイベントの実行（イベントプレビューでは指定されたイベントを指定されたラベルから実行）
            Dim EndFlg As Boolean = EventProcessing(If(PrevEventName, "オープニング"), PrevLabel)
            ' True means the event finished or could not run without pausing, so the round starts
            ' now. False means it waits for a click or choice, and KeyDown, MsgWndPic_MouseUp or
            ' SelectEffectTimer start the round later.
            If EndFlg = True Then
                'メッセージウィンドウの描画中に設定されている場合、解除する
                If md_MsgWnd.MW_Drawing = True Then
                    ' Stops any message still being typed out so it does not keep drawing after
                    ' the round has begun.
                    md_MsgWnd.DrawMsgTimer.Enabled = False
                    md_MsgWnd.MW_Drawing = False
                End If
                GameStartSetting()
            End If
        Else 'イベント使用しない場合
            ' Without events, nothing needs saving and the round starts at once.
            GameStartSetting() 'ゲームの設定を実行
        End If
    End Sub

    'プレビューフォームのクローズ時
    Private Sub GamePrevForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' PrevExit sets PrevExitFlag first, so a normal end closes without this prompt. Escape and
        ' the close box go through the question instead.
        If PrevExitFlag = False Then
            Dim res As DialogResult = MessageBox.Show("プレビューを中断しますか？", "中断", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If res = Windows.Forms.DialogResult.OK Then
                ' On OK all sound and every game timer stop before the fonts are disposed, so no
                ' tick can draw with a disposed font.
                ms.BGM_Stop() : ms.SE_Stop() : ms.Voice_Stop()
                md_MsgWnd.DrawMsgTimer.Enabled = False
                SelectEffectTimer.Enabled = False
                IPW_EffectTimer.Enabled = False
                CountDownEffectTimer.Enabled = False
                QuakeEffectTimer.Enabled = False
                WaitNextQuestionTimer.Enabled = False
                DrawNextQuestionTimer.Enabled = False
                InputRemainingTimer.Enabled = False
                IPW_Font.Dispose()
                IPW_KanaFont.Dispose()
                Life_Font.Dispose()
            ElseIf res = Windows.Forms.DialogResult.Cancel Then
                ' Cancel keeps the form open and the preview running.
                e.Cancel = True
            End If
        End If
    End Sub

    'フォームキーダウン時処理
    Private Sub GamePrevForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Stops repeated KeyDown events from a held key until KeyUp clears PressKey.
        If PressKey = True Then Exit Sub 'キーが押されている場合、処理終了
        If e.KeyCode = Keys.Escape Then 'キーがESCの場合終了
            Me.Close() : Exit Sub
        End If
        PressKey = True '処理中でない時の設定
        ' While choices are shown, arrow keys move the selection and Enter confirms it; typing and
        ' message keys are ignored.
        If SelectFlag = True Then '選択肢使用中の場合
            ' Keys are ignored during the confirm blink, so ChoiceSelectNo stays fixed until the
            ' jump.
            If SelectEffectTimer.Enabled = True Then Exit Sub '効果音再生中の場合は処理終了
            If e.KeyCode = Keys.Down Then
                ' The selection stays within 0 to the last choice. Down from -1, meaning nothing
                ' selected, picks choice 0; Up from -1 does nothing.
                If ChoiceSelectNo + 1 <= SelectStr.GetLength(0) - 1 Then
                    ChoiceSelectNo += 1
                    DrawSelectStrRect()
                End If
            ElseIf e.KeyCode = Keys.Up Then
                If ChoiceSelectNo - 1 >= 0 Then
                    ChoiceSelectNo -= 1
                    DrawSelectStrRect()
                End If
            ElseIf e.KeyCode = Keys.Enter Then
                ' Enter confirms only when a choice is selected. BlinkCount 3 starts the four-step
                ' blink in SelectEffectTimer.
                If ChoiceSelectNo > -1 Then
                    ms.SE_Play(ps.ClickSE)
                    BlinkCount = 3
                    SelectEffectTimer.Enabled = True
                End If
            End If
        Else '選択肢使用中でない場合
            If e.KeyCode = Keys.Enter Then
                ' Enter during an event message either finishes the message being typed, by
                ' setting MW_Cancel, or resumes the script after it.
                If md_MsgWnd.MW_Drawing = True Then '文字描画中の場合
                    md_MsgWnd.MW_Cancel = True
                Else '文字描画中でない場合
                    ' Stops any voice of the current message before the script moves on.
                    ms.Voice_Stop()
                    If EventShowFlag = True Then
                        ' ScriptProcessing returns True when the event has ended. The event name
                        ' then decides what follows: the opening starts the round, the ending or
                        ' game over closes the preview, and any other event restores the battle
                        ' and draws the next question.
                        Dim EndFlg As Boolean = ScriptProcessing()
                        If EndFlg = True Then 'EndFlgがTrueの場合、描画中なら停止し次の判断へ移行
                            'メッセージウィンドウの描画中に設定されている場合、解除する
                            If md_MsgWnd.MW_Drawing = True Then
                                md_MsgWnd.DrawMsgTimer.Enabled = False
                                md_MsgWnd.MW_Drawing = False
                            End If
                            If ExeEventName = "オープニング" Then
                                GameStartSetting()
                            ElseIf ExeEventName = "エンディング" Or ExeEventName = "ゲームオーバー" Then
                                PrevExit()
                            Else
                                EventEndSetting()
                                DrawNextQuestion()
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    'フォームキーアップ時処理
    Private Sub GamePrevForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Releasing any key lets the next KeyDown act again.
        If PressKey = True Then PressKey = False
    End Sub

    'プレビューフォームコントロール作成
    Private Sub MakePictureBox(ByRef p As PictureBox, ByVal pName As String, ByVal pTag As Integer)
        'ピクチャーボックスコントロールの設定
        p = New PictureBox
        ' p is ByRef, so the new box lands in the caller's array slot. For example name
        ' "P_LifePic_" and tag 2 give "P_LifePic_2" with Tag 2.
        p.Name = pName & pTag
        p.BackColor = Color.Transparent
        p.SizeMode = PictureBoxSizeMode.StretchImage
        p.Location = New Point(0, 0)
        p.Size = New Size(30, 30)
        p.Tag = pTag
        p.Visible = False
    End Sub

    '指定されたピクチャーボックスの描画を消去し、設定を行う処理
    Private Sub PictureBoxImgFormat(ByVal p As PictureBox)
        ' Gives p a blank bitmap of its current size. The Graphics object is created and disposed
        ' without drawing anything.
        p.Refresh()
        p.Image = New Bitmap(p.Width, p.Height)
        Dim g As Graphics = Graphics.FromImage(p.Image)
        g.Dispose()
    End Sub

    '画像コピー処理
    Private Sub ImageCopy(ByVal p1 As PictureBox, ByVal p2 As PictureBox)
        ' Draws p1's image stretched to p2's size into a new bitmap of its own, so later drawing
        ' on p2 leaves p1's image unchanged. p1 must already hold an image.
        p2.Refresh()
        p2.Image = New Bitmap(p2.Width, p2.Height)
        Dim g As Graphics = Graphics.FromImage(p2.Image)
        g.DrawImage(p1.Image, 0, 0, p2.Width, p2.Height)
        g.Dispose()
    End Sub

    'Width　Height Left Topのコントロールのプロパティー設定の関数
    Public Shared Sub SetPictureBoxProperty(ByVal p As PictureBox, ByVal Width As Integer, ByVal Height As Integer, ByVal Left As Integer, ByVal Top As Integer)
        ' Sets size and location in one call; the layout code uses it for every box it places.
        p.Size = New Size(Width, Height)
        p.Location = New Point(Left, Top)
    End Sub

    'プレビューフォームのコントロールのサイズと位置の設定
    Private Sub SetGamePrevFormCtrlProperty()
        ' The preview is the game screen at its real size. Its windows, face frame and life
        ' display take the sizes and places of the battle tab's MC_ controls, which MainForm has
        ' laid out for ps's screen size and its ScreenScale (SetGameFormCtrlProperty).
        Me.ClientSize = New Size(ps.Resol_Width, ps.Resol_Height)
        '画面と画面保持用のピクチャーボックス
        For Each p As PictureBox In New PictureBox() {MainPic, TempMainPic, BackupMainPic, QuakeBgPic, WinPic, LosePic, GameOverPic}
            ' The full-screen boxes all take the screen size at the origin, so ImageCopy between
            ' them copies at one-to-one scale.
            SetPictureBoxProperty(p, ps.Resol_Width, ps.Resol_Height, 0, 0)
        Next
        With MainForm
            'インプットワンドウ（表示エフェクトはこのサイズと座標まで広がる）
            InputWnd_Size = .MC_InputWndPic.Size
            ' InputWnd_Size and InputWnd_Point record the final window rectangle, which the
            ' opening effect in IPW_EffectTimer grows toward.
            InputWnd_Point = .MC_InputWndPic.Location
            SetPictureBoxProperty(InputWndPic, InputWnd_Size.Width, InputWnd_Size.Height, InputWnd_Point.X, InputWnd_Point.Y)
            'メッセージウィンドウ
            SetPictureBoxProperty(MsgWndPic, .MC_MsgWndPic.Width, .MC_MsgWndPic.Height, .MC_MsgWndPic.Left, .MC_MsgWndPic.Top)
            'フェイス画像と成功・失敗・保持用のフェイス画像
            For Each p As PictureBox In New PictureBox() {FacePic, BackupFacePic, WinFacePic, LoseFacePic}
                SetPictureBoxProperty(p, .MC_FacePic.Width, .MC_FacePic.Height, .MC_FacePic.Left, .MC_FacePic.Top)
            Next
            ' Gauges fill their background box as on the battle tab; their width is
            ' LifeGauge_Size.Width times the life ratio, and the name plates are as wide.
            LifeGauge_Size = .MC_C_LifeGaugeBgPic.Size
            ' The coloured gauges sit at 0,0 inside their background boxes at full width. Life
            ' losses then narrow them.
            SetPictureBoxProperty(C_LifeGaugeBgPic, LifeGauge_Size.Width, LifeGauge_Size.Height, .MC_C_LifeGaugeBgPic.Left, .MC_C_LifeGaugeBgPic.Top)
            SetPictureBoxProperty(C_LifeGaugePic, LifeGauge_Size.Width, LifeGauge_Size.Height, 0, 0)
            If ps.P_LifeMode = 0 Then
                SetPictureBoxProperty(P_LifeGaugeBgPic, LifeGauge_Size.Width, LifeGauge_Size.Height, .MC_P_LifeGaugeBgPic.Left, .MC_P_LifeGaugeBgPic.Top)
                SetPictureBoxProperty(P_LifeGaugePic, LifeGauge_Size.Width, LifeGauge_Size.Height, 0, 0)
                SetPictureBoxProperty(P_NamePic, .MC_P_NamePic.Width, .MC_P_NamePic.Height, .MC_P_NamePic.Left, .MC_P_NamePic.Top)
                SetPictureBoxProperty(C_NamePic, .MC_C_NamePic.Width, .MC_C_NamePic.Height, .MC_C_NamePic.Left, .MC_C_NamePic.Top)
            Else
                'ライフアイコンとライフ数
                For i As Integer = 0 To P_LifePic.Length - 1
                    ' Each icon takes the rectangle of the matching MainForm.MC_LifePic, so
                    ' MainForm must have at least as many of those as P_LifePic has entries.
                    SetPictureBoxProperty(P_LifePic(i), .MC_LifePic(i).Width, .MC_LifePic(i).Height, .MC_LifePic(i).Left, .MC_LifePic(i).Top)
                Next
                SetPictureBoxProperty(LifeCountPic, .MC_LifeCountPic.Width, .MC_LifeCountPic.Height, .MC_LifeCountPic.Left, .MC_LifeCountPic.Top)
            End If
        End With
        ' Stand pictures share one size and stand on the bottom edge: centre, left edge, right
        ' edge.
        With ps.StandImg_Size
            ' The centre X is half the screen minus half the picture, for example 800 / 2 − 300 /
            ' 2 = 250. All three tops are the screen height minus the picture height.
            SetPictureBoxProperty(CenterStandPic, .Width, .Height, CInt(ps.Resol_Width / 2 - .Width / 2), ps.Resol_Height - .Height)
            SetPictureBoxProperty(LeftStandPic, .Width, .Height, 0, ps.Resol_Height - .Height)
            SetPictureBoxProperty(RightStandPic, .Width, .Height, ps.Resol_Width - .Width, ps.Resol_Height - .Height)
        End With
        'カウントダウン画像のサイズ
        CountDownPic.Size = ps.CountDownImg_Size
    End Sub
    '----------------------------------------------------------------------------------------------------------------

    'インプットワンドウで使用する問題データを取得する処理
    Private Sub ReadQuestionData(ByVal qName As String, ByVal i As Integer)
        '問題数の取得
        Dim Count As Integer = 0
        ' i is the index of the first question line after the "<question name>" marker. The first
        ' pass counts lines up to the matching end marker, which must exist.
        Dim j As Integer = i
        Dim EndFlag As Boolean = False
        '問題数を取得
        While EndFlag = False
            ' For example, with the marker at index 5, questions at 6 to 8 and the end marker at
            ' 9, Count becomes 3 and the arrays get indices 0 to 2.
            If "</question " & qName & ">" = CStr(QuestionList.Items(j)) Then
                EndFlag = True
            Else
                Count += 1 : j += 1
            End If
        End While
        '保持配列の設定
        ReDim Kana(Count - 1), Question(Count - 1)
        '問題数分保持配列に格納
        j = i
        ' The second pass repeats the walk and fills the arrays.
        EndFlag = False
        Count = 0
        Dim TempStr As String
        Dim tIndex As Integer
        While EndFlag = False
            If "</question " & qName & ">" = CStr(QuestionList.Items(j)) Then
                EndFlag = True
            Else
                ' Each line reads as a quoted kana text and a quoted question text joined by ",".
                ' For example, "abc","def" becomes abc","def" after the first quote is dropped,
                ' giving Kana "abc"; the remainder def" then loses its last quote, giving Question
                ' "def".
                TempStr = CStr(QuestionList.Items(j)).Substring(1)
                tIndex = TempStr.IndexOf(""",""")
                Kana(Count) = TempStr.Remove(tIndex)
                TempStr = TempStr.Substring(tIndex + 3)
                Question(Count) = TempStr.Remove(TempStr.Length - 1)
                j += 1 : Count += 1
            End If
        End While
        '通常Romanクラスを使用しており、Roman変数に仮名や導入なしなどの設定されて
        'いる問題にも対応するためRomanとKanaの要素数は一緒になる
        mr.MakeRomanStr(Kana, Roman)
        'Roman変数の要素数分の格納要素数でRndInt配列を初期化
        ReDim RndInt(Roman.Length - 1)
        ' RndInt gets one slot per roman entry and is filled with a shuffled order of the question
        ' indices.
        MakeRandomInt(RndInt.Length)
    End Sub

    'ランダム配列に数値を格納する処理
    Private Sub MakeRandomInt(ByVal MaxValue As Integer)
        ' First fills RndInt with 0 to MaxValue − 1, then swaps pairs of positions picked by two
        ' separate generators, MaxValue times. Swapping alone keeps the array a permutation, for
        ' example 0,1,2 with swaps of positions 2 and 0 gives 2,1,0. MaxValue 0 does nothing.
        Dim tempInt, tempIndex_1, tempIndex_2 As Integer
        '異なる乱数を生成
        Dim v As Integer = System.Environment.TickCount + New Random().Next(1, 10)
        '別々のインスタンスを作成
        Dim r1 As New Random()
        ' r2 is seeded with TickCount plus 1 to 9, so its sequence can differ from r1's time-based
        ' one.
        Dim r2 As New Random(v)
        '0から最大値までの、ランダムな順序の整数を生成する
        For i As Integer = 0 To MaxValue - 1
            ' Identity order first, so every index appears exactly once before the swaps.
            RndInt(i) = i
        Next
        ' Each pass swaps one position chosen by r1 with one chosen by r2; when both pick the same
        ' position, the pass changes nothing.
        For i As Integer = 0 To MaxValue - 1
            tempIndex_1 = r1.Next(MaxValue)
            tempIndex_2 = r2.Next(MaxValue)
            tempInt = RndInt(tempIndex_1)
            RndInt(tempIndex_1) = RndInt(tempIndex_2)
            RndInt(tempIndex_2) = tempInt
        Next
    End Sub


    'イベント管理者情報を設定し、イベント所在配列変数に格納する処理
    Private Sub SetEventAdminInfo()
        ' Walks EventScript once. For each "<event name>" line it records the name, collects each
        ' "<label name>" line up to the matching end marker, and jumps i past that end marker.
        Dim EventCount As Integer = ps.EventName(CharIndex).Length 'イベントのリストカウント変数
        ReDim AdminEventName(EventCount - 1), AdminLabelName(EventCount - 1), AdminLabelFlag(EventCount - 1) 'イベント管理保持用配列
        For k As Integer = 0 To EventCount - 1
            ReDim AdminLabelName(k)(0), AdminLabelFlag(k)(0)
        Next
        Dim e_Index As Integer = 0 'イベントインデックスカウンタ
        Dim st1, st2 As String 'イベント名、イベント操作用文字列
        Dim i, l_index As Integer 'イベントスクリプトカウンタ
        Dim TempLabelName As String 'ラベル名文字列
        'イベントスクリプトからイベント名を抽出し、AdminEventNameに格納
        i = 0
        ' The walk expects index i to be an event start marker each time round, which holds
        ' because Load writes the start and end markers in pairs.
        While i <= EventScript.Items.Count - 1
            st1 = CStr(EventScript.Items(i))
            If st1.IndexOf("<event ") = 0 Then
                e_Index += 1 'イベントインデックスカウント増加
                ' Seven characters are "<event " and the last one is ">", so "<event A>" gives
                ' "A".
                st2 = st1.Substring(7)
                st2 = st2.Remove(st2.Length - 1) 'イベント名抽出
                AdminEventName(e_Index - 1) = st2  'イベントインデックスカウント-1をイベント名配列インデックスに設定し名前をセット
                ' Label slots grow from the single slot made above, so the first label goes to
                ' index 0. An event with no labels keeps one entry with no name and a False flag.
                l_index = 0
                For j As Integer = i + 1 To EventScript.Items.Count - 1
                    st1 = CStr(EventScript.Items(j))
                    If st1 = "</event " & st2 & ">" Then
                        ' i moves to the line after the end marker, which is the next event's
                        ' start marker or the end of the list.
                        i = j + 1 'イベント終端コードに一致したらイベントスクリプトカウンタを置き換えループを抜ける
                        Exit For
                    End If
                    If st1.IndexOf("<label ") = 0 Then 'ラベル開始コードを検出した場合、名前抽出、i-1のインデックスの管理者情報に格納
                        l_index += 1 : ReDim Preserve AdminLabelName(e_Index - 1)(l_index - 1), AdminLabelFlag(e_Index - 1)(l_index - 1) '格子状配列変数要素数の増加
                        ' "<label " is also seven characters, so "<label L1>" gives "L1". Every
                        ' label starts not yet run.
                        TempLabelName = st1.Substring(7)
                        TempLabelName = TempLabelName.Remove(TempLabelName.Length - 1)
                        AdminLabelName(e_Index - 1)(l_index - 1) = TempLabelName
                        AdminLabelFlag(e_Index - 1)(l_index - 1) = False
                    End If
                Next
            End If
        End While
    End Sub

    'イベントリクエストの設定を保持フィールドに格納する処理
    Private Sub SetEventReq(ByRef EventReq(,) As String, ByVal Value As String)
        ' Value is read as items like "<10,EvA>,<0,EvB>". The count is the number of ">,<"
        ' separators plus one, and each item is split at its first comma into the threshold and
        ' event name, giving rows (10, EvA) and (0, EvB). EventReq is ByRef, so the caller's field
        ' is replaced.
        Dim EndFlag As Boolean = False 'スクリプト終端検出フラグ
        Dim s_index As Integer '要素数用インデックス保持変数
        Dim TagPoint As Integer 'タグポインタ保持
        Dim AllStr As String 'データ保持変数
        Dim CurrentItem As String '現在抽出中のアイテム
        'インデックス数を取得
        s_index = 0
        EndFlag = False
        AllStr = Value
        ' Counts items by consuming one ">,<" per pass; a value with no separator gives one item.
        While EndFlag = False
            TagPoint = AllStr.IndexOf(">,<")
            If TagPoint > -1 Then
                s_index += 1
                AllStr = AllStr.Substring(TagPoint + 3)
            Else
                s_index += 1
                EndFlag = True
            End If
        End While
        ReDim EventReq(s_index - 1, 1)
        'イベントリクエスト設定を取得
        Value = Value.Substring(1)
        ' Dropping the outer "<" and ">" leaves items joined only by ">,<".
        Value = Value.Remove(Value.Length - 1)
        For i As Integer = 0 To s_index - 1
            TagPoint = Value.IndexOf(">,<")
            If TagPoint > -1 Then
                CurrentItem = Value.Remove(TagPoint)
                Value = Value.Substring(TagPoint + 3)
                ' The comma search is on the item alone, so the event name may itself contain
                ' commas after the first one.
                TagPoint = CurrentItem.IndexOf(",")
                EventReq(i, 0) = CurrentItem.Remove(TagPoint)
                EventReq(i, 1) = CurrentItem.Substring(TagPoint + 1)
            Else
                TagPoint = Value.IndexOf(",")
                EventReq(i, 0) = Value.Remove(TagPoint)
                EventReq(i, 1) = Value.Substring(TagPoint + 1)
            End If
        Next
    End Sub

    'イベントの残りのライフ画像を描画する処理
    Private Sub DrawStrPic(ByVal p As PictureBox, ByVal s As String)
        ' Draws a name or count label into a fresh bitmap: a gray copy one pixel right and down,
        ' then the white text, both cut to the box width by ModificationStr.
        p.Refresh()
        p.Image = New Bitmap(p.Width, p.Height)
        Dim g As Graphics = Graphics.FromImage(p.Image)
        Dim StartX As Integer
        Dim t_Size As Size
        Dim t_ProposedSize As Size
        Dim t_Str As String
        ' Only the computer's name plate is right-aligned. For example, a 200-pixel gauge and
        ' 80-pixel text give StartX 120; text wider than the gauge starts at 0.
        If p.Name = "C_NamePic" Then
            t_Size = TextRenderer.MeasureText(g, s, Life_Font, t_ProposedSize, TextFormatFlags.NoPrefix)
            If t_Size.Width > LifeGauge_Size.Width Then t_Size.Width = LifeGauge_Size.Width
            StartX = LifeGauge_Size.Width - t_Size.Width
        Else
            StartX = 0
        End If
        'フォントの影表示
        t_Str = ModificationStr(g, Life_Font, s, p.Width)
        TextRenderer.DrawText(g, t_Str, Life_Font, New Point(StartX + 1, 1), Color.Gray, TextFormatFlags.NoPrefix)
        '表示
        t_Str = ModificationStr(g, Life_Font, s, p.Width)
        TextRenderer.DrawText(g, t_Str, Life_Font, New Point(StartX, 0), Color.White, TextFormatFlags.NoPrefix)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Removes characters from the end until the text fits, then removes one more and adds "..." to
    ''' make room for it. For example, if "ABCDEFG" first fits as "ABCDE", the result is "ABCD...".
    ''' Text that already fits comes back unchanged.
    ''' </summary>
    Private Function ModificationStr(ByVal g As Graphics, ByVal fnt As Font, ByVal s As String, ByVal DrawSize_Width As Integer) As String
        Dim CountIndex As Integer
        Dim Modification_Flag As Boolean
        Dim t_Size, t_ProposedSize As Size
        t_Size = TextRenderer.MeasureText(g, s, fnt, t_ProposedSize, TextFormatFlags.NoPrefix)
        CountIndex = s.Length - 1
        Modification_Flag = False
        While t_Size.Width > DrawSize_Width
            Modification_Flag = True
            ' Stops shrinking at one character, which then becomes "..." on its own.
            If CountIndex <= 0 Then Exit While
            s = s.Remove(CountIndex)
            t_Size = TextRenderer.MeasureText(g, s, fnt, t_ProposedSize, TextFormatFlags.NoPrefix)
            CountIndex = s.Length - 1
        End While
        If Modification_Flag = True Then s = s.Remove(CountIndex) & "..."
        Return s
    End Function

    'インプットワンドウの表示エフェクトのタイマーイベント
    Private Sub IPW_EffectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_EffectTimer.Tick
        ' Widens the input window by 40 pixels a tick around its centre, clamped to the final
        ' rectangle. For a 600-wide window at X 100, it starts at Left 400 and reaches 600 wide at
        ' Left 100 after 15 ticks; the next tick ends the effect.
        If MW_Effect_Width < InputWnd_Size.Width Then
            MW_Effect_Left -= 20
            MW_Effect_Width += 40
            If MW_Effect_Left < InputWnd_Point.X Then
                InputWndPic.Left = InputWnd_Point.X
            Else
                InputWndPic.Left = MW_Effect_Left
            End If
            If MW_Effect_Width > InputWnd_Size.Width Then
                InputWndPic.Width = InputWnd_Size.Width
            Else
                InputWndPic.Width = MW_Effect_Width
            End If
        Else
            ' Once the window is open, either the countdown starts with its first item drawn now,
            ' or the first question appears directly.
            IPW_EffectTimer.Enabled = False
            If ps.CountDownEffect = 1 Or ps.CountDownEffect = 2 Then
                DrawCountDownEffect(CountDownItem(0))
                CountDownIndex = 0
                CountDownEffectTimer.Enabled = True
            Else
                DrawFirstQuestion()
            End If
        End If
    End Sub

    'カウントダウンエフェクト時のタイマーイベント
    Private Sub CountDownEffectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownEffectTimer.Tick
        ' Item 0 was drawn when the timer started, so each tick shows the next item. The tick
        ' after the last item starts the first question: with three items, two ticks draw items 1
        ' and 2 and the third tick begins the question.
        If CountDownIndex < CountDownItem.Length - 1 Then
            CountDownIndex += 1
            DrawCountDownEffect(CountDownItem(CountDownIndex))
        Else
            CountDownEffectTimer.Enabled = False
            DrawFirstQuestion()
        End If
    End Sub

    'カウントダウンエフェクト表示処理
    Private Sub DrawCountDownEffect(ByVal s As String)
        ' Each call redraws the input window from its frame, then centres either the countdown
        ' text (CountDownEffect 1) or the countdown image (CountDownEffect 2).
        Dim Img_Point As Point
        Dim TempSize, Text_Size, ProposedSize As Size
        With InputWndPic
            .Refresh()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            Dim g As Graphics = Graphics.FromImage(.Image)
            g.DrawImage(MainForm.IPW_FramePic.Image, 0, 0, .Width, .Height)
            Select Case ps.CountDownEffect
                Case 1
                    ' Text wider than the window less both margins is drawn from the margin and
                    ' cut with "..." instead of being centred.
                    TempSize = New Size(.Width - IPW_Margin * 2, .Height - IPW_Margin * 2)
                    Text_Size = TextRenderer.MeasureText(g, s, IPW_Font, ProposedSize, TextFormatFlags.NoPrefix)
                    Img_Point.Y = .Height / 2 - Text_Size.Height / 2
                    If Text_Size.Width < TempSize.Width Then
                        Img_Point.X = .Width / 2 - Text_Size.Width / 2
                    Else
                        Img_Point.X = md_MsgWnd.MW_Margin
                        s = ModificationStr(g, IPW_Font, s, TempSize.Width)
                    End If
                    '影表示
                    DrawShadowText(g, s, IPW_Font, New Point(Img_Point.X + 1, Img_Point.Y + 1), ps.IPW_ShadowOpt, IPW_ShadowColor)
                    '表示
                    TextRenderer.DrawText(g, s, IPW_Font, Img_Point, IPW_FontColor, TextFormatFlags.NoPrefix)
                Case 2
                    ' The image is loaded into CountDownPic, whose size was fixed in
                    ' SetGamePrevFormCtrlProperty, then drawn centred in the window bitmap.
                    PictureDraw.PrevLoadPicture(CountDownPic, s)
                    Img_Point = New Point(.Width / 2 - CountDownPic.Width / 2, .Height / 2 - CountDownPic.Height / 2)
                    g.DrawImage(CountDownPic.Image, Img_Point.X, Img_Point.Y, CountDownPic.Width, CountDownPic.Height)
            End Select
            g.Dispose()
        End With
    End Sub

    '影付き文字列の描画処理
    Private Sub DrawShadowText(ByVal g As Graphics, ByVal s As String, ByVal fnt As Font, ByVal DrawPoint As Point, ByVal ShadowOpt As Boolean, ByVal ShadowColor As Color)
        ' Draws nothing when the shadow option is off. Callers pass a point one pixel right and
        ' down before drawing the main text over it.
        If ShadowOpt = True Then TextRenderer.DrawText(g, s, fnt, DrawPoint, ShadowColor, TextFormatFlags.NoPrefix)
    End Sub

    'ゲーム開始時の設定
    Private Sub GameStartSetting()
        ' Starts the round: both lives full with their gauges, names or icons shown, the
        ' character's BGM, and the input window opening from its centre. IPW_EffectTimer then
        ' runs the countdown and the first question.
        If EventFlag = True Then
            ' The screen saved before the opening comes back, with any standard graphics that the
            ' opening set.
            ImageCopy(BackupMainPic, MainPic)
            ' A 【標準グラフィック】 command in the opening loads its images into BackupMainPic and
            ' BackupFacePic, so this restore shows them.
            If ps.FacePic_UnEnabled = False Then ImageCopy(BackupFacePic, FacePic)
        End If
        md_MsgWnd.DrawMsgStr("") '会話メッセージクリア
        ms.Voice_Stop()
        'ライフの設定
        P_LifeValue = ps.P_Life
        ' Both lives start full, with the player's from P_Life and the computer's from the
        ' character's own value.
        C_LifeValue = ps.C_Life(CharIndex)
        C_LifeGaugePic.Width = LifeGauge_Size.Width
        If ps.P_LifeMode = 0 Then
            ' The player's gauge is placed at Left 0 at full width because life losses narrow it
            ' while keeping its right edge fixed.
            P_LifeGaugePic.Left = 0
            P_LifeGaugePic.Width = LifeGauge_Size.Width
            DrawStrPic(P_NamePic, ps.P_Name)
            DrawStrPic(C_NamePic, ps.C_Name(CharIndex))
        ElseIf ps.P_LifeOpt = 0 Then
            DrawStrPic(LifeCountPic, "×" & CStr(P_LifeValue))
        End If
        LifeControlDraw(True) 'ライフコントロール表示
        ' The character's main BGM starts with every round, including after the opening event.
        ms.BGM_Play(ps.MainBGM(CharIndex), True) 'BGM再生
        'インプットワンドウを枠だけにして幅0から表示エフェクトを開始
        LimitBarPic.Visible = False
        ' The window bitmap holds only the frame at full size, so the widening effect shows a
        ' growing frame with no text.
        InputWndPic.Image = New Bitmap(InputWnd_Size.Width, InputWnd_Size.Height)
        Dim g As Graphics = Graphics.FromImage(InputWndPic.Image)
        g.DrawImage(MainForm.IPW_FramePic.Image, 0, 0, InputWnd_Size.Width, InputWnd_Size.Height)
        g.Dispose()
        MW_Effect_Width = 0
        ' The effect starts 0 wide at the window's centre, for example X 100 and width 600 give
        ' Left 400.
        MW_Effect_Left = CInt(InputWnd_Point.X + InputWnd_Size.Width / 2)
        SetPictureBoxProperty(InputWndPic, MW_Effect_Width, InputWnd_Size.Height, MW_Effect_Left, InputWnd_Point.Y)
        InputWndPic.Visible = True
        IPW_EffectTimer.Enabled = True
    End Sub

    'インプットワンドウに表示する問題の設定
    Private Function InputWndSetting() As Boolean
        ' Takes question RndInt(QuestionNo) and lays out its kana, question and roman lines as
        ' MainForm.DrawInputWndStr lays out the sample, with the limit bar under the roman line.
        ' Returns True when the question cannot be typed: it has no roman text, or the roman text
        ' is not narrower than the window less both margins (it cannot be cut like the others).
        Dim KanaSize, QuestionSize, DrawSize, ProposedSize As Size
        Dim HeightSpan, BarHeight As Integer
        ' RndInt maps the position in the shuffled order to the actual question index.
        KanaStr = Kana(RndInt(QuestionNo))
        QuestionStr = Question(RndInt(QuestionNo))
        RomanStr = Roman(RndInt(QuestionNo))
        ' A question with no roman text cannot be typed, so it is reported as unusable before
        ' anything is measured.
        If RomanStr = "" Then Return True
        Dim g As Graphics = InputWndPic.CreateGraphics()
        KanaSize = TextRenderer.MeasureText(g, KanaStr, IPW_KanaFont, ProposedSize, TextFormatFlags.NoPrefix)
        QuestionSize = TextRenderer.MeasureText(g, QuestionStr, IPW_Font, ProposedSize, TextFormatFlags.NoPrefix)
        RomanStr_Size = TextRenderer.MeasureText(g, RomanStr, IPW_Font, ProposedSize, TextFormatFlags.NoPrefix)
        ' An empty line keeps the height of a space with no width.
        If KanaStr = "" Then
            KanaSize = TextRenderer.MeasureText(g, " ", IPW_KanaFont, ProposedSize, TextFormatFlags.NoPrefix)
            KanaSize.Width = 0
        End If
        If QuestionStr = "" Then
            QuestionSize = TextRenderer.MeasureText(g, " ", IPW_Font, ProposedSize, TextFormatFlags.NoPrefix)
            QuestionSize.Width = 0
        End If
        ' At 480 lines the kana line gets one extra pixel of height before the layout is worked
        ' out.
        If ps.Resol_Height = 480 Then KanaSize.Height += 1
        DrawSize = New Size(InputWnd_Size.Width - IPW_Margin * 2, InputWnd_Size.Height - IPW_Margin * 2)
        If RomanStr_Size.Width >= DrawSize.Width Then
            g.Dispose()
            Return True
        End If
        '3行を縦中央に配置し、幅が収まる行は横中央、収まらない行はマージン位置から省略表示
        HeightSpan = KanaSize.Height + QuestionSize.Height + RomanStr_Size.Height + CInt(8 * MainForm.ScreenScale)
        ' The three lines plus 8 × ScreenScale of space are centred vertically. For example, a
        ' 150-high window with heights 10, 20 and 20 at ScreenScale 1 gives a span of 58, so the
        ' kana line is at Y 46, the question at 56 and the roman line at 76.
        KanaStr_Point.Y = CInt(InputWnd_Size.Height / 2 - HeightSpan / 2)
        QuestionStr_Point.Y = KanaStr_Point.Y + KanaSize.Height
        ' The roman line is always centred, since any roman text too wide for the window was
        ' rejected above.
        RomanStr_Point = New Point(CInt(InputWnd_Size.Width / 2 - RomanStr_Size.Width / 2), QuestionStr_Point.Y + QuestionSize.Height)
        ' Kana and question lines narrower than the drawing area are centred; wider ones start at
        ' the margin and are cut with "...".
        If KanaSize.Width < DrawSize.Width Then
            KanaStr_Point.X = CInt(InputWnd_Size.Width / 2 - KanaSize.Width / 2)
        Else
            KanaStr_Point.X = IPW_Margin
            KanaStr = ModificationStr(g, IPW_KanaFont, KanaStr, DrawSize.Width)
        End If
        If QuestionSize.Width < DrawSize.Width Then
            QuestionStr_Point.X = CInt(InputWnd_Size.Width / 2 - QuestionSize.Width / 2)
        Else
            QuestionStr_Point.X = IPW_Margin
            QuestionStr = ModificationStr(g, IPW_Font, QuestionStr, DrawSize.Width)
        End If
        g.Dispose()
        ' The limit bar is as wide as the roman line, 2 × ScreenScale under it, and 3 ×
        ' ScreenScale high, one pixel less without a border.
        BarHeight = CInt(3 * MainForm.ScreenScale)
        ' The bar loses a pixel of height without a border, so it looks the same height as a
        ' bordered one.
        If ps.LimitBarBorderStyle = BorderStyle.None Then BarHeight -= 1
        LimitBarPic_Size = New Size(RomanStr_Size.Width, BarHeight)
        SetPictureBoxProperty(LimitBarPic, LimitBarPic_Size.Width, LimitBarPic_Size.Height, RomanStr_Point.X, RomanStr_Point.Y + RomanStr_Size.Height + CInt(2 * MainForm.ScreenScale))
        Return False
    End Function

    'ゲーム開始の１問目表示
    Private Sub DrawFirstQuestion()
        'リトライカウンタ変数を0で初期化
        QuestionErrCount = 0
        'インプットワンドウ用の問題設定
        Dim EndFlag As Boolean = InputWndSetting()
        ' On success the whole roman line is drawn as not yet typed, the time limit becomes length
        ' × CharInputLimitTime, and typing and the countdown of time begin.
        If EndFlag = False Then 'インプットワンドウ設定フラグがFalseの場合、問題保持変数にデータを格納
            DrawInputStr("", RomanStr)
            InputLimitTime = RomanStr.Length * CharInputLimitTime : InputRemainingTime = InputLimitTime
            InputState = True 'インプットワンドウの入力受付中フラグを入力を受け付けている状態にTrueを設定
            LimitBarPic.Visible = True '残り時間ゲージの表示
            InputRemainingTimer.Enabled = True '残り時間表示更新を行うタイマーをスタート
        Else
            ' An unusable first question counts as one of the three consecutive failures that
            ' DrawNextQuestion allows before giving up.
            QuestionErrCount += 1
            DrawNextQuestion()
        End If
    End Sub

    '入力文字列を描画する処理
    Public Sub DrawInputStr(ByVal AfterStr As String, ByVal BeforeStr As String, Optional ByVal TypeMissStr As String = "")
        ' Redraws the input window from the frame each time: kana (unless disabled), question, the
        ' mistyped character if any, the typed part and then the untyped part, each with its
        ' shadow.
        Dim TempSize, BSize, ProposedSize As Size
        With InputWndPic
            .Refresh()
            ' The old bitmap is disposed after the new one is assigned, because this runs on every
            ' keystroke.
            Dim OldImage As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If OldImage IsNot Nothing Then OldImage.Dispose()
            Dim g As Graphics = Graphics.FromImage(.Image)
            g.DrawImage(MainForm.IPW_FramePic.Image, 0, 0, .Width, .Height)
            If ps.Kana_UnEnabled = False Then
                DrawShadowText(g, KanaStr, IPW_KanaFont, New Point(KanaStr_Point.X + 1, KanaStr_Point.Y + 1), ps.IPW_ShadowOpt, IPW_ShadowColor)
                TextRenderer.DrawText(g, KanaStr, IPW_KanaFont, KanaStr_Point, IPW_FontColor, TextFormatFlags.NoPrefix)
            End If
            DrawShadowText(g, QuestionStr, IPW_Font, New Point(QuestionStr_Point.X + 1, QuestionStr_Point.Y + 1), ps.IPW_ShadowOpt, IPW_ShadowColor)
            TextRenderer.DrawText(g, QuestionStr, IPW_Font, QuestionStr_Point, IPW_FontColor, TextFormatFlags.NoPrefix)
            If TypeMissStr <> "" Then
                TempSize = TextRenderer.MeasureText(g, TypeMissStr, IPW_Font, ProposedSize, TextFormatFlags.NoPrefix)
                '先頭位置の文字列を描画、色変更し入力済み文字列分上書き
                DrawShadowText(g, TypeMissStr.Substring(0, 1), IPW_Font, New Point(RomanStr_Point.X + (RomanStr_Size.Width - TempSize.Width) + 1, RomanStr_Point.Y + 1), ps.IPW_ShadowOpt, IPW_ShadowColor)
                ' TypeMissStr is the rest of the line from the current position, so its width
                ' places its first character exactly where the untyped text begins. That character
                ' is drawn in the miss colour, and BeforeStr starts one character later so it is
                ' not drawn twice.
                TextRenderer.DrawText(g, TypeMissStr.Substring(0, 1), IPW_Font, New Point(RomanStr_Point.X + (RomanStr_Size.Width - TempSize.Width), RomanStr_Point.Y), IPW_TypeMissColor, TextFormatFlags.NoPrefix)
            End If
            ' The typed part starts at the line's left edge in the "after" colour.
            DrawShadowText(g, AfterStr, IPW_Font, New Point(RomanStr_Point.X + 1, RomanStr_Point.Y + 1), ps.IPW_ShadowOpt, IPW_ShadowColor)
            TextRenderer.DrawText(g, AfterStr, IPW_Font, RomanStr_Point, IPW_AfterColor, TextFormatFlags.NoPrefix)
            ' The untyped part ends where the full line ends. For example, a 120-pixel line with
            ' 50 pixels left to type puts it 70 pixels from the line start.
            BSize = TextRenderer.MeasureText(g, BeforeStr, IPW_Font, ProposedSize, TextFormatFlags.NoPrefix)
            DrawShadowText(g, BeforeStr, IPW_Font, New Point(RomanStr_Point.X + (RomanStr_Size.Width - BSize.Width) + 1, RomanStr_Point.Y + 1), ps.IPW_ShadowOpt, IPW_ShadowColor)
            TextRenderer.DrawText(g, BeforeStr, IPW_Font, New Point(RomanStr_Point.X + (RomanStr_Size.Width - BSize.Width), RomanStr_Point.Y), IPW_FontColor, TextFormatFlags.NoPrefix)
            g.Dispose()
        End With
    End Sub

    '次の問題表示
    Private Sub DrawNextQuestion()
        ' While events are chained, no question is drawn; DrawNextQuestionTimer fires again and
        ' runs the next request event.
        If NextEventFlag = False Then
            ' Tries questions one after another until one is usable or three unusable ones have
            ' come in a row.
            While QuestionErrCount <> 3
                'インデックスが最後の場合
                If QuestionNo < RndInt.Length - 1 Then
                    ' Moving to a new question always restarts the typing position at 0.
                    QuestionNo += 1 : InputPos = 0
                Else
                    QuestionNo = 0 : InputPos = 0
                    ' After the last shuffled question, the order is reshuffled and starts again
                    ' from the first slot.
                    ReDim RndInt(Roman.Length - 1)
                    MakeRandomInt(RndInt.Length)
                End If
                Dim EndFlag As Boolean = InputWndSetting()
                If EndFlag = False Then
                    DrawInputStr("", RomanStr)
                    InputLimitTime = RomanStr.Length * CharInputLimitTime : InputRemainingTime = InputLimitTime
                    InputState = True : InputRemainingTimer.Enabled = True
                    ' A usable question resets the failure count, so only failures in a row count
                    ' toward the limit of three.
                    QuestionErrCount = 0
                    Exit While
                Else
                    QuestionErrCount += 1
                End If
            End While
            ' Three unusable questions in a row end the preview with an error message.
            If QuestionErrCount = 3 Then
                MessageBox.Show("問題の設定が正しくありません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                PrevExit()
            End If
        Else 'イベントが発生する場合、次の問題表示タイマースタート
            DrawNextQuestionTimer.Enabled = True
        End If
    End Sub

    'インプットワンドウキープレス時の処理
    Private Sub GamePrevForm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim AfterStr, BeforeStr As String
        Dim InputStr As String = ""
        ' Typing is ignored while an event runs, and the first key press after EventStartSetting
        ' is swallowed.
        If EventShowFlag = True Then Exit Sub 'イベント実行中の場合、処理終了
        If PressKeyCancel = True Then 'キー押下無効中の場合キー押下無効中フラグをFalseにし処理終了
            PressKeyCancel = False : Exit Sub
        End If
        If InputState = True Then '入力受付中の場合(InputState=True)キーステートチェックへ
            'ゲーム内の総入力文字数をインクリメント
            AllInputCount += 1
            ' InputOpt 0 ignores letter case: the expected character is converted to the case of
            ' the typed letter, so typing "a" against "A" compares "a" with "a". InputOpt 1 needs
            ' an exact match.
            Select Case ps.InputOpt
                Case 0
                    'キーの押下文字列の判定
                    If CStr(e.KeyChar) >= "a" And CStr(e.KeyChar) <= "z" Then
                        'インプットワンドウ表示内容の小文字化
                        InputStr = StrConv(RomanStr.Substring(InputPos, 1), VbStrConv.Lowercase)
                    ElseIf CStr(e.KeyChar) >= "A" And CStr(e.KeyChar) <= "Z" Then
                        'インプットワンドウ表示内容の大文字化
                        InputStr = StrConv(RomanStr.Substring(InputPos, 1), VbStrConv.Uppercase)
                    Else
                        ' Keys other than letters are compared with the expected character as it
                        ' stands.
                        InputStr = RomanStr.Substring(InputPos, 1)
                    End If
                Case 1
                    InputStr = RomanStr.Substring(InputPos, 1)
            End Select
            ' A correct key moves the position on and splits the line into typed and untyped
            ' parts; an incorrect key keeps the position and costs time.
            If InputStr = CStr(e.KeyChar) Then
                '入力成功カウントのインクリメント
                InputCount += 1
                '入力文字列のポジションをインクリメント
                InputPos += 1
                'インプットワンドウ表示内容前半分
                AfterStr = RomanStr.Substring(0, InputPos)
                '入力位置がインプットワンドウ表示内容の文字列長と等しくない場合
                If InputPos <= RomanStr.Length - 1 Then
                    'インプットワンドウ表示内容後半分
                    BeforeStr = RomanStr.Substring(InputPos, RomanStr.Length - InputPos)
                Else   '入力位置がインプットワンドウ表示内容の文字列長と等しい場合
                    ' When the last character has been typed, nothing is left to draw as untyped.
                    BeforeStr = ""
                End If
                'インプットワンドウ入力済み文字列描画処理を行う
                DrawInputStr(AfterStr, BeforeStr)
                '入力問題が最後まで入力された場合
                If InputPos = RomanStr.Length Then
                    ' A completed line plays the success sound, shows a random success message
                    ' with its paired voice, and cuts the computer's life.
                    ms.SE_Play(ps.WinSE) 'インプットワンドウ成功時、指定された効果音再生
                    'インプットワンドウ成功時、指定されたメッセージ描画
                    Dim num As Int16 = New Random().Next(WinMsg.Length)
                    ' The same random index picks the message and the voice, so each message keeps
                    ' its own voice.
                    md_MsgWnd.DrawMsgChar(WinMsg(num))
                    ms.Voice_Play(WinVoice(num)) 'インプットワンドウ成功時、指定された音声再生
                    ' Damage equals the roman length, and the gauge width is its full width times
                    ' the remaining share. For example, C_Life 100 after two 10-character lines
                    ' leaves 80, so a 200-pixel gauge becomes 160 wide.
                    C_LifeValue -= RomanStr.Length
                    C_LifeGaugePic.Width = LifeGauge_Size.Width * (C_LifeValue / ps.C_Life(CharIndex))
                    ' Typing and the time limit stop until the next question is drawn.
                    InputState = False '入力受付を停止する
                    InputRemainingTimer.Enabled = False
                    EffectsGiven = 1 '効果状況を成功と変更
                    ' The current screen is saved first so DrawNextQuestionTimer can put it back
                    ' after the success image.
                    If WinPicFlag = True Then
                        ImageCopy(MainPic, BackupMainPic) 'メイン画面をコピー
                        ImageCopy(WinPic, MainPic) '成功時の画像をセット
                    End If
                    If ps.FacePic_UnEnabled = False Then
                        If WinFacePicFlag = True Then
                            ImageCopy(FacePic, BackupFacePic) 'フェイス移し変えをコピー
                            ImageCopy(WinFacePic, FacePic)  'フェイス画像を成功時の画像に切り替え
                        End If
                    End If
                    ' With the quake on, a still copy of the screen is shown in QuakeBgPic while
                    ' MainPic is shaken; otherwise the wait for sounds and message begins at once.
                    If QuakeEffect(1) = True Then 'エフェクトを設定している場合
                        ImageCopy(MainPic, QuakeBgPic)
                        QuakeBgPic.Visible = True
                        BlinkCount = 0
                        QuakeEffectTimer.Enabled = True
                    Else
                        ' Without a quake, control passes straight to WaitNextQuestionTimer.
                        WaitNextQuestionTimer.Enabled = True
                    End If
                End If
            Else
                'インプットワンドウ入力済み文字列描画処理を行う
                AfterStr = RomanStr.Substring(0, InputPos)
                ' The untyped part starts after the mistyped character, which DrawInputStr draws
                ' separately in the miss colour.
                If InputPos + 1 <= RomanStr.Length - 1 Then
                    BeforeStr = RomanStr.Substring(InputPos + 1, RomanStr.Length - (InputPos + 1))
                Else
                    BeforeStr = ""
                End If
                DrawInputStr(AfterStr, BeforeStr, RomanStr.Substring(InputPos, RomanStr.Length - InputPos))
                ' MissCount counts every wrong key, while AllInputCount counted it too.
                MissCount += 1
                'タイプミスＳＥを再生する処理
                ms.SE_Play(ps.TypeMissSE)
                'タイプミス発生時の減少時間を描画に反映する処理の実行
                InputRemainingTime -= TypeMissSubTime
                ' A miss takes TypeMissSubTime from the time left and narrows the bar to match.
                ' For example, a 300 limit with 200 left and a 30 penalty leaves 170, so the bar
                ' shows 170/300 of its width; InputRemainingTimer ends the question on its next
                ' tick once the time is at or below 0.
                LimitBarPic.Width = LimitBarPic_Size.Width * (InputRemainingTime / InputLimitTime)
            End If
        End If
    End Sub

    '残り時間タイマーインターバル時処理
    Private Sub InputRemainingTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputRemainingTimer.Tick
        ' Each tick uses one unit of time and narrows the bar by the same share.
        InputRemainingTime -= 1
        LimitBarPic.Width = LimitBarPic_Size.Width * (InputRemainingTime / InputLimitTime)
        If InputRemainingTime <= 0 Then
            ' When time runs out the question is lost: the failure sound, a random failure message
            ' with its paired voice, and a life cut.
            ms.SE_Play(ps.LoseSE) 'インプットワンドウ失敗時のSEの再生
            'インプットワンドウ失敗時、指定されたメッセージ描画
            Dim num As Int16 = New Random().Next(LoseMsg.Length)
            md_MsgWnd.DrawMsgChar(LoseMsg(num))
            ms.Voice_Play(LoseVoice(num)) 'インプットワンドウ失敗時のボイスの再生
            If ps.P_LifeMode = 0 Then
                ' In gauge mode the damage equals the roman length, and the gauge keeps its right
                ' edge. For example, a 200-pixel gauge with P_Life 100 and 70 left becomes 140
                ' wide at Left 60.
                P_LifeValue -= RomanStr.Length
                P_LifeGaugePic.Width = LifeGauge_Size.Width * (P_LifeValue / ps.P_Life)
                P_LifeGaugePic.Left = LifeGauge_Size.Width - P_LifeGaugePic.Width
            Else
                ' In icon mode each lost question costs one life. In one-icon mode the count label
                ' is redrawn; otherwise the icon at the new life count is hidden, so 3 lives down
                ' to 2 hides icon 2.
                P_LifeValue -= 1
                If ps.P_LifeOpt = 0 Then
                    DrawStrPic(LifeCountPic, "×" & CStr(P_LifeValue))
                Else
                    P_LifePic(P_LifeValue).Visible = False
                End If
            End If
            ' Input stops and the failure state is recorded for the quake and the next-question
            ' logic.
            InputState = False '入力受付を停止する
            InputRemainingTimer.Enabled = False
            EffectsGiven = 0 '効果状況を失敗と変更
            ' The screen is saved before the failure image is shown, mirroring the success path.
            If LosePicFlag = True Then
                ImageCopy(MainPic, BackupMainPic) 'メイン画面をコピー
                ImageCopy(LosePic, MainPic) '失敗時の画像をセット
            End If
            If ps.FacePic_UnEnabled = False Then
                If LoseFacePicFlag = True Then
                    ImageCopy(FacePic, BackupFacePic) 'フェイス移し変えをコピー
                    ImageCopy(LoseFacePic, FacePic)  'フェイス画像を失敗時の画像に切り替え
                End If
            End If
            ' The quake and the wait for sounds follow the same path as after a success.
            If QuakeEffect(0) = True Then 'エフェクトを設定している場合
                ImageCopy(MainPic, QuakeBgPic)
                QuakeBgPic.Visible = True
                BlinkCount = 0
                QuakeEffectTimer.Enabled = True
            Else
                WaitNextQuestionTimer.Enabled = True
            End If
        End If
    End Sub

    '画面揺れエフェクトタイマーインターバル時処理
    Private Sub QuakeEffectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuakeEffectTimer.Tick
        ' Only runs for the result whose quake is enabled, read through EffectsGiven.
        If QuakeEffect(EffectsGiven) = True Then
            ' Runs QuakeBlink × 2 steps. Even steps shift MainPic down or down-right by 5 pixels
            ' and odd steps put it back at the origin; the last step is always odd, so MainPic
            ' ends at the origin. Steps from 10 on move nothing.
            If BlinkCount < ps.QuakeBlink * 2 Then
                If BlinkCount = 0 Then
                    MainPic.Location = New Point(0, 5)
                ElseIf BlinkCount = 1 Then
                    MainPic.Location = New Point(0, 0)
                ElseIf BlinkCount = 2 Then
                    MainPic.Location = New Point(5, 5)
                ElseIf BlinkCount = 3 Then
                    MainPic.Location = New Point(0, 0)
                ElseIf BlinkCount = 4 Then
                    MainPic.Location = New Point(0, 5)
                ElseIf BlinkCount = 5 Then
                    MainPic.Location = New Point(0, 0)
                ElseIf BlinkCount = 6 Then
                    MainPic.Location = New Point(5, 5)
                ElseIf BlinkCount = 7 Then
                    MainPic.Location = New Point(0, 0)
                ElseIf BlinkCount = 8 Then
                    MainPic.Location = New Point(0, 5)
                ElseIf BlinkCount = 9 Then
                    MainPic.Location = New Point(0, 0)
                End If
                BlinkCount += 1
            Else
                ' After the last step, the wait for sound and message to finish begins.
                QuakeEffectTimer.Enabled = False
                WaitNextQuestionTimer.Enabled = True
            End If
        End If
    End Sub

    '次の問題を描画するまで待機するタイマー
    Private Sub WaitNextQuestionTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaitNextQuestionTimer.Tick
        ' Polls until the sound effect, the message drawing and the voice have all finished, then
        ' lets DrawNextQuestionTimer add the configured gap before the next step.
        If ms.SEPlaying = False And md_MsgWnd.MW_Drawing = False And ms.VoicePlaying = False Then
            WaitNextQuestionTimer.Enabled = False
            DrawNextQuestionTimer.Enabled = True
        End If
    End Sub

    '次の問題を描画するためのタイマー
    Private Sub DrawNextQuestionTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawNextQuestionTimer.Tick
        ' Runs once after each result: it restores any swapped images, then decides among the next
        ' question, a request event, the ending, the game over, or the end of the preview.
        Dim Life_Value As Integer
        Dim BackupMainPicFlag, BackupFacePicFlag As Boolean
        ' After a failure the player's life is tested; after a success the computer's life is
        ' tested.
        If EffectsGiven = 0 Then
            Life_Value = P_LifeValue
            BackupMainPicFlag = LosePicFlag
            BackupFacePicFlag = LoseFacePicFlag
        Else
            Life_Value = C_LifeValue
            BackupMainPicFlag = WinPicFlag
            BackupFacePicFlag = WinFacePicFlag
        End If
        ' The saved screen and face come back only if the result image was actually swapped in.
        If BackupMainPicFlag = True Then ImageCopy(BackupMainPic, MainPic) 'メイン画面をコピー
        If ps.FacePic_UnEnabled = False Then
            If BackupFacePicFlag = True Then ImageCopy(BackupFacePic, FacePic) 'フェイス表示
        End If
        If QuakeEffect(EffectsGiven) = True Then QuakeBgPic.Visible = False 'BG表示
        md_MsgWnd.DrawMsgStr("") '会話メッセージクリア
        ' The timer runs once per result; the chained-event path starts it again through
        ' DrawNextQuestion.
        DrawNextQuestionTimer.Enabled = False
        If EventFlag = True Then 'イベント実行中フラグにTrueが設定されていた場合イベントを実行する
            Dim EndFlg As Boolean
            If EffectsGiven = 1 Then 'リクエストイベントのライフ設定の判定
                ' The current row's threshold is compared with the life left. For example, with
                ' rows (80,EvA), (50,EvB), (0,End) and the computer at 75, row 0 fires and EvA
                ' runs. The last row only supplies the threshold for the ending, whose event is
                ' always エンディング.
                If Life_Value <= CInt(WinEventReq(WinReqIndex, 0)) Then 'リクエストしたライフカウントだった場合イベント実行処理開始
                    If WinReqIndex < WinEventReq.GetLength(0) - 1 Then
                        ' EventStartSetting reads the NextEventFlag left by the previous event, so
                        ' only the first event of a chain saves the screen and hides the battle.
                        EventStartSetting()
                        ' If the life has also passed the next row, for example a drop from 85 to
                        ' 45 against thresholds 80 and 50, the chain flag is set and EvB follows
                        ' straight after EvA.
                        If Life_Value <= CInt(WinEventReq(WinReqIndex + 1, 0)) Then
                            NextEventFlag = True
                        Else
                            NextEventFlag = False
                        End If
                        EndFlg = EventProcessing(WinEventReq(WinReqIndex, 1))
                        ' The row index advances whether or not the event paused, so each row
                        ' fires at most once.
                        WinReqIndex += 1
                        If EndFlg = True Then
                            If md_MsgWnd.MW_Drawing = True Then
                                md_MsgWnd.DrawMsgTimer.Enabled = False
                                md_MsgWnd.MW_Drawing = False
                            End If
                            EventEndSetting()
                            ' An event that finished without pausing returns to the battle here; a
                            ' paused one returns through the Enter, click or choice handlers.
                            PressKeyCancel = False : DrawNextQuestion()
                        End If
                    Else 'エンディングへ移行
                        ' At the last row the battle ends, and the preview closes when the ending
                        ' event has finished.
                        EndingStartSetting()
                        EndFlg = EventProcessing("エンディング")
                        If EndFlg = True Then
                            If md_MsgWnd.MW_Drawing = True Then
                                md_MsgWnd.DrawMsgTimer.Enabled = False
                                md_MsgWnd.MW_Drawing = False
                            End If
                            PrevExit()
                        End If
                    End If
                Else
                    DrawNextQuestion()
                End If
            Else
                ' Failure requests mirror the success side, using the player's life and ending in
                ' ゲームオーバー.
                If Life_Value <= CInt(LoseEventReq(LoseReqIndex, 0)) Then 'リクエストしたライフカウントだった場合イベント実行処理開始
                    If LoseReqIndex < LoseEventReq.GetLength(0) - 1 Then
                        EventStartSetting()
                        If Life_Value <= CInt(LoseEventReq(LoseReqIndex + 1, 0)) Then
                            NextEventFlag = True
                        Else
                            NextEventFlag = False
                        End If
                        EndFlg = EventProcessing(LoseEventReq(LoseReqIndex, 1))
                        LoseReqIndex += 1
                        If EndFlg = True Then
                            If md_MsgWnd.MW_Drawing = True Then
                                md_MsgWnd.DrawMsgTimer.Enabled = False
                                md_MsgWnd.MW_Drawing = False
                            End If
                            EventEndSetting()
                            PressKeyCancel = False : DrawNextQuestion()
                        End If
                    Else 'ゲームオーバーへ移行
                        EndingStartSetting()
                        EndFlg = EventProcessing("ゲームオーバー")
                        If EndFlg = True Then
                            If md_MsgWnd.MW_Drawing = True Then
                                md_MsgWnd.DrawMsgTimer.Enabled = False
                                md_MsgWnd.MW_Drawing = False
                            End If
                            PrevExit()
                        End If
                    End If
                Else
                    DrawNextQuestion()
                End If
            End If
        Else 'イベント実行中フラグにFalseが設定されていた場合
            ' Without events, the preview ends as soon as the life just hit reaches 0 or below.
            If Life_Value <= 0 Then
                PrevExit()
            Else
                DrawNextQuestion()
            End If
        End If
    End Sub

    '次の問題の設定を行うまでの間に行っておく設定
    Private Sub EventStartSetting()
        ' Every request event starts with all three stand pictures cleared and back to their
        ' default layers.
        For i As Integer = 0 To 2
            TempStandPic_ZOrder(i) = i '一時キャラクター立ち絵優先レイヤー設定（保持用）
            StandPic_ZOrder(i) = i '立ち絵優先レイヤー設定
            StandPicFlag(i) = False '立ち絵表示フラグをクリア
            PictureBoxImgFormat(StandPic(i))
        Next
        ' Only the first event of a chain saves the battle screen, optionally hides the lives,
        ' hides the input window and, if event BGM is on, stops the battle music.
        If NextEventFlag = False Then
            ImageCopy(MainPic, BackupMainPic) 'メイン背景をコピー
            ImageCopy(MainPic, TempMainPic) 'メイン背景をコピー（リフレッシュ用）
            If ps.FacePic_UnEnabled = False Then ImageCopy(FacePic, BackupFacePic) 'フェイスをコピー
            If ps.Life_UnVisible = True Then LifeControlDraw(False) 'ライフコントロール非表示
            InputWndPic.Visible = False 'インプットワンドウ非表示
            md_MsgWnd.DrawMsgStr("") '会話メッセージクリア
            If ps.EventBGM_Enabled = True Then 'BGM再生関連の設定を行う
                EventBGM = "Nothing"
                ms.BGM_Stop()
            End If
        End If
        ' Swallows the next key press, so a key pressed as the event starts does not count as
        ' typing afterwards.
        PressKeyCancel = True 'キー押下無効中フラグに無効中を表すTrueを設定
    End Sub

    'ライフコントロール描画関連の処理
    Private Sub LifeControlDraw(ByVal DrawFlag As Boolean)
        ' Shows or hides the computer gauge and the player's life display for whichever life mode
        ' is in use.
        C_LifeGaugeBgPic.Visible = DrawFlag
        If ps.P_LifeMode = 0 Then
            P_LifeGaugeBgPic.Visible = DrawFlag
            P_NamePic.Visible = DrawFlag
            C_NamePic.Visible = DrawFlag
        Else
            If ps.P_LifeOpt = 0 Then
                P_LifePic(0).Visible = DrawFlag
                LifeCountPic.Visible = DrawFlag
            Else
                ' Only the first P_LifeValue icons change, so icons for lives already lost stay
                ' hidden. For example, 3 lives left of 5 affects icons 0 to 2.
                For i As Integer = 0 To P_LifeValue - 1
                    P_LifePic(i).Visible = DrawFlag
                Next
            End If
        End If
    End Sub

    '次の問題の設定を行うまでの間に行っておく設定
    Private Sub EventEndSetting()
        ' The restore is skipped while another chained event follows, so the battle screen comes
        ' back only after the last event of the chain.
        If NextEventFlag = False Then
            ImageCopy(BackupMainPic, MainPic) 'メイン背景をコピー
            If ps.FacePic_UnEnabled = False Then ImageCopy(BackupFacePic, FacePic) 'フェイスをコピー
            If ps.Life_UnVisible = True Then LifeControlDraw(True) 'ライフコントロール表示
            InputWndPic.Visible = True 'インプットワンドウ表示
            If ps.EventBGM_Enabled = True Then ms.BGM_Play(ps.MainBGM(CharIndex), True) 'BGM再生
        End If
        ' The message and voice are cleared after every event, chained or not.
        md_MsgWnd.DrawMsgStr("") '会話メッセージクリア
        ms.Voice_Stop()
    End Sub

    'エンディング・ゲームオーバーの開始前に行っておく設定
    Private Sub EndingStartSetting()
        ' Unlike EventStartSetting, nothing is saved, because the preview closes after the ending
        ' or game over.
        For i As Integer = 0 To 2
            TempStandPic_ZOrder(i) = i '一時キャラクター立ち絵優先レイヤー設定（保持用）
            StandPic_ZOrder(i) = i '立ち絵優先レイヤー設定
            StandPicFlag(i) = False '立ち絵表示フラグをクリア
            PictureBoxImgFormat(StandPic(i))
        Next
        ' TempMainPic takes the current screen so stand pictures in the ending are layered over
        ' it.
        ImageCopy(MainPic, TempMainPic) 'メイン背景をコピー（リフレッシュ用）
        LifeControlDraw(False) 'ライフコントロール非表示
        InputWndPic.Visible = False 'インプットワンドウ非表示
        md_MsgWnd.DrawMsgStr("") '会話メッセージクリア
        EventBGM = "Nothing"
        ms.BGM_Stop()
    End Sub

    'フォームをインターバルをかけずに終了する処理
    Private Sub PrevExit()
        ' Stops sound and disposes the fonts before the closing message box.
        InputWndPic.Visible = False 'インプットワンドウ非表示
        ms.BGM_Stop() : ms.SE_Stop() : ms.Voice_Stop()
        IPW_Font.Dispose()
        IPW_KanaFont.Dispose()
        Life_Font.Dispose()
        ' The message box blocks until dismissed; message drawing is stopped only after it.
        MessageBox.Show("プレビュー終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        md_MsgWnd.DrawMsgTimer.Enabled = False
        ' Set before Close so FormClosing skips its confirmation prompt.
        PrevExitFlag = True
        Me.Close()
    End Sub

    'イベント実行時の処理
    Private Function EventProcessing(ByVal EventName As String, Optional ByVal StartLabel As String = Nothing) As Boolean
        ' Copies the body of the named event into ExeEventScript, picks the starting label from
        ' the route setting (or takes StartLabel) and runs until the first pause. True means the
        ' event has already ended or could not run; an error box is shown for a missing event or
        ' route. False means it is waiting for a click or a choice.
        Dim EndFlag As Boolean = True  '終端フラグ
        ' ExeEventName is set before the search, so the callers' name checks after the event use
        ' it even when the event is missing.
        ExeEventName = EventName 'イベント名の指定
        Dim AllStr, RouteStr1, RouteStr2, AdminEventStr, AdminLabelStr As String 'データ保持変数
        Dim TagPoint, AdminEventIndex, AdminLabelIndex As Integer 'タグポインタ保持変数
        'イベントスクリプトにスクリプトが存在するか検証し、存在する場合、実行スクリプトへ格納
        For i As Integer = 0 To EventScript.Items.Count - 1
            ' Copies the lines strictly between the event's start and end markers into
            ' ExeEventScript, replacing whatever event ran before.
            If "<event " & ExeEventName & ">" = CStr(EventScript.Items(i)) Then
                EndFlag = False
                ExeEventScript.Items.Clear() '実行スクリプトのリセット
                For j As Integer = i + 1 To EventScript.Items.Count - 1
                    If "</event " & ExeEventName & ">" = CStr(EventScript.Items(j)) Then
                        Exit For 'イベント終端コードを検出した場合ループを抜ける
                    End If
                    ExeEventScript.Items.Add(EventScript.Items(j))
                Next
                Exit For
            End If
        Next
        ' EventShowFlag blocks typing until ScriptProcessing reports the end of the event.
        If EndFlag = False Then
            EventShowFlag = True 'イベント実行中フラグをTrue値に設定
            ' The event preview starts at the label it was given, whatever the routes say.
            If StartLabel IsNot Nothing Then
                ' A label missing from the event leaves LinePointer where it was.
                SetLinePointer(StartLabel)
                Return ScriptProcessing()
            End If
            ' Looks through RouteSetting for the entry named after this event; its route text
            ' follows the "//". Missing the entry shows an error and reports the event as ended.
            AllStr = RouteSetting : EndFlag = False : RouteStr1 = ""
            'ルート設定の中から実行するイベントのルートの判定
            While EndFlag = False
                TagPoint = AllStr.IndexOf("$$")
                If TagPoint > -1 Then
                    RouteStr1 = AllStr.Remove(TagPoint)
                    AllStr = AllStr.Substring(TagPoint + 2)
                    TagPoint = RouteStr1.IndexOf("//")
                    ' Each entry reads "name//route", and the part before "//" is compared with
                    ' the event name.
                    If ExeEventName = RouteStr1.Remove(TagPoint) Then
                        RouteStr1 = RouteStr1.Substring(TagPoint + 2)
                        EndFlag = True
                    End If
                Else
                    Dim res As DialogResult = MessageBox.Show("指定されたイベントのルート設定がありません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return True
                End If
            End While
            ' The leading "<" of the route is dropped so items can be split at ">,<".
            RouteStr1 = RouteStr1.Substring(1)
            'イベントルートから実行すべきスクリプトの検出
            EndFlag = False
            ' Route items are tried in order. The first one whose condition holds and whose label
            ' exists in the event sets LinePointer and ends the search. When no ">,<" is left,
            ' execution starts after "<label メイン>".
            While EndFlag = False
                TagPoint = RouteStr1.IndexOf(">,<")
                If TagPoint > -1 Then
                    AllStr = RouteStr1.Remove(TagPoint)
                    RouteStr1 = RouteStr1.Substring(TagPoint + 3)
                    ' Each item reads "condition :label". For example, "EvA\L1 And EvB\L2 :L3"
                    ' gives the condition "EvA\L1 And EvB\L2" and the label "L3". Empty items are
                    ' skipped.
                    If AllStr <> "" Then
                        TagPoint = AllStr.IndexOf(" :")
                        RouteStr2 = AllStr.Remove(TagPoint)
                        AdminLabelStr = AllStr.Substring(TagPoint + 2)
                        ' " And " needs every term's label to have run and " Or " needs any one; a
                        ' condition without either is a single "event\label" term.
                        If RouteStr2.IndexOf(" And ") > -1 Then 'And判定が必要な場合
                            If RouteJudgment(RouteStr2, " And ") = True Then
                                If SetLinePointer(AdminLabelStr) = True Then EndFlag = True
                            End If
                        ElseIf RouteStr2.IndexOf(" Or ") > -1 Then 'Or判定が必要な場合
                            If RouteJudgment(RouteStr2, " Or ") = True Then
                                If SetLinePointer(AdminLabelStr) = True Then EndFlag = True
                            End If
                        Else 'イベント名・ラベル名から対象ラベルが実行済みか判断する
                            ' A single term holds when the named label of the named event has
                            ' already run; unknown event or label names count as not run.
                            TagPoint = RouteStr2.IndexOf("\")
                            AdminEventStr = RouteStr2.Remove(TagPoint)
                            RouteStr2 = RouteStr2.Substring(TagPoint + 1)
                            AdminEventIndex = -1
                            For j As Integer = 0 To AdminEventName.Length - 1
                                If AdminEventStr = AdminEventName(j) Then
                                    AdminEventIndex = j : Exit For
                                End If
                            Next
                            AdminLabelIndex = -1
                            If AdminEventIndex > -1 Then
                                For j As Integer = 0 To AdminLabelName(AdminEventIndex).Length - 1
                                    If RouteStr2 = AdminLabelName(AdminEventIndex)(j) Then
                                        AdminLabelIndex = j : Exit For
                                    End If
                                Next
                                If AdminLabelIndex > -1 Then
                                    If AdminLabelFlag(AdminEventIndex)(AdminLabelIndex) = True Then
                                        If SetLinePointer(AdminLabelStr) = True Then EndFlag = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    'メインラベルが存在する場合、実行行ポインタ設定
                    For i As Integer = 0 To ExeEventScript.Items.Count - 1
                        ' The default label's line is found and its run flag set.
                        If "<label メイン>" = CStr(ExeEventScript.Items(i)) Then
                            LinePointer = i + 1 : Exit For
                        End If
                    Next
                    SetExeLabelFlag("メイン") : EndFlag = True
                End If
            End While
            ' Runs the script from the chosen label up to the first pause or the end of the event.
            Return ScriptProcessing()
        Else
            ' An event name with no script shows an error and reports True, so the callers go on
            ' as if the event had ended.
            Dim res As DialogResult = MessageBox.Show("指定されたイベントがありません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End If
    End Function

    'イベントスクリプトの判定をつかさどる処理
    Private Function RouteJudgment(ByVal Requirement As String, ByVal Logical As String) As Boolean
        ' Splits Requirement at Logical into "event\label" terms and checks each term's run flag.
        ' " Or " returns True at the first term that has run; " And " stops with False at the
        ' first term that has not run, and otherwise returns the last term's flag. For example,
        ' "A\x And B\y" with only x run gives False.
        Dim EndFlag As Boolean   'ループ終端フラグ
        Dim RouteStr, AdminEventStr, AdminLabelStr As String 'データ格納用変数
        Dim TagPoint, AdminEventIndex, AdminLabelIndex As Integer 'タグポインタ保持変数
        Dim RetValue As Boolean = False '返戻値保持変数
        EndFlag = False
        While EndFlag = False
            ' Each pass removes one term and its separator from the front; the last term has no
            ' separator after it and ends the loop.
            TagPoint = Requirement.IndexOf(Logical)
            If TagPoint > -1 Then
                RouteStr = Requirement.Remove(TagPoint)
                Requirement = Requirement.Substring(TagPoint + Logical.Length)
                TagPoint = RouteStr.IndexOf("\")
                AdminEventStr = RouteStr.Remove(TagPoint)
                AdminLabelStr = RouteStr.Substring(TagPoint + 1)
                AdminEventIndex = -1
                For i As Integer = 0 To AdminEventName.Length - 1
                    If AdminEventStr = AdminEventName(i) Then
                        AdminEventIndex = i : Exit For
                    End If
                Next
                AdminLabelIndex = -1
                If AdminEventIndex > -1 Then
                    For i As Integer = 0 To AdminLabelName(AdminEventIndex).Length - 1
                        If AdminLabelStr = AdminLabelName(AdminEventIndex)(i) Then
                            AdminLabelIndex = i : Exit For
                        End If
                    Next
                    If AdminLabelIndex > -1 Then
                        ' A term that has run decides an Or check at once; for an And check the
                        ' loop simply moves on.
                        If AdminLabelFlag(AdminEventIndex)(AdminLabelIndex) = True Then
                            'イベント・ラベルの実行が検出できた場合
                            If Logical = " Or " Then 'Or検索の場合、True返戻し
                                RetValue = True : EndFlag = True
                            End If
                        Else
                            'イベント・ラベルの実行が検出できなかった場合
                            If Logical = " And " Then 'And検索の場合、Falseが返戻される為返戻値を変更し検索終了
                                ' An unrun term decides an And check as False; for an Or check the
                                ' loop moves on to the next term.
                                EndFlag = True
                            End If
                        End If
                    Else
                        'イベント・ラベルの実行が検出できなかった場合
                        If Logical = " And " Then 'And検索の場合、Falseが返戻される為返戻値を変更し検索終了
                            EndFlag = True
                        End If
                    End If
                Else
                    'イベント・ラベルの実行が検出できなかった場合
                    If Logical = " And " Then 'And検索の場合、Falseが返戻される為返戻値を変更し検索終了
                        EndFlag = True
                    End If
                End If
            Else
                'スクリプトの設定がない場合
                TagPoint = Requirement.IndexOf("\")
                ' The final term alone decides the result when every earlier term left the loop
                ' running.
                AdminEventStr = Requirement.Remove(TagPoint)
                AdminLabelStr = Requirement.Substring(TagPoint + 1)
                AdminEventIndex = -1
                For i As Integer = 0 To AdminEventName.Length - 1
                    If AdminEventStr = AdminEventName(i) Then
                        AdminEventIndex = i : Exit For
                    End If
                Next
                AdminLabelIndex = -1
                If AdminEventIndex > -1 Then
                    For i As Integer = 0 To AdminLabelName(AdminEventIndex).Length - 1
                        If AdminLabelStr = AdminLabelName(AdminEventIndex)(i) Then
                            AdminLabelIndex = i : Exit For
                        End If
                    Next
                    If AdminLabelIndex > -1 Then
                        If AdminLabelFlag(AdminEventIndex)(AdminLabelIndex) = True Then
                            'イベントラベル名が検出できた場合Trueを返戻し検索終了
                            RetValue = True
                        End If
                    End If
                End If
                EndFlag = True
            End If
        End While
        ' RetValue stays False unless an Or term or the final term was found to have run.
        Return RetValue
    End Function

    '実行中行ポインタをセットし、ラベル名からイベント名を検索しラベル実行フラグを設定する処理
    Private Function SetLinePointer(ByVal DestLabelName As String) As Boolean
        ' Searches only the running event's lines. On success it points at the line after the
        ' label and marks the label as run; on failure it changes nothing and returns False, so
        ' the route search tries its next item.
        Dim SetFlag As Boolean = False
        For i As Integer = 0 To ExeEventScript.Items.Count - 1
            If "<label " & DestLabelName & ">" = CStr(ExeEventScript.Items(i)) Then
                LinePointer = i + 1
                SetExeLabelFlag(DestLabelName)
                SetFlag = True
                Exit For
            End If
        Next
        Return SetFlag
    End Function

    'ラベルフラグを設定をする処理
    Private Sub SetExeLabelFlag(ByVal ExeLabelName As String)
        ' Marks the first label with this name in the running event. Flags are never reset, so
        ' route conditions later in the preview see every label already run.
        For i As Integer = 0 To AdminEventName.Length - 1
            If ExeEventName = AdminEventName(i) Then
                For j As Integer = 0 To AdminLabelName(i).Length - 1
                    If ExeLabelName = AdminLabelName(i)(j) Then
                        AdminLabelFlag(i)(j) = True : Exit Sub
                    End If
                Next
            End If
        Next
    End Sub

    'スクリプトの内容を判定し、モジュール等に送る処理
    Private Function ScriptProcessing() As Boolean
        ' Runs "command//value" lines from LinePointer. It returns False at a click wait, with the
        ' pointer past it, and at a choice, which resumes through SelectEffectTimer. A line with
        ' no "//", such as the next "<label name>" line, or the end of the event ends it, so a
        ' label's lines run only up to the next label.
        Dim TagPoint As Integer 'タグポインタ保持
        Dim line, CommandStr, value As String
        Dim EndFlag As Boolean 'ループ終端フラグ
        Dim SelectItemCount As Integer 'SelectItemCount の初期化
        Dim SelectItem, SelectItem_1 As String
        'イベントスクリプト最終行まで実行した場合ループ中止
        While LinePointer <= ExeEventScript.Items.Count - 1
            ' Each line splits at its first "//": the command is before it and the value after.
            line = CStr(ExeEventScript.Items(LinePointer))
            TagPoint = line.IndexOf("//")
            If TagPoint > -1 Then
                CommandStr = line.Remove(TagPoint) : value = line.Substring(TagPoint + 2)
                Select Case CommandStr
                    '文字列の設定に従ってメソッド読み出し等を行う
                    Case "【グラフィック表示】"
                        ' The new background is also kept in TempMainPic, so the stand pictures
                        ' shown so far are drawn again on top of it.
                        PictureDraw.PrevLoadPicture(MainPic, value)
                        ImageCopy(MainPic, TempMainPic) 'メイン背景をコピー（リフレッシュ用）
                        '立ち絵のZOrder順再描画
                        ReDrawStandPic()
                    Case "【フェイス表示】"
                        If ps.FacePic_UnEnabled = False Then PictureDraw.PrevLoadPicture(FacePic, value)
                    Case "【テキスト表示】"
                        md_MsgWnd.DrawMsgChar(value)
                    Case "【BGM再生】"
                        ' BGM commands always play in the opening, ending and game over, but in
                        ' request events only when event BGM is enabled. A track that is already
                        ' playing is not restarted.
                        If ExeEventName = "オープニング" Or ExeEventName = "エンディング" Or ExeEventName = "ゲームオーバー" Then
                            If ms.BGMPlaying = True And EventBGM = value Then Exit Select
                            EventBGM = value
                            ms.BGM_Play(value, True)
                        Else
                            If ps.EventBGM_Enabled = True Then
                                If ms.BGMPlaying = True And EventBGM = value Then Exit Select
                                EventBGM = value
                                ms.BGM_Play(value, True)
                            End If
                        End If
                    Case "【音声再生】"
                        ms.Voice_Play(value)
                    Case "【クリック待ち】"
                        ' Pauses for Enter or a left click; the pointer already points at the
                        ' following line.
                        LinePointer += 1 : Return False
                    Case "【立ち絵表示】"
                        DrawStandPic(value)
                    Case "【立ち絵削除】"
                        ' The value is the stand position number, 0 centre, 1 left, 2 right.
                        DeleteStandPic(CInt(value))
                    Case "【選択肢表示】"
                        '設定数をカウントし、要素数分の配列を定義
                        SelectItemCount = 0 : EndFlag = False : SelectItem = value
                        While EndFlag = False 'アイテムの数をカウントし、設定数分の配列を用意する
                            TagPoint = SelectItem.IndexOf(">,<""")
                            If TagPoint > -1 Then
                                SelectItemCount += 1 : SelectItem = SelectItem.Substring(TagPoint + 4)
                            Else
                                SelectItemCount += 1 : EndFlag = True
                            End If
                        End While
                        ReDim SelectStr(SelectItemCount - 1, 1)
                        'アイテムの設定を取得し、値、表示テキストをそれぞれ配列に格納する
                        value = value.Substring(2) : value = value.Remove(value.Length - 1)
                        For i As Integer = 0 To SelectItemCount - 1
                            TagPoint = value.IndexOf(">,<""")
                            If TagPoint > -1 Then
                                SelectItem = value.Remove(TagPoint)
                                value = value.Substring(TagPoint + 4)
                                TagPoint = SelectItem.IndexOf(""":")
                                SelectStr(i, 0) = SelectItem.Remove(TagPoint)
                                SelectStr(i, 1) = SelectItem.Substring(TagPoint + 2)
                            Else
                                TagPoint = value.IndexOf(""":")
                                SelectStr(i, 0) = value.Remove(TagPoint)
                                SelectStr(i, 1) = value.Substring(TagPoint + 2)
                            End If
                        Next
                        'ボイスの停止
                        ms.Voice_Stop()
                        '選択肢の描画
                        DrawSelectStr()
                        ' The script waits here; the choice handlers jump to the chosen label and
                        ' continue.
                        Return False
                    Case "【標準グラフィック】"
                        ' The first five characters and the last one are dropped, and the value is
                        ' split at ">,<フェイス:", whose eight characters are skipped. The images go
                        ' into the backup boxes, so they appear when the battle screen is restored
                        ' after the event.
                        value = value.Substring(5) : value = value.Remove(value.Length - 1) 'コマンドを除去
                        TagPoint = value.IndexOf(">,<フェイス:")
                        PictureDraw.PrevLoadPicture(BackupMainPic, value.Remove(TagPoint)) 'タグ前をメイングラフィックに格納
                        If ps.FacePic_UnEnabled = False Then PictureDraw.PrevLoadPicture(BackupFacePic, value.Substring(TagPoint + 8)) 'タグ後をフェイスグラフィックに格納
                    Case "【入力成功時グラフィック】"
                        value = value.Substring(5) : value = value.Remove(value.Length - 1) 'コマンドを除去
                        TagPoint = value.IndexOf(">,<フェイス:")
                        ' The success flags are updated too, so an image that fails to load turns
                        ' the success swap off.
                        WinPicFlag = PictureDraw.PrevLoadPicture(WinPic, value.Remove(TagPoint)) 'タグ前をメイングラフィックに格納
                        If ps.FacePic_UnEnabled = False Then WinFacePicFlag = PictureDraw.PrevLoadPicture(WinFacePic, value.Substring(TagPoint + 8)) 'タグ後をフェイスグラフィックに格納
                    Case "【入力成功時メッセージ】"
                        ' Replaces the success messages and voices with those given in the script,
                        ' in the same quoted item format as choices.
                        MsgReSetting(WinMsg, WinVoice, value)
                    Case "【入力失敗時グラフィック】"
                        value = value.Substring(5) : value = value.Remove(value.Length - 1) 'コマンドを除去
                        TagPoint = value.IndexOf(">,<フェイス:")
                        LosePicFlag = PictureDraw.PrevLoadPicture(LosePic, value.Remove(TagPoint)) 'タグ前をメイングラフィックに格納
                        If ps.FacePic_UnEnabled = False Then LoseFacePicFlag = PictureDraw.PrevLoadPicture(LoseFacePic, value.Substring(TagPoint + 8)) 'タグ後をフェイスグラフィックに格納
                    Case "【入力失敗時メッセージ】"
                        MsgReSetting(LoseMsg, LoseVoice, value)
                    Case "【難易度設定】"
                        ' Drops six characters at the front and three at the end, then takes the
                        ' question set name up to the quoted time label. Skipping that label's 17
                        ' characters leaves the miss penalty, and the per-character limit follows
                        ' a 21-character label.
                        value = value.Substring(6) : value = value.Remove(value.Length - 3) 'コマンドを除去
                        TagPoint = value.IndexOf(""">,<タイプミス時の減タイム :")
                        SelectItem_1 = value.Remove(TagPoint)
                        value = value.Substring(TagPoint + 17)
                        '問題説明が未入力でもメイン問題が変更されている場合にも対応
                        If SelectItem_1 <> "" And SelectItem_1 <> DefQuestion Then
                            '問題数の取得
                            For i As Integer = 0 To QuestionList.Items.Count - 1
                                ' A different, non-empty set name replaces the questions only if
                                ' that set has at least one question; the new set is read,
                                ' reshuffled and starts from its first slot.
                                If "<question " & SelectItem_1 & ">" = CStr(QuestionList.Items(i)) Then
                                    Dim QuestionCount As Integer = 0
                                    For j As Integer = i + 1 To QuestionList.Items.Count - 1
                                        If "</question " & SelectItem_1 & ">" = CStr(QuestionList.Items(j)) Then
                                            Exit For
                                        Else
                                            QuestionCount += 1
                                        End If
                                    Next
                                    If QuestionCount > 0 Then
                                        DefQuestion = SelectItem_1
                                        ReadQuestionData(DefQuestion, (i + 1))
                                        QuestionNo = 0
                                    End If
                                    Exit For
                                End If
                            Next
                        End If
                        TagPoint = value.IndexOf("ms>,<入力制限時間（一文字当たり） :")
                        ' The new times take effect when the next question is drawn, since the
                        ' limit is computed then.
                        TypeMissSubTime = CInt(value.Remove(TagPoint))
                        CharInputLimitTime = CInt(value.Substring(TagPoint + 21))
                End Select
                ' Commands not listed above are passed over.
                LinePointer += 1
            Else 'Trueを返し、スクリプトを見つけられなかった場合関数外で描画を再開する為描画と次の問題検索処理を行う
                ' The event preview has no game to go on with: it ends here, and False leaves the
                ' callers nothing more to do.
                If PrevLabel IsNot Nothing Then PrevExit() : Return False
                ' Reaching a line with no command ends the event for the game preview: typing is
                ' allowed again, and True tells the caller to continue the battle.
                EventShowFlag = False : Return True  'イベント実行中フラグに実行終了を表すFalseを設定
            End If
        End While
        ' Running past the last line ends the event the same way as a line with no command.
        If PrevLabel IsNot Nothing Then PrevExit() : Return False
        EventShowFlag = False : Return True
    End Function

    'ゲームプレビュー時の処理
    '立ち絵の描画処理初期設定処理
    Private Sub DrawStandPic(ByVal FilePath As String)
        ' The value reads "path,position", split at its last comma, for example a path followed by
        ' ",1" for the left position.
        Dim TempIndex As Integer = FilePath.LastIndexOf(",")
        Dim PicIndex As Integer = CInt(FilePath.Substring(TempIndex + 1))
        FilePath = FilePath.Remove(TempIndex)
        If TempIndex > -1 Then
            ' A picture shown at a position that was empty moves that position to the top layer;
            ' replacing a picture that is already shown keeps its layer.
            If StandPicFlag(PicIndex) = False Then ChangeStand_ZOrder(PicIndex)
            StandPicFlag(PicIndex) = True
            PictureDraw.LoadPicture(StandPic(PicIndex), FilePath, True)
            '立ち絵のZOrder順再描画
            ReDrawStandPic()
        End If
    End Sub

    '立ち絵位置Zオーダー入れ替え処理
    Private Sub ChangeStand_ZOrder(ByVal StandPos As Integer)
        ' Moves StandPos to layer 2 and lowers every higher layer by one. For example, layers
        ' [0,1,2] with centre (position 0) shown give [2,0,1], and the inverse StandPic_ZOrder
        ' becomes [1,2,0]. A position already on top is left as is.
        If TempStandPic_ZOrder(StandPos) < 2 Then
            For i As Integer = 0 To 2
                If i = StandPos Then
                    TempStandPic_ZOrder(i) = 2
                ElseIf TempStandPic_ZOrder(i) > 0 Then
                    TempStandPic_ZOrder(i) -= 1
                End If
            Next
        End If
        'プレビュー用立ち絵優先レイヤー設定値を更新
        For i As Integer = 0 To 2
            ' Rebuilds the layer-to-position table from the position-to-layer one, so layer i maps
            ' to the position j holding it.
            For j As Integer = 0 To 2
                If TempStandPic_ZOrder(j) = i Then
                    StandPic_ZOrder(i) = j : Exit For
                End If
            Next
        Next
    End Sub

    '立ち絵の削除処理
    Private Sub DeleteStandPic(ByVal StandPos As Integer)
        ' The cleared position keeps its layer, so a picture shown there later goes to the top.
        StandPicFlag(StandPos) = False '立ち絵表示フラグのセット
        PictureBoxImgFormat(StandPic(StandPos)) '立ち絵描画のクリア
        ReDrawStandPic() '立ち絵のZOrder順再描画
    End Sub

    '立ち絵のZオーダーに従って再描画する処理
    Private Sub ReDrawStandPic()
        ' Rebuilds MainPic from TempMainPic every time, so removed or replaced stand pictures
        ' leave nothing behind.
        Dim g As Graphics
        With MainPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            g.DrawImage(TempMainPic.Image, 0, 0, .Width, .Height)
            ' Layers 0 to 2 are drawn in order, so layer 2 ends on top; each picture keeps its own
            ' box's position and size.
            For i As Integer = 0 To 2
                With StandPic(StandPic_ZOrder(i))
                    g.DrawImage(StandPic(StandPic_ZOrder(i)).Image, .Left, .Top, .Width, .Height)
                End With
            Next
        End With
        g.Dispose()
    End Sub

    '選択肢上でのマウス移動時の処理
    Private Sub MsgWndPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgWndPic.MouseMove
        ' Hovering over a choice's rectangle selects it; moving off every rectangle keeps the last
        ' selection. Up to three choices are tested.
        If SelectFlag = False Then Exit Sub '選択肢を表示していない場合、処理終了
        If SelectEffectTimer.Enabled = True Then Exit Sub '効果音再生中の場合は処理終了
        Dim CurrentPoint As Point = MsgWndPic.PointToClient(Cursor.Position)
        Select Case SelectStr.GetLength(0)
            Case 1 '選択肢アイテムが1つの場合
                If CurrentPoint.X >= SelectStrPoint(0).X And CurrentPoint.X <= SelectStrPoint(0).X + SelectStrSize(0).Width And CurrentPoint.Y >= SelectStrPoint(0).Y And CurrentPoint.Y <= SelectStrPoint(0).Y + SelectStrSize(0).Height Then
                    ChoiceSelectNo = 0
                    DrawSelectStrRect()
                End If
            Case 2 '選択肢アイテムが2つの場合
                If CurrentPoint.X >= SelectStrPoint(0).X And CurrentPoint.X <= SelectStrPoint(0).X + SelectStrSize(0).Width And CurrentPoint.Y >= SelectStrPoint(0).Y And CurrentPoint.Y <= SelectStrPoint(0).Y + SelectStrSize(0).Height Then
                    ChoiceSelectNo = 0
                    DrawSelectStrRect()
                ElseIf CurrentPoint.X >= SelectStrPoint(1).X And CurrentPoint.X <= SelectStrPoint(1).X + SelectStrSize(1).Width And CurrentPoint.Y >= SelectStrPoint(1).Y And CurrentPoint.Y <= SelectStrPoint(1).Y + SelectStrSize(1).Height Then
                    ChoiceSelectNo = 1
                    DrawSelectStrRect()
                End If
            Case 3 '選択肢アイテムが3つの場合
                If CurrentPoint.X >= SelectStrPoint(0).X And CurrentPoint.X <= SelectStrPoint(0).X + SelectStrSize(0).Width And CurrentPoint.Y >= SelectStrPoint(0).Y And CurrentPoint.Y <= SelectStrPoint(0).Y + SelectStrSize(0).Height Then
                    ChoiceSelectNo = 0
                    DrawSelectStrRect()
                ElseIf CurrentPoint.X >= SelectStrPoint(1).X And CurrentPoint.X <= SelectStrPoint(1).X + SelectStrSize(1).Width And CurrentPoint.Y >= SelectStrPoint(1).Y And CurrentPoint.Y <= SelectStrPoint(1).Y + SelectStrSize(1).Height Then
                    ChoiceSelectNo = 1
                    DrawSelectStrRect()
                ElseIf CurrentPoint.X >= SelectStrPoint(2).X And CurrentPoint.X <= SelectStrPoint(2).X + SelectStrSize(2).Width And CurrentPoint.Y >= SelectStrPoint(2).Y And CurrentPoint.Y <= SelectStrPoint(2).Y + SelectStrSize(2).Height Then
                    ChoiceSelectNo = 2
                    DrawSelectStrRect()
                End If
        End Select
    End Sub

    '選択肢をメッセージウィンドウに描画する処理
    Private Sub DrawSelectStr()
        ' The choices stand one under another from the window's margin, where MsgDraw starts its
        ' text, each with its text's size as its rectangle. None is selected until the mouse or
        ' an arrow key picks one.
        Dim ProposedSize As Size
        ' A message still being typed out would draw over the choices.
        md_MsgWnd.DrawMsgTimer.Enabled = False
        ' Marks the message as no longer being drawn, so Enter and clicks handle the choices
        ' rather than the message.
        md_MsgWnd.MW_Drawing = False
        ReDim SelectStrSize(SelectStr.GetLength(0) - 1), SelectStrPoint(SelectStr.GetLength(0) - 1)
        Dim g As Graphics = MsgWndPic.CreateGraphics()
        For i As Integer = 0 To SelectStr.GetLength(0) - 1
            ' Each choice's rectangle is its text's measured size in the message font.
            SelectStrSize(i) = TextRenderer.MeasureText(g, SelectStr(i, 0), md_MsgWnd.fnt, ProposedSize, TextFormatFlags.NoPrefix)
            If i = 0 Then
                SelectStrPoint(i) = New Point(md_MsgWnd.MW_Margin, md_MsgWnd.MW_Margin)
            Else
                ' Choices stack downward by their heights, for example a margin of 15 and 20-pixel
                ' lines give Y 15, 35 and 55.
                SelectStrPoint(i) = New Point(md_MsgWnd.MW_Margin, SelectStrPoint(i - 1).Y + SelectStrSize(i - 1).Height)
            End If
        Next
        g.Dispose()
        ' With -1, Enter and clicks do nothing until the mouse or an arrow key selects a choice.
        ChoiceSelectNo = -1
        SelectBlink = True
        SelectFlag = True '選択肢使用中フラグ
        DrawSelectStrRect()
    End Sub

    '選択肢の矩形を表示位置に描画する関数
    Private Sub DrawSelectStrRect()
        ' Redraws the frame and every choice each time; the filled rectangle appears only behind
        ' the selected choice and only while SelectBlink is True.
        Dim g As Graphics
        With MsgWndPic
            .Refresh()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            g = Graphics.FromImage(.Image)
            g.DrawImage(MainForm.MW_FramePic.Image, 0, 0, .Width, .Height)
            For i As Integer = 0 To SelectStr.GetLength(0) - 1
                If ChoiceSelectNo = i And SelectBlink = True Then
                    Using br As New SolidBrush(MW_RectColor)
                        g.FillRectangle(br, SelectStrPoint(i).X, SelectStrPoint(i).Y, SelectStrSize(i).Width, SelectStrSize(i).Height) '点滅しているなら矩形を入れる
                    End Using
                End If
                DrawShadowText(g, SelectStr(i, 0), md_MsgWnd.fnt, New Point(SelectStrPoint(i).X + 1, SelectStrPoint(i).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
                TextRenderer.DrawText(g, SelectStr(i, 0), md_MsgWnd.fnt, SelectStrPoint(i), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            Next
            g.Dispose()
        End With
    End Sub

    '選択肢クリック後の切り替えエフェクト
    Private Sub SelectEffectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectEffectTimer.Tick
        ' BlinkCount counts down from 3: off, on, off, on, one redraw per tick. On the next tick
        ' the jump to the chosen label runs.
        If BlinkCount >= 0 Then
            If BlinkCount = 3 Then
                SelectBlink = False
            ElseIf BlinkCount = 2 Then
                SelectBlink = True
            ElseIf BlinkCount = 1 Then
                SelectBlink = False
            ElseIf BlinkCount = 0 Then
                SelectBlink = True
            End If
            DrawSelectStrRect()
            BlinkCount -= 1
        Else
            ' The choices are closed before the jump, so the handlers treat the next key or click
            ' as normal event input.
            SelectEffectTimer.Enabled = False
            SelectFlag = False '選択肢有りフラグをOFF
            '選択肢のジャンプ先への移行を実行
            Dim BoolFlag As Boolean = False '終端検知フラグ変数
            For i As Integer = 0 To ExeEventScript.Items.Count - 1
                ' The chosen label is searched for in the running event only and marked as run
                ' before the script resumes after it.
                If "<label " & SelectStr(ChoiceSelectNo, 1) & ">" = CStr(ExeEventScript.Items(i)) Then
                    SetExeLabelFlag(SelectStr(ChoiceSelectNo, 1))
                    ' The 500 millisecond pause blocks the form before the message is cleared and
                    ' the script goes on.
                    System.Threading.Thread.Sleep(500) 'スリープ後次のイベントを表示
                    md_MsgWnd.DrawMsgStr("") '会話メッセージクリア
                    LinePointer = i + 1
                    ' A pause returns False and the handlers wait; True means the event ended and
                    ' is handled as after Enter.
                    BoolFlag = ScriptProcessing()
                    If BoolFlag = False Then
                        Exit For '処理が停止中の場合ループ終了
                    Else
                        '文字描画中の場合空白を描画してから遷移
                        If md_MsgWnd.MW_Drawing = True Then
                            md_MsgWnd.DrawMsgTimer.Enabled = False
                            md_MsgWnd.MW_Drawing = False '描画停止中フラグに描画停止中とも取れるFalseを設定
                        End If
                        If ExeEventName = "オープニング" Then
                            GameStartSetting()
                        ElseIf ExeEventName = "エンディング" Or ExeEventName = "ゲームオーバー" Then
                            PrevExit()
                        Else
                            EventEndSetting()
                            PressKeyCancel = False : DrawNextQuestion()
                        End If
                        Exit For
                    End If
                ElseIf i = ExeEventScript.Items.Count - 1 Then
                    ' Reaching the last line without finding the label shows an error and ends the
                    ' event as though it had finished.
                    MessageBox.Show("ラベル（" & SelectStr(ChoiceSelectNo, 1) & ") が存在しないため、イベントを実行出来ません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EventShowFlag = False 'イベント実行中フラグにイベントを使用していないことを表すFalseを設定
                    If ExeEventName = "オープニング" Then
                        GameStartSetting()
                    ElseIf ExeEventName = "エンディング" Or ExeEventName = "ゲームオーバー" Then
                        PrevExit()
                    Else
                        EventEndSetting() : PressKeyCancel = False : DrawNextQuestion()
                    End If
                End If
            Next
        End If
    End Sub

    'メッセージの再設定時の処理
    Private Sub MsgReSetting(ByRef Msg() As String, ByRef Voice() As String, ByVal ScriptData As String)
        ' Replaces Msg and Voice, both ByRef, with one entry per item of a value like
        ' <"Hi":v1>,<"Yo":v2>, which gives ("Hi", "v1") and ("Yo", "v2").
        Dim EndFlag As Boolean = False 'スクリプト終端検出フラグ
        Dim TagPoint As Integer 'タグポインタ保持
        Dim ItemCount As Integer 'ダブルリストの項目数を保存する変数
        Dim SItemCount As Integer 'インデックス数を保持する変数
        Dim CurrentItem1 As String '現在抽出中のアイテム
        '設定されているアイテムの数を取得
        ItemCount = GetItemCount(ScriptData)
        '設定数取得
        EndFlag = False : SItemCount = 0
        ' The arrays take exactly as many entries as GetItemCount counts, so the random picks
        ' after a result use only the script's messages.
        ReDim Msg(ItemCount - 1), Voice(ItemCount - 1)
        'インプットワンドウのメッセージを再設定する
        ScriptData = ScriptData.Substring(2) : ScriptData = ScriptData.Remove(ScriptData.Length - 1)
        While EndFlag = False
            ' Items are split at >,<" and each one at ": into the message and its voice path.
            TagPoint = ScriptData.IndexOf(">,<""")
            If TagPoint > -1 Then
                CurrentItem1 = ScriptData.Remove(TagPoint)
                ScriptData = ScriptData.Substring(TagPoint + 4)
                TagPoint = CurrentItem1.IndexOf(""":")
                Msg(SItemCount) = CurrentItem1.Remove(TagPoint)
                Voice(SItemCount) = CurrentItem1.Substring(TagPoint + 2)
                SItemCount += 1
            Else
                TagPoint = ScriptData.IndexOf(""":")
                Msg(SItemCount) = ScriptData.Remove(TagPoint)
                Voice(SItemCount) = ScriptData.Substring(TagPoint + 2)
                EndFlag = True
            End If
        End While
    End Sub

    'ダブルリストのアイテム数を取得する処理
    Private Function GetItemCount(ByVal Value As String) As Integer
        ' Returns the number of ">,<" separators plus one, so "<a>,<b>,<c>" gives 3 and an empty
        ' string gives 1.
        Dim EndFlag As Boolean = False 'スクリプト終端検出フラグ
        Dim TagPoint As Integer 'タグポインタ保持
        Dim AllStr As String 'データ保持変数
        Dim SetCount As Integer  '要素数用インデックス保持変数
        'インデックス数を取得
        EndFlag = False : SetCount = 0
        AllStr = Value
        While EndFlag = False
            TagPoint = AllStr.IndexOf(">,<")
            If TagPoint > -1 Then
                SetCount += 1 : AllStr = AllStr.Substring(TagPoint + 3)
            Else
                SetCount += 1 : EndFlag = True
            End If
        End While
        ' Assigning to the function name sets the value returned.
        GetItemCount = SetCount
    End Function

    ''' <summary>
    ''' A left click in the message window does what Enter does in KeyDown: it confirms a selected
    ''' choice, finishes a message being typed, or resumes the event script.
    ''' </summary>
    Private Sub MsgWndPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgWndPic.MouseUp
        ' Other mouse buttons are ignored.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub '左クリックで選択された以外の場合処理終了
        If SelectFlag = True Then '選択肢使用中の場合
            If SelectEffectTimer.Enabled = True Then Exit Sub '効果音再生中の場合は処理終了
            If ChoiceSelectNo > -1 Then
                ms.SE_Play(ps.ClickSE)
                BlinkCount = 3
                SelectEffectTimer.Enabled = True
            End If
        Else '選択肢使用中でない場合
            ' While a message is being typed out, the click only completes it; the next click
            ' resumes the script.
            If md_MsgWnd.MW_Drawing = True Then '文字描画中の場合
                md_MsgWnd.MW_Cancel = True
            Else '文字描画中でない場合
                ms.Voice_Stop()
                If EventShowFlag = True Then
                    Dim EndFlg As Boolean = ScriptProcessing()
                    If EndFlg = True Then 'EndFlgがTrueの場合、描画中なら停止し次の判断へ移行
                        'メッセージウィンドウの描画中に設定されている場合、解除する
                        If md_MsgWnd.MW_Drawing = True Then
                            md_MsgWnd.DrawMsgTimer.Enabled = False
                            md_MsgWnd.MW_Drawing = False
                        End If
                        If ExeEventName = "オープニング" Then
                            GameStartSetting()
                        ElseIf ExeEventName = "エンディング" Or ExeEventName = "ゲームオーバー" Then
                            PrevExit()
                        Else
                            EventEndSetting()
                            PressKeyCancel = False : DrawNextQuestion()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    'デバッガー用のリソース残量管理タイマーのイベント
    Private Sub ResourceCheckTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResourceCheckTimer.Tick
        ' Writes the available physical and virtual memory, in bytes, into the title on each tick,
        ' replacing the game title set in Load.
        Me.Text = "物理メモリ：" & My.Computer.Info.AvailablePhysicalMemory & ", 仮想メモリ：" & My.Computer.Info.AvailableVirtualMemory
    End Sub

End Class
