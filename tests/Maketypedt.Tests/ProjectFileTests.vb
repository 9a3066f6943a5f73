Imports System.Reflection

Public Class ProjectFileTests

    ''' <summary>
    ''' Answers Mono's file dialog: types the path (when given) and presses Open/Save, once the
    ''' dialog's folder-reading thread is done (left running, it fails when the test run ends).
    ''' </summary>
    Private Shared Function AnswerFileDialog(ByVal dlg As FileDialog, ByVal path As String) As Func(Of Form, Boolean)
        ' FileDialog's private members are reached by reflection: its vfs object, that object's
        ' worker thread, the file-name box and the Open/Save button.
        Const flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Return Function(d)
                   Dim vfs As Object = GetType(FileDialog).GetField("vfs", flags).GetValue(dlg)
                   Dim worker As Func(Of Threading.Thread) = Function() CType(vfs.GetType().GetField("worker", flags).GetValue(vfs), Threading.Thread)
                   ' The loop keeps processing window messages while it waits for the worker, so
                   ' the UI thread is not blocked.
                   Do While worker() IsNot Nothing AndAlso worker().IsAlive
                       Application.DoEvents()
                   Loop
                   ' With no path given, the name already in the box is used.
                   If path IsNot Nothing Then CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dlg), ComboBox).Text = path
                   CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dlg), Button).PerformClick()
                   Return True
               End Function
    End Function

    Private Shared Function NewProjectPath(ByVal name As String) As String
        ' Each call gets a fresh folder named by a GUID without dashes, so tests never share or
        ' overwrite a project file.
        Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return Path.Combine(dir, name)
    End Function

    ''' <summary>Closes the program's main window (it saves its settings) and starts it again.</summary>
    Private Shared Function Restart(ByVal f As MainForm) As MainForm
        Ui.Run(Sub() f.Close())
        Dim f2 As MainForm = Ui.StartProgram()
        ' A new instance shows that the program really started again instead of handing back the
        ' closed window.
        Assert.NotSame(f, f2)
        Return f2
    End Function

    Private Shared Sub UseMenu(ByVal item As ToolStripMenuItem, Optional ByVal answer As Func(Of Form, Boolean) = Nothing)
        Ui.Messages.Clear()
        ' The answer is set for this click only; Finally clears it even if the click throws.
        Ui.DialogAnswer = answer
        Try
            Ui.Run(Sub() item.PerformClick())
        Finally
            Ui.DialogAnswer = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ProjectSavedAsComesBackAfterRestartThroughOpen()
        Dim prj As String = NewProjectPath("demo.prj")
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub()
                   f.GameTittleTxt.Text = "たいぴんぐ"
                   f.C_NameTxt(0).Text = "はな"
                   f.ps.QuestionName(0) = "set1"
                   ' The question data is set on ps directly, in the program's stored form, since
                   ' no editor control is used for it.
                   f.ps.QuestionData(0) = """sakura"",""Sakura""$$"
                   f.ps.DefQuestion(0) = "set1"
               End Sub)
        UseMenu(f.名前を付けて保存AToolStripMenuItem, AnswerFileDialog(f.SaveProjectFileDialog, prj))
        ' Exactly one message appears, and it is the saved one.
        Assert.Equal({"保存しました"}, Ui.Messages)

        f = Restart(f)
        ' The open dialog starts on the last project, kept in AppSetting.dat.
        UseMenu(f.開くOToolStripMenuItem, AnswerFileDialog(f.OpenProjectFileDialog, Nothing))
        ' No message means no save prompt and no error while opening.
        Assert.Empty(Ui.Messages)
        Assert.Equal("たいぴんぐ", Ui.Run(Function() f.GameTittleTxt.Text))
        Assert.Equal("はな", f.ps.C_Name(0))
        ' The name also appears on the entry tab, so opening refreshes the other tabs from the
        ' loaded settings.
        Assert.Equal("はな", Ui.Run(Function() f.EntryCharNameTxt(0).Text))
        Assert.Equal("set1", Ui.Run(Function() CStr(f.QuestionNameList.Items(0))))
        Assert.Equal("""sakura"",""Sakura""$$", f.ps.QuestionData(0))
        Assert.Equal("set1", f.ps.DefQuestion(0))

        ' Nothing changed since opening: File > New asks nothing and empties the editor.
        UseMenu(f.新規作成NToolStripMenuItem)
        Assert.Empty(Ui.Messages)
        Assert.Equal("", Ui.Run(Function() f.GameTittleTxt.Text))
        Assert.Equal(0, Ui.Run(Function() f.QuestionNameList.Items.Count))
    End Sub

    <Fact>
    Public Sub ProgramSettingsSurviveARestartEncrypted()
        Dim f As MainForm = Ui.StartProgram()
        ' These are program-wide settings on aps, not project settings; the restart writes them on
        ' close and reads them back at start.
        f.aps.ImgFilterIndex = 3
        f.aps.SoundFilterIndex = 2
        f.aps.CurrentRefFolderPath = "\tmp\questions"
        f = Restart(f)
        Dim dat As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Maketype_dt", "AppSetting.dat")
        ' The raw file must not show the text AppSetting, while the restarted program still reads
        ' every value back.
        Assert.DoesNotContain("AppSetting", File.ReadAllText(dat))
        Assert.Equal(3, f.aps.ImgFilterIndex)
        Assert.Equal(2, f.aps.SoundFilterIndex)
        Assert.Equal("\tmp\questions", f.aps.CurrentRefFolderPath)
        ' Still no licence: the restart is again in trial mode.
        Assert.False(f.ActivationFlag)
    End Sub

    <Fact>
    Public Sub NewTwiceAsksOnlyWhenTheUnsavedProjectChanged()
        Dim f As MainForm = Ui.StartProgram()
        ' The first New brings the editor into a known state with nothing changed.
        UseMenu(f.新規作成NToolStripMenuItem)
        Ui.Run(Sub() f.GameTittleTxt.Text = "x")
        ' No declines the save, so the project is reset without a file dialog.
        Ui.MessageAnswer = DialogResult.No
        Try
            UseMenu(f.新規作成NToolStripMenuItem)
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        Assert.Equal({"プロジェクトを保存しますか？"}, Ui.Messages)
        ' The reset project equals the one the program started with.
        UseMenu(f.新規作成NToolStripMenuItem)
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub OpeningInTrialModeBringsAFullProjectWithinTheTrial()
        Dim prj As String = NewProjectPath("full.prj")
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub()
                   ' The project is built in memory, written straight to the file with
                   ' P_Serialize, and the editor is reset. The file thus holds settings that the
                   ' trial editor would not produce itself.
                   f.ProjectDataResetting()
                   With f.ps
                       .EntrySetting(1) = "2,0"
                       .PlayMode = 1
                       .ExtraMode = 2
                       .VoiceOpt = True
                       .GameOverOpt = True
                       .EventScript(0)(0) = "<label メイン>$$【音声再生】//C:\v.wav$$【選択肢表示】//<""a"":メイン>,<""b"":メイン>,<""c"":メイン>$$</label メイン>$$"
                       .RouteSetting(0)(1) = "<オープニング\メイン :メイン>,<>,<オープニング\メイン :メイン>,<>,<>,<>,<>,<>,<>,<>,< :メイン>"
                   End With
                   XmlSerialize.P_Serialize(prj, f.ps)
                   f.ProjectDataResetting()
               End Sub)
        UseMenu(f.開くOToolStripMenuItem, AnswerFileDialog(f.OpenProjectFileDialog, prj))
        Assert.Empty(Ui.Messages)
        Assert.False(f.ActivationFlag)
        ' After opening, the second character is unregistered ("0,") and the first is "1,"; the
        ' play and extra modes go to 0, and the voice and game-over options are off.
        Assert.Equal({"1,", "0,", "0,", "0,", "0,", "0,"}, f.ps.EntrySetting)
        Assert.Equal({0S, 0S}, {f.ps.PlayMode, f.ps.ExtraMode})
        Assert.False(f.ps.VoiceOpt)
        Assert.False(f.ps.GameOverOpt)
        ' The trial limits also reach the event script: the voice line is dropped, and the
        ' three-way choice is cut to two.
        Assert.Equal("<label メイン>$$【選択肢表示】//<""a"":メイン>,<""b"":メイン>$$</label メイン>$$", f.ps.EventScript(0)(0))
        ' The two filled route slots move together at the front, and the list still has 11
        ' entries.
        Assert.Equal("<オープニング\メイン :メイン>,<オープニング\メイン :メイン>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>", f.ps.RouteSetting(0)(1))
        ' The unregistered second character shows 未登録 in its entry box.
        Assert.Equal("未登録", Ui.Run(Function() f.EntryReqTxt(1).Text))
    End Sub

    <Fact>
    Public Sub SavingWhereNoFileCanBeWrittenSaysSoInsteadOfSaved()
        ' A link into a folder that does not exist: the dialog takes the name, writing it fails.
        Dim prj As String = NewProjectPath("broken.prj")
        ' WaitForExit makes sure the link exists before the dialog is answered.
        Diagnostics.Process.Start("ln", "-s /nonexistent/folder/broken.prj " & prj).WaitForExit()
        Dim f As MainForm = Ui.StartProgram()
        UseMenu(f.名前を付けて保存AToolStripMenuItem, AnswerFileDialog(f.SaveProjectFileDialog, prj))
        ' The error message is matched by its start only.
        Assert.Contains(Ui.Messages, Function(m) m.StartsWith("プロジェクトファイルを保存できません"))
        Assert.DoesNotContain("保存しました", Ui.Messages)
    End Sub
End Class
