''' <summary>
''' ImageSetForm and SoundSetForm, made, filled and read back as their callers (MainForm.TitleScreen and .ScriptEditing,
''' ImgReSettingEditForm, ThumbnailSetForm) do. The OpenFileDialog can't be driven here, so the
''' file is typed into the dialog's field.
''' </summary>
Public Class FileSetFormTests
    ''' <summary>
    ''' Filters handed to the dialogs' constructors, as their callers would pass them.
    ''' </summary>
    Private Const ImgFilter As String = "PNG(*.png)|*.png"
    Private Const SoundFilter As String = "WAV(*.wav)|*.wav"

    ''' <summary>
    ''' Writes a unique temporary file. Even with ".wav" it holds PNG data, since these dialogs are
    ''' only shown to require that the file exists.
    ''' </summary>
    Private Shared Function NewFile(ByVal ext As String) As String
        Dim p As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ext)
        ' Blue with a magenta top-left pixel, the colour the transparency option keys out.
        Using b As New Bitmap(4, 4), g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.Blue)
            ' The top-left pixel is the one the transparency option makes clear, so it is set
            ' apart from the blue fill.
            b.SetPixel(0, 0, Color.Magenta)
            b.Save(p, Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    ''' <summary>Shows the dialog modally, as the callers do; answer works it, then it is closed if still open.</summary>
    Private Shared Sub Show(ByVal d As Form, ByVal answer As Action)
        Ui.Messages.Clear()
        ' Only the dialog d is answered; any other form gets False and is left unanswered.
        Ui.DialogAnswer = Function(f As Form)
                              If f IsNot d Then Return False
                              answer()
                              ' answer may leave the dialog open, for example after a refused OK,
                              ' so it is closed here so that ShowDialog can return.
                              If d.Visible Then d.Close()
                              Return True
                          End Function
        Try
            Ui.Run(Sub() d.ShowDialog())
        Finally
            ' Cleared even when answer throws, so no later test is answered by this handler.
            Ui.DialogAnswer = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub TitleImageChosenWithTransparencyIsStoredAndDrawnKeyed()
        Dim f As MainForm = Ui.StartProgram()
        Dim img As String = NewFile(".png")
        ' Answers the ImageSetForm that the title-image button opens by typing the file, ticking
        ' transparency and pressing OK.
        Ui.DialogAnswer = Function(d As Form)
                              Dim i As ImageSetForm = TryCast(d, ImageSetForm)
                              If i Is Nothing Then Return False
                              i.FilePathTxt.Text = img
                              i.TransparentChk.Checked = True
                              i.OkBtn.PerformClick()
                              Return True
                          End Function
        Try
            Ui.Run(Sub()
                       f.DesignTab.SelectedTab = f.TittleFormPage
                       f.TittleImgSetBtn.PerformClick()
                   End Sub)
        Finally
            Ui.DialogAnswer = Nothing
        End Try
        ' With transparency ticked, the stored setting is the path followed by ",true".
        Assert.Equal(img & ",true", f.ps.TittleImg)
        Assert.Equal(f.GetFileName(img), Ui.Run(Function() f.TittleImgTxt.Text))
        ' PictureDraw read ",true": the image is drawn with its top-left colour made transparent.
        Dim drawn As Bitmap = Ui.Run(Function() New Bitmap(f.TempTittlePic.Image))
        ' The magenta pixel at (0,0) is keyed out to alpha 0, while the blue at (3,3) keeps alpha
        ' 255.
        Assert.Equal({0, 255}, {drawn.GetPixel(0, 0).A, drawn.GetPixel(3, 3).A})
    End Sub

    <Fact>
    Public Sub ImageSetFormReturnsThePlainPathWhenTransparencyIsNotTicked()
        Dim img As String = NewFile(".png")
        Dim plain As ImageSetForm = Ui.Run(Function() New ImageSetForm(0, False, ImgFilter))
        plain.FilePath = "Nothing"
        Show(plain, Sub()
                        plain.FilePathTxt.Text = img
                        plain.OkBtn.PerformClick()
                    End Sub)
        Assert.True(plain.OkBtnClickFlag)
        ' With transparency not ticked, FilePath is the bare path, with no ",true".
        Assert.Equal(img, plain.FilePath)
    End Sub

    <Fact>
    Public Sub ScriptStandImageTakesThePositionAfterTransparencyOtherImagesNone()
        Dim img As String = NewFile(".png")
        Dim stand As ImageSetForm = Ui.Run(Function() New ImageSetForm(1, True, ImgFilter))
        ' The given setting is parsed back into the form: the path, the ticked box, and position 2
        ' shown as RightPos. Choosing LeftPos then writes position 1, giving "path,true,1".
        stand.FilePath = img & ",true,2"
        Dim restored As Boolean
        Show(stand, Sub()
                        restored = stand.FilePathTxt.Text = img AndAlso stand.TransparentChk.Checked AndAlso stand.RightPos.Checked
                        stand.LeftPos.Checked = True
                        stand.OkBtn.PerformClick()
                    End Sub)
        Assert.True(restored)
        Assert.Equal(img & ",true,1", stand.FilePath)

        ' 【グラフィック表示】/【フェイス表示】: no position, and the option comes back unchanged.
        Dim graphic As ImageSetForm = Ui.Run(Function() New ImageSetForm(1, False, ImgFilter))
        graphic.FilePath = img & ",true"
        Show(graphic, Sub() graphic.OkBtn.PerformClick())
        Assert.Equal(img & ",true", graphic.FilePath)
    End Sub

    <Fact>
    Public Sub SoundSetFormReturnsTheChosenFileUnderTheCallersCaption()
        Dim wav As String = NewFile(".wav")
        ' The caption passed to the constructor becomes the dialog's title.
        Dim d As SoundSetForm = Ui.Run(Function() New SoundSetForm(1, "ボイス設定", SoundFilter))
        d.FilePath = "Nothing"
        Dim title As String = Nothing
        Show(d, Sub()
                    title = d.Text
                    d.FilePathTxt.Text = wav
                    d.OkBtn.PerformClick()
                End Sub)
        Assert.Equal("ボイス設定", title)
        Assert.True(d.OkBtnClickFlag)
        Assert.Equal(wav, d.FilePath)
    End Sub

    <Fact>
    Public Sub OkWithAnEmptyOrMissingFileIsRefusedAndCancelKeepsTheGivenPath()
        Dim img As String = NewFile(".png")
        Dim i As ImageSetForm = Ui.Run(Function() New ImageSetForm(0, False, ImgFilter))
        i.FilePath = img & ",true"
        Dim openAfter As New List(Of Boolean)
        Show(i, Sub()
                    i.FilePathTxt.Text = ""
                    i.OkBtn.PerformClick()
                    ' Visible is read right after each click, so True shows that the refused OK
                    ' left the dialog open.
                    openAfter.Add(i.Visible)
                    ' Appending ".missing" gives a path to a file that does not exist.
                    i.FilePathTxt.Text = img & ".missing"
                    i.OkBtn.PerformClick()
                    openAfter.Add(i.Visible)
                    i.CancelBtn.PerformClick()
                End Sub)
        Assert.Equal({True, True}, openAfter)
        ' One message for each refused OK, in order: the empty path first, then the missing file.
        Assert.Equal(2, Ui.Messages.Count)
        Assert.Contains("指定して下さい", Ui.Messages(0))
        Assert.Contains("存在しません", Ui.Messages(1))
        Assert.False(i.OkBtnClickFlag)
        ' Cancel keeps both the flag and the path that was given before the dialog opened.
        Assert.Equal(img & ",true", i.FilePath)

        Dim s As SoundSetForm = Ui.Run(Function() New SoundSetForm(0, "サウンド設定", SoundFilter))
        s.FilePath = "Nothing"
        Show(s, Sub()
                    s.OkBtn.PerformClick()
                    openAfter.Add(s.Visible)
                    s.CancelBtn.PerformClick()
                End Sub)
        Assert.True(openAfter(2))
        ' Single also fails if the sound dialog showed more than its one message.
        Assert.Contains("指定して下さい", Ui.Messages.Single())
        Assert.False(s.OkBtnClickFlag)
        Assert.Equal("Nothing", s.FilePath)
    End Sub
End Class
