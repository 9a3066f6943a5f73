' Handles the script tab's editing actions: adding, editing, deleting, clearing and reordering
' script lines, moving labels inside an event's script text, previewing, and one game-over option.
' Each handler reads the index of its control set from the sender's Tag and uses it to pick from
' the per-index control arrays. Script lines live in two parallel list boxes: ScriptList holds the
' display text and ScriptSubList the stored value at the same index. Every add, replace, delete
' and move changes both lists at the same position and then calls SaveScript. ScriptAddBtn_Click
' (eMode 0, new line) and ScriptEdit (eMode 1, edit existing line) route to a per-event helper
' that opens a modal dialog, fills it from the stored line when editing, and on OK writes the
' line, mostly through SetScriptLine.
Option Explicit On 

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    '#Region "スクリプト設定タブ 係数&定数・コントロール配列変数宣言部"
    '===============スクリプト設定タブ 係数&定数・コントロール配列変数宣言部===============
    '　イベント選択リスト（ListBoxのコントロール配列型）

    '　ラベル選択リスト（ListBoxのコントロール配列型）

    '　スクリプトリスト（ListBoxのコントロール配列型）

    '　スクリプト編集サブリスト（ListBoxのコントロール配列型）

    '　スクリプト追加コンボボックス（ComboBoxのコントロール配列型）
    Public ScriptAddCmb() As ComboBox

    '　スクリプト編集ボタン（Buttonのコントロール配列型）
    Public ScriptEditBtn() As Button

    '　スクリプト削除ボタン（Buttonのコントロール配列型）
    Public ScriptDelBtn() As Button

    '　スクリプトオールクリアボタン（Buttonのコントロール配列型）
    Public ScriptAllDelBtn() As Button

    '　スクリプト移動フィールド（GroupBoxのコントロール配列型）
    Public ScriptMoveField() As GroupBox

    '===============変数宣言===============

    '設定制御用変数

    '　ラベル選択リスト選択番号保持変数

    'スクリプトリスト再選択フラグ　False=再選択なし、True=再選択あり

    '#End Region


    '#Region "スクリプト設定タブ 各種コントロール制御プロシージャ"
    '===============スクリプト設定タブ 各種コントロール制御プロシージャ===============
    '--------------------------------------------------
    'ラベル下移動！
    Private Sub LabelDownBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The button's Tag holds the index shared by LabelList, EventList and the other per-index
        ' arrays.
        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim EventStory As String
        Dim View As String
        Dim StoryCandidate As String
        Dim LineNo As Integer
        Dim ItemBuff As String


        ' Only a label with another label below it can move. Its whole block, from "<label
        ' name>$$" through "</label name>$$", is cut out and put back just after the next label's
        ' closing tag.
        LineNo = LabelList(CharIndex).SelectedIndex

        If LineNo < LabelList(CharIndex).Items.Count - 1 Then

            ' Works on the stored script text of the selected event, which is written back once
            ' the block has moved.
            EventStory = ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex)

            '現在の位置情報を記憶
            Dim SearchPoint As Integer
            Dim LabelLine As String = "<label " & LabelList(CharIndex).Items.Item(LineNo) & ">" & "$$"
            SearchPoint = EventStory.IndexOf(LabelLine)

            Dim FirstView As String
            ' FirstView keeps everything before the selected label's opening tag.
            FirstView = EventStory.Remove(SearchPoint)

            EventStory = EventStory.Substring(SearchPoint)

            ' 位置情報終了ラベルまで文字列を抽出
            StoryCandidate = "</label " & LabelList(CharIndex).Items.Item(LineNo) & ">" & "$$"
            SearchPoint = EventStory.IndexOf(StoryCandidate)
            ' View is the moved block, closing tag and trailing "$$" included.
            View = EventStory.Remove(SearchPoint + StoryCandidate.Length)

            '↓は位置情報も削除す
            EventStory = EventStory.Substring(SearchPoint + StoryCandidate.Length)

            ' Joining the text before and after the block removes it. Example: "A<label
            ' x>$$B</label x>$$C<label y>$$D</label y>$$E" with x selected becomes "AC<label
            ' y>$$D</label y>$$E" here, and "AC<label y>$$D</label y>$$<label x>$$B</label x>$$E"
            ' after the reinsertion below. Text lying between the two blocks stays ahead of y.
            EventStory = FirstView + EventStory


            '次の現在の位置情報終了ラベルの場所を検索

            StoryCandidate = "</label " & LabelList(CharIndex).Items.Item(LineNo + 1) & ">" & "$$"
            SearchPoint = EventStory.IndexOf(StoryCandidate)

            ' When the next label's closing tag ends the text, the whole text stays in FirstView
            ' and the Substring below gives an empty tail, so the block lands at the very end.
            If SearchPoint + StoryCandidate.Length > EventStory.Length - 1 Then
                FirstView = EventStory
            Else
                '↓は位置情報も削除す
                FirstView = EventStory.Remove(SearchPoint + StoryCandidate.Length)
            End If
            EventStory = EventStory.Substring(SearchPoint + StoryCandidate.Length)

            EventStory = FirstView & View & EventStory

            ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex) = EventStory


            ' The list item moves down one place to match the new text order. Both fields are set
            ' before SelectedIndex changes, because assigning SelectedIndex raises the ListBox
            ' selection events.
            SelectedLabelIndex(CharIndex) = -1
            ItemBuff = CStr(LabelList(CharIndex).Items.Item(LineNo))
            LabelList(CharIndex).Items.RemoveAt(LineNo)
            LabelList(CharIndex).Items.Insert(LineNo + 1, ItemBuff)

            ScriptReSelectionFlag = True
            LabelList(CharIndex).SelectedIndex = LineNo + 1

        Else
            ' Reached when the selected label is already the last one, so there is nothing below
            ' it to swap with.
            MessageBox.Show(LabelList(CharIndex).Items.Item(LineNo) & " を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    '--------------------------------------------------
    'スクリプト追加ボタン
    Private Sub ScriptAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The Tag picks which combo box, script list and sub list this click works on.
        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim ScriptNo As Short
        ScriptNo = CShort(ScriptAddCmb(CharIndex).SelectedIndex)
        Dim ScriptText As String
        ' The event code is the selected combo item wrapped in 【】. With nothing selected,
        ' CStr(Nothing) gives "", the code becomes "【】", and Case Else shows the prompt.
        ScriptText = "【" & CStr(ScriptAddCmb(CharIndex).SelectedItem) & "】"
        Dim LineNo As Integer
        ' A LineNo of -1 (no line selected) makes the helpers append. Otherwise the new line goes
        ' directly after the selected one.
        LineNo = ScriptList(CharIndex).SelectedIndex

        'イベントコードの選択状態を判断する
        If ScriptText <> "" Then

            '選択したイベント
            Select Case ScriptText

                ' Every call here passes eMode 0, meaning a new line rather than an edit.
                Case "【グラフィック表示】"
                    Call SetImageDrawScript(CharIndex, ScriptText, LineNo, 0)

                Case "【フェイス表示】"
                    Call SetImageDrawScript(CharIndex, ScriptText, LineNo, 0)

                Case "【テキスト表示】"
                    Call SetTextWriteScript(CharIndex, ScriptText, LineNo, 0)

                Case "【BGM再生】"
                    Call SetSoundPlayScript(CharIndex, ScriptText, LineNo, 0, "サウンド設定")

                Case "【音声再生】"
                    ' This event opens its dialog only when ActivationFlag is True. Otherwise only
                    ' a message is shown and nothing is added.
                    If ActivationFlag = True Then
                        Call SetSoundPlayScript(CharIndex, ScriptText, LineNo, 0, "ボイス設定")
                    Else
                        MessageBox.Show("試用モードではこのイベントは使用できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Case "【クリック待ち】"
                    ' This event has no dialog and no value, so the stored line is just
                    ' "【クリック待ち】//".
                    Call SetScriptLine(CharIndex, ScriptText, LineNo, 0, "")

                Case "【立ち絵表示】"
                    Call SetImageDrawScript(CharIndex, ScriptText, LineNo, 0)

                Case "【立ち絵削除】"
                    Call SetImgDeleteScript(CharIndex, ScriptText, LineNo, 0)

                Case "【選択肢表示】"
                    Call SetSelectScript(CharIndex, ScriptText, LineNo, 0)

                Case "【標準グラフィック】"
                    Call SetImgReSettingScript(CharIndex, ScriptText, LineNo, 0)

                Case "【入力成功時グラフィック】"
                    Call SetImgReSettingScript(CharIndex, ScriptText, LineNo, 0)

                Case "【入力成功時メッセージ】"
                    Call SetMsgReSettingScript(CharIndex, ScriptText, LineNo, 0)

                Case "【入力失敗時グラフィック】"
                    Call SetImgReSettingScript(CharIndex, ScriptText, LineNo, 0)

                Case "【入力失敗時メッセージ】"
                    Call SetMsgReSettingScript(CharIndex, ScriptText, LineNo, 0)

                Case "【難易度設定】"
                    Call SetLevelReSettingScript(CharIndex, ScriptText, LineNo, 0)

                Case Else

                    MessageBox.Show("イベント（命令）コードを選択して下さい", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Select

        End If

    End Sub

    '--------------------------------------------------
    'スクリプト編集関連コントロールの使用可不可を決定するプロシージャ
    Private Sub SetScriptEditBtnEnabled(ByVal CharIndex As Short, ByVal eValue As Boolean)

        ' The edit, delete and clear-all buttons and the move group are switched together. Callers
        ' pass True after writing a line and False once the list is empty.
        ScriptEditBtn(CharIndex).Enabled = eValue
        ScriptDelBtn(CharIndex).Enabled = eValue
        ScriptAllDelBtn(CharIndex).Enabled = eValue
        ScriptMoveField(CharIndex).Enabled = eValue

    End Sub


    '--------------------------------------------------
    '【グラフィック表示】【フェイス表示】【立ち絵表示】スクリプト追加プロシージャ
    Private Sub SetImageDrawScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' The second constructor argument is True only for 【立ち絵表示】. The file filter is the same
        ' for all three codes.
        Dim ISetFrm As ImageSetForm

        If EventCode = "【立ち絵表示】" Then
            ISetFrm = New ImageSetForm(1, True, "JPEG(*.jpg;*.jpeg)|*.jpg;*.jpeg|GIF(*.gif)|*.gif|PNG(*.png)|*.png|ﾋﾞｯﾄﾏｯﾌﾟ(*.bmp)|*.bmp|すべてのファイル|*.jpg;*.jpeg;*.gif;*.png;*.bmp")
        Else
            ISetFrm = New ImageSetForm(1, False, "JPEG(*.jpg;*.jpeg)|*.jpg;*.jpeg|GIF(*.gif)|*.gif|PNG(*.png)|*.png|ﾋﾞｯﾄﾏｯﾌﾟ(*.bmp)|*.bmp|すべてのファイル|*.jpg;*.jpeg;*.gif;*.png;*.bmp")
        End If

        Dim FilePath As String

        If eMode = 0 Then

            ' The literal string "Nothing" marks a new line with no file yet. It is not the VB
            ' Nothing value.
            ISetFrm.FilePath = "Nothing"

        ElseIf eMode = 1 Then

            Dim SearchPoint As Integer
            ' In edit mode the dialog starts from the stored value after the first "//" of the
            ' ScriptSubList line. That is the full path, while ScriptList shows only the file
            ' name.
            SearchPoint = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).IndexOf("//")

            FilePath = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).Substring(SearchPoint + 2)
            ISetFrm.FilePath = FilePath

        End If

        ISetFrm.ShowDialog()

        ' On cancel, neither list changes and nothing is saved. The dialog is disposed either way.
        If ISetFrm.OkBtnClickFlag = True Then
            Call SetScriptLine(CharIndex, EventCode, LineNo, eMode, ISetFrm.FilePath)
        End If

        ISetFrm.Dispose()

    End Sub


    '--------------------------------------------------
    'スクリプトをリストに格納するプロシージャ
    Private Sub SetScriptLine(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short, Optional ByVal FilePath As String = "")

        ' Turns a dialog result into two lines: a display line from MakeScriptLine for ScriptList,
        ' and EventCode & "//" & FilePath for ScriptSubList. Text-type codes keep their value as
        ' the display text, and the others show only the file name.
        Dim FileName As String = ""
        Dim StandPos As String = ""


        'テキスト表示用コードかの判定
        If EventCode = "【テキスト表示】" Or EventCode = "【クリック待ち】" Or EventCode = "【選択肢表示】" Or EventCode = "【難易度設定】" Then

            'テキスト用コード
            FileName = FilePath

        ElseIf EventCode = "【立ち絵表示】" Then

            Dim SidePos As Integer
            ' For 【立ち絵表示】 the dialog value is "path,code", and the part after the last comma picks
            ' the position suffix. Example: "C:\img\a.png,1" gives StandPos ",左" and a FileName
            ' built from "C:\img\a.png". A code other than 0, 1 or 2 leaves StandPos empty.
            SidePos = FilePath.LastIndexOf(",")

            Dim SideCode As String
            SideCode = FilePath.Substring(SidePos + 1)

            If SideCode = "0" Then
                StandPos = ",中央"

            ElseIf SideCode = "1" Then
                StandPos = ",左"

            ElseIf SideCode = "2" Then
                StandPos = ",右"

            End If

            FileName = GetFileName(FilePath.Remove(SidePos), True)


        ElseIf EventCode = "【立ち絵削除】" Then

            ' For 【立ち絵削除】 the whole value is the position code, and FileName stays "". Any other
            ' value leaves StandPos empty.
            Select Case FilePath

                Case "0"
                    StandPos = "中央"

                Case "1"
                    StandPos = "左"

                Case "2"
                    StandPos = "右"

            End Select

        Else

            'ファイル名を返却（フルパスOFF）
            FileName = GetFileName(FilePath, True)

        End If

        ' eMode 0 appends when LineNo is -1, and otherwise inserts after LineNo and selects the
        ' new line. eMode 1 replaces in place by removing and reinserting at the same index in
        ' both lists, so the two lists stay aligned.
        If eMode = 0 Then

            If LineNo = -1 Then

                ScriptList(CharIndex).Items.Add(MakeScriptLine(EventCode, FileName, StandPos))
                ScriptSubList(CharIndex).Items.Add(EventCode & "//" & FilePath)
                ScriptList(CharIndex).SelectedIndex = ScriptList(CharIndex).Items.Count - 1

            Else

                ScriptList(CharIndex).Items.Insert(LineNo + 1, MakeScriptLine(EventCode, FileName, StandPos))
                ScriptSubList(CharIndex).Items.Insert(LineNo + 1, EventCode & "//" & FilePath)
                ScriptList(CharIndex).SelectedIndex = LineNo + 1

            End If

        ElseIf eMode = 1 Then

            ScriptList(CharIndex).Items.RemoveAt(LineNo)
            ScriptSubList(CharIndex).Items.RemoveAt(LineNo)
            ScriptList(CharIndex).Items.Insert(LineNo, MakeScriptLine(EventCode, FileName, StandPos))
            ScriptSubList(CharIndex).Items.Insert(LineNo, EventCode & "//" & FilePath)
            ScriptList(CharIndex).SelectedIndex = LineNo

        End If

        ' The lists are saved after every write. The edit controls are enabled because the list
        ' now holds at least one line.
        SaveScript(CharIndex)
        SetScriptEditBtnEnabled(CharIndex, True)

    End Sub


    '--------------------------------------------------
    'スクリプトリストに表示用のデータを作成するプロシージャ
    Private Function MakeScriptLine(ByVal EventCode As String, ByVal FileName As String, ByVal StandPos As String) As String


        ' Examples: 【立ち絵表示】 with "a.png" and ",左" gives "【立ち絵表示】//a.png,左". 【立ち絵削除】 with "左" gives
        ' "【立ち絵削除】//左". Any other code gives EventCode & "//" & FileName.
        If EventCode = "【立ち絵表示】" Then

            Return EventCode & "//" & FileName & StandPos

        ElseIf EventCode = "【立ち絵削除】" Then

            Return EventCode & "//" & StandPos

        Else

            Return EventCode & "//" & FileName

        End If

    End Function

    '--------------------------------------------------
    '【立ち絵削除】スクリプト追加プロシージャ
    Private Sub SetImgDeleteScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' New lines start with position "0", which SetScriptLine shows as 中央. Edit mode passes the
        ' stored code after the first "//".
        Dim Dfrm As New ImgDeleteSetForm
        Dim FilePath As String


        If eMode = 0 Then

            Dfrm.StandPos = "0"

        ElseIf eMode = 1 Then

            Dim SearchPoint As Integer
            SearchPoint = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).IndexOf("//")

            FilePath = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).Substring(SearchPoint + 2)
            Dfrm.StandPos = FilePath

        End If

        Dfrm.ShowDialog()

        ' The value written comes from the dialog's StandPos after OK. SetScriptLine turns it into
        ' the position text.
        If Dfrm.OkBtnClickFlag = True Then
            Call SetScriptLine(CharIndex, EventCode, LineNo, eMode, Dfrm.StandPos)
        End If

        Dfrm.Dispose()

    End Sub

    '--------------------------------------------------
    '【BGM再生】【音声再生】スクリプト追加プロシージャ
    Private Sub SetSoundPlayScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short, ByVal fName As String)

        ' fName, the second constructor argument, is "サウンド設定" for 【BGM再生】 and "ボイス設定" for 【音声再生】.
        ' The filter limits choices to WAV and MP3.
        Dim ISetFrm As New SoundSetForm(1, fName, "WAV(*.wav)|*.wav|MP3(*.mp3)|*.mp3|すべてのファイル|*.wav;*.mp3")
        Dim FilePath As String


        If eMode = 0 Then

            ' As with images, "Nothing" marks a new line with no file chosen.
            ISetFrm.FilePath = "Nothing"

        ElseIf eMode = 1 Then

            Dim SearchPoint As Integer
            SearchPoint = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).IndexOf("//")

            FilePath = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).Substring(SearchPoint + 2)
            ISetFrm.FilePath = FilePath

        End If

        ISetFrm.ShowDialog()

        If ISetFrm.OkBtnClickFlag = True Then
            Call SetScriptLine(CharIndex, EventCode, LineNo, eMode, ISetFrm.FilePath)
        End If

        ISetFrm.Dispose()

    End Sub

    '--------------------------------------------------
    '【テキスト表示】スクリプト追加プロシージャ
    Private Sub SetTextWriteScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' New lines start with empty text. In edit mode only the first "//" counts as the
        ' separator, so text that itself contains "//" comes back whole.
        Dim Tfrm As New TextEditForm
        Dim WordText As String

        If eMode = 0 Then
            Tfrm.WordText = ""
        ElseIf eMode = 1 Then

            Dim SearchPoint As Integer
            SearchPoint = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).IndexOf("//")
            WordText = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).Substring(SearchPoint + 2)
            Tfrm.WordText = WordText

        End If

        Tfrm.ShowDialog()

        If Tfrm.OkBtnClickFlag = True Then
            ' The edited text becomes both the stored value and the displayed text, since
            ' SetScriptLine treats this code as text.
            Call SetScriptLine(CharIndex, EventCode, LineNo, eMode, Tfrm.WordText)
        End If

        Tfrm.Dispose()

    End Sub

    '--------------------------------------------------
    '【選択肢表示】スクリプト追加プロシージャ
    Private Sub SetSelectScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' The dialog receives CharIndex. Its ScriptLine result goes to SetScriptLine unchanged,
        ' and that method keeps it as both display and stored text.
        Dim Sfrm As New SelectEditForm(CharIndex)
        Dim SctLine As String

        If eMode = 0 Then
            Sfrm.ScriptLine = ""
        ElseIf eMode = 1 Then

            Dim SearchPoint As Integer
            SearchPoint = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).IndexOf("//")
            SctLine = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String).Substring(SearchPoint + 2)
            Sfrm.ScriptLine = SctLine

        End If

        Sfrm.ShowDialog()

        If Sfrm.OkBtnClickFlag = True Then
            Call SetScriptLine(CharIndex, EventCode, LineNo, eMode, Sfrm.ScriptLine)
        End If

        Sfrm.Dispose()

    End Sub

    '--------------------------------------------------
    '【語句設定】スクリプト追加再設定プロシージャ（【標準グラフィック】【入力成功時グラフィック】【入力失敗時グラフィック】）
    Private Sub SetImgReSettingScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' These lines hold two paths in the form EventCode//<メイン:path>,<フェイス:path>. The method
        ' writes the lists itself rather than through SetScriptLine, because each path gets its
        ' own GetFileName call for display.
        Dim IRfrm As New ImgReSettingEditForm(EventCode)

        If eMode = 0 Then

            ' "Nothing" marks both images as unset for a new line.
            IRfrm.MainImgFilePath = "Nothing"
            IRfrm.FaceImgFilePath = "Nothing"

        ElseIf eMode = 1 Then

            Dim ImgPaths, ScriptLine As String
            ScriptLine = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String)
            Dim SearchPoint As Integer
            SearchPoint = ScriptLine.IndexOf("//<メイン:")

            ' 7 is the length of "//<メイン:", and the final ">" is dropped next. Example:
            ' "【標準グラフィック】//<メイン:a.png>,<フェイス:b.png>" gives "a.png>,<フェイス:b.png", which the split
            ' below turns into "a.png" and "b.png".
            ImgPaths = ScriptLine.Substring(SearchPoint + 7)
            ImgPaths = ImgPaths.Remove(ImgPaths.Length - 1)

            SearchPoint = ImgPaths.IndexOf(">,<フェイス:")

            IRfrm.MainImgFilePath = ImgPaths.Remove(SearchPoint)
            ' 8 is the length of ">,<フェイス:", so the face path starts right after it.
            IRfrm.FaceImgFilePath = ImgPaths.Substring(SearchPoint + 8)

        End If

        IRfrm.ShowDialog()

        If IRfrm.OkBtnClickFlag = True Then

            ' Adding and replacing follow the same rules as SetScriptLine: append on -1, insert
            ' after LineNo for new lines, and remove and reinsert at LineNo when editing.
            If eMode = 0 Then
                '新規記述時（スクリプトリストフィールドをクリックしなかった時）
                If LineNo = -1 Then

                    ScriptList(CharIndex).Items.Add(EventCode & "//<メイン:" & GetFileName(IRfrm.MainImgFilePath, True) & ">,<フェイス:" & GetFileName(IRfrm.FaceImgFilePath, True) & ">")
                    ScriptSubList(CharIndex).Items.Add(EventCode & "//<メイン:" & IRfrm.MainImgFilePath & ">,<フェイス:" & IRfrm.FaceImgFilePath & ">")
                    ScriptList(CharIndex).SelectedIndex = ScriptList(CharIndex).Items.Count - 1

                Else

                    ScriptList(CharIndex).Items.Insert(LineNo + 1, EventCode & "//<メイン:" & GetFileName(IRfrm.MainImgFilePath, True) & ">,<フェイス:" & GetFileName(IRfrm.FaceImgFilePath, True) & ">")
                    ScriptSubList(CharIndex).Items.Insert(LineNo + 1, EventCode & "//<メイン:" & IRfrm.MainImgFilePath & ">,<フェイス:" & IRfrm.FaceImgFilePath & ">")
                    ScriptList(CharIndex).SelectedIndex = LineNo + 1

                End If

            ElseIf eMode = 1 Then

                '既存編集時（スクリプトリストフィールドをクリックしていないとこの処理に来ない)

                ScriptList(CharIndex).Items.RemoveAt(LineNo)
                ScriptSubList(CharIndex).Items.RemoveAt(LineNo)
                ScriptList(CharIndex).Items.Insert(LineNo, EventCode & "//<メイン:" & GetFileName(IRfrm.MainImgFilePath, True) & ">,<フェイス:" & GetFileName(IRfrm.FaceImgFilePath, True) & ">")
                ScriptSubList(CharIndex).Items.Insert(LineNo, EventCode & "//<メイン:" & IRfrm.MainImgFilePath & ">,<フェイス:" & IRfrm.FaceImgFilePath & ">")
                ScriptList(CharIndex).SelectedIndex = LineNo

            End If

            ' Saving and enabling happen only inside the OK branch, so a cancelled dialog leaves
            ' everything as it was.
            Call SaveScript(CharIndex)
            Call SetScriptEditBtnEnabled(CharIndex, True)

        End If

        IRfrm.Dispose()

    End Sub

    '--------------------------------------------------
    '【難易度設定】スクリプト追加再設定プロシージャ
    Private Sub SetLevelReSettingScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' New lines take their defaults from ps.TypeMissSubTime(CharIndex) and
        ' ps.InputLimitTime(CharIndex), with an empty question name.
        Dim LRfrm As New LevelReSettingEditForm

        If eMode = 0 Then

            LRfrm.QuestionName = ""
            LRfrm.TypeMissSubTime = ps.TypeMissSubTime(CharIndex)
            LRfrm.InputLimitTime = ps.InputLimitTime(CharIndex)

        ElseIf eMode = 1 Then

            Dim ScriptValue As String
            ScriptValue = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String)
            Dim SearchPoint As Integer
            ' Parses the format written on OK. 8 is the length of //<問題 :" (the "" is one quote
            ' character), and the last 3 characters removed are "ms>". Example: a value of <問題
            ' :"Q1">,<タイプミス時の減タイム :500ms>,<入力制限時間（一文字当たり） :1000ms> leaves Q1">,<タイプミス時の減タイム
            ' :500ms>,<入力制限時間（一文字当たり） :1000.
            SearchPoint = ScriptValue.IndexOf("//<問題 :""")

            ScriptValue = ScriptValue.Substring(SearchPoint + 8)
            ScriptValue = ScriptValue.Remove(ScriptValue.Length - 3)

            SearchPoint = ScriptValue.IndexOf(""">,<タイプミス時の減タイム :")

            ' The question name is the text before the closing quote, "Q1" in the example.
            LRfrm.QuestionName = ScriptValue.Remove(SearchPoint)

            ' 17 is the length of the separator that ends with "減タイム :", leaving
            ' "500ms>,<入力制限時間（一文字当たり） :1000".
            ScriptValue = ScriptValue.Substring(SearchPoint + 17)

            SearchPoint = ScriptValue.IndexOf("ms>,<入力制限時間（一文字当たり） :")

            LRfrm.TypeMissSubTime = CInt(ScriptValue.Remove(SearchPoint))
            ' 21 is the length of the separator from "ms>" through " :", so the example yields 500
            ' and 1000. CInt raises an exception if either part is not numeric text.
            LRfrm.InputLimitTime = CInt(ScriptValue.Substring(SearchPoint + 21))

        End If

        LRfrm.ShowDialog()

        If LRfrm.OkBtnClickFlag = True Then
            ' The line is written in exactly the format parsed above, so editing a line reads back
            ' what was saved. Both numbers are in milliseconds.
            Call SetScriptLine(CharIndex, EventCode, LineNo, eMode, "<問題 :""" & LRfrm.QuestionName & """>,<タイプミス時の減タイム :" & LRfrm.TypeMissSubTime & "ms>,<入力制限時間（一文字当たり） :" & LRfrm.InputLimitTime & "ms>")
        End If

        LRfrm.Dispose()

    End Sub

    '--------------------------------------------------
    'スクリプトリストダブルクリック！
    Private Sub ScriptList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        ' A double-click edits only when the list has lines. ScriptEdit still checks that a line
        ' is selected.
        CharIndex = CType(CType(sender, ListBox).Tag, Short)
        If ScriptList(CharIndex).Items.Count > 0 Then
            Call ScriptEdit(CharIndex)
        End If

    End Sub

    '--------------------------------------------------
    'スクリプト編集ボタン！
    Private Sub ScriptEditBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        ' The edit button goes straight to ScriptEdit, which returns without doing anything when
        ' no line is selected.
        CharIndex = CType(CType(sender, Button).Tag, Short)
        Call ScriptEdit(CharIndex)

    End Sub

    '--------------------------------------------------
    'スクリプト編集！
    Private Sub ScriptEdit(ByVal CharIndex As Short)

        Dim LineNo As Integer
        Dim EventCode As String

        ' The helper is chosen by the event code, which is the display text before the first "//".
        ' The stored line starts with the same prefix. Every call passes eMode 1 with the selected
        ' LineNo, so the line is replaced in place.
        LineNo = ScriptList(CharIndex).SelectedIndex

        If LineNo <> -1 Then

            '現在選択しているスクリプトを取得
            Dim SearchPoint As Integer
            SearchPoint = CType(ScriptList(CharIndex).Items.Item(LineNo), String).IndexOf("//")
            EventCode = CStr(ScriptList(CharIndex).Items.Item(LineNo)).Remove(SearchPoint)

            Select Case EventCode

                Case "【グラフィック表示】"
                    Call SetImageDrawScript(CharIndex, EventCode, LineNo, 1)

                Case "【フェイス表示】"
                    Call SetImageDrawScript(CharIndex, EventCode, LineNo, 1)

                Case "【テキスト表示】"
                    Call SetTextWriteScript(CharIndex, EventCode, LineNo, 1)

                Case "【BGM再生】"
                    Call SetSoundPlayScript(CharIndex, EventCode, LineNo, 1, "サウンド設定")

                Case "【音声再生】"
                    If ActivationFlag = True Then
                        Call SetSoundPlayScript(CharIndex, EventCode, LineNo, 1, "ボイス設定")
                    Else
                        MessageBox.Show("試用モードではこのイベントは使用できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Case "【クリック待ち】"
                    ' 【クリック待ち】 carries no value, so there is no dialog to open. Codes not listed
                    ' here do nothing.
                    MessageBox.Show("このスクリプトは編集できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Case "【立ち絵表示】"
                    Call SetImageDrawScript(CharIndex, EventCode, LineNo, 1)

                Case "【立ち絵削除】"
                    Call SetImgDeleteScript(CharIndex, EventCode, LineNo, 1)

                Case "【選択肢表示】"
                    Call SetSelectScript(CharIndex, EventCode, LineNo, 1)

                Case "【標準グラフィック】"
                    Call SetImgReSettingScript(CharIndex, EventCode, LineNo, 1)

                Case "【入力成功時グラフィック】"
                    Call SetImgReSettingScript(CharIndex, EventCode, LineNo, 1)

                Case "【入力成功時メッセージ】"
                    Call SetMsgReSettingScript(CharIndex, EventCode, LineNo, 1)

                Case "【入力失敗時グラフィック】"
                    Call SetImgReSettingScript(CharIndex, EventCode, LineNo, 1)

                Case "【入力失敗時メッセージ】"
                    Call SetMsgReSettingScript(CharIndex, EventCode, LineNo, 1)

                Case "【難易度設定】"
                    Call SetLevelReSettingScript(CharIndex, EventCode, LineNo, 1)

            End Select

        End If

    End Sub

    '--------------------------------------------------
    'スクリプト削除ボタン！
    Private Sub ScriptDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim LineNo As Integer
        ' A delete removes the selected line from both lists and saves. The selection then stays
        ' at the same index, or moves to the previous line when the last one was removed. Example:
        ' with three lines, deleting index 2 leaves two and selects index 1. Deleting the only
        ' line sets SelectedIndex to -1.
        LineNo = ScriptList(CharIndex).SelectedIndex

        If LineNo <> -1 Then
            ScriptList(CharIndex).Items.RemoveAt(LineNo)
            ScriptSubList(CharIndex).Items.RemoveAt(LineNo)

            Call SaveScript(CharIndex)

            If LineNo <= ScriptList(CharIndex).Items.Count - 1 Then
                ScriptList(CharIndex).SelectedIndex = LineNo
            Else
                ScriptList(CharIndex).SelectedIndex = LineNo - 1
            End If

            ' Once the list is empty, the edit controls are disabled until the next line is
            ' written.
            If ScriptList(CharIndex).Items.Count = 0 Then
                '子リストのコントロールを使用不可にする
                Call SetScriptEditBtnEnabled(CharIndex, False)
            End If

        End If

    End Sub

    '--------------------------------------------------
    'スクリプトオールクリアボタン！
    Private Sub ScriptAllDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim Confirm As DialogResult

        ' Both lists are cleared and saved only after OK. Cancel changes nothing.
        Confirm = MessageBox.Show("表示されているイベントのスクリプトを一括削除しますか？", "インフォメーション", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        If Confirm = DialogResult.OK Then
            ScriptList(CharIndex).Items.Clear()
            ScriptSubList(CharIndex).Items.Clear()
            Call SaveScript(CharIndex)
            Call SetScriptEditBtnEnabled(CharIndex, False)
        End If

    End Sub

    '--------------------------------------------------
    'スクリプトアップボタン！
    Private Sub ScriptUpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim LineNo As Integer
        ' Swaps the selected line with the one above it in both lists, keeps it selected and
        ' saves. The top line shows a message instead.
        LineNo = ScriptList(CharIndex).SelectedIndex

        If LineNo <> -1 Then
            If LineNo <> 0 Then
                Dim ScpText As String
                Dim ScpValue As String
                ScpText = CStr(ScriptList(CharIndex).Items.Item(LineNo))
                ScpValue = CStr(ScriptSubList(CharIndex).Items.Item(LineNo))
                ScriptList(CharIndex).Items.RemoveAt(LineNo)
                ScriptSubList(CharIndex).Items.RemoveAt(LineNo)
                ScriptList(CharIndex).Items.Insert(LineNo - 1, ScpText)
                ScriptSubList(CharIndex).Items.Insert(LineNo - 1, ScpValue)
                ScriptList(CharIndex).SelectedIndex = LineNo - 1
                Call SaveScript(CharIndex)
            ElseIf LineNo = 0 Then
                MessageBox.Show("スクリプトを移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End If
    End Sub

    '--------------------------------------------------
    'スクリプトダウンボタン！
    Private Sub ScriptDownBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim LineNo As Integer
        ' Mirror of the up button: swaps with the line below, and the last line shows a message
        ' instead.
        LineNo = ScriptList(CharIndex).SelectedIndex

        If LineNo <> -1 Then
            If LineNo <> ScriptList(CharIndex).Items.Count - 1 Then
                Dim ScpText As String
                Dim ScpValue As String
                ScpText = CStr(ScriptList(CharIndex).Items.Item(LineNo))
                ScpValue = CStr(ScriptSubList(CharIndex).Items.Item(LineNo))
                ScriptList(CharIndex).Items.RemoveAt(LineNo)
                ScriptSubList(CharIndex).Items.RemoveAt(LineNo)
                ScriptList(CharIndex).Items.Insert(LineNo + 1, ScpText)
                ScriptSubList(CharIndex).Items.Insert(LineNo + 1, ScpValue)
                ScriptList(CharIndex).SelectedIndex = LineNo + 1
                Call SaveScript(CharIndex)
            ElseIf LineNo = ScriptList(CharIndex).Items.Count - 1 Then
                MessageBox.Show("スクリプトを移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End If

    End Sub

    '--------------------------------------------------
    '事前プレビューボタン（ラベル選択分岐試験用）！
    Private Sub EventPrevBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim CharIndex As Short
        CharIndex = CType(CType(sender, Button).Tag, Short)

        Dim RouteString As String
        Dim RouteFlag As Boolean

        ' The route setting of the selected event decides which preview opens. After the first
        ' character is dropped, segments ending in ">,<" are checked left to right, and a
        ' non-empty one sets RouteFlag.
        RouteString = ps.RouteSetting(CharIndex)(EventList(CharIndex).SelectedIndex)

        RouteFlag = False

        RouteString = RouteString.Substring(1)

        Dim endFlg As Boolean = False

        While endFlg = False

            Dim SeparatorIndex As Integer = RouteString.IndexOf(">,<")

            ' Only a segment followed by a separator is tested. Example: "<a>,<>" becomes "a>,<>",
            ' where "a" sets the flag. "<>,<>" becomes ">,<>", whose first segment is "", and the
            ' remaining ">" has no separator, so the loop ends with the flag False.
            If SeparatorIndex > -1 Then

                If RouteString.Remove(SeparatorIndex) <> "" Then
                    RouteFlag = True
                    endFlg = True
                Else
                    RouteString = RouteString.Substring(SeparatorIndex + 3)
                End If
            Else


                endFlg = True
            End If

        End While

        If RouteFlag = True Then
            ' When some route segment has text, RouteSelectForm opens. Otherwise EventPrevForm
            ' opens directly with "メイン".
            Dim RSfrm As New RouteSelectForm(CharIndex, ps)
            RSfrm.ShowDialog()
            RSfrm.Dispose()
        Else
            Dim EPfrm As New EventPrevForm(CharIndex, "メイン", ps)
            EPfrm.ShowDialog()
            EPfrm.Dispose()
        End If


    End Sub

    Private Sub GameOverOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameOverOptCheck.CheckedChanged

        ' ps.GameOverOpt always follows the check box. GameOverCtrlEnabled runs only while
        ' IfSettingFlag is False.
        ps.GameOverOpt = GameOverOptCheck.Checked

        If IfSettingFlag = False Then

            Call GameOverCtrlEnabled()


        End If

    End Sub

    '#End Region


    '--------------------------------------------------
    '【入力成功時メッセージ】【入力失敗時メッセージ】スクリプト追加再設定プロシージャ
    Private Sub SetMsgReSettingScript(ByVal CharIndex As Short, ByVal EventCode As String, ByVal LineNo As Integer, ByVal eMode As Short)

        ' The form is built with the event code, so the success and failure variants share one
        ' dialog class.
        Dim MRfrm As New MsgReSettingEditForm(EventCode)

        ' New lines start with three empty messages without voice.
        For i As Integer = 0 To 2
            MRfrm.Msg(i) = ""
            MRfrm.Voice(i) = "Nothing"
        Next

        ' Edit mode overwrites the defaults with the stored boxes. Only the first three boxes are
        ' read, and fewer boxes leave the rest at their defaults.
        If eMode = 1 Then

            Dim ScriptValue As String
            ScriptValue = CType(ScriptSubList(CharIndex).Items.Item(LineNo), String)
            Dim SearchPoint As Integer
            SearchPoint = ScriptValue.IndexOf("//")

            ' Skips "//" plus <" (4 characters) and drops the final ">". The boxes are separated by
            ' >,<" and each is message":voice, as GamePrevForm.MsgReSetting reads them. Example:
            ' <"a":x.wav>,<"b":Nothing>,<"":Nothing> gives "a" with x.wav, "b" and "".
            ScriptValue = ScriptValue.Substring(SearchPoint + 4)
            ScriptValue = ScriptValue.Remove(ScriptValue.Length - 1)
            Dim Box() As String = ScriptValue.Split(New String() {">,<"""}, StringSplitOptions.None)

            For i As Integer = 0 To Math.Min(Box.Length, 3) - 1
                ' Each box is split at the quote-colon pair ": the message is the text before it,
                ' and the voice is the text after those 2 characters.
                SearchPoint = Box(i).IndexOf(""":")
                MRfrm.Msg(i) = Box(i).Remove(SearchPoint)
                MRfrm.Voice(i) = Box(i).Substring(SearchPoint + 2)
            Next

        End If

        MRfrm.ShowDialog()

        If MRfrm.OkBtnClickFlag = True Then

            ' ScriptSubList keeps the voice paths, ScriptList only their file names, as
            ' LoadScriptLine shows a loaded line.
            Dim SubLine As String = EventCode & "//"
            Dim ViewLine As String = EventCode & "//"
            ' Both lines join three boxes with ",". Example: messages "a", "", "" with voices
            ' x.wav, Nothing, Nothing give the stored line
            ' 【入力成功時メッセージ】//<"a":x.wav>,<"":Nothing>,<"":Nothing>. The display line passes each
            ' voice through GetFileName.
            For i As Integer = 0 To 2
                If i > 0 Then
                    SubLine = SubLine & ","
                    ViewLine = ViewLine & ","
                End If
                SubLine = SubLine & "<""" & MRfrm.Msg(i) & """:" & MRfrm.Voice(i) & ">"
                ViewLine = ViewLine & "<""" & MRfrm.Msg(i) & """:" & GetFileName(MRfrm.Voice(i), True) & ">"
            Next

            ' Adding and replacing follow the same rules as SetScriptLine: append on -1, insert
            ' after LineNo for new lines, and remove and reinsert at LineNo when editing.
            If eMode = 0 Then
                '新規記述時（スクリプトリストフィールドをクリックしなかった時）
                If LineNo = -1 Then

                    ScriptList(CharIndex).Items.Add(ViewLine)
                    ScriptSubList(CharIndex).Items.Add(SubLine)
                    ScriptList(CharIndex).SelectedIndex = ScriptList(CharIndex).Items.Count - 1

                Else

                    ScriptList(CharIndex).Items.Insert(LineNo + 1, ViewLine)
                    ScriptSubList(CharIndex).Items.Insert(LineNo + 1, SubLine)
                    ScriptList(CharIndex).SelectedIndex = LineNo + 1

                End If

            ElseIf eMode = 1 Then

                '既存編集時
                ScriptList(CharIndex).Items.RemoveAt(LineNo)
                ScriptSubList(CharIndex).Items.RemoveAt(LineNo)
                ScriptList(CharIndex).Items.Insert(LineNo, ViewLine)
                ScriptSubList(CharIndex).Items.Insert(LineNo, SubLine)
                ScriptList(CharIndex).SelectedIndex = LineNo

            End If

            ' As in the other helpers, saving and enabling happen only after OK, and the dialog is
            ' disposed either way.
            Call SaveScript(CharIndex)
            Call SetScriptEditBtnEnabled(CharIndex, True)

        End If

        MRfrm.Dispose()

    End Sub

End Class
