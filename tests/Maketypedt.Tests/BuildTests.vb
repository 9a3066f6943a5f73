Imports System.Reflection

''' <summary>
''' Build (ビルド開始) and Debug (デバッグ開始) of the game through the program's own code. Paths are
''' given in backslash form, as the program's file dialogs keep them under Mono.
''' </summary>
Public Class BuildTests
    ''' <summary>
    ''' Covers instance members of either visibility, so the private fields and methods of MainForm
    ''' can be reached by name.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>
    ''' GetField returns Nothing for an unknown name, so a renamed field ends the test with a null
    ''' reference here rather than at an assertion.
    ''' </summary>
    Private Shared Function Field(ByVal f As MainForm, ByVal name As String) As Object
        Return GetType(MainForm).GetField(name, Flags).GetValue(f)
    End Function

    ''' <summary>
    ''' Passing Nothing as the arguments means the method must take none; an exception thrown inside
    ''' it arrives wrapped in TargetInvocationException.
    ''' </summary>
    Private Shared Sub CallPrivate(ByVal f As MainForm, ByVal name As String)
        GetType(MainForm).GetMethod(name, Flags).Invoke(f, Nothing)
    End Sub

    ''' <summary>
    ''' Turns separators into backslashes so that stored paths look like the ones the program's
    ''' dialogs produce.
    ''' </summary>
    Private Shared Function Win(ByVal p As String) As String
        Return p.Replace("/", "\")
    End Function

    ''' <summary>
    ''' A new project with a title image, one character with a default image, BGM and question
    ''' set, and an event showing an image; shown on the screen as opening it would, and saved by
    ''' the program's own save in its own folder.
    ''' </summary>
    Private Shared Function MakeProject(ByVal f As MainForm, ByVal question As String) As String
        ' A new folder for each call, named from a fresh Guid, so tests never share files.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "BuildTests_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each name As String In {"title.png", "chara.png", "event.png"}
            ' Each image is 8 by 8 with one red pixel, which gives valid PNG files that are not
            ' blank.
            Using bmp As New Bitmap(8, 8)
                bmp.SetPixel(1, 1, Color.Red)
                bmp.Save(Path.Combine(dir, name), Imaging.ImageFormat.Png)
            End Using
        Next
        ' 100 bytes with the values 0 to 99 give the file a fixed, known content.
        File.WriteAllBytes(Path.Combine(dir, "bgm.mp3"), Enumerable.Range(0, 100).Select(Function(i) CByte(i)).ToArray())

        ' Resets the project first, so the fields below are set on top of the program's defaults.
        f.ProjectDataResetting()
        With f.ps
            .GameTittle = "テストゲーム"
            .TittleImg = Win(Path.Combine(dir, "title.png"))
            .C_Name(0) = "アリス"
            .DefaultImg(0) = Win(Path.Combine(dir, "chara.png"))
            .MainBGM(0) = Win(Path.Combine(dir, "bgm.mp3"))
            .QuestionName(0) = "果物"
            .QuestionData(0) = """りんご"",""林檎""$$"
            .DefQuestion(0) = question
            .EventName(0) = {"オープニング", "エンディング", "ゲームオーバー", "出会い"}
            ' Index 3 is the fourth event, 出会い, so both jagged rows are grown to four entries
            ' before it is filled.
            ReDim Preserve .EventScript(0)(3)
            ReDim Preserve .RouteSetting(0)(3)
            ' The route's eleventh entry jumps to the label メイン that this script defines.
            .EventScript(0)(3) = "<label メイン>$$【グラフィック表示】//" & Win(Path.Combine(dir, "event.png")) & "$$【テキスト表示】//こんにちは$$</label メイン>$$"
            .RouteSetting(0)(3) = "<>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>"
        End With
        ' ProjectFilePath is set directly so that FileBackup saves to demo.prj inside the test
        ' folder.
        GetType(MainForm).GetField("ProjectFilePath", Flags).SetValue(f, Win(Path.Combine(dir, "demo.prj")))
        ' The screen is filled from ps first, as opening a project would do, and only then is the
        ' project saved.
        CallPrivate(f, "InterfaceSetting")
        CallPrivate(f, "FileBackup")
        Return dir
    End Function

    <Fact>
    Public Sub BuildWritesTheGameFolderWithThePlayerSettingsScriptAndEncryptedFiles()
        Dim f As MainForm = Ui.StartProgram()
        Dim dir As String = Ui.Run(Function() MakeProject(f, "果物"))
        ' Cleared so that the assertion sees only the messages Build shows.
        Ui.Messages.Clear()
        Ui.Run(Sub() CallPrivate(f, "Build"))
        Assert.Equal({"ビルドが正常に終了しました"}, Ui.Messages)

        Dim game As String = Path.Combine(dir, "Release", "demo")
        For Each name As String In {"Maketype.exe", "Data/GameSetting.dat", "Data/EventScript.dat", "Data/UserSetting.dat",
                                    "Data/Img/title.png", "Data/Img/chara.png", "Data/Img/event.png", "Data/BGM/bgm.mp3"}
            Assert.True(File.Exists(Path.Combine(game, name)), name)
        Next
        ' Decrypted with the program's own Crypto and key, as the player reads them.
        Dim key As String = CStr(Field(f, "CryptoKey"))
        Dim plain As String = Path.Combine(dir, "plain")
        Directory.CreateDirectory(plain)
        ' Each Decryption writes a plain file under the given name into the plain folder, which is
        ' then read with the system default encoding.
        Crypto.Decryption(Path.Combine(game, "Data/GameSetting.dat"), plain, "GameSetting.txt", key)
        Crypto.Decryption(Path.Combine(game, "Data/EventScript.dat"), plain, "EventScript.txt", key)
        Crypto.Decryption(Path.Combine(game, "Data/Img/chara.png"), plain, "chara.png", key)
        Dim setting() As String = File.ReadAllLines(Path.Combine(plain, "GameSetting.txt"), System.Text.Encoding.Default)
        ' Stored image and sound paths appear as bare file names, as in tittle_img;title.png.
        For Each line As String In {"game_tittle;テストゲーム", "tittle_img;title.png", "trial_mode;True", "c_name;アリス",
                                    "default_img;chara.png", "main_bgm;bgm.mp3", "def_question;果物", "<question 果物>", """りんご"",""林檎"""}
            Assert.Contains(line, setting)
        Next
        Assert.Contains("set_img;event.png", File.ReadAllLines(Path.Combine(plain, "EventScript.txt"), System.Text.Encoding.Default))
        ' The shipped image differs from the source yet decrypts back to it byte for byte, so it
        ' is encrypted and not just copied.
        Assert.NotEqual(File.ReadAllBytes(Path.Combine(dir, "chara.png")), File.ReadAllBytes(Path.Combine(game, "Data/Img/chara.png")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(dir, "chara.png")), File.ReadAllBytes(Path.Combine(plain, "chara.png")))
    End Sub

    <Fact>
    Public Sub RebuildOverTheGameFolderShipsOnlyTheFilesTheProjectStillUses()
        Dim f As MainForm = Ui.StartProgram()
        Dim dir As String = Ui.Run(Function() MakeProject(f, "果物"))
        Ui.Run(Sub() CallPrivate(f, "Build"))
        ' title2.png becomes the title image; after the rebuild title.png must be gone from Img.
        File.Copy(Path.Combine(dir, "title.png"), Path.Combine(dir, "title2.png"))
        f.ps.TittleImg = Win(Path.Combine(dir, "title2.png"))
        Ui.Messages.Clear()
        Ui.Run(Sub() CallPrivate(f, "Build"))
        Assert.Equal({"ビルドが正常に終了しました"}, Ui.Messages)
        Dim img As String = Path.Combine(dir, "Release", "demo", "Data", "Img")
        ' An ordinal sort keeps the expected order independent of culture.
        Assert.Equal({"chara.png", "event.png", "title2.png"}, Directory.GetFiles(img).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub DebugRunsThePlayerInATemporaryGameFolderAndReturnsToTheEditor()
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub() MakeProject(f, "果物"))
        Ui.Messages.Clear()
        Ui.Run(Sub() CallPrivate(f, "Debug"))
        Assert.Equal({"デバッグ終了"}, Ui.Messages)
        ' The temporary game folder must already be removed when Debug returns.
        Assert.False(Directory.Exists(Path.Combine(Path.GetTempPath(), "Maketype_dt_Temp")))
    End Sub

    <Fact>
    Public Sub BuildIsRefusedWhenACharacterHasNoQuestionSet()
        Dim f As MainForm = Ui.StartProgram()
        ' An empty default question set makes Build refuse: the specific message comes first, then
        ' the general error, and no Release folder is created.
        Dim dir As String = Ui.Run(Function() MakeProject(f, ""))
        Ui.Messages.Clear()
        Ui.Run(Sub() CallPrivate(f, "Build"))
        Assert.Equal({"【キャラクター1：アリス】の難易度設定の問題が指定されていません", "ビルドエラーが発生しました"}, Ui.Messages)
        Assert.False(Directory.Exists(Path.Combine(dir, "Release")))
    End Sub

    <Fact>
    Public Sub BuildOfAnUnsavedProjectOffersTheSaveDialogInTheLastProjectsFolder()
        Dim f As MainForm = Ui.StartProgram()
        Dim dir As String = Ui.Run(Function() MakeProject(f, "果物"))
        Dim dialog As SaveFileDialog = Nothing
        Ui.Messages.Clear()
        Ui.Run(Sub()
                   ' The save dialog is cancelled.
                   f.aps.CurrentPrjFilePath = Win(Path.Combine(dir, "demo.prj"))
                   ' The string "Nothing" marks an unsaved project, so Build asks for a save
                   ' location first, and the dialog is expected to open in the folder of
                   ' aps.CurrentPrjFilePath.
                   GetType(MainForm).GetField("ProjectFilePath", Flags).SetValue(f, "Nothing")
                   CallPrivate(f, "Build")
                   dialog = f.SaveProjectFileDialog
               End Sub)
        Assert.Equal({"プロジェクトファイルの保存先を指定して下さい"}, Ui.Messages)
        Assert.Equal(Win(dir), dialog.InitialDirectory)
        Assert.False(Directory.Exists(Path.Combine(dir, "Release")))
    End Sub
End Class
