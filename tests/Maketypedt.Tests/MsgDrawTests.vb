''' <summary>
''' Checks that MsgDraw paints message text into a PictureBox: the font colour, an optional shadow,
''' line breaks from &lt;br&gt; markers, wrapping inside the margin, and a typed-out mode that a
''' cancel finishes at once. Each test draws on the UI thread and copies the picture into an ARGB
''' array with Pixels. It then asserts on which rows or columns hold a colour, using Rows and
''' IsColour with a tolerance instead of exact pixel values. NewWindow builds every window the same
''' way, so the margin and the colours the tests look for are known.
''' </summary>
Public Class MsgDrawTests
    ''' <summary>
    ''' The width of every test window, used to turn a pixel index back into a row (index \ W) or a
    ''' column (index Mod W).
    ''' </summary>
    Private Const W As Integer = 240

    ' A window as the callers set one up: frame picture loaded at the window's size, margin 12.
    Private Function NewWindow(ByVal pic As PictureBox) As MsgDraw
        pic.Size = New Size(W, 90)
        Dim frame As New PictureBox With {.Size = pic.Size}
        PictureDraw.LoadPicture(frame, "Nothing", True)
        ' The frame bitmap is loaded before MsgDraw is built, because the constructor takes it
        ' together with the target picture.
        Dim md As New MsgDraw(pic, frame)
        md.fnt = New Font("MS UI Gothic", 13, FontStyle.Bold)
        ' Red text and a blue shadow differ strongly in every channel, so IsColour's tolerance of
        ' 11 levels never mistakes one for the other.
        md.FontColor = Color.Red
        md.ShadowColor = Color.Blue
        md.MW_Margin = 12
        Return md
    End Function

    ' The picture's pixels as ARGB values, row by row.
    Private Function Pixels(ByVal pic As PictureBox) As Integer()
        ' The image is copied into a new Bitmap before its pixels are read.
        Dim b As New Bitmap(pic.Image)
        Dim r(b.Width * b.Height - 1) As Integer
        For y As Integer = 0 To b.Height - 1
            For x As Integer = 0 To b.Width - 1
                ' The index is y * width + x; for W = 240, pixel (5, 2) lands at 485, and Rows
                ' maps it back with 485 \ 240 = 2.
                r(y * b.Width + x) = b.GetPixel(x, y).ToArgb()
            Next
        Next
        Return r
    End Function

    ' Rows that hold a pixel of the colour (anti-aliased text on a clear bitmap is not always
    ' fully opaque).
    Private Function Rows(ByVal px As Integer(), ByVal c As Color, Optional ByVal width As Integer = W) As List(Of Integer)
        ' Distinct keeps each row once, however many of its pixels match.
        Return Enumerable.Range(0, px.Length).Where(Function(i) IsColour(px(i), c)).Select(Function(i) i \ width).Distinct().ToList()
    End Function

    Private Function IsColour(ByVal argb As Integer, ByVal c As Color) As Boolean
        Dim p As Color = Color.FromArgb(argb)
        ' Alpha must be at least 200 and each channel within 11 of the target, so slightly blended
        ' text edges still count.
        Return p.A >= 200 And Math.Abs(CInt(p.R) - c.R) < 12 And Math.Abs(CInt(p.G) - c.G) < 12 And Math.Abs(CInt(p.B) - c.B) < 12
    End Function

    <Fact>
    Public Sub AnInformationMessageTypedInTheEditorIsDrawnInItsWindowOnTwoLines()
        Dim f As MainForm = Ui.StartProgram()
        Dim px As Integer() = Nothing, shadowPx As Integer() = Nothing, stored As String = ""
        Ui.Run(Sub()
                   ' Typing into the first info box stores the text with CrLf turned into <br> and
                   ' redraws InfoWndPic, so its pixels can be read in the same Ui.Run.
                   f.InfoMsgTxt(0).Text = "一行目" & vbCrLf & "二行目"
                   stored = f.ps.InfoMsg(0)
                   px = Pixels(f.InfoWndPic)
                   ' Ticking the shadow box redraws the window for the second snapshot; both the
                   ' box and the text are then reset for the other tests.
                   f.IW_ShadowOptCheck.Checked = True
                   shadowPx = Pixels(f.InfoWndPic)
                   f.IW_ShadowOptCheck.Checked = False
                   f.InfoMsgTxt(0).Text = ""
               End Sub)
        Assert.Equal("一行目<br>二行目", stored)
        Dim w As Integer = f.InfoWndPic.Width
        Dim textRows = Rows(px, Color.White, w)
        ' A second line is present when some white row lies more than one font height below the
        ' first white row.
        Assert.Contains(textRows, Function(y) y > textRows.Min() + f.md_InfoWnd.fnt.Height)
        ' The info window draws white text with a grey shadow: no grey appears without the option,
        ' and some grey appears with it.
        Assert.Empty(Rows(px, Color.Gray, w))
        Assert.NotEmpty(Rows(shadowPx, Color.Gray, w))
    End Sub

    <Fact>
    Public Sub DrawMsgStrDrawsTheTextInTheFontColourAndTheShadowOnlyWhenOn()
        Dim pic As New PictureBox
        Dim px As Integer() = Nothing, shadowPx As Integer() = Nothing
        Ui.Run(Sub()
                   Dim md As MsgDraw = NewWindow(pic)
                   md.DrawMsgStr("メッセージ")
                   px = Pixels(pic)
                   md.ShadowOpt = True
                   md.DrawMsgStr("メッセージ")
                   shadowPx = Pixels(pic)
               End Sub)
        Assert.NotEmpty(Rows(px, Color.Red))
        Assert.Empty(Rows(px, Color.Blue))
        ' No red row lies above row 12, so the top margin of 12 is kept.
        Assert.True(Rows(px, Color.Red).Min() >= 12)
        Assert.NotEmpty(Rows(shadowPx, Color.Red))
        Assert.NotEmpty(Rows(shadowPx, Color.Blue))
    End Sub

    <Fact>
    Public Sub MarkersBecomeLineBreaksAndLongLinesWrapInsideTheMargins()
        Dim pic As New PictureBox
        Dim oneLine As Integer() = Nothing, brLines As Integer() = Nothing, wrapped As Integer() = Nothing
        Dim conv As String = ""
        Ui.Run(Sub()
                   Dim md As MsgDraw = NewWindow(pic)
                   ' Each <br> becomes CrLf, including a trailing one.
                   conv = md.CarriageReturnConv("一行目<br>二行目<br>")
                   md.DrawMsgStr("一行目")
                   oneLine = Pixels(pic)
                   md.DrawMsgStr(md.CarriageReturnConv("一行目<br>二行目"))
                   brLines = Pixels(pic)
                   ' Thirty full-width characters at size 13 bold need far more than the 216
                   ' pixels between the margins, so the text has to wrap.
                   md.DrawMsgStr(StrDup(30, "あ"))
                   wrapped = Pixels(pic)
               End Sub)
        Assert.Equal("一行目" & vbCrLf & "二行目" & vbCrLf, conv)
        ' This is the lowest red row of a single line; any red row below it proves that a second
        ' line was drawn.
        Dim lineBottom As Integer = Rows(oneLine, Color.Red).Max()
        Assert.Contains(Rows(brLines, Color.Red), Function(y) y > lineBottom)
        Assert.Contains(Rows(wrapped, Color.Red), Function(y) y > lineBottom)
        Dim cols = Enumerable.Range(0, wrapped.Length).Where(Function(i) IsColour(wrapped(i), Color.Red)).Select(Function(i) i Mod W)
        ' Every red column stays left of the right margin at 240 - 12 = 228.
        Assert.True(cols.Max() < W - 12)
    End Sub

    <Fact>
    Public Sub DrawMsgCharTypesTheTextOutAndACancelFinishesItAtOnce()
        Dim pic As New PictureBox
        Dim md As MsgDraw = Nothing
        Dim whole As Integer() = Nothing, typed, part As Integer()
        Ui.Run(Sub()
                   md = NewWindow(pic)
                   md.DrawMsgStr(md.CarriageReturnConv("勝ち<br>ました"))
                   whole = Pixels(pic)
                   ' DrawMsgChar returns at once and adds characters over time, with MW_Drawing
                   ' True until the last one is drawn.
                   md.DrawMsgChar("勝ち<br>ました")
               End Sub)
        Assert.True(Ui.Run(Function() md.MW_Drawing))
        ' One second is enough for this short message to finish, and the finished picture must
        ' equal the one drawn whole.
        Ui.Wait(1000)
        Assert.False(Ui.Run(Function() md.MW_Drawing))
        typed = Ui.Run(Function() Pixels(pic))
        Assert.Equal(whole, typed)

        Ui.Run(Sub() md.DrawMsgChar("勝ち<br>ました"))
        ' After 120 ms only part of the text is drawn, so the picture still differs from the whole
        ' message.
        Ui.Wait(120)
        part = Ui.Run(Function() Pixels(pic))
        Assert.True(Ui.Run(Function() md.MW_Drawing))
        Assert.NotEqual(whole, part)
        ' Setting MW_Cancel makes the drawing finish with the full text and stop.
        Ui.Run(Sub() md.MW_Cancel = True)
        Ui.Wait(120)
        Assert.False(Ui.Run(Function() md.MW_Drawing))
        Assert.Equal(whole, Ui.Run(Function() Pixels(pic)))
    End Sub
End Class
