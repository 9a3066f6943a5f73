Imports System.Drawing.Imaging

''' <summary>The staff-roll and extra-screen previews, opened by their tabs' preview buttons.</summary>
Public Class PreviewTests
    ''' <summary>
    ''' Reads a private instance field by name, for state the preview forms keep to themselves, such
    ''' as PageIndex and StaffrollPage.
    ''' </summary>
    Private Shared Function Field(Of T)(ByVal o As Object, ByVal name As String) As T
        Return CType(o.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o), T)
    End Function

    Private Shared Sub Click(ByVal c As Control)
        ' Raises Click through Control's protected OnClick, for LinkLabels, which have no
        ' PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>A one-colour PNG in the temp folder.</summary>
    Private Shared Function ColourFile(ByVal c As Color) As String
        ' The file is named after the colour, so calls with the same colour overwrite the same
        ' file.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), c.Name & ".png")
        Using b As New Bitmap(40, 30)
            Using g As Graphics = Graphics.FromImage(b)
                g.Clear(c)
            End Using
            b.Save(path, ImageFormat.Png)
        End Using
        Return path
    End Function

    ''' <summary>
    ''' Opens a preview through its button, answering it with answer until it closes. The
    ''' staff-roll tab's button is clicked; the extra tab is disabled in trial mode, so its click
    ''' handler is called directly.
    ''' </summary>
    Private Shared Sub Preview(ByVal m As MainForm, ByVal btn As Button, ByVal answer As Func(Of Form, Boolean))
        ' Messages are cleared first, so the assertions see only what this preview showed.
        Ui.Messages.Clear()
        Ui.DialogAnswer = answer
        Try
            Ui.Run(Sub()
                       If btn Is m.StaffrollPrevBtn Then
                           m.DesignTab.SelectedTab = m.StaffrollPage
                           btn.PerformClick()
                       Else
                           ' The handler gets the button as its sender, just as a real click would
                           ' pass it.
                           GetType(MainForm).GetMethod("ExtraPrevBtn_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {btn, EventArgs.Empty})
                       End If
                   End Sub)
        Finally
            ' The answer is cleared in Finally, so a failing answer does not reach later tests.
            Ui.DialogAnswer = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub StaffrollShowsThePagesSplitByTheInsertedPageBreakThenEnds()
        Dim m As MainForm = Ui.StartProgram()
        Dim pages As New List(Of String)
        Ui.Run(Sub()
                   m.DesignTab.SelectedTab = m.StaffrollPage
                   m.StaffrollMode2.Checked = True
                   ' Lines as typed into Mono's TextBox, joined by Lf alone.
                   m.StaffrollEditTxt.Text = "スタッフ" & vbLf & "一同" & vbLf & "おわり"
                   ' The caret is placed at the start of the third line, so the inserted page
                   ' break splits that line off.
                   m.StaffrollEditTxt.SelectionStart = m.StaffrollEditTxt.Text.IndexOf("おわり")
                   m.SR_FormFeedInsBtn.PerformClick()
               End Sub)
        Preview(m, m.StaffrollPrevBtn, Function(d)
                                           Dim s As StaffrollPrevForm = CType(d, StaffrollPrevForm)
                                           ' The answer is called again while the preview runs, as
                                           ' the pages gathered across calls show; each call keeps
                                           ' the page interval short.
                                           s.PageTimer.Interval = 300
                                           ' A PageIndex below 0 means no page is shown yet, so
                                           ' nothing is recorded.
                                           If Field(Of Integer)(s, "PageIndex") >= 0 Then
                                               Dim page As String = Field(Of String())(s, "StaffrollPage")(Field(Of Integer)(s, "PageIndex"))
                                               ' A page is added only when it differs from the last
                                               ' one seen, so repeated calls on the same page count
                                               ' once.
                                               If pages.Count = 0 OrElse pages(pages.Count - 1) <> page Then pages.Add(page)
                                           End If
                                           Return True
                                       End Function)
        ' The line break inside the first page is kept as <br>, and the page break starts the
        ' second page at おわり.
        Assert.Equal({"スタッフ<br>一同", "おわり"}, pages)
        ' The preview ends by itself and reports this with a single message.
        Assert.Equal({"プレビュー終了"}, Ui.Messages)
    End Sub

    <Theory>
    <InlineData(0, 100, 88, 69)>
    <InlineData(1, 0, 0, 0)>
    Public Sub StaffrollBackgroundFadesToSepiaOrToBlackByMode(ByVal mode As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        Dim m As MainForm = Ui.StartProgram()
        Dim shown As Color
        Ui.Run(Sub()
                   If mode = 0 Then m.StaffrollMode1.Checked = True Else m.StaffrollMode2.Checked = True
                   ' A solid red background means the sampled pixel shows only what the mode does
                   ' to it: mode 0 gives sepia (100, 88, 69) and mode 1 gives black.
                   m.ps.StaffrollPrevImg = ColourFile(Color.Red)
               End Sub)
        Preview(m, m.StaffrollPrevBtn, Function(d)
                                           Dim s As StaffrollPrevForm = CType(d, StaffrollPrevForm)
                                           s.PageTimer.Interval = 300
                                           If Field(Of Integer)(s, "PageIndex") < 0 Then Return True
                                           ' The first page shown is sampled, and closing the form
                                           ' stops the preview.
                                           shown = CType(s.StaffrollPic.Image, Bitmap).GetPixel(10, 10)
                                           s.Close()
                                           Return True
                                       End Function)
        Assert.Equal(Color.FromArgb(r, g, b).ToArgb(), shown.ToArgb())
    End Sub

    <Fact>
    Public Sub ExtraShowsTheRegisteredCharactersThumbnailsNineToAPageAndTurnsPages()
        Dim m As MainForm = Ui.StartProgram()
        Dim seen As New List(Of String)
        ' Both arrays are cloned so that Finally can restore the shared settings, since the test
        ' edits their elements in place.
        Dim entries As String() = CType(m.ps.EntrySetting.Clone(), String())
        Dim thumbnails As String() = CType(m.ps.ThumbnailSetting.Clone(), String())
        Try
            ' Four and six thumbnails of registered characters; the unregistered third's are left out.
            m.ps.EntrySetting(0) = "1," : m.ps.EntrySetting(1) = "2," : m.ps.EntrySetting(2) = "0,"
            ' The first two characters bring 4 + 6 = 10 thumbnails: nine fill page 1, and one goes
            ' on page 2.
            m.ps.ThumbnailSetting(0) = "<a.png :ev\l1>,<b.png :ev\l2>,<c.png :ev\l3>,<d.png :ev\l4>"
            m.ps.ThumbnailSetting(1) = "<a.png :ev\l1>,<b.png :ev\l2>,<c.png :ev\l3>,<d.png :ev\l4>,<e.png :ev\l5>,<f.png :ev\l6>"
            m.ps.ThumbnailSetting(2) = "<a.png :ev\l1>"
            Preview(m, m.ExtraPrevBtn, Function(d)
                                           Dim x As ExtraPrevForm = CType(d, ExtraPrevForm)
                                           ' The state text joins the page label, the count of
                                           ' visible thumbnail pictures and which page links are
                                           ' shown.
                                           Dim state = Function() x.SelectPageLabel.Text & " " & _
                                                           x.ExtraBgPic.Controls.OfType(Of PictureBox)().Count(Function(p) p.Visible) & _
                                                           If(x.PrevPageLinkLabel.Visible, " prev", "") & If(x.NextPageLinkLabel.Visible, " next", "")
                                           seen.Add(state())
                                           ' Next and then Prev: the round trip must bring back
                                           ' the first page exactly.
                                           Click(x.NextPageLinkLabel)
                                           seen.Add(state())
                                           Click(x.PrevPageLinkLabel)
                                           seen.Add(state())
                                           x.Close()
                                           Return True
                                       End Function)
        Finally
            m.ps.EntrySetting = entries
            m.ps.ThumbnailSetting = thumbnails
        End Try
        ' Page 1 shows 9 thumbnails with only a next link, and page 2 shows the remaining 1 with
        ' only a prev link.
        Assert.Equal({"1 / 2 9 next", "2 / 2 1 prev", "1 / 2 9 next"}, seen)
    End Sub

    <Theory>
    <InlineData(False, 0, 128, 0)>
    <InlineData(True, 51, 51, 51)>
    Public Sub ExtraThumbnailsShowTheBlindImageGreyWithTheMonochromeOption(ByVal mono As Boolean, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        Dim m As MainForm = Ui.StartProgram()
        Dim shown As Color
        Dim blind As String = m.ps.BlindImg
        Try
            ' The monochrome option is set through its check box, as a user would set it.
            Ui.Run(Sub() m.Thumbnail_MonoEffectCheck.Checked = mono)
            ' The blind image is green (0, 128, 0), which the first thumbnail shows as it is; with
            ' the option it shows grey (51, 51, 51) instead.
            m.ps.BlindImg = ColourFile(Color.Green)
            Preview(m, m.ExtraPrevBtn, Function(d)
                                           Dim x As ExtraPrevForm = CType(d, ExtraPrevForm)
                                           ' The first thumbnail slot is sampled, and closing the
                                           ' form ends the preview.
                                           shown = CType(x.ThumbnailPic1.Image, Bitmap).GetPixel(5, 5)
                                           x.Close()
                                           Return True
                                       End Function)
        Finally
            m.ps.BlindImg = blind
        End Try
        Assert.Equal(Color.FromArgb(r, g, b).ToArgb(), shown.ToArgb())
    End Sub
End Class
