' Handles the main window's menu, toolbar and tab events, and stages a debug run in a temporary
' folder. MakeDebugFolder rebuilds a Debug folder under the system temp path and copies
' Maketype.exe into it. It then creates the Data subfolders and has BuildGameSetting,
' BuildEventScript and BuildFileCopy fill them, and afterwards reads the shared CopyErrorFlag to
' decide whether the run succeeded. The toolbar buttons hand off to form routines such as
' NewCreate, ProjectOpen, OverWriteSave, Build and Debug. Four tab controls are kept on the same
' page, and MainFormTab's index runs one ahead because it has an extra leading page.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '===========================================================================
    '　プロジェクト設定
    '---------------------------------------------------------------------------

    '===========================================================================
    '　フォルダ作成処理
    '　(デバッグエラーを伴うため、ファイルコピー処理はMainFormに記述)
    '---------------------------------------------------------------------------

    Private Function MakeDebugFolder() As Boolean
        '　デバッグエラーフラグクリア
        CopyErrorFlag = False

        '　一時保存フォルダの定義
        Dim tempfol As String = IO.Path.GetTempPath() & "\Maketype_dt_Temp\Debug"

        '　一時保存フォルダの生成
        If My.Computer.FileSystem.DirectoryExists(tempfol) Then _
            My.Computer.FileSystem.DeleteDirectory(tempfol, FileIO.DeleteDirectoryOption.DeleteAllContents)
        ' Any earlier Debug folder and its contents were deleted just above, so each run starts
        ' empty; CreateDirectory also creates the Maketype_dt_Temp parent if it is missing.
        My.Computer.FileSystem.CreateDirectory(tempfol)

        '　Maketypeのコピー
        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\Maketype\Maketype.exe", _
                                        tempfol & "\Maketype.exe", True)

        ' From here tempfol points at Debug\Data, so the folders below and all three Build* calls
        ' work under Data rather than beside Maketype.exe.
        tempfol &= "\Data"

        '　Data用フォルダの生成
        My.Computer.FileSystem.CreateDirectory(tempfol & "\Img")
        My.Computer.FileSystem.CreateDirectory(tempfol & "\BGM")
        My.Computer.FileSystem.CreateDirectory(tempfol & "\SE")
        ' The Voice folder is created only when the project enables voices; otherwise Data holds
        ' just Img, BGM and SE.
        If ps.VoiceOpt = True Then
            My.Computer.FileSystem.CreateDirectory(tempfol & "\Voice")
        End If

        '　ゲーム設定ファイルの生成
        BuildGameSetting(tempfol)
        '　イベント進行スクリプトの生成
        BuildEventScript(tempfol)
        '　必要なファイルのコピー及びImg内の不要ファイルの削除
        BuildFileCopy(tempfol)

        '　デバッグエラーが発生した場合、警告を表示し、一時保存フォルダを削除
        If CopyErrorFlag = True Then
            MessageBox.Show("デバッグエラーが発生しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The cleanup deletes the whole Maketype_dt_Temp parent, not only Debug, so nothing
            ' from the failed run is left behind.
            My.Computer.FileSystem.DeleteDirectory(IO.Path.GetTempPath() & "\Maketype_dt_Temp", _
                                                   FileIO.DeleteDirectoryOption.DeleteAllContents)
            ' True reports failure to the caller; the False at the end means the debug folder is
            ' ready.
            Return True
        End If

        Return False
    End Function

    '===========================================================================
    '　ヘルプ
    '---------------------------------------------------------------------------
    Private Sub オンラインヘルプHToolStripMenuItem_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles オンラインヘルプHToolStripMenuItem.Click

        ' Process.Start with a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://homepage.example/maketype_help/maketype_help.html")

    End Sub

    Private Sub WebページへWToolStripMenuItem_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles WebページへWToolStripMenuItem.Click

        System.Diagnostics.Process.Start("http://homepage.example/")

    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles バージョン情報AToolStripMenuItem.Click

        VerInfoForm.ShowDialog()

    End Sub

    '===========================================================================
    '　ツールバー
    '---------------------------------------------------------------------------
    Private Sub 新規作成NToolStripButton_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles 新規作成NToolStripButton.Click

        NewCreate()

    End Sub

    Private Sub 開くOToolStripButton_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles 開くOToolStripButton.Click

        ' The flag is cleared first so that only this run of CheckFileUpdating can leave it True;
        ' a leftover True would bring up the unsaved-work prompt by mistake.
        IOExceptionFlag = False

        CheckFileUpdating()

        ' True means the current project is unsaved, so ProjectOpen runs only after the user
        ' answers Yes; No keeps the current project as it is.
        If IOExceptionFlag = True Then
            Dim dr As DialogResult = MessageBox.Show( _
            "作業中のプロジェクトは保存されていません" & vbCrLf & "プロジェクトを開きますか？", _
            "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dr = Windows.Forms.DialogResult.Yes Then
                ProjectOpen()
            End If
        Else
            ProjectOpen()
        End If

    End Sub

    Private Sub 上書き保存SToolStripButton_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles 上書き保存SToolStripButton.Click

        OverWriteSave()

    End Sub

    Private Sub ビルド開始UToolStripButton_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ビルド開始UToolStripButton.Click

        Build()

    End Sub

    Private Sub デバッグ開始SToolStripButton_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles デバッグ開始SToolStripButton.Click

        Debug()

    End Sub

    Private Sub オンラインヘルプHToolStripButton_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles オンラインヘルプHToolStripButton.Click

        System.Diagnostics.Process.Start("http://homepage.example/maketype_help/maketype_help.html")

    End Sub

    '===========================================================================
    '　タブコントローラー
    '---------------------------------------------------------------------------
    Private Sub SelectBtnTab_SelectedIndexChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles SelectBtnTab.SelectedIndexChanged

        Dim nowIdx As Short = SelectBtnTab.SelectedIndex
        ' MainFormTab has one extra leading page, so its index is offset by one: page 2 here
        ' selects page 3 there. These assignments may raise the other tabs' handlers, which
        ' compute the same indices, so every control ends up on the matching page.
        MainFormTab.SelectedIndex = nowIdx + 1
        ThumbnailTab.SelectedIndex = nowIdx
        EventEditTab.SelectedIndex = nowIdx

    End Sub

    Private Sub MainFormTab_SelectedIndexChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MainFormTab.SelectedIndexChanged

        Dim nowIdx As Short = MainFormTab.SelectedIndex
        ' Index 0 is the page that only MainFormTab has; choosing it leaves the other three tabs
        ' where they are instead of setting them to -1.
        If nowIdx > 0 Then
            SelectBtnTab.SelectedIndex = nowIdx - 1
            ThumbnailTab.SelectedIndex = nowIdx - 1
            EventEditTab.SelectedIndex = nowIdx - 1
        End If

    End Sub

    Private Sub ThumbnailTab_SelectedIndexChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ThumbnailTab.SelectedIndexChanged

        Dim nowIdx As Short = ThumbnailTab.SelectedIndex
        SelectBtnTab.SelectedIndex = nowIdx
        MainFormTab.SelectedIndex = nowIdx + 1
        EventEditTab.SelectedIndex = nowIdx

    End Sub

    Private Sub EventEditTab_SelectedIndexChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EventEditTab.SelectedIndexChanged

        Dim nowIdx As Short = EventEditTab.SelectedIndex
        SelectBtnTab.SelectedIndex = nowIdx
        MainFormTab.SelectedIndex = nowIdx + 1
        ThumbnailTab.SelectedIndex = nowIdx

    End Sub

    Private Sub ResourceCheckTimer_Tick( _
    ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ResourceCheckTimer.Tick

        ' The figures are byte counts, refreshed on every timer tick, and they replace the window
        ' caption.
        Me.Text = "物理メモリ：" & My.Computer.Info.AvailablePhysicalMemory & _
                  ", 仮想メモリ：" & My.Computer.Info.AvailableVirtualMemory

    End Sub

End Class
