Imports System.Reflection

''' <summary>
''' The battle tab's preview of character 1, opened by its 「プレビュー」 button with keys sent to the
''' preview form.
''' </summary>
Public Class GamePrevTests
    ''' <summary>
    ''' Instance fields and methods of every access level, so the preview's non-public state and
    ''' Control's protected key handlers can be reached.
    ''' </summary>
    Private Const All As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared Function Value(ByVal o As Object, ByVal name As String) As Object
        ' The field is looked up on the object's runtime type, so non-public fields must be
        ' declared on that type itself.
        Return o.GetType().GetField(name, All).GetValue(o)
    End Function

    ' A key as the keyboard gives it: down, the typed character, up.
    Private Shared Sub Key(ByVal f As Form, ByVal k As Keys, Optional ByVal c As Char = Nothing)
        GetType(Control).GetMethod("OnKeyDown", All).Invoke(f, {New KeyEventArgs(k)})
        ' A Char left as Nothing is Chr(0), so keys passed without a character raise no KeyPress.
        If c <> Nothing Then GetType(Control).GetMethod("OnKeyPress", All).Invoke(f, {New KeyPressEventArgs(c)})
        GetType(Control).GetMethod("OnKeyUp", All).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    Private Shared Sub Type(ByVal f As Form, ByVal s As String)
        For Each c As Char In s
            ' The key code is the uppercase letter's ASCII code, while the typed character is kept
            ' as given: 'k' gives Keys.K (75) with the KeyPress 'k'.
            Key(f, CType(Asc(Char.ToUpper(c)), Keys), c)
        Next
    End Sub

    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(20)
        ' The condition is checked on the UI thread every 50 ms through Ui.Wait; after 20 seconds
        ' a TimeoutException ends the test.
        Do Until Ui.Run(cond)
            If Now > until Then Throw New TimeoutException()
            Ui.Wait(50)
        Loop
    End Sub

    ''' <summary>
    ''' A new project whose character 1 has the question set "set1" and a win message, changed by
    ''' setup; its preview is opened by the button, with events when events is True, and returned
    ''' once it is shown.
    ''' </summary>
    Private Shared Function OpenPreview(ByVal questions As String, ByVal events As Boolean, ByVal setup As Action(Of ProjectSetting)) As GamePrevForm
        Dim f As MainForm = Ui.StartProgram()
        Dim prev As GamePrevForm = Nothing
        Ui.Run(Sub()
                   ' The project is reset first, so no earlier test's settings remain. setup runs
                   ' after these defaults, so it can override them, and InterfaceSetting then
                   ' loads the changed ps into the form.
                   f.ProjectDataResetting()
                   With f.ps
                       .QuestionName(0) = "set1"
                       .QuestionData(0) = questions
                       .DefQuestion(0) = "set1"
                       .C_Name(0) = "Alice"
                       .WinMsg(0)(0) = "Nice!"
                       .InputLimitTime(0) = 1000
                   End With
                   If setup IsNot Nothing Then setup(f.ps)
                   GetType(MainForm).GetMethod("InterfaceSetting", All).Invoke(f, Nothing)
               End Sub)
        Ui.Messages.Clear()
        ' The first message asks whether events run in the preview; Yes runs them and No skips
        ' them.
        Ui.MessageAnswer = If(events, DialogResult.Yes, DialogResult.No)
        Ui.DialogAnswer = Function(d)
                              If TypeOf d Is GamePrevForm Then prev = CType(d, GamePrevForm)
                              ' Only the preview form is claimed, and it is left open for the test
                              ' to drive.
                              Return prev Is d
                          End Function
        ' Posted, as a click is: the button's handler waits in ShowDialog while the test goes on.
        Ui.Run(Sub() f.BeginInvoke(New MethodInvoker(Sub() GetType(Button).GetMethod("OnClick", All).Invoke(f.GamePrevBtn(0), {EventArgs.Empty}))))
        WaitFor(Function() prev IsNot Nothing)
        ' Later messages, such as the question whether to stop the preview, are answered OK.
        Ui.MessageAnswer = DialogResult.OK
        Return prev
    End Function

    ' Esc and the OK of 「プレビューを中断しますか？」 end the preview.
    Private Shared Sub ClosePreview(ByVal prev As GamePrevForm)
        ' Esc is sent only if the preview is still open. The wait then works whether the preview
        ' closed by itself or was just stopped.
        If Ui.Run(Function() prev.Visible) Then Ui.Run(Sub() Key(prev, Keys.Escape))
        WaitFor(Function() Not prev.Visible)
        Ui.DialogAnswer = Nothing
    End Sub

    <Fact>
    Public Sub TypingTheShownRomajiClearsTheQuestionAndTheNextOneFollows()
        ' The computer starts with 100 life. Clearing a word costs it one point for each letter
        ' typed, so "sakura" leaves 94.
        Dim prev As GamePrevForm = OpenPreview("""さくら"",""桜""$$""ねこ"",""猫""$$""いぬ"",""犬""$$", False, Sub(ps) ps.C_Life(0) = 100)
        Try
            WaitFor(Function() CBool(Value(prev, "InputState")))
            Dim roman As String = Ui.Run(Function() CStr(Value(prev, "RomanStr")))
            Assert.Contains(roman, {"sakura", "neko", "inu"})
            Ui.Run(Sub() Type(prev, roman))
            Ui.Run(Sub()
                       Assert.False(CBool(Value(prev, "InputState")))
                       Assert.Equal(100 - roman.Length, CInt(Value(prev, "C_LifeValue")))
                       ' Typing exactly the shown romaji counts no misses.
                       Assert.Equal(0, CInt(Value(prev, "MissCount")))
                   End Sub)
            WaitFor(Function() CBool(Value(prev, "InputState")))
            Ui.Run(Sub()
                       ' The second question follows, and its romaji differs from the first one's.
                       Assert.Equal(1, CInt(Value(prev, "QuestionNo")))
                       Assert.NotEqual(roman, CStr(Value(prev, "RomanStr")))
                       ' The computer's gauge has shrunk by the cleared word's share.
                       Assert.Equal(CInt(prev.C_LifeGaugeBgPic.Width * ((100 - roman.Length) / 100)), prev.C_LifeGaugePic.Width)
                   End Sub)
        Finally
            ClosePreview(prev)
        End Try
    End Sub

    <Fact>
    Public Sub AWrongKeyTakesTimeAndTheTimeRunningOutLowersThePlayersLife()
        ' A miss takes the whole time of the one-word set.
        Dim prev As GamePrevForm = OpenPreview("""いぬ"",""犬""$$", False, Sub(ps) ps.TypeMissSubTime(0) = 3000)
        ' "i" is right for "inu" and moves InputPos to 1, while "z" is a miss. With
        ' TypeMissSubTime at 3000 and the word's time at 1000, the miss uses up the rest of the
        ' time.
        Try
            WaitFor(Function() CBool(Value(prev, "InputState")))
            Dim barWidth As Integer = Ui.Run(Function() prev.LimitBarPic.Width)
            Assert.True(barWidth > 0)
            Ui.Run(Sub() Type(prev, "iz"))
            Ui.Run(Sub()
                       Assert.Equal(1, CInt(Value(prev, "MissCount")))
                       Assert.Equal(1, CInt(Value(prev, "InputPos")))
                   End Sub)
            ' Input ends when the time runs out, and the asserts below show the player's life at
            ' 97.
            WaitFor(Function() Not CBool(Value(prev, "InputState")))
            Ui.Run(Sub()
                       Assert.Equal(100 - 3, CInt(Value(prev, "P_LifeValue")))
                       ' The player's gauge shrinks from the left.
                       Dim gauge As PictureBox = prev.P_LifeGaugePic
                       Assert.Equal(CInt(prev.P_LifeGaugeBgPic.Width * (97 / 100)), gauge.Width)
                       ' The gauge's right edge stays at the background's width: at 97% of a
                       ' 200-pixel background the gauge is 194 wide at Left 6.
                       Assert.Equal(prev.P_LifeGaugeBgPic.Width, gauge.Left + gauge.Width)
                   End Sub)
        Finally
            ClosePreview(prev)
        End Try
    End Sub

    <Fact>
    Public Sub QuestionsWhoseRomajiCannotBeTypedEndThePreviewWithAnError()
        ' One question has no kana, and the other's romaji is wider than the input window.
        Dim prev As GamePrevForm = OpenPreview(""""",""空""$$""" & StrDup(60, "あ") & """,""長い""$$", False, Nothing)
        ' One question's kana is empty, and the other has 60 「あ」, whose romaji does not fit the
        ' input window. The preview closes after the error, without ever asking for input.
        Try
            WaitFor(Function() Not prev.Visible)
            Assert.Equal({"プレビュー時にイベントを実行しますか？", "問題の設定が正しくありません。", "プレビュー終了"}, Ui.Messages)
        Finally
            ClosePreview(prev)
        End Try
    End Sub

    <Fact>
    Public Sub TheOpeningsChoicesStandInTheMessageWindowAndTheChosenOneLeadsIntoTheRound()
        ' With events on, the opening script in EventScript(0)(0) shows a choice before the round
        ' starts.
        Dim prev As GamePrevForm = OpenPreview("""いぬ"",""犬""$$", True,
            Sub(ps) ps.EventScript(0)(0) = "<label メイン>$$【選択肢表示】//<""はい"":L1>,<""いいえ"":L2>$$</label メイン>$$" &
                                          "<label L1>$$</label L1>$$<label L2>$$</label L2>$$")
        Try
            WaitFor(Function() CBool(Value(prev, "SelectFlag")))
            Ui.Run(Sub()
                       Dim pts As Point() = CType(Value(prev, "SelectStrPoint"), Point())
                       Dim sizes As Size() = CType(Value(prev, "SelectStrSize"), Size())
                       Assert.Equal(2, pts.Length)
                       ' The two choices are stacked, the second starting where the first one's
                       ' height ends, and each lies wholly inside the message window.
                       Assert.Equal(pts(0).Y + sizes(0).Height, pts(1).Y)
                       For i As Integer = 0 To 1
                           Assert.True(sizes(i).Width > 0)
                           Assert.True(New Rectangle(Point.Empty, prev.MsgWndPic.Size).Contains(New Rectangle(pts(i), sizes(i))))
                       Next
                       Assert.False(CBool(Value(prev, "InputState")))
                       ' While the choice is shown no input is taken. This key sequence chooses
                       ' 「いいえ」, as the label flags below confirm.
                       Key(prev, Keys.Down) : Key(prev, Keys.Down) : Key(prev, Keys.Enter)
                   End Sub)
            WaitFor(Function() CBool(Value(prev, "InputState")))
            Ui.Run(Sub()
                       Dim flags As Boolean()() = CType(Value(prev, "AdminLabelFlag"), Boolean()())
                       Dim names As String()() = CType(Value(prev, "AdminLabelName"), String()())
                       ' Only the chosen label L2 is marked as run, and the round's input window
                       ' and gauges then appear.
                       Assert.True(flags(0)(Array.IndexOf(names(0), "L2")))
                       Assert.False(flags(0)(Array.IndexOf(names(0), "L1")))
                       Assert.True(prev.InputWndPic.Visible)
                       Assert.True(prev.C_LifeGaugeBgPic.Visible)
                   End Sub)
        Finally
            ClosePreview(prev)
        End Try
    End Sub
    <Fact>
    Public Sub AChoiceInTheGameOverLeadsToTheEndOfThePreview()
        ' A miss takes the whole time of the one word, and the word the player's three points of life.
        Dim prev As GamePrevForm = OpenPreview("""いぬ"",""犬""$$", True,
            Sub(ps)
                ' With 3 life and the miss using all the time, one lost word ends the game.
                ' EventScript(0)(2) is the event that runs then, as ExeEventName shows.
                ps.P_Life = 3 : ps.TypeMissSubTime(0) = 3000
                ps.EventScript(0)(2) = "<label メイン>$$【選択肢表示】//<""はい"":L1>,<""いいえ"":L2>$$</label メイン>$$" &
                                       "<label L1>$$</label L1>$$<label L2>$$</label L2>$$"
            End Sub)
        Try
            WaitFor(Function() CBool(Value(prev, "InputState")))
            ' "z" is wrong for "inu", so the word is lost and the game over event starts.
            Ui.Run(Sub() Type(prev, "z"))
            WaitFor(Function() CBool(Value(prev, "SelectFlag")))
            Assert.Equal("ゲームオーバー", Ui.Run(Function() CStr(Value(prev, "ExeEventName"))))
            Ui.Run(Sub()
                       Key(prev, Keys.Down) : Key(prev, Keys.Enter)
                   End Sub)
            WaitFor(Function() Not prev.Visible)
            ' No question error appears here, only the events question and the end of the preview.
            Assert.Equal({"プレビュー時にイベントを実行しますか？", "プレビュー終了"}, Ui.Messages)
        Finally
            ' The preview is already hidden, so this only clears the dialog handler.
            ClosePreview(prev)
        End Try
    End Sub
End Class
