' Handles the title-screen page of the settings form: image and sound dialogs pick files, previews
' show them, and the start, exit and extra buttons can be dragged or placed with numeric fields,
' with each choice written into the shared settings object ps. Button clicks go through
' ImgFileOpenDrawing, ImgFileOpen or SoundFileOpen, and the returned path is stored back into ps.
' Previews are sized by SetPictureBoxSize, loaded by PictureDraw.LoadPicture and scaled into the
' title layout by ImageCopy. DrawStartBtnPic and DrawExitBtnPic lay the other buttons' images over
' TempTittleBtnPic before CompoundPic. IfSettingFlag, ScrSizeSettingFlag, ActivationFlag and
' MeStartingFlag suppress handler work or redraws while settings are being applied.
Partial Public Class MainForm
    Inherits Form

    '共通関数群
    '文字列ストリーム処理関数
    Public Function GetFileName(ByVal FilePath As String, Optional ByVal TransparentInfoDel As Boolean = True) As String
        ' The string "Nothing" and the empty string both mean no file and are returned unchanged.
        ' Otherwise any trailing ",true" transparency marker is stripped and only the part after
        ' the last backslash is kept, so "C:\img\a.png,true" gives "a.png".
        If FilePath <> "Nothing" And FilePath <> "" Then
            Dim NewPath As String
            '透過情報が含まれていればそれを消す
            If TransparentInfoDel = True Then
                ' Everything from the last ",true" onward is cut, so only the final marker
                ' matters. Passing TransparentInfoDel False keeps the marker in the returned name.
                Dim ImgClipIndex As Integer = FilePath.LastIndexOf(",true")
                If ImgClipIndex > (-1) Then
                    NewPath = FilePath.Remove(ImgClipIndex)
                Else
                    NewPath = FilePath
                End If
            Else
                NewPath = FilePath
            End If
            ' With no backslash, LastIndexOf returns -1, so Substring(0) returns the whole string.
            Return NewPath.Substring(NewPath.LastIndexOf("\") + 1)
        Else
            Return FilePath
        End If
    End Function
    'ピクチャボックス描画関連処理
    Private Sub SetPictureBoxSize(ByVal p1 As PictureBox, ByVal p2 As PictureBox, ByVal FilePath As String)
        ' Sizes p1 to the image's own pixel size so the image can later be scaled from full
        ' resolution. When the path is "Nothing" or the file can't be loaded, p1 takes p2's size
        ' instead.
        If FilePath <> "Nothing" Then
            '透過情報を取り除いてPictureBoxに読み込ませる
            Dim CopyPath As String
            ' The ",true" marker is not part of the real file name, so it must be removed before
            ' the file is opened.
            Dim ImgClipIndex As Integer = FilePath.LastIndexOf(",true")
            If ImgClipIndex > (-1) Then
                CopyPath = FilePath.Remove(ImgClipIndex)
            Else
                CopyPath = FilePath
            End If
            '画像を元のサイズに戻す
            Try
                Dim Img As Image
                ' Backslashes are turned into the platform separator before loading. The image is
                ' disposed as soon as its size is read, so the file is not kept open.
                Img = Image.FromFile(CopyPath.Replace("\"c, IO.Path.DirectorySeparatorChar))
                p1.Width = Img.Width
                p1.Height = Img.Height
                Img.Dispose()
            Catch ex As Exception
                ' Any load exception, such as a missing or corrupt file, falls back to the target
                ' box size rather than raising an error.
                p1.Width = p2.Width
                p1.Height = p2.Height
            End Try
        Else
            '画像を元のサイズに戻す
            p1.Width = p2.Width
            p1.Height = p2.Height
        End If
    End Sub
    ''' <summary>
    ''' Opens the image dialog preset to the current path. On OK, it shows the file name in tName,
    ''' resizes p1 to the image and loads the image into p1. It returns the dialog's FilePath
    ''' whether or not OK was pressed, so callers can assign the result straight to the ps field.
    ''' </summary>
    Private Function ImgFileOpenDrawing(ByVal tName As TextBox, ByVal p1 As PictureBox, ByVal p2 As PictureBox, ByVal FilePath As String, Optional ByVal bStyleNone As Boolean = True) As String
        Dim iSet As ImageSetForm
        iSet = New ImageSetForm(0, False, "JPEG(*.jpg;*.jpeg)|*.jpg;*.jpeg|GIF(*.gif)|*.gif|PNG(*.png)|*.png|ﾋﾞｯﾄﾏｯﾌﾟ(*.bmp)|*.bmp|すべてのファイル|*.jpg;*.jpeg;*.gif;*.png;*.bmp")  '第2引数をtrue：透過色画像の除外　false：全ての画像を選択可能
        iSet.FilePath = FilePath
        iSet.ShowDialog()
        ' Only an OK close updates the text box and the preview; otherwise the controls keep their
        ' old state.
        If iSet.OkBtnClickFlag = True Then
            tName.Text = GetFileName(iSet.FilePath)
            SetPictureBoxSize(p1, p2, iSet.FilePath)
            ' bStyleNone is passed unchanged to LoadPicture. Callers pass False for the title
            ' image and True for the button images.
            PictureDraw.LoadPicture(p1, iSet.FilePath, bStyleNone)
        End If
        ' The path is read before Dispose, because the dialog object must not be used after it is
        ' disposed.
        Dim ResultPath As String = iSet.FilePath
        iSet.Dispose()
        Return ResultPath
    End Function
    ''' <summary>
    ''' Works like ImgFileOpenDrawing but updates only the file-name text box with no preview. The
    ''' PR image and the three Ro_ button images use it.
    ''' </summary>
    Private Function ImgFileOpen(ByVal tName As TextBox, ByVal FilePath As String) As String
        Dim iSet As ImageSetForm
        iSet = New ImageSetForm(0, False, "JPEG(*.jpg;*.jpeg)|*.jpg;*.jpeg|GIF(*.gif)|*.gif|PNG(*.png)|*.png|ﾋﾞｯﾄﾏｯﾌﾟ(*.bmp)|*.bmp|すべてのファイル|*.jpg;*.jpeg;*.gif;*.png;*.bmp")  '第2引数をtrue：透過色画像の除外　false：全ての画像を選択可能
        iSet.FilePath = FilePath
        iSet.ShowDialog()
        If iSet.OkBtnClickFlag = True Then
            tName.Text = GetFileName(iSet.FilePath)
        End If
        Dim ResultPath As String = iSet.FilePath
        iSet.Dispose()
        Return ResultPath
    End Function
    'サウンドファイル関連処理
    Private Function SoundFileOpen(ByVal tName As TextBox, ByVal FilePath As String, ByVal fName As String) As String
        ' fName is passed to the dialog constructor. Every caller in this file passes "サウンド設定",
        ' and the filter allows WAV and MP3.
        Dim wSet As SoundSetForm
        wSet = New SoundSetForm(0, fName, "WAV(*.wav)|*.wav|MP3(*.mp3)|*.mp3|すべてのファイル|*.wav;*.mp3")
        wSet.FilePath = FilePath
        wSet.ShowDialog()
        If wSet.OkBtnClickFlag = True Then
            tName.Text = GetFileName(wSet.FilePath)
        End If
        Dim ResultPath As String = wSet.FilePath
        wSet.Dispose()
        Return ResultPath
    End Function
    'タイトル関連処理
    Private Sub MoveDraggingControl(ByVal p As PictureBox, ByVal LeftPosTxt As NumericUpDown, ByVal TopPosTxt As NumericUpDown)
        ' Clamps a dragged picture so it lies inside 0..Maximum on both axes, measured on its far
        ' edge. For example, with Maximum 640 and width 100, ValueMax is 540, so a Left of 580
        ' becomes 540. If the picture is wider than Maximum, ValueMax is negative and the later
        ' check sets Left to 0.
        Dim ValueMax, ValueMay As Integer
        ValueMax = LeftPosTxt.Maximum - p.Width
        ValueMay = TopPosTxt.Maximum - p.Height
        If p.Left > ValueMax Then
            p.Left = ValueMax
        End If
        If p.Left < 0 Then
            p.Left = 0
        End If
        If p.Top > ValueMay Then
            p.Top = ValueMay
        End If
        If p.Top < 0 Then
            p.Top = 0
        End If
        ' Setting the numeric values fires their ValueChanged handlers. Those handlers store the
        ' position into ps and redraw the composite images, which is how a drag reaches the
        ' settings.
        LeftPosTxt.Value = p.Left
        TopPosTxt.Value = p.Top
    End Sub
    Private Sub GameTittleTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GameTittleTxt.TextChanged
        ' The title is copied on every keystroke, so ps always holds the current text.
        ps.GameTittle = GameTittleTxt.Text
    End Sub
    Private Sub IconSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IconSetBtn.Click
        Dim iSet As ImageSetForm
        ' Only .ico files are offered here.
        iSet = New ImageSetForm(0, False, "ｱｲｺﾝ(*.ico)|*.ico")  '第2引数はフォームの見た目設定用で意味ない
        iSet.FilePath = ps.IconImg
        iSet.ShowDialog()
        If iSet.OkBtnClickFlag = True Then
            DrawIconImage(iSet.FilePath)
        End If
        ' ps.IconImg takes the dialog's path even after a cancel, in the same way as the
        ' ImgFileOpen helpers.
        ps.IconImg = iSet.FilePath
        iSet.Dispose()
    End Sub
    ''' <summary>
    ''' The preview is first reset to a blank bitmap, so a failed or "Nothing" load leaves it empty
    ''' rather than showing the old icon. The icon is requested at the preview's size, then redrawn
    ''' into a fixed 32×32 bitmap. The intermediate bitmap and the icon are disposed once that
    ''' bitmap exists.
    ''' </summary>
    Private Sub DrawIconImage(ByVal FilePath As String)
        IconPic.Refresh()
        IconPic.Image = New Bitmap(IconPic.Width, IconPic.Height)
        If FilePath <> "Nothing" Then
            Try
                Dim icn As Icon
                Dim bmp As Bitmap
                icn = New Icon(FilePath, IconPic.Width, IconPic.Height)
                Dim icnBmp As Bitmap = icn.ToBitmap
                bmp = New Bitmap(icnBmp, 32, 32)
                icnBmp.Dispose()
                icn.Dispose()
                IconPic.Image = bmp
            Catch ex As Exception
                ' The error message names the control and the path so the user can tell which file
                ' failed.
                MessageBox.Show("指定ファイルを描画できません" & vbCrLf & "ファイルが存在しないか、または破損している可能性があります" & vbCrLf & vbCrLf & "コントロール名：" & IconPic.Name & vbCrLf & "ファイルパス：" & FilePath, "描画エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    Private Sub TittleImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TittleImgSetBtn.Click
        ' The title image is loaded at full size into TempTittlePic and then scaled into
        ' TittlePic. The order matters: ImageCopy needs TempTittlePic.Image to be filled first.
        ps.TittleImg = ImgFileOpenDrawing(TittleImgTxt, TempTittlePic, TittlePic, ps.TittleImg, False)    'ピクチャボックスを透過色にする,描画後の画像をタイトルに関する一時保存pictureboxに異動）
        ImageCopy(TempTittlePic, TittlePic)
    End Sub
    Private Sub PRImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PRImgSetBtn.Click
        ' The PR image has no preview, so only the path and its text box are updated.
        ps.PRImg = ImgFileOpen(PRImgTxt, ps.PRImg)
    End Sub
    Private Sub TittleBGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TittleBGMSetBtn.Click
        ps.TittleBGM = SoundFileOpen(TittleBGMTxt, ps.TittleBGM, "サウンド設定")
    End Sub
    Private Sub TittleSESetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TittleSESetBtn.Click
        ps.TittleSE = SoundFileOpen(TittleSETxt, ps.TittleSE, "サウンド設定")
    End Sub
    'キャラ登録関連処理
    Private Sub EntryCharSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The clicked button's Tag carries the character index. Each EntrySetting string is stored
        ' as "type,requirement" and must contain a comma, because Remove and Substring split on
        ' the first one. For example, "2,abc" gives EntryType "2" and AddEntryReq "abc".
        Dim Index As Short = DirectCast(sender, System.Windows.Forms.Button).Tag
        Dim eSet As EntryCharSetForm
        eSet = New EntryCharSetForm(Index, ps)
        eSet.CharName = ps.C_Name(Index)
        Dim CommaIndex As Integer = ps.EntrySetting(Index).IndexOf(",")
        eSet.EntryType = ps.EntrySetting(Index).Remove(CommaIndex)
        eSet.AddEntryReq = ps.EntrySetting(Index).Substring(CommaIndex + 1)
        eSet.ShowDialog()
        If eSet.OkBtnClickFlag = True Then
            'コントロールのテキスト設定
            EntryCharNameTxt(Index).Text = eSet.CharName
            C_NameTxt(Index).Text = eSet.CharName
            ' Type 0 marks the character as unregistered in red and disables everything for it.
            ' Types 1 and 2 re-enable the controls and differ only in label text and color (black
            ' or green).
            Select Case eSet.EntryType
                Case 0   '無効
                    EntryReqTxt(Index).ForeColor = Color.Red
                    EntryReqTxt(Index).Text = "未登録"
                    CharBtnVisible(Index) = False   'セレクトフォーム上でボタンの描画を禁止する
                    SetCharCtrlEnabled(Index, False)    'キャラ関連コントロール設定をdisabledにする関数（文字認識、画像プレビュー用、画像選択用など)
                    'ラジオボタンが選択されている場合は一つ前のキャラを指定する
                    PrevSelectChange(InfoImgPrev, ps.InfoImgPrevIndex, Index)
                    PrevSelectChange(DecidImgPrev, ps.DecidImgPrevIndex, Index)
                    PrevSelectChange(InfoMsgPrev, ps.InfoMsgPrevIndex, Index)
                    PrevSelectChange(GO_CharImgPrev, ps.GO_CharImgPrevIndex, Index)
                Case 1   '初期登録
                    EntryReqTxt(Index).ForeColor = Color.Black
                    EntryReqTxt(Index).Text = "初期登録"
                    CharBtnVisible(Index) = True
                    SetCharCtrlEnabled(Index, True)
                Case 2   '追加登録
                    EntryReqTxt(Index).ForeColor = Color.Green
                    EntryReqTxt(Index).Text = "追加登録"
                    CharBtnVisible(Index) = True
                    SetCharCtrlEnabled(Index, True)
            End Select
            'パラメータ設定
            ps.EntrySetting(Index) = eSet.EntryType & "," & eSet.AddEntryReq
            'セレクトフォームの立ち絵を再描画する
            SelectForm_ImgReDraw()
        End If
        eSet.Dispose()
    End Sub
    ''' <summary>
    ''' Turns every per-character control for one index on or off together: four tab pages, the
    ''' preview radio buttons, and the image, message and voice fields. SelectBtnPic is hidden
    ''' rather than disabled.
    ''' </summary>
    Private Sub SetCharCtrlEnabled(ByVal CharIndex As Short, ByVal eValue As Boolean)
        SelectBtnTabPage(CharIndex).Enabled = eValue
        MainFormTabPage(CharIndex).Enabled = eValue
        ThumbnailTabPage(CharIndex).Enabled = eValue
        EventEditTabPage(CharIndex).Enabled = eValue
        SelectBtnPic(CharIndex).Visible = eValue
        InfoImgPrev(CharIndex).Enabled = eValue
        InfoImgTxt(CharIndex).Enabled = eValue
        InfoImgSetBtn(CharIndex).Enabled = eValue
        DecidImgPrev(CharIndex).Enabled = eValue
        DecidImgTxt(CharIndex).Enabled = eValue
        DecidImgSetBtn(CharIndex).Enabled = eValue
        InfoMsgPrev(CharIndex).Enabled = eValue
        InfoMsgTxt(CharIndex).Enabled = eValue
        InfoVoiceLabel(CharIndex).Enabled = eValue
        InfoVoiceTxt(CharIndex).Enabled = eValue
        InfoVoiceSetBtn(CharIndex).Enabled = eValue
        GO_CharImgPrev(CharIndex).Enabled = eValue
        GO_CharImgTxt(CharIndex).Enabled = eValue
        GO_CharImgSetBtn(CharIndex).Enabled = eValue
    End Sub
    ''' <summary>
    ''' Acts only when the preview currently points at CharIndex. It checks the nearest enabled
    ''' radio button instead. For index 0 it searches upward, for the last index it searches
    ''' downward, and otherwise it tries downward first and then upward. For example, with
    ''' EntryCount 5 and CharIndex 2, it picks 1 if 1 is enabled, or 3 if both 0 and 1 are disabled.
    ''' If none is enabled, nothing is checked.
    ''' </summary>
    Private Sub PrevSelectChange(ByVal Prev() As RadioButton, ByVal PrevIndex As Short, ByVal CharIndex As Short)
        If PrevIndex = CharIndex Then
            '一つ前のキャラを探す
            If CharIndex = 0 Then
                ' Starts at 1 because index 0 is the one being removed.
                For i As Integer = 1 To (ps.EntryCount - 1)
                    If Prev(i).Enabled = True Then
                        Prev(i).Checked = True
                        Exit For
                    End If
                Next i
            ElseIf CharIndex = (ps.EntryCount - 1) Then   '要素数を超える値で代入すると例外発生、だけど初期値はデフォルトでEntryCountが入っているので一度代入されるとEntryCount - 1の値になり、EntryCount - 1といった値で格納される
                For i As Integer = (ps.EntryCount - 2) To 0 Step -1
                    If Prev(i).Enabled = True Then
                        Prev(i).Checked = True
                        Exit For
                    End If
                Next i
            Else   'CharIndexが要素数の範囲内にいる時の処理
                Dim mFlag As Boolean = False
                ' Searching downward first gives the earlier character priority over the later
                ' one.
                For m As Integer = (CharIndex - 1) To 0 Step -1
                    If Prev(m).Enabled = True Then
                        Prev(m).Checked = True
                        mFlag = True
                        Exit For
                    End If
                Next m
                ' Falls through to the upward search only when no enabled button exists below
                ' CharIndex.
                If mFlag = False Then
                    For r As Integer = (CharIndex + 1) To (ps.EntryCount - 1)
                        If Prev(r).Enabled = True Then
                            Prev(r).Checked = True
                            Exit For
                        End If
                    Next r
                End If
            End If
        End If
    End Sub
    'プレイモード関連処理
    Private Sub PlayMode1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PlayMode1.CheckedChanged
        ' Mode 0 sets the play mode. The character-select page is re-enabled only after startup,
        ' when ActivationFlag is set.
        If PlayMode1.Checked = True Then
            ps.PlayMode = 0
            If ActivationFlag = True Then   '最初は機能しない（アプリケーション起動時に発動する処理だから）
                CharSelectFormPage.Enabled = True
            End If
        End If
    End Sub
    Private Sub PlayMode2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PlayMode2.CheckedChanged
        If PlayMode2.Checked = True Then
            ps.PlayMode = 1
            ' Mode 1 always disables the character-select page, even during startup.
            CharSelectFormPage.Enabled = False
        End If
    End Sub
    'エキストラボタン
    Private Sub ExtraMode1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraMode1.CheckedChanged
        ' Extra mode 0 hides the extra button and disables its fields and page. The start and exit
        ' composites are redrawn because they include the extra image only in modes 1 and 2.
        If ExtraMode1.Checked = True Then
            ps.ExtraMode = 0
            ExtraBtnPic.Visible = False
            ExtraBtnField.Enabled = False
            ExtraFormPage.Enabled = False
            If IfSettingFlag = False Then
                DrawStartBtnPic()   'このフラグがtrueの場合は初期設定で行われるので処理カット
                DrawExitBtnPic()
            End If
        End If
    End Sub

    Private Sub ExtraMode2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraMode2.CheckedChanged
        If ExtraMode2.Checked = True Then
            ' Modes 1 and 2 set up the same controls and differ only in the stored value.
            ps.ExtraMode = 1
            ExtraBtnPic.Visible = True
            ExtraBtnField.Enabled = True
            If IfSettingFlag = False Then
                DrawStartBtnPic()   'このフラグがtrueの場合は初期設定で行われるので処理カット
                DrawExitBtnPic()
            End If
            If ActivationFlag = True Then   '最初は機能しない（アプリケーション起動時に発動する処理だから）
                ExtraFormPage.Enabled = True
            End If
        End If
    End Sub

    Private Sub ExtraMode3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraMode3.CheckedChanged
        If ExtraMode3.Checked = True Then
            ps.ExtraMode = 2
            ExtraBtnPic.Visible = True
            ExtraBtnField.Enabled = True
            If IfSettingFlag = False Then
                DrawStartBtnPic()   'このフラグがtrueの場合は初期設定で行われるので処理カット
                DrawExitBtnPic()
            End If
            If ActivationFlag = True Then   '最初は機能しない（アプリケーション起動時に発動する処理だから）
                ExtraFormPage.Enabled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sizes p1 to the image file, loads the image into it, then copies it scaled into p2. p1
    ''' therefore keeps the full-size original and p2 shows the scaled result.
    ''' </summary>
    Private Sub ImageDraw(ByVal p1 As PictureBox, ByVal p2 As PictureBox, ByVal FilePath As String, Optional ByVal bStyleNone As Boolean = True)
        SetPictureBoxSize(p1, p2, FilePath)
        PictureDraw.LoadPicture(p1, FilePath, bStyleNone)
        ImageCopy(p1, p2)
    End Sub
    ''' <summary>
    ''' Replaces p2's image with a new bitmap of p2's size and stretches p1's image over it. For
    ''' example, a 200×100 p1 image in a 100×50 p2 is drawn at half scale. p1.Image must already be
    ''' set, and p2's border mirrors whether p1 has one.
    ''' </summary>
    Private Sub ImageCopy(ByVal p1 As PictureBox, ByVal p2 As PictureBox)
        p2.Refresh()
        p2.Image = New Bitmap(p2.Width, p2.Height)
        Dim GraphSet As Graphics
        GraphSet = Graphics.FromImage(p2.Image)
        If p1.BorderStyle = BorderStyle.None Then
            p2.BorderStyle = BorderStyle.None
        Else
            p2.BorderStyle = BorderStyle.FixedSingle
        End If
        GraphSet.DrawImage(p1.Image, 0, 0, p2.Width, p2.Height)
        GraphSet.Dispose()
    End Sub
    '開始ボタン関連処理

    Private Sub StartBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StartBtnImgSetBtn.Click
        ' Loads the start image at full size into StartPic, then rebuilds the start composite.
        ps.StartBtnImg = ImgFileOpenDrawing(StartBtnImgTxt, StartPic, StartBtnPic, ps.StartBtnImg, True)
        DrawStartBtnPic()   'タイトル上のスタート画像を再描画する
    End Sub

    Private Sub Ro_StartBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ro_StartBtnImgSetBtn.Click
        ps.Ro_StartBtnImg = ImgFileOpen(Ro_StartBtnImgTxt, ps.Ro_StartBtnImg)
    End Sub
    Private Sub StartBtnLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StartBtnLeftTxt.ValueChanged
        If IfSettingFlag = False Then
            ' A value is accepted only if the button's right edge stays within Maximum. Otherwise
            ' the value is lowered by 1, which fires this handler again, so it steps down until
            ' the button fits. For example, with Maximum 640 and width 100, setting 545 walks down
            ' to 540.
            If (StartBtnLeftTxt.Value + StartBtnPic.Width) <= StartBtnLeftTxt.Maximum Then
                ps.StartBtn_Point.X = StartBtnLeftTxt.Value
                StartBtnPic.Left = ps.StartBtn_Point.X
            Else
                StartBtnLeftTxt.Value = StartBtnLeftTxt.Value - 1
            End If
            ' While the screen size is being changed, the composite is not redrawn, because the
            ' redraw is left to that process.
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
            End If
        End If
    End Sub
    Private Sub StartBtnTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StartBtnTopTxt.ValueChanged
        If IfSettingFlag = False Then
            If (StartBtnTopTxt.Value + StartBtnPic.Height) <= StartBtnTopTxt.Maximum Then
                ps.StartBtn_Point.Y = StartBtnTopTxt.Value
                StartBtnPic.Top = ps.StartBtn_Point.Y
            Else
                StartBtnTopTxt.Value = StartBtnTopTxt.Value - 1
            End If
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the start button's composite. On a blank TempTittleBtnPic bitmap it draws the extra
    ''' image (modes 1 and 2 only) and the exit image at their on-screen positions and sizes.
    ''' CompoundPic then combines that layer with StartPic's image into StartBtnPic. ExitPic.Image,
    ''' and ExtraPic.Image in modes 1 and 2, must already hold images.
    ''' </summary>
    Private Sub DrawStartBtnPic()
        Dim TempPic As PictureBox
        TempPic = TempTittleBtnPic
        TempPic.Refresh()
        TempPic.Image = New Bitmap(TempPic.Width, TempPic.Height)
        Dim GraphSet As Graphics = Graphics.FromImage(TempPic.Image)

        If StartPic.BorderStyle = BorderStyle.None Then
            StartBtnPic.BorderStyle = BorderStyle.None
        Else
            StartBtnPic.BorderStyle = BorderStyle.FixedSingle
        End If
        If ps.ExtraMode = 1 Or ps.ExtraMode = 2 Then
            GraphSet.DrawImage(ExtraPic.Image, ExtraBtnPic.Left, ExtraBtnPic.Top, ExtraBtnPic.Width, ExtraBtnPic.Height)
        End If
        GraphSet.DrawImage(ExitPic.Image, ExitBtnPic.Left, ExitBtnPic.Top, ExitBtnPic.Width, ExitBtnPic.Height)

        CompoundPic(StartBtnPic, StartPic.Image, TempPic.Image)   '移動に関係なく、クリック時と選択時の画像が正しい位置に来るので排他制御不要
        ' This clears only the local reference; TempTittleBtnPic keeps its bitmap.
        TempPic = Nothing
        GraphSet.Dispose()
    End Sub
    Private Sub StartBtnPic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartBtnPic.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then  'pictureboxを左クリックした場合のイベント
            IsDragging = True
            ' The grab offset is in the picture's own coordinates, so the drag can keep the cursor
            ' on the same spot of the picture.
            DiffPoint = New Point(e.X, e.Y)  'つかんだ位置を覚えておく
        End If
    End Sub
    Private Sub StartBtnPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartBtnPic.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then  'pictureboxを左クリックした場合のイベント
            IsDragging = False
            ' Drag positions are clamped and synced to the numeric fields only on release, not
            ' while moving.
            MoveDraggingControl(StartBtnPic, StartBtnLeftTxt, StartBtnTopTxt)
            StartBtnLeftTxt.Focus()
        End If
    End Sub
    Private Sub StartBtnPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartBtnPic.MouseMove
        If IsDragging Then
            ' e.X and e.Y are relative to the picture, so the shift is the cursor's movement since
            ' the grab. For example, a grab at (10,5) followed by the mouse at (14,7) moves the
            ' picture by (4,2), after which the cursor is back at offset (10,5). IsDragging and
            ' DiffPoint are shared by all three button pictures.
            StartBtnPic.Location += New Size(e.X, e.Y) - New Size(DiffPoint)
        End If
    End Sub
    Private Sub T_BtnWidthTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles T_BtnWidthTxt.ValueChanged
        ' The width is applied only after startup finishes and outside a settings load. The start,
        ' exit and extra buttons all share one size.
        If (MeStartingFlag = True) And (IfSettingFlag = False) Then
            ps.TittleBtn_Size.Width = T_BtnWidthTxt.Value
            StartBtnPic.Width = ps.TittleBtn_Size.Width
            ExitBtnPic.Width = ps.TittleBtn_Size.Width
            ExtraBtnPic.Width = ps.TittleBtn_Size.Width
            '個別に画面外にいる場合は微修正をかける必要がある
            LeftPosCorrection(StartBtnPic, StartBtnLeftTxt)
            LeftPosCorrection(ExitBtnPic, ExitBtnLeftTxt)
            LeftPosCorrection(ExtraBtnPic, ExtraBtnLeftTxt)
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
                DrawExitBtnPic()
                ImageCopy(ExtraPic, ExtraBtnPic)
            End If
        End If
    End Sub
    Private Sub LeftPosCorrection(ByVal pName As PictureBox, ByVal LeftPosTxt As NumericUpDown)
        ' For example, with Resol_Width 640, Left 600 and Width 100, PosDiff is -60. The left
        ' field drops by 60 to 540, and its ValueChanged handler then moves the picture.
        Dim PosDiff As Integer = ps.Resol_Width - (pName.Left + pName.Width)   '画面幅 - (コントロールの左座標 + コントロールの幅)→コントロールが画面外にいる場合の座標下限に達しているかの検知処理、達している場合はマイナス値になる
        If PosDiff < 0 Then   '座標下限に達している場合
            LeftPosTxt.Value += PosDiff '座標値が下がる方向に作用する
        End If
    End Sub
    ''' <summary>
    ''' Same correction as LeftPosCorrection, applied to the vertical axis using Resol_Height.
    ''' </summary>
    Private Sub TopPosCorrection(ByVal pName As PictureBox, ByVal TopPosTxt As NumericUpDown)
        Dim PosDiff As Integer = ps.Resol_Height - (pName.Top + pName.Height)   '画面高さ - (コントロールの上座標 + コントロールの高さ)→コントロールが画面外にいる場合の座標下限に達しているかの検知処理、達している場合はマイナス値になる
        If PosDiff < 0 Then   '座標下限に達している場合
            TopPosTxt.Value += PosDiff '座標値が下がる方向に作用する
        End If
    End Sub
    Private Sub T_BtnHeightTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles T_BtnHeightTxt.ValueChanged
        If (MeStartingFlag = True) And (IfSettingFlag = False) Then
            ps.TittleBtn_Size.Height = T_BtnHeightTxt.Value
            StartBtnPic.Height = ps.TittleBtn_Size.Height
            ExitBtnPic.Height = ps.TittleBtn_Size.Height
            ExtraBtnPic.Height = ps.TittleBtn_Size.Height
            ' Heights can grow past the bottom edge, so each button's top field is corrected in
            ' the same way as for width.
            TopPosCorrection(StartBtnPic, StartBtnTopTxt)
            TopPosCorrection(ExitBtnPic, ExitBtnTopTxt)
            TopPosCorrection(ExtraBtnPic, ExtraBtnTopTxt)
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
                DrawExitBtnPic()
                ImageCopy(ExtraPic, ExtraBtnPic)
            End If
        End If
    End Sub
    '終了ボタン関連処理
    Private Sub ExitBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitBtnImgSetBtn.Click
        ' The start composite includes the exit image, so changing the exit image redraws both
        ' composites.
        ps.ExitBtnImg = ImgFileOpenDrawing(ExitBtnImgTxt, ExitPic, ExitBtnPic, ps.ExitBtnImg, True)
        DrawStartBtnPic()   'タイトル上のスタート画像を再描画する
        DrawExitBtnPic()   '選択後の画像を再描画
    End Sub

    Private Sub Ro_ExitBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ro_ExitBtnImgSetBtn.Click
        ps.Ro_ExitBtnImg = ImgFileOpen(Ro_ExitBtnImgTxt, ps.Ro_ExitBtnImg)
    End Sub
    Private Sub ExitBtnLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExitBtnLeftTxt.ValueChanged
        If IfSettingFlag = False Then
            If (ExitBtnLeftTxt.Value + ExitBtnPic.Width) <= ExitBtnLeftTxt.Maximum Then
                ps.ExitBtn_Point.X = ExitBtnLeftTxt.Value
                ExitBtnPic.Left = ps.ExitBtn_Point.X
            Else
                ExitBtnLeftTxt.Value = ExitBtnLeftTxt.Value - 1
            End If
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
                DrawExitBtnPic()
            End If
        End If
    End Sub
    Private Sub ExitBtnTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExitBtnTopTxt.ValueChanged
        If IfSettingFlag = False Then
            If (ExitBtnTopTxt.Value + ExitBtnPic.Height) <= ExitBtnTopTxt.Maximum Then
                ps.ExitBtn_Point.Y = ExitBtnTopTxt.Value
                ExitBtnPic.Top = ps.ExitBtn_Point.Y
            Else
                ExitBtnTopTxt.Value = ExitBtnTopTxt.Value - 1
            End If
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
                DrawExitBtnPic()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same as DrawStartBtnPic except that only the extra image (modes 1 and 2) is overlaid before
    ''' CompoundPic combines it with ExitPic's image into ExitBtnPic. It reuses TempTittleBtnPic and
    ''' overwrites its bitmap.
    ''' </summary>
    Private Sub DrawExitBtnPic()
        Dim TempPic As PictureBox
        TempPic = TempTittleBtnPic
        TempPic.Refresh()
        TempPic.Image = New Bitmap(TempPic.Width, TempPic.Height)
        Dim GraphSet As Graphics = Graphics.FromImage(TempPic.Image)

        If ExitPic.BorderStyle = BorderStyle.None Then
            ExitBtnPic.BorderStyle = BorderStyle.None
        Else
            ExitBtnPic.BorderStyle = BorderStyle.FixedSingle
        End If
        If ps.ExtraMode = 1 Or ps.ExtraMode = 2 Then
            GraphSet.DrawImage(ExtraPic.Image, ExtraBtnPic.Left, ExtraBtnPic.Top, ExtraBtnPic.Width, ExtraBtnPic.Height)
        End If

        CompoundPic(ExitBtnPic, ExitPic.Image, TempPic.Image)   '移動に関係なく、クリック時と選択時の画像が正しい位置に来るので排他制御不要
        TempPic = Nothing
        GraphSet.Dispose()

    End Sub
    Private Sub ExitBtnPic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitBtnPic.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then  'pictureboxを左クリックした場合のイベント
            IsDragging = True
            DiffPoint = New Point(e.X, e.Y)  'つかんだ位置を覚えておく
        End If
    End Sub
    Private Sub ExitBtnPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitBtnPic.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then  'pictureboxを左クリックした場合のイベント
            IsDragging = False
            MoveDraggingControl(ExitBtnPic, ExitBtnLeftTxt, ExitBtnTopTxt)
            ExitBtnLeftTxt.Focus()
        End If
    End Sub
    Private Sub ExitBtnPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitBtnPic.MouseMove
        If IsDragging Then
            ExitBtnPic.Location += New Size(e.X, e.Y) - New Size(DiffPoint)
        End If
    End Sub
    Private Sub ExtraBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraBtnImgSetBtn.Click
        ' The extra image appears in both the start and exit composites, so both are redrawn and
        ' the extra button gets a scaled copy.
        ps.ExtraBtnImg = ImgFileOpenDrawing(ExtraBtnImgTxt, ExtraPic, ExtraBtnPic, ps.ExtraBtnImg, True)
        DrawStartBtnPic()   'タイトル上のスタート画像を再描画する
        DrawExitBtnPic()   '選択後の画像を再描画
        ImageCopy(ExtraPic, ExtraBtnPic)
    End Sub

    Private Sub Ro_ExtraBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ro_ExtraBtnImgSetBtn.Click
        ps.Ro_ExtraBtnImg = ImgFileOpen(Ro_ExtraBtnImgTxt, ps.Ro_ExtraBtnImg)
    End Sub
    Private Sub ExtraBtnLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraBtnLeftTxt.ValueChanged
        If IfSettingFlag = False Then
            If (ExtraBtnLeftTxt.Value + ExtraBtnPic.Width) <= ExtraBtnLeftTxt.Maximum Then
                ps.ExtraBtn_Point.X = ExtraBtnLeftTxt.Value
                ExtraBtnPic.Left = ps.ExtraBtn_Point.X
            Else
                ExtraBtnLeftTxt.Value = ExtraBtnLeftTxt.Value - 1
            End If
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
                DrawExitBtnPic()
                ' Moving the extra button changes where it appears in the other two composites, so
                ' all three images are refreshed.
                ImageCopy(ExtraPic, ExtraBtnPic)
            End If
        End If
    End Sub
    Private Sub ExtraBtnTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraBtnTopTxt.ValueChanged
        If IfSettingFlag = False Then
            If (ExtraBtnTopTxt.Value + ExtraBtnPic.Height) <= ExtraBtnTopTxt.Maximum Then
                ps.ExtraBtn_Point.Y = ExtraBtnTopTxt.Value
                ExtraBtnPic.Top = ps.ExtraBtn_Point.Y
            Else
                ExtraBtnTopTxt.Value = ExtraBtnTopTxt.Value - 1
            End If
            If ScrSizeSettingFlag = False Then
                DrawStartBtnPic()
                DrawExitBtnPic()
                ImageCopy(ExtraPic, ExtraBtnPic)
            End If
        End If
    End Sub
    Private Sub ExtraBtnPic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExtraBtnPic.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then  'pictureboxを左クリックした場合のイベント
            IsDragging = True
            DiffPoint = New Point(e.X, e.Y)  'つかんだ位置を覚えておく
        End If
    End Sub
    Private Sub ExtraBtnPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExtraBtnPic.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then  'pictureboxを左クリックした場合のイベント
            IsDragging = False
            MoveDraggingControl(ExtraBtnPic, ExtraBtnLeftTxt, ExtraBtnTopTxt)
            ExtraBtnLeftTxt.Focus()
        End If
    End Sub
    Private Sub ExtraBtnPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExtraBtnPic.MouseMove
        If IsDragging Then
            ExtraBtnPic.Location += New Size(e.X, e.Y) - New Size(DiffPoint)
        End If
    End Sub
    'サウンド関連処理
    Private Sub BGM_VolControl_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles BGM_VolControl.Scroll
        ' The stored volume is the trackbar value times 100, so a position of 5 is stored as 500.
        ' The SE and voice volumes use the same scale.
        ps.BGMVolume = BGM_VolControl.Value * 100
    End Sub
    Private Sub SE_VolControl_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles SE_VolControl.Scroll
        ps.SEVolume = SE_VolControl.Value * 100
    End Sub
    Private Sub Voice_VolControl_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles Voice_VolControl.Scroll
        ps.VoiceVolume = Voice_VolControl.Value * 100
    End Sub
    Private Sub VoiceOptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VoiceOptCheck.CheckedChanged
        ' The voice controls follow the checkbox: all are enabled when it is on and all are
        ' disabled when it is off.
        ps.VoiceOpt = VoiceOptCheck.Checked
        If ps.VoiceOpt = True Then  'アクティブ状態にする
            VoiceCtrlEnabledSetting(True)
        Else
            VoiceCtrlEnabledSetting(False)  'ボイスコントロールを非アクティブ状態にする
        End If
    End Sub
    ''' <summary>
    ''' Toggles the shared voice fields, plus one win and one lose voice field for each of the
    ''' ps.EntryCount characters.
    ''' </summary>
    Private Sub VoiceCtrlEnabledSetting(ByVal eValue As Boolean)
        Voice_VolControlField.Enabled = eValue
        InfoVoiceField.Enabled = eValue
        For i As Integer = 0 To (ps.EntryCount - 1)
            WinVoiceField(i).Enabled = eValue
            LoseVoiceField(i).Enabled = eValue
        Next i
    End Sub
	'ゲーム終了後メッセージ速度
	Private Sub MsgSpeedControl_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles MsgSpeedControl.Scroll
		' Message speed is the trackbar value times 10.
		ps.MsgSpeed = MsgSpeedControl.Value * 10
	End Sub

    Private Sub ScreenRatio1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ScreenRatio1.CheckedChanged
        ' Ratio 0 offers square sizes and derives the width from ps.ScreenSize: 0, 1 and 2 give
        ' 480, 600 and 768. Any other ScreenSize leaves the width unchanged. The panel is then
        ' resized, and SetPosMaximum is given the new width.
        If ScreenRatio1.Checked = True Then
            ps.ScreenRatio = 0
            ScreenSize1.Text = "480×480"
            ScreenSize2.Text = "600×600"
            ScreenSize3.Text = "768×768"
            Select Case ps.ScreenSize
                Case 0
                    ps.Resol_Width = 480
                Case 1
                    ps.Resol_Width = 600
                Case 2
                    ps.Resol_Width = 768
            End Select
            PanelResize()
			SetPosMaximum(ps.Resol_Width)
        End If
    End Sub

    Private Sub ScreenRatio2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ScreenRatio2.CheckedChanged
        ' Ratio 1 offers 4:3 sizes, with ScreenSize 0, 1 and 2 giving widths of 640, 800 and 1024.
        ' Only the width is updated here.
        If ScreenRatio2.Checked = True Then
            ps.ScreenRatio = 1
            ScreenSize1.Text = "640×480"
            ScreenSize2.Text = "800×600"
            ScreenSize3.Text = "1024×768"
            Select Case ps.ScreenSize
                Case 0
                    ps.Resol_Width = 640
                Case 1
                    ps.Resol_Width = 800
                Case 2
                    ps.Resol_Width = 1024
            End Select
            PanelResize()
			SetPosMaximum(ps.Resol_Width)
        End If
    End Sub
End Class
