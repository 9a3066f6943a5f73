Imports System.Drawing.Imaging
Imports System.Reflection

''' <summary>
''' The event tab's preview of character 1's ending, opened by its 「プレビュー」 button
''' (through the route selection when the event has routes), with keys sent to the preview form.
''' </summary>
Public Class EventPrevTests
    Implements IDisposable
    Private Const All As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    Private ShownTab As TabPage
    Private ShownRoutes As String
    ' Two labels that a choice leads to, each with a text and a click wait.
    Private Const Labels As String = "<label 左>$$【テキスト表示】//左の道$$【クリック待ち】//$$</label 左>$$" &
                                     "<label 右>$$【テキスト表示】//右の道$$【クリック待ち】//$$</label 右>$$"

    Private Shared Function Value(ByVal o As Object, ByVal name As String) As Object
        Dim t As Type = If(TypeOf o Is MsgDraw, GetType(MsgDraw), GetType(GamePrevForm))
        Return t.GetField(name, All).GetValue(o)
    End Function

    ' The text that the message window types out.
    Private Shared Function Shown(ByVal prev As EventPrevForm) As String
        Return Ui.Run(Function() CStr(Value(Value(prev, "md_MsgWnd"), "DrawStr")))
    End Function

    Private Shared Sub Key(ByVal f As Form, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyDown", All).Invoke(f, {New KeyEventArgs(k)})
        GetType(Control).GetMethod("OnKeyUp", All).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    ' The program's own message loop runs meanwhile: a dialog that it opens from the route
    ' selection's answer must not be nested in a wait of the test's (as in Ui.Wait).
    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(20)
        Do Until Ui.Run(cond)
            If Now > until Then Throw New TimeoutException()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ' Enter once the text is typed out, as a reader goes on.
    Private Shared Sub GoOn(ByVal prev As EventPrevForm)
        WaitFor(Function() Not CType(Value(prev, "md_MsgWnd"), MsgDraw).MW_Drawing)
        Ui.Run(Sub() Key(prev, Keys.Enter))
    End Sub

    ''' <summary>
    ''' Character 1's ending (the opening may have no routes) gets the script and routes; its
    ''' preview button is pressed, the route selection (if it opens) is answered with its first
    ''' route, and the preview is returned once it is shown.
    ''' </summary>
    Private Function OpenPreview(ByVal script As String, ByVal routes As String) As EventPrevForm
        Dim f As MainForm = Ui.StartProgram()
        Dim prev As EventPrevForm = Nothing
        Ui.Run(Sub()
                   ShownTab = f.DesignTab.SelectedTab
                   ShownRoutes = f.ps.RouteSetting(0)(1)
                   f.DesignTab.SelectedTab = f.EventEditPage
                   f.EventEditTab.SelectedTab = f.EE_Char1Page
                   f.ps.EventScript(0)(1) = script
                   f.ps.RouteSetting(0)(1) = routes
                   f.EventList(0).SelectedIndex = 0
                   f.EventList(0).SelectedIndex = 1
               End Sub)
        Ui.Messages.Clear()
        Ui.DialogAnswer = Function(d)
                              If TypeOf d Is RouteSelectForm Then
                                  CType(d, RouteSelectForm).Route1.Checked = True
                                  CType(d, RouteSelectForm).OkBtn.PerformClick()
                              ElseIf TypeOf d Is EventPrevForm Then
                                  prev = CType(d, EventPrevForm)
                              End If
                              Return True
                          End Function
        ' Posted, as a click is: the button's handler waits in ShowDialog while the test goes on.
        Ui.Run(Sub() f.BeginInvoke(New MethodInvoker(Sub() f.EventPrevBtn(0).PerformClick())))
        WaitFor(Function() prev IsNot Nothing OrElse Ui.Messages.Count > 0)
        Return prev
    End Function

    ' A preview still open is closed by Esc and the OK of 「プレビューを中断しますか？」.
    Private Sub ClosePreview(ByVal prev As EventPrevForm)
        If prev IsNot Nothing AndAlso Ui.Run(Function() prev.Visible) Then Ui.Run(Sub() Key(prev, Keys.Escape))
        If prev IsNot Nothing Then WaitFor(Function() Not prev.Visible)
    End Sub

    ' The tab and the routes shown before are put back.
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.DialogAnswer = Nothing
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub()
                   f.ps.RouteSetting(0)(1) = ShownRoutes
                   CType(ShownTab.Parent, TabControl).SelectedTab = ShownTab
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowsTheImageAndTextsAndAfterTheChoiceTheChosenLabelsTextThenEnds()
        Dim img As String = IO.Path.Combine(IO.Path.GetTempPath(), "event_red.png")
        Using b As New Bitmap(40, 30)
            Using g As Graphics = Graphics.FromImage(b)
                g.Clear(Color.Red)
            End Using
            b.Save(img, ImageFormat.Png)
        End Using
        Dim prev As EventPrevForm = OpenPreview("<label メイン>$$【グラフィック表示】//" & img & "$$" &
                                                "【テキスト表示】//一行目$$【クリック待ち】//$$【テキスト表示】//二行目$$【クリック待ち】//$$" &
                                                "【選択肢表示】//<""左へ"":左>,<""右へ"":右>$$</label メイン>$$" & Labels,
                                                "<>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>")
        Try
            Assert.Equal(Color.Red.ToArgb(), Ui.Run(Function() CType(prev.MainPic.Image, Bitmap).GetPixel(10, 10).ToArgb()))
            Assert.Equal("一行目", Shown(prev))
            GoOn(prev)
            Assert.Equal("二行目", Shown(prev))
            GoOn(prev)
            Assert.True(Ui.Run(Function() CBool(Value(prev, "SelectFlag"))))
            Ui.Run(Sub()
                       Key(prev, Keys.Down) : Key(prev, Keys.Down) : Key(prev, Keys.Enter)
                   End Sub)
            WaitFor(Function() Not CBool(Value(prev, "SelectFlag")))
            Assert.Equal("右の道", Shown(prev))
            Assert.True(Ui.Run(Function() prev.Visible))
            ' The label ends with the click after its text, and the preview with it.
            GoOn(prev)
            WaitFor(Function() Not prev.Visible)
            Assert.Equal({"プレビュー終了"}, Ui.Messages)
        Finally
            ClosePreview(prev)
        End Try
    End Sub

    <Fact>
    Public Sub FromARouteItStartsAtTheRoutesLabel()
        Dim prev As EventPrevForm = OpenPreview("<label メイン>$$【テキスト表示】//メインの道$$【クリック待ち】//$$</label メイン>$$" & Labels,
                                                "<オープニング\メイン :右>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>")
        Try
            Assert.Equal("右の道", Shown(prev))
            GoOn(prev)
            WaitFor(Function() Not prev.Visible)
            Assert.Equal({"プレビュー終了"}, Ui.Messages)
        Finally
            ClosePreview(prev)
        End Try
    End Sub

    <Fact>
    Public Sub ALabelWithoutAClickWaitEndsThePreviewAtOnce()
        Dim prev As EventPrevForm = OpenPreview("<label メイン>$$【テキスト表示】//すぐ終わる$$</label メイン>$$",
                                                "<>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>")
        Try
            WaitFor(Function() Ui.Messages.Count > 0 AndAlso Application.OpenForms.OfType(Of EventPrevForm)().Count() = 0)
            Assert.Equal({"プレビュー終了"}, Ui.Messages)
        Finally
            ClosePreview(prev)
        End Try
    End Sub
End Class
