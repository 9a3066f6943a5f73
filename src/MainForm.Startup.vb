' Loads the encrypted application settings at startup, checks the stored license information, and
' then builds and wires the editor interface. MainForm_Load decrypts AppSetting.dat from the
' LocalApplicationData folder into a scratch folder under the temp path, deserializes it into aps,
' and deletes the scratch copy. If decryption sets CopyErrorFlag, it writes a fresh encrypted file
' with default settings instead. The stored UserInfo then picks one of two paths: run AppStarting
' directly, or go through Activation, which shows the license dialog and re-encrypts the settings.
' Each path reaches AppStarting once, and AppStarting creates the control arrays before
' EventConnectSetting attaches shared handlers to them.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer-style WithEvents fields, so these controls can be handled through Handles clauses
    ''' as well as the AddHandler calls below.
    ''' </summary>
    Friend WithEvents Char4ThumbnailDelBtn As System.Windows.Forms.Button
    Friend WithEvents Char4ThumbnailEditBtn As System.Windows.Forms.Button
    Friend WithEvents Char4ThumbnailAddBtn As System.Windows.Forms.Button
    Friend WithEvents Char1ThumbnailList As System.Windows.Forms.DataGridView
    Friend WithEvents MonoBlindPic As System.Windows.Forms.PictureBox
    Friend WithEvents PrevPageLinkLabel As System.Windows.Forms.Label
    Friend WithEvents NextPageLinkLabel As System.Windows.Forms.Label
    Friend WithEvents TempTittlePic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Six numbered groups of three grid columns follow, each holding an image column, an image
    ''' file name column and a label name column.
    ''' </summary>
    Friend WithEvents Char1ThumbnailList_Img As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char1ThumbnailList_Img_FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char1ThumbnailList_LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char2ThumbnailList_Img As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char2ThumbnailList_Img_FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char2ThumbnailList_LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char3ThumbnailList_Img As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char3ThumbnailList_Img_FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char3ThumbnailList_LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char4ThumbnailList_Img As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char4ThumbnailList_Img_FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char4ThumbnailList_LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char5ThumbnailList_Img As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char5ThumbnailList_Img_FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char5ThumbnailList_LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char6ThumbnailList_Img As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char6ThumbnailList_Img_FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Char6ThumbnailList_LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempTittleBtnPic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Frame picture for the information window; AppStarting passes it together with InfoWndPic to
    ''' MsgDraw.
    ''' </summary>
    Friend WithEvents IW_FramePic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Frame picture for the message window; AppStarting passes it together with MC_MsgWndPic to
    ''' MsgDraw.
    ''' </summary>
    Friend WithEvents MW_FramePic As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' CryptoKey must be built before the Decryption call here, and before the Encryption call in
    ''' Activation, because both use it.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Scratch folder under the system temp path that holds the plain XML only while it is
        ' being read or written; it is deleted before the method leaves the settings block.
        Dim tempDecryptPath As String
        ' Persistent folder that holds the encrypted AppSetting.dat between runs.
        Dim tempFolderPath As String

        '==================================================
        'AppSettingの復号化処理 開始==========================
        '暗号化キーの生成
        CryptoKey = HexBinConvert.HexToString(PrimaryCode + SecondaryCode)

        '復号処理完了後に破棄しやすくするため
        '一時フォルダのフルパスを変数に格納しておく
        tempDecryptPath = Path.GetTempPath() + "\Maketype_dt_Temp"

        '一時ファイル出力用フォルダを作成
        My.Computer.FileSystem.CreateDirectory(tempDecryptPath)

        'コピーエラーフラグをFalseに設定する
        CopyErrorFlag = False

        'アプリケーションの設定一覧が記載されたXMLファイル
        'AppSetting.datが格納されたフォルダのパスを取得する
        tempFolderPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\Maketype_dt"

        'AppSetting.datを復号し、一時ファイルとして出力する
        Crypto.Decryption(tempFolderPath + "\AppSetting.dat", tempDecryptPath, "AppSetting.dat", CryptoKey)

        'もしコピーエラーフラグがTrueだったら初期設定をaps変数に代入し、
        '暗号化したAppSetting.datを出力してシリアライズ化しておく
        '（そうしないと、暗号化されていないファイルが上書きされてしまう）
        If CopyErrorFlag Then
            '初期値を代入
            aps.CurrentPrjFilePath = ""
            ' These defaults apply when the flag comes back True after the Decryption call, for
            ' example on a first run with no settings file yet.
            aps.CurrentRefFolderPath = ""
            aps.ImgFilterIndex = 1
            aps.SoundFilterIndex = 1
            ' An empty UserInfo makes the check below take the Activation path, so a first run
            ' always shows the license dialog.
            aps.UserInfo = ""

            'コピーエラーフラグをFalseに設定する
            CopyErrorFlag = False

            'AppSetting.datを一時ファイル出力用フォルダに作成
            'シリアライズすることで上書きを回避している
            XmlSerialize.A_Serialize(tempDecryptPath + "\AppSetting.dat", aps)

            '保存先フォルダが存在しない場合は、新規作成する
            My.Computer.FileSystem.CreateDirectory(tempFolderPath)

            '一時ファイル出力用フォルダに置かれているAppSetting.datを暗号化して出力
            Crypto.Encryption(tempDecryptPath + "\AppSetting.dat", tempFolderPath, "AppSetting.dat", CryptoKey, False)
        Else
            'コピーエラーフラグがFalseだったら、XMLデータを変数に逆シリアル化する
            XmlSerialize.A_DeSerialize(tempDecryptPath + "\AppSetting.dat", aps)
        End If

        '復号に利用したAppSetting.datを削除
        My.Computer.FileSystem.DeleteFile(tempDecryptPath + "\AppSetting.dat")

        '復号が終わったら、中身も含めて一時フォルダを削除する
        My.Computer.FileSystem.DeleteDirectory(tempDecryptPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
        'AppSettingの復号化処理 終了==========================
        '==================================================

        'AppSettingからID情報を取得する
        'ID情報が存在しない場合は未認証として取り扱う
        If aps.UserInfo = "" Then
            'ライセンス認証の状態を返す
            Activation()
        ElseIf aps.UserInfo = My.User.Name + ActivationForm.LicenseKey Then
            ' UserInfo is the Windows user name joined to the license key with no separator. For
            ' example, "DOMAIN\someone" with key "K1" is stored as "DOMAIN\someoneK1". If a
            ' different Windows user opens the same settings, the strings differ and the Else
            ' branch sends them back to Activation.
            ActivationFlag = True
            ' On a match the dialog is skipped and the saved settings are not rewritten.
            AppStarting()
        Else
            'ライセンス認証の状態を返す
            Activation()
        End If

    End Sub

    ''' <summary>
    ''' Shows the license dialog modally, then reads the dialog's ActivationFlag and LicenseKey
    ''' after it closes. Both outcomes end in exactly one AppStarting call: activated with the
    ''' settings saved, or trial mode with nothing saved.
    ''' </summary>
    Private Sub Activation()
        ActivationForm.ShowDialog()
        ' ActivationForm is used through its default instance, so LicenseKey here is the same
        ' value MainForm_Load compares against on the next start.
        If ActivationForm.ActivationFlag = True Then
            ' Same user-name-plus-key format that MainForm_Load compares against, so the next
            ' launch takes the direct AppStarting branch for this user.
            aps.UserInfo = My.User.Name + ActivationForm.LicenseKey

            '================================================
            'AppSettingの暗号化処理 開始========================
            'この方法で暗号化およびシリアライズ化しないと
            '復号時に「暗号化データ不正」で詰む
            Dim tempDecryptPath As String
            ' Despite its name, this holds the persistent LocalApplicationData folder that
            ' receives the encrypted output, not a temporary path.
            Dim tempEncryptPath As String

            '一時ファイル出力用フォルダ作成
            '復号処理完了後に破棄しやすくするため
            '一時フォルダのフルパスを変数に格納しておく
            tempDecryptPath = Path.GetTempPath() + "\Maketype_dt_Temp"

            '一時ファイル出力用フォルダ作成
            My.Computer.FileSystem.CreateDirectory(tempDecryptPath)

            ' Clears any value left from the load step before the serialize and encrypt calls run.
            CopyErrorFlag = False    'コピーエラーフラグをFalseに設定

            'aps変数を渡し、その内容をXMLに展開
            XmlSerialize.A_Serialize(tempDecryptPath + "\AppSetting.dat", aps)

            'アプリケーションの設定一覧が記載されたXMLファイル
            'AppSetting.datが格納されたフォルダのパスを取得する
            tempEncryptPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\Maketype_dt"

            'シリアライズ化したAppSetting.datを読み込んで暗号化
            '文字列変数CryptoKeyが生成済みである必要がある
            Crypto.Encryption(tempDecryptPath + "\AppSetting.dat", tempEncryptPath, "AppSetting.dat", CryptoKey, False)

            '復号に利用したAppSetting.datを削除
            My.Computer.FileSystem.DeleteFile(tempDecryptPath + "\AppSetting.dat")

            '復号が終わったら、中身も含めて一時フォルダを削除する
            My.Computer.FileSystem.DeleteDirectory(tempDecryptPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            'AppSettingの暗号化処理 終了
            '================================================

            ActivationFlag = True
            ' Settings are already saved at this point, so the activation survives even if startup
            ' fails later.
            AppStarting()
        Else
            ' The message says license activation is not complete, so the application starts in
            ' trial mode.
            MessageBox.Show("ライセンス認証が完了していないため、試用モードで起動します", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' A False flag makes AppStarting call Restriction after the interface is set up.
            ActivationFlag = False
            AppStarting()
        End If
    End Sub

    ''' <summary>
    ''' Builds the runtime state in a fixed order: control arrays, event wiring, parent controls,
    ''' drawing and romaji helpers, project reset, interface setup, trial limits, and finally a
    ''' snapshot of the default project.
    ''' </summary>
    Private Sub AppStarting()
        ' Counter over the ps.EntryCount character entries.
        Dim i As Integer    'For構文カウンタ

        'コントロール配列の作成
        MakeControlArray()

        ' Must follow MakeControlArray, because AddHandler on an array element that is still
        ' Nothing throws a NullReferenceException. Must also run only once, since AddHandler would
        ' attach every handler a second time and each event would then fire its handler twice.
        Call EventConnectSetting()  'イベント繋ぎ込み
        Call ParentControlSetting()    '親コントロール設定

        '全キャラの設定を初期化
        MC_P_LifeGaugePic.Location = New Point(0, 0)
        ' Point is a structure, so each per-entry gauge receives its own copy of (0, 0). Moving
        ' the MC_ gauges later does not move the per-entry ones.
        MC_C_LifeGaugePic.Location = New Point(0, 0)
        For i = 0 To ps.EntryCount - 1
            ' P_LifeGaugePic and C_LifeGaugePic must hold at least EntryCount elements, or this
            ' loop goes out of range.
            P_LifeGaugePic(i).Location = MC_P_LifeGaugePic.Location
            C_LifeGaugePic(i).Location = MC_C_LifeGaugePic.Location
        Next

        'インフォメーションウィンドウとメッセージウィンドウの作画オブジェクト設定
        md_InfoWnd = New MsgDraw(InfoWndPic, IW_FramePic)
        ' Each MsgDraw pairs a window picture with its frame picture declared above.
        md_MsgWnd = New MsgDraw(MC_MsgWndPic, MW_FramePic)

        'ローマ字処理クラスのインスタンス生成
        mr = New MakeRoman

        ' Runs before InterfaceSetting and before the GetProjectData call below, so the snapshot
        ' taken there reflects the freshly reset project.
        ProjectDataResetting()  '各データをプロジェクト生成時の状態に戻す
        InterfaceSetting()      'インターフェースの設定を行う

        '未認証ソフト制限処理
        If ActivationFlag = False Then
            ' Runs after InterfaceSetting, so the trial-mode restrictions are applied on top of
            ' the interface state that InterfaceSetting just set.
            Call Restriction()
        End If

        ' Volume control buttons start disabled.
        VoiceCtrlEnabledSetting(False)  '音量操作系ボタンを無効
        ' DefaultData is captured after the reset and any restriction, giving the project data
        ' used for default display.
        DefaultData = GetProjectData()  'デフォルト表示用プロジェクトデータをセット
        ' Set last, so it is True only after every startup step above has finished.
        MeStartingFlag = True   '初期化完了
    End Sub

    '============================================================================
    '=== ピクチャーボックスをコントロール配列を元に作成 ===========================
    '============================================================================
    Private Sub MakePictureBox(ByRef p As PictureBox, ByVal pName As String, ByVal pTag As String)
        '各イメージ用パレット表示用コントロールのインスタンス生成
        p = New PictureBox

        'Nameプロパティを設定する
        p.Name = pName + pTag

        '背景色を透過に設定
        p.BackColor = Color.Transparent

        '枠線を設定する
        p.BorderStyle = BorderStyle.FixedSingle

        'サイズモードをストレッチイメージに
        p.SizeMode = PictureBoxSizeMode.StretchImage

        'Locationプロパティを設定する
        p.Location = New Point(0, 0)

        'Sizeプロパティを設定する
        p.Size = New Size(30, 30)

        'Tagプロパティにはグループ分けのための文字列を設定する
        p.Tag = pTag

        'Visibleプロパティは操作対象がプロジェクトで利用可能であればTrueに
        p.Visible = False

    End Sub

    ''' <summary>
    ''' Attaches one shared handler per kind of control to every element of the control arrays. Each
    ''' handler receives the element that raised the event as its sender. Handlers accumulate with
    ''' each call, so this must run once per form.
    ''' </summary>
    Private Sub EventConnectSetting()

        'イベント繋ぎ込み
        Dim i As Integer    'For構文カウンタ
        ' Second index into the two-dimensional win and lose message and voice arrays.
        Dim j As Integer    'For構文カウンタ（メッセージ・ボイス）

        ' The countdown controls are a fixed group of four, independent of EntryCount, so these
        ' four arrays need indices 0 to 3.
        For i = 0 To 3
            '========================================================================
            'ハンドル消費を抑える処理（CountDown_PreviewRadio, CountDownImgPan）=(仮)

            'CountDown_TextPreview
            AddHandler CountDownTextPrev(i).CheckedChanged, AddressOf CountDownTextPrev_CheckedChanged

            'CountDown_Text
            AddHandler CountDownTextTxt(i).TextChanged, AddressOf CountDownTextTxt_TextChanged

            'CountDown_ImgPreview
            AddHandler CountDownImgPrev(i).CheckedChanged, AddressOf CountDownImgPrev_CheckedChanged

            'CountDown_Img
            AddHandler CountDownImgSetBtn(i).Click, AddressOf CountDownImgSetBtn_Click
            '========================================================================
        Next

        ' One pass per character entry. For example, an EntryCount of 4 wires indices 0 to 3. An
        ' EntryCount of 0 wires no entry controls at all.
        For i = 0 To ps.EntryCount - 1
            'TEMPCharSetBtn
            AddHandler EntryCharSetBtn(i).Click, AddressOf EntryCharSetBtn_Click

            '=================================================
            '選択時ボタン移動処理

            'SelectBtnImg
            AddHandler SelectBtnPic(i).MouseDown, AddressOf SelectBtnPic_MouseDown
            ' MouseDown, MouseUp and MouseMove are wired together because all three make up the
            ' button-move handling on the selection screen.
            AddHandler SelectBtnPic(i).MouseUp, AddressOf SelectBtnPic_MouseUp
            ' Every entry shares the same MouseMove handler, so the handler receives the moved
            ' picture as its sender.
            AddHandler SelectBtnPic(i).MouseMove, AddressOf SelectBtnPic_MouseMove

            'SelectBtnImgSet
            AddHandler SelectBtnImgSetBtn(i).Click, AddressOf SelectBtnImgSetBtn_Click

            'Ro_SelectBtnImgSet
            AddHandler Ro_SelectBtnImgSetBtn(i).Click, AddressOf Ro_SelectBtnImgSetBtn_Click

            'SelectBtnLeft
            AddHandler SelectBtnLeftTxt(i).ValueChanged, AddressOf SelectBtnLeftTxt_ValueChanged

            'SelectBtnTop
            AddHandler SelectBtnTopTxt(i).ValueChanged, AddressOf SelectBtnTopTxt_ValueChanged
            '=================================================

            '====================================================
            '選択画面の説明文設定処理

            'InfoImg
            AddHandler InfoImgPrev(i).CheckedChanged, AddressOf InfoImgPrev_CheckedChanged
            ' Each preview toggle is paired with a set button for the same item, for the
            ' information image here and the decision image and information message below.
            AddHandler InfoImgSetBtn(i).Click, AddressOf InfoImgSetBtn_Click

            'DecidImg
            AddHandler DecidImgPrev(i).CheckedChanged, AddressOf DecidImgPrev_CheckedChanged
            ' Decision image preview and set button for the same entry.
            AddHandler DecidImgSetBtn(i).Click, AddressOf DecidImgSetBtn_Click

            'InfoMsg
            AddHandler InfoMsgPrev(i).CheckedChanged, AddressOf InfoMsgPrev_CheckedChanged
            ' Information message text and its voice button share the entry index used by the
            ' preview toggle above.
            AddHandler InfoMsgTxt(i).TextChanged, AddressOf InfoMsgTxt_TextChanged
            ' Voice setting for the information message of this entry.
            AddHandler InfoVoiceSetBtn(i).Click, AddressOf InfoVoiceSetBtn_Click
            '====================================================

            '====================================================
            '名前とライフ量の設定
            AddHandler C_NameTxt(i).TextChanged, AddressOf C_NameTxt_TextChanged    'キャラ名
            ' The character name and life amount are wired per entry, like the other settings.
            AddHandler C_LifeTxt(i).ValueChanged, AddressOf C_LifeTxt_ValueChanged  'ライフ量
            '====================================================

            '===================================================
            '素材設定のイベント接続

            'DefaultImgSet
            AddHandler DefaultImgSetBtn(i).Click, AddressOf DefaultImgSetBtn_Click
            'DefaultFaceImgSet
            AddHandler DefFaceImgSetBtn(i).Click, AddressOf DefFaceImgSetBtn_Click
            'MainBGMSet
            AddHandler MainBGMSetBtn(i).Click, AddressOf MainBGMSetBtn_Click
            'DefaultQuestionSet
            AddHandler DefQuestionSetBtn(i).Click, AddressOf DefQuestionSetBtn_Click
            'TypeMissSubTimeSet
            AddHandler TypeMissSubTimeTxt(i).ValueChanged, AddressOf TypeMissSubTimeTxt_ValueChanged
            'InputLimitTimeSet
            AddHandler InputLimitTimeTxt(i).ValueChanged, AddressOf InputLimitTimeTxt_ValueChanged
            '===================================================

            '===================================================
            '勝利・敗北設定のイベント接続
            'WinImgSet
            AddHandler WinImgSetBtn(i).Click, AddressOf WinImgSetBtn_Click
            'WinFaceImgSet
            AddHandler WinFaceImgSetBtn(i).Click, AddressOf WinFaceImgSetBtn_Click

            'LoseImgSet
            AddHandler LoseImgSetBtn(i).Click, AddressOf LoseImgSetBtn_Click
            'LoseFaceImgSet
            AddHandler LoseFaceImgSetBtn(i).Click, AddressOf LoseFaceImgSetBtn_Click

            ' Three win and three lose message slots per entry. WinMsgTxt, WinVoiceSetBtn,
            ' LoseMsgTxt and LoseVoiceSetBtn must be indexable up to (EntryCount - 1, 2). For
            ' example, the third win slot of the second entry is WinMsgTxt(1, 2).
            For j = 0 To 2
                'WinMsgTxt
                AddHandler WinMsgTxt(i, j).TextChanged, AddressOf WinMsgTxt_TextChanged
                'WinVoiceSet
                AddHandler WinVoiceSetBtn(i, j).Click, AddressOf WinVoiceSetBtn_Click
                'LoseMsgTxt
                AddHandler LoseMsgTxt(i, j).TextChanged, AddressOf LoseMsgTxt_TextChanged
                'LoseVoiceSet
                AddHandler LoseVoiceSetBtn(i, j).Click, AddressOf LoseVoiceSetBtn_Click
            Next

            'WinEventReq
            AddHandler WinEventReqList(i).DoubleClick, AddressOf WinEventReqList_DoubleClick
            ' The list double-click and the add, edit and delete buttons each get their own
            ' handler.
            AddHandler WinEventReqAddBtn(i).Click, AddressOf WinEventReqAddBtn_Click
            AddHandler WinEventReqEditBtn(i).Click, AddressOf WinEventReqEditBtn_Click
            ' Delete handler for the win event requirement list of this entry.
            AddHandler WinEventReqDelBtn(i).Click, AddressOf WinEventReqDelBtn_Click

            'LoseEventReq
            AddHandler LoseEventReqList(i).DoubleClick, AddressOf LoseEventReqList_DoubleClick
            ' The lose requirement controls mirror the win requirement set above with separate
            ' handlers.
            AddHandler LoseEventReqAddBtn(i).Click, AddressOf LoseEventReqAddBtn_Click
            AddHandler LoseEventReqEditBtn(i).Click, AddressOf LoseEventReqEditBtn_Click
            ' Delete handler for the lose event requirement list of this entry.
            AddHandler LoseEventReqDelBtn(i).Click, AddressOf LoseEventReqDelBtn_Click

            'GameMakeBtn 1
            AddHandler GamePrevBtn(i).Click, AddressOf GamePrevBtn_Click

            'サムネイル操作
            'サムネイル読取
            AddHandler ThumbnailList(i).DoubleClick, AddressOf ThumbnailList_DoubleClick
            '追加
            AddHandler ThumbnailAddBtn(i).Click, AddressOf ThumbnailAddBtn_Click
            '編集
            AddHandler ThumbnailEditBtn(i).Click, AddressOf ThumbnailEditBtn_Click
            '削除
            AddHandler ThumbnailDelBtn(i).Click, AddressOf ThumbnailDelBtn_Click
            '上移動
            AddHandler ThumbnailUpBtn(i).Click, AddressOf ThumbnailUpBtn_Click
            '下移動
            AddHandler ThumbnailDownBtn(i).Click, AddressOf ThumbnailDownBtn_Click
            'EventCtrl
            'イベントリスト
            AddHandler EventList(i).SelectedIndexChanged, AddressOf EventList_SelectedIndexChanged
            ' The event list reacts both to a selection change and to a double-click, through
            ' separate handlers.
            AddHandler EventList(i).DoubleClick, AddressOf EventList_DoubleClick
            '追加
            AddHandler EventAddBtn(i).Click, AddressOf EventAddBtn_Click
            '編集
            AddHandler EventEditBtn(i).Click, AddressOf EventEditBtn_Click
            '削除
            AddHandler EventDelBtn(i).Click, AddressOf EventDelBtn_Click
            '上移動
            AddHandler EventUpBtn(i).Click, AddressOf EventUpBtn_Click
            '下移動
            AddHandler EventDownBtn(i).Click, AddressOf EventDownBtn_Click
            'ルート設定
            AddHandler RouteSetBtn(i).Click, AddressOf RouteSetBtn_Click
            'LabelCtrl
            '設定
            AddHandler LabelList(i).SelectedIndexChanged, AddressOf LabelList_SelectedIndexChanged
            ' The label list gets the same selection-change and double-click pair as the event
            ' list.
            AddHandler LabelList(i).DoubleClick, AddressOf LabelList_DoubleClick
            '追加
            AddHandler LabelAddBtn(i).Click, AddressOf LabelAddBtn_Click
            '編集
            AddHandler LabelEditBtn(i).Click, AddressOf LabelEditBtn_Click
            '削除
            AddHandler LabelDelBtn(i).Click, AddressOf LabelDelBtn_Click
            '上移動
            AddHandler LabelUpBtn(i).Click, AddressOf LabelUpBtn_Click
            '下移動
            AddHandler LabelDownBtn(i).Click, AddressOf LabelDownBtn_Click
            'ScriptCtrl
            '台詞操作
            AddHandler ScriptList(i).DoubleClick, AddressOf ScriptList_DoubleClick
            ' The script list supports add, edit, single delete, delete-all and reordering, in
            ' addition to the double-click above.
            AddHandler ScriptAddBtn(i).Click, AddressOf ScriptAddBtn_Click
            AddHandler ScriptEditBtn(i).Click, AddressOf ScriptEditBtn_Click
            AddHandler ScriptDelBtn(i).Click, AddressOf ScriptDelBtn_Click
            AddHandler ScriptAllDelBtn(i).Click, AddressOf ScriptAllDelBtn_Click
            AddHandler ScriptUpBtn(i).Click, AddressOf ScriptUpBtn_Click
            ' Down-move handler, the last of the script operations for this entry.
            AddHandler ScriptDownBtn(i).Click, AddressOf ScriptDownBtn_Click

            'イベントテスト再生
            AddHandler EventPrevBtn(i).Click, AddressOf EventPrevBtn_Click

            'GO_ImgSet
            AddHandler GO_CharImgPrev(i).CheckedChanged, AddressOf GO_CharImgPrev_CheckedChanged
            ' The game-over image preview toggle and its set button are the last controls wired
            ' for each entry.
            AddHandler GO_CharImgSetBtn(i).Click, AddressOf GO_CharImgSetBtn_Click
        Next

    End Sub

End Class
