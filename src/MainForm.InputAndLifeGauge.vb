' Event handlers for a settings screen that store the chosen input-window and life-gauge options
' in ps and redraw preview controls at once. Most handlers write a setting, update a preview
' control whose name starts with MC_, and then copy that control's color, size, image or
' visibility to the matching control of every entry, indexes 0 to ps.EntryCount - 1. Where
' IfSettingFlag is True, a handler skips storing values or redrawing, so loading saved values into
' the controls does not feed back into ps. The text routines DrawInputWndStr, DrawLifeCount and
' DrawCharName each draw into a new bitmap and use ModificationStr to shorten text that does not
' fit. LifeVisibleSetting picks which life controls are shown from ps.P_LifeMode and ps.P_LifeOpt.
Imports System.Math, System.Drawing.Drawing2D
Imports System.IO, System.Xml, System.Text
Imports System.Drawing.Text, System.ComponentModel
Imports System.Security.Permissions
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Setting Input Screen "

    ''' <summary>
    ''' The picked color is stored in ps channel by channel so it can be rebuilt with
    ''' Color.FromArgb. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub LimitBarColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitBarColorSetBtn.Click

        If ColorDialog.ShowDialog() = DialogResult.OK Then

            ps.LimitBarColor_A = ColorDialog.Color.A
            ps.LimitBarColor_R = ColorDialog.Color.R
            ps.LimitBarColor_G = ColorDialog.Color.G
            ps.LimitBarColor_B = ColorDialog.Color.B

            LimitBarColorLabel.BackColor = ColorDialog.Color
            MC_LimitBarPic.BackColor = ColorDialog.Color

            ' Each entry's bar takes its color from the preview bar, so they all stay the same.
            For i = 0 To ps.EntryCount - 1
                LimitBarPic(i).BackColor = MC_LimitBarPic.BackColor
            Next

        End If

    End Sub

    ''' <summary>
    ''' The style is applied even while IfSettingFlag is set; only the height change is guarded.
    ''' SelectedIndex is used directly as a BorderStyle value, so the list order must match the
    ''' enum: None = 0, FixedSingle = 1, Fixed3D = 2.
    ''' </summary>
    Private Sub LimitBarBorderStyleCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitBarBorderStyleCmb.SelectedIndexChanged

        ps.LimitBarBorderStyle = LimitBarBorderStyleCmb.SelectedIndex

        MC_LimitBarPic.BorderStyle = ps.LimitBarBorderStyle

        For i = 0 To ps.EntryCount - 1
            LimitBarPic(i).BorderStyle = ps.LimitBarBorderStyle
        Next

        If Not IfSettingFlag Then

            ' The height scales with ScreenScale and loses a pixel without a border. For example,
            ' ScreenScale 1.5 gives CInt(4.5) = 4, because VB rounds halves to even, and with no
            ' border the height becomes 3. DrawInputWndStr uses the same rule for the bar height,
            ' so the two agree.
            Dim hi As Integer = CInt(3 * ScreenScale)

            If ps.LimitBarBorderStyle = BorderStyle.None Then
                hi = hi - 1
            End If

            MC_LimitBarPic.Height = hi

            For i = 0 To ps.EntryCount - 1
                LimitBarPic(i).Height = hi
            Next

        End If

    End Sub

    Private Sub InputOptCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputOptCmb.SelectedIndexChanged
        ' This only stores the index; nothing is redrawn.
        If Not IfSettingFlag Then ps.InputOpt = InputOptCmb.SelectedIndex
    End Sub

    Private Sub RomanStyleCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanStyleCmb.SelectedIndexChanged

        If Not IfSettingFlag Then
            ' After the new style is stored, MakeRoman_ReDraw is called so the preview follows it.
            ps.RomanStyle = RomanStyleCmb.SelectedIndex
            MakeRoman_ReDraw()
        End If

    End Sub

    Private Sub AlphaOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaOptCheck.CheckedChanged

        If Not IfSettingFlag Then
            ps.AlphaOpt = AlphaOptCheck.Checked
            MakeRoman_ReDraw()
        End If

    End Sub

    Private Sub QuestionIntervalTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionIntervalTxt.ValueChanged
        ' This also requires MeStartingFlag, so value changes made before that flag is set are not
        ' stored. The Decimal value is rounded by CInt.
        If MeStartingFlag And Not IfSettingFlag Then ps.QuestionInterval = CInt(QuestionIntervalTxt.Value)
    End Sub

    Private Sub Kana_UnEnabledCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kana_UnEnabledCheck.CheckedChanged

        If Not IfSettingFlag Then

            ps.Kana_UnEnabled = Kana_UnEnabledCheck.Checked

            ' The text preview is redrawn only in preview mode 0, because mode 1 shows the
            ' countdown preview instead.
            If ps.IPW_Prev = 0 Then
                DrawInputWndStr()
            End If

        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the radio button being unchecked and for the one being
    ''' checked, so only the newly checked one acts. Mode 0 shows the limit bars even while
    ''' IfSettingFlag is set, and redraws the text preview only when the flag is clear.
    ''' </summary>
    Private Sub IPW_Prev1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_Prev1.CheckedChanged

        If IPW_Prev1.Checked Then

            MC_LimitBarPic.Visible = True

            For i = 0 To ps.EntryCount - 1
                LimitBarPic(i).Visible = True
            Next

            If Not IfSettingFlag Then
                ps.IPW_Prev = 0
                DrawInputWndStr()
            End If

        End If

    End Sub

    Private Sub IPW_Prev2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_Prev2.CheckedChanged

        ' Mode 1 hides the limit bars and draws the countdown preview in place of the text
        ' preview.
        If IPW_Prev2.Checked Then

            MC_LimitBarPic.Visible = False

            For i = 0 To ps.EntryCount - 1
                LimitBarPic(i).Visible = False
            Next

            If Not IfSettingFlag Then
                ps.IPW_Prev = 1
                DrawCountDownEffect()
            End If

        End If

    End Sub

    Private Sub KanaSampleTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanaSampleTxt.TextChanged

        If Not IfSettingFlag Then

            ' Only element 0 of the sample array is edited. mr.MakeRomanStr gets the whole array
            ' and fills RomanSample, whose element 0 DrawInputWndStr draws as the third line.
            ps.KanaSample(0) = KanaSampleTxt.Text

            '入力ウィンドウサンプルのローマ字取得
            mr.MakeRomanStr(ps.KanaSample, RomanSample)

            If ps.IPW_Prev = 0 Then
                DrawInputWndStr()
            End If

        End If

    End Sub

    Private Sub QuestionSampleTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionSampleTxt.TextChanged

        If Not IfSettingFlag Then

            ps.QuestionSample(0) = QuestionSampleTxt.Text

            If ps.IPW_Prev = 0 Then
                DrawInputWndStr()
            End If

        End If

    End Sub

    '入力ウィンドウ描画
    Private Sub DrawInputWndStr()

        ' DrawInputWndStr builds a three-line preview: the kana line in a smaller font, the
        ' question line, and the romanized line. The block is centered over the frame image, the
        ' limit bar is placed under the romanized line, and the bitmap and bar geometry are then
        ' given to every entry.
        Dim p_Kana As Point
        Dim p_Question As Point
        Dim p_Roman As Point
        Dim DrawSize As Size
        Dim g As Graphics
        Dim fnt_Kana As Font
        Dim fnt_Question_Roman As Font
        Dim FC As Color
        Dim FontShadowColor As Color
        Dim Kana_Str As String
        Dim Question_Str As String
        Dim Roman_Str As String
        Dim KanaSize As Size
        Dim QuestionSize As Size
        Dim RomanSize As Size
        Dim Kana_SpaceSize As Integer
        Dim HeightSpan As Integer

        With MC_InputWndPic

            .Refresh()

            ' The old image is kept and disposed only at the end, after every entry's PictureBox
            ' points at the new bitmap. Disposing it earlier would leave those controls holding a
            ' disposed image.
            Dim oldImg As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            g = Graphics.FromImage(.Image)

            ' The frame image is stretched over the whole bitmap first, so the text is drawn on
            ' top of it.
            g.DrawImage(IPW_FramePic.Image, 0, 0, .Width, .Height)

            fnt_Question_Roman = New Font(_FontFamily, _FontSize, FontStyle.Bold)
            ' The kana font is 60% of the base size, rounded by CInt. For example, _FontSize 20
            ' gives 12.
            fnt_Kana = New Font(_FontFamily, CInt(_FontSize * 0.6), FontStyle.Regular)

            FC = Color.FromArgb(ps.IPW_FontColor_A, ps.IPW_FontColor_R, ps.IPW_FontColor_G, ps.IPW_FontColor_B)
            FontShadowColor = Color.FromArgb(ps.IPW_ShadowColor_A, ps.IPW_ShadowColor_R, ps.IPW_ShadowColor_G, ps.IPW_ShadowColor_B)

            Kana_Str = ps.KanaSample(0)
            Question_Str = ps.QuestionSample(0)
            Roman_Str = RomanSample(0)

            '全角半角スペース幅取得
            KanaSize = TextRenderer.MeasureText(g, Kana_Str, fnt_Kana, Nothing, TextFormatFlags.NoPrefix)
            QuestionSize = TextRenderer.MeasureText(g, Question_Str, fnt_Question_Roman, Nothing, TextFormatFlags.NoPrefix)
            RomanSize = TextRenderer.MeasureText(g, Roman_Str, fnt_Question_Roman, Nothing, TextFormatFlags.NoPrefix)

            ' An empty line is measured as a single space so it still keeps a line height, and its
            ' width is then set to 0. When the kana is empty, the romanized size is reset the same
            ' way, because the romanized text comes from the kana.
            If Kana_Str = "" Then

                KanaSize = TextRenderer.MeasureText(g, " ", fnt_Kana, Nothing, TextFormatFlags.NoPrefix)
                RomanSize = TextRenderer.MeasureText(g, " ", fnt_Question_Roman, Nothing, TextFormatFlags.NoPrefix)

                KanaSize.Width = 0
                RomanSize.Width = 0

            End If

            If Question_Str = "" Then

                QuestionSize = TextRenderer.MeasureText(g, " ", fnt_Question_Roman, Nothing, TextFormatFlags.NoPrefix)

                QuestionSize.Width = 0

            End If

            ' When ps.Resol_Height is 480, the kana line is one pixel taller.
            If ps.Resol_Height = 480 Then

                KanaSize.Height = KanaSize.Height + 1

            End If

            DrawSize = New Size(.Width - IPW_Margin * 2, .Height - IPW_Margin * 2)
            ' The 8 * ScreenScale term is added only to the centering height, not between lines,
            ' so the block sits 4 * ScreenScale higher. Example: height 100, line heights 12, 20
            ' and 20, ScreenScale 1 → span 60, kana Y = 50 - 30 = 20, question Y = 32, romanized Y
            ' = 52.
            HeightSpan = KanaSize.Height + QuestionSize.Height + RomanSize.Height + CInt(8 * ScreenScale)

            p_Kana.Y = CInt(.Height / 2 - HeightSpan / 2)
            p_Question.Y = p_Kana.Y + KanaSize.Height
            p_Roman.Y = p_Question.Y + QuestionSize.Height

            ' A line narrower than the frame minus both margins is centered on the full width.
            ' Otherwise it starts at the margin and is shortened by ModificationStr.
            If KanaSize.Width < DrawSize.Width Then
                p_Kana.X = CInt(.Width / 2 - KanaSize.Width / 2)
            Else
                p_Kana.X = IPW_Margin
                Kana_Str = ModificationStr(g, fnt_Kana, Kana_Str, DrawSize.Width)
            End If

            If QuestionSize.Width < DrawSize.Width Then
                p_Question.X = CInt(.Width / 2 - QuestionSize.Width / 2)
            Else
                p_Question.X = IPW_Margin
                Question_Str = ModificationStr(g, fnt_Question_Roman, Question_Str, DrawSize.Width)
            End If

            If RomanSize.Width < DrawSize.Width Then
                p_Roman.X = CInt(.Width / 2 - RomanSize.Width / 2)
            Else
                p_Roman.X = IPW_Margin
                Roman_Str = ModificationStr(g, fnt_Question_Roman, Roman_Str, DrawSize.Width)
                ' Only the romanized line is measured again after shortening, because its width
                ' sets the limit bar's width below.
                RomanSize = TextRenderer.MeasureText(g, Roman_Str, fnt_Question_Roman, Nothing, TextFormatFlags.NoPrefix)
            End If

            ' The shadow is drawn first, offset by (1, 1), so the main text covers it. The kana
            ' line is skipped when Kana_UnEnabled is set, but its height still counts in the
            ' layout above.
            If ps.IPW_ShadowOpt Then

                If Not ps.Kana_UnEnabled Then TextRenderer.DrawText(g, Kana_Str, fnt_Kana, New Point(p_Kana.X + 1, p_Kana.Y + 1), FontShadowColor, TextFormatFlags.NoPrefix)

                TextRenderer.DrawText(g, Question_Str, fnt_Question_Roman, New Point(p_Question.X + 1, p_Question.Y + 1), FontShadowColor, TextFormatFlags.NoPrefix)
                TextRenderer.DrawText(g, Roman_Str, fnt_Question_Roman, New Point(p_Roman.X + 1, p_Roman.Y + 1), FontShadowColor, TextFormatFlags.NoPrefix)

            End If

            If Not ps.Kana_UnEnabled Then TextRenderer.DrawText(g, Kana_Str, fnt_Kana, p_Kana, FC, TextFormatFlags.NoPrefix)

            TextRenderer.DrawText(g, Question_Str, fnt_Question_Roman, p_Question, FC, TextFormatFlags.NoPrefix)
            TextRenderer.DrawText(g, Roman_Str, fnt_Question_Roman, p_Roman, FC, TextFormatFlags.NoPrefix)

            ' This uses the same height rule as the LimitBarBorderStyleCmb handler: 3 *
            ' ScreenScale, minus one pixel without a border.
            Kana_SpaceSize = CInt(3 * ScreenScale)

            If ps.LimitBarBorderStyle = BorderStyle.None Then
                Kana_SpaceSize = Kana_SpaceSize - 1
            End If

            ' The bar sits 2 * ScreenScale below the romanized line and is exactly as wide as that
            ' text.
            MC_LimitBarPic.Location = New Point(p_Roman.X, p_Roman.Y + RomanSize.Height + CInt(2 * ScreenScale))
            MC_LimitBarPic.Size = New Size(RomanSize.Width, Kana_SpaceSize)

            '解放
            fnt_Kana.Dispose()
            fnt_Question_Roman.Dispose()
            g.Dispose()

            For i = 0 To ps.EntryCount - 1
                ' Every entry shares this one Image object with the preview control.
                InputWndPic(i).Image = MC_InputWndPic.Image
                LimitBarPic(i).Location = MC_LimitBarPic.Location
                LimitBarPic(i).Size = MC_LimitBarPic.Size
            Next

            If oldImg IsNot Nothing Then oldImg.Dispose()

        End With

    End Sub

    ''' <summary>
    ''' The background color is applied to both gauge backgrounds, on the preview and on every
    ''' entry.
    ''' </summary>
    Private Sub LifeBgColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeBgColorSetBtn.Click

        If ColorDialog.ShowDialog() = DialogResult.OK Then

            ps.LifeBgColor_A = ColorDialog.Color.A
            ps.LifeBgColor_R = ColorDialog.Color.R
            ps.LifeBgColor_G = ColorDialog.Color.G
            ps.LifeBgColor_B = ColorDialog.Color.B

            LifeBgColorLabel.BackColor = ColorDialog.Color

            ' When LifeBgColorOpt is set, the gauge backgrounds use a fixed alpha of 150 instead
            ' of the chosen alpha. The label always shows the exact picked color.
            If ps.LifeBgColorOpt Then
                MC_P_LifeGaugeBgPic.BackColor = Color.FromArgb(150, ps.LifeBgColor_R, ps.LifeBgColor_G, ps.LifeBgColor_B)
                MC_C_LifeGaugeBgPic.BackColor = Color.FromArgb(150, ps.LifeBgColor_R, ps.LifeBgColor_G, ps.LifeBgColor_B)
            Else
                MC_P_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
                MC_C_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
            End If

            For i = 0 To ps.EntryCount - 1
                P_LifeGaugeBgPic(i).BackColor = MC_P_LifeGaugeBgPic.BackColor
                C_LifeGaugeBgPic(i).BackColor = MC_C_LifeGaugeBgPic.BackColor
            Next

        End If

    End Sub

    ''' <summary>
    ''' This sets the background to fully transparent white (alpha 0) and applies it to the previews
    ''' and entries whatever LifeBgColorOpt is set to.
    ''' </summary>
    Private Sub LifeBgColorTransparentSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeBgColorTransparentSetBtn.Click

        ps.LifeBgColor_A = 0
        ps.LifeBgColor_R = 255
        ps.LifeBgColor_G = 255
        ps.LifeBgColor_B = 255

        LifeBgColorLabel.BackColor = Color.FromArgb(ps.LifeBgColor_A, ps.LifeBgColor_R, ps.LifeBgColor_G, ps.LifeBgColor_B)

        MC_P_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
        MC_C_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor

        For i = 0 To ps.EntryCount - 1
            P_LifeGaugeBgPic(i).BackColor = MC_P_LifeGaugeBgPic.BackColor
            C_LifeGaugeBgPic(i).BackColor = MC_C_LifeGaugeBgPic.BackColor
        Next

    End Sub

    Private Sub LifeBgColorOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeBgColorOptCheck.CheckedChanged

        If Not IfSettingFlag Then

            ps.LifeBgColorOpt = LifeBgColorOptCheck.Checked

            If ps.LifeBgColorOpt Then

                ' When the option is on and the stored alpha is 0, this branch leaves the preview
                ' colors as they were, and the loop below still copies them to the entries.
                If ps.LifeBgColor_A <> 0 Then
                    MC_P_LifeGaugeBgPic.BackColor = Color.FromArgb(150, ps.LifeBgColor_R, ps.LifeBgColor_G, ps.LifeBgColor_B)
                    MC_C_LifeGaugeBgPic.BackColor = Color.FromArgb(150, ps.LifeBgColor_R, ps.LifeBgColor_G, ps.LifeBgColor_B)
                End If

            Else
                ' When the option is off, the backgrounds use the label's color, which holds the
                ' exact stored color including its alpha.
                MC_P_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
                MC_C_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
            End If

            For i = 0 To ps.EntryCount - 1
                P_LifeGaugeBgPic(i).BackColor = MC_P_LifeGaugeBgPic.BackColor
                C_LifeGaugeBgPic(i).BackColor = MC_C_LifeGaugeBgPic.BackColor
            Next

        End If

    End Sub

    ''' <summary>
    ''' The gauge bar color is applied exactly as picked, with no alpha override, to the player and
    ''' other gauge on the preview and every entry.
    ''' </summary>
    Private Sub LifeColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeColorSetBtn.Click

        If ColorDialog.ShowDialog() = DialogResult.OK Then

            ps.LifeColor_A = ColorDialog.Color.A
            ps.LifeColor_R = ColorDialog.Color.R
            ps.LifeColor_G = ColorDialog.Color.G
            ps.LifeColor_B = ColorDialog.Color.B

            LifeColorLabel.BackColor = ColorDialog.Color

            MC_P_LifeGaugePic.BackColor = LifeColorLabel.BackColor
            MC_C_LifeGaugePic.BackColor = LifeColorLabel.BackColor

            For i = 0 To ps.EntryCount - 1
                P_LifeGaugePic(i).BackColor = MC_P_LifeGaugePic.BackColor
                C_LifeGaugePic(i).BackColor = MC_C_LifeGaugePic.BackColor
            Next

        End If

    End Sub

    Private Sub LifeBorderStyleCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeBorderStyleCmb.SelectedIndexChanged

        ' As with the limit bar, this is not guarded by IfSettingFlag, and SelectedIndex is used
        ' directly as a BorderStyle value.
        ps.LifeBorderStyle = LifeBorderStyleCmb.SelectedIndex

        MC_P_LifeGaugeBgPic.BorderStyle = ps.LifeBorderStyle
        MC_C_LifeGaugeBgPic.BorderStyle = ps.LifeBorderStyle

        For i = 0 To ps.EntryCount - 1
            P_LifeGaugeBgPic(i).BorderStyle = ps.LifeBorderStyle
            C_LifeGaugeBgPic(i).BorderStyle = ps.LifeBorderStyle
        Next

    End Sub

    Private Sub LifeFontStyleCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeFontStyleCmb.SelectedIndexChanged

        If Not IfSettingFlag Then

            ' Index 0 selects bold and index 1 selects bold italic. Any other index leaves
            ' ps.LifeFontStyle unchanged.
            Select Case LifeFontStyleCmb.SelectedIndex

                Case 0
                    ps.LifeFontStyle = FontStyle.Bold

                Case 1
                    ps.LifeFontStyle = FontStyle.Bold Or FontStyle.Italic

            End Select

            ' Only the active life display is redrawn: the name labels in mode 0, or the count
            ' text in mode 1.
            If ps.P_LifeMode = 0 Then

                ' The player name is drawn once and its image shared by all entries. The other
                ' name is drawn for each entry, because ps.C_Name differs per entry, and on the
                ' preview it is drawn empty.
                DrawCharName(MC_P_NamePic, ps.P_Name)
                DrawCharName(MC_C_NamePic, "")

                For i = 0 To ps.EntryCount - 1
                    P_NamePic(i).Image = MC_P_NamePic.Image
                    DrawCharName(C_NamePic(i), ps.C_Name(i))
                Next

            Else
                DrawLifeCount("×" & ps.P_Life)
            End If

        End If

    End Sub

    Private Sub P_NameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_NameTxt.TextChanged

        If Not IfSettingFlag Then

            ps.P_Name = P_NameTxt.Text

            ' The player name image is redrawn only in mode 0, because mode 1 hides the name
            ' labels.
            If ps.P_LifeMode = 0 Then

                DrawCharName(MC_P_NamePic, ps.P_Name)

                For i = 0 To ps.EntryCount - 1
                    P_NamePic(i).Image = MC_P_NamePic.Image
                Next

            End If

        End If

    End Sub

    Private Sub P_LifeTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_LifeTxt.ValueChanged

        If MeStartingFlag And Not IfSettingFlag Then

            ' In mode 1, P_LifeTxt.Maximum is 9, which keeps the loops below within the nine icon
            ' slots (indexes 0 to 8).
            ps.P_Life = CInt(P_LifeTxt.Value)

            If ps.P_LifeMode = 1 Then

                ' In icon mode, all nine icons are hidden and then the first P_Life are shown. For
                ' example, P_Life = 3 shows slots 0, 1 and 2.
                If ps.P_LifeOpt = 1 Then

                    For i = 0 To 8
                        MC_LifePic(i).Visible = False
                    Next

                    For j = 0 To ps.EntryCount - 1
                        For i1 = 0 To 8
                            LifePic(j, i1).Visible = False
                        Next
                    Next

                    For i = 0 To ps.P_Life - 1
                        MC_LifePic(i).Visible = True
                    Next

                    For j = 0 To ps.EntryCount - 1
                        For i1 = 0 To ps.P_Life - 1
                            LifePic(j, i1).Visible = True
                        Next
                    Next

                End If

                ' In mode 1, the count text is redrawn even in icon mode, even though it is hidden
                ' there.
                DrawLifeCount("×" & ps.P_Life)

            End If

        End If

    End Sub

    ''' <summary>
    ''' DrawLifeCount draws s as white text over a gray shadow offset by (1, 1), shortened to the
    ''' control's width. The resulting image is shared with every entry's LifeCountPic.
    ''' </summary>
    Private Sub DrawLifeCount(ByVal s As String)

        Dim fnt As Font
        Dim i As Integer
        Dim g As Graphics

        With MC_LifeCountPic

            fnt = New Font(_FontFamily, _FontSize, ps.LifeFontStyle)

            .Refresh()

            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)

            TextRenderer.DrawText(g, ModificationStr(g, fnt, s, .Width), fnt, New Point(1, 1), Color.Gray, TextFormatFlags.NoPrefix)
            TextRenderer.DrawText(g, ModificationStr(g, fnt, s, .Width), fnt, New Point(0, 0), Color.White, TextFormatFlags.NoPrefix)

            g.Dispose()

            fnt.Dispose()

            For i = 0 To ps.EntryCount - 1
                LifeCountPic(i).Image = MC_LifeCountPic.Image
            Next

        End With

    End Sub

    ''' <summary>
    ''' ライフ名を描画する処理
    ''' </summary>
    ''' <param name="p">描画ピクチャーボックス名</param>
    ''' <param name="s">描画文字列</param>
    Private Sub DrawCharName(ByVal p As PictureBox, ByVal s As String)

        ' Text is right-aligned only when the control's Name contains "C_NamePic", which also
        ' matches MC_C_NamePic. ShadowValue holds that x offset: for a width of 100 and a text
        ' width of 60 it is 40, so the text is drawn at x 40 and its shadow at x 41. The measured
        ' width is capped at the box width, so the offset is never negative. Because the text is
        ' measured before shortening, text that is too wide ends up starting at x 0.
        Dim fnt As Font
        Dim sz As Size
        Dim ShadowValue As Integer
        Dim g As Graphics

        fnt = New Font(_FontFamily, _FontSize, ps.LifeFontStyle)

        With p

            .Refresh()

            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)

            ShadowValue = 0

            If .Name.IndexOf("C_NamePic") > -1 Then

                sz = TextRenderer.MeasureText(g, s, fnt, Nothing, TextFormatFlags.NoPrefix)

                If sz.Width > .Width Then sz.Width = .Width

                ShadowValue = .Width - sz.Width

            End If

            TextRenderer.DrawText(g, ModificationStr(g, fnt, s, .Width), fnt, New Point(ShadowValue + 1, 1), Color.Gray, TextFormatFlags.NoPrefix)
            TextRenderer.DrawText(g, ModificationStr(g, fnt, s, .Width), fnt, New Point(ShadowValue, 0), Color.White, TextFormatFlags.NoPrefix)

        End With

        g.Dispose()

        '解放
        fnt.Dispose()

    End Sub

    ''' <summary>
    ''' ModificationStr removes the last character one at a time until the text fits, then removes
    ''' one more and appends "...". For example, if "ABCD" is the first prefix that fits, the result
    ''' is "ABC...". The result with "..." is not measured again. A single character that does not
    ''' fit becomes "..." because the loop stops at i = 0 and Remove(0) clears it. Text that already
    ''' fits is returned unchanged.
    ''' </summary>
    Private Function ModificationStr(ByVal g As Graphics, ByVal fnt As Font, ByVal s As String, ByVal DrawSize_Width As Integer) As String

        Dim sz As Size
        Dim i As Integer
        Dim cgFlag As Boolean
        sz = TextRenderer.MeasureText(g, s, fnt, Nothing, TextFormatFlags.NoPrefix)
        i = s.Length - 1
        cgFlag = False

        '１文字以上、描画枠に納まらなければ末尾を一文字ずつ消していく
        Do While sz.Width > DrawSize_Width

            cgFlag = True

            If i <= 0 Then
                Exit Do
            End If

            s = s.Remove(i)
            sz = TextRenderer.MeasureText(g, s, fnt, Nothing, TextFormatFlags.NoPrefix)

            i = s.Length - 1

        Loop

        If cgFlag Then s = s.Remove(i) & "..."

        Return s

    End Function

    Private Sub P_LifeMode1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_LifeMode1.CheckedChanged

        ' Mode 0 (name gauge) allows lives 1 to 999 and disables the options for icon display.
        If P_LifeMode1.Checked Then

            ' Maximum is set before ps.P_LifeMode changes. If lowering it clamps the value,
            ' P_LifeTxt's ValueChanged runs while the previous mode is still stored.
            P_LifeTxt.Maximum = 999
            P_LifeLabel2.Text = "※指定可能範囲 (1～999)"

            P_LifeOptionField.Enabled = False

            ' The mode is stored and SetLifeCtrlProperty is called even while IfSettingFlag is
            ' set. Only the redraw and the visibility update wait for the flag to clear.
            ps.P_LifeMode = 0

            SetLifeCtrlProperty()

            If Not IfSettingFlag Then

                DrawCharName(MC_P_NamePic, ps.P_Name)
                DrawCharName(MC_C_NamePic, "")

                For i = 0 To ps.EntryCount - 1
                    P_NamePic(i).Image = MC_P_NamePic.Image
                    DrawCharName(C_NamePic(i), ps.C_Name(i))
                Next

                LifeVisibleSetting()

            End If

        End If

    End Sub

    Private Sub P_LifeMode2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_LifeMode2.CheckedChanged

        If P_LifeMode2.Checked Then

            ' Lowering Maximum to 9 makes NumericUpDown clamp a larger value to 9. That clamp
            ' raises ValueChanged, so ps.P_Life never exceeds the nine icon slots in this mode.
            P_LifeTxt.Maximum = 9
            P_LifeLabel2.Text = "※指定可能範囲 (1～9)"

            P_LifeOptionField.Enabled = True

            ps.P_LifeMode = 1

            SetLifeCtrlProperty()

            If Not IfSettingFlag Then

                ' The count text is redrawn, and the picture held in TempLifePic is copied into
                ' all nine icon slots of the preview and of each entry, before visibility is set.
                DrawLifeCount("×" & ps.P_Life)

                For i = 0 To 8
                    ImageCopy(TempLifePic, MC_LifePic(i))
                Next

                For j = 0 To ps.EntryCount - 1
                    For i = 0 To 8
                        ImageCopy(TempLifePic, LifePic(j, i))
                    Next
                Next

                LifeVisibleSetting()

            End If

        End If

    End Sub

    ''' <summary>
    ''' All nine icons are hidden first, so the visibility rules below only need to show the icons
    ''' they use. In mode 0, the gauge background and name labels are shown. In mode 1, P_LifeOpt 0
    ''' shows the count text with icon 0, and P_LifeOpt 1 shows the first P_Life icons.
    ''' </summary>
    Private Sub LifeVisibleSetting()

        Dim i As Integer
        Dim j As Integer

        For i = 0 To 8
            MC_LifePic(i).Visible = False
        Next

        For i = 0 To ps.EntryCount - 1
            For j = 0 To 8
                LifePic(i, j).Visible = False
            Next
        Next

        'プレイヤー
        If ps.P_LifeMode = 0 Then

            MC_P_LifeGaugeBgPic.Visible = True
            MC_P_NamePic.Visible = True
            MC_C_NamePic.Visible = True

            MC_LifeCountPic.Visible = False

        Else

            MC_P_LifeGaugeBgPic.Visible = False
            MC_P_NamePic.Visible = False
            MC_C_NamePic.Visible = False

            '個数表示形式
            If ps.P_LifeOpt = 0 Then

                MC_LifeCountPic.Visible = True
                MC_LifePic(0).Visible = True

            Else

                MC_LifeCountPic.Visible = False

                For i = 0 To ps.P_Life - 1
                    MC_LifePic(i).Visible = True
                Next

            End If

        End If

        ' The same rules are applied to each entry's controls, so entries match the preview.
        For j = 0 To ps.EntryCount - 1

            If ps.P_LifeMode = 0 Then

                P_LifeGaugeBgPic(j).Visible = True
                P_NamePic(j).Visible = True
                C_NamePic(j).Visible = True

                LifeCountPic(j).Visible = False

            Else

                P_LifeGaugeBgPic(j).Visible = False
                P_NamePic(j).Visible = False
                C_NamePic(j).Visible = False

                '個数表示形式
                If ps.P_LifeOpt = 0 Then

                    LifeCountPic(j).Visible = True
                    LifePic(j, 0).Visible = True

                Else

                    LifeCountPic(j).Visible = False

                    For i = 0 To ps.P_Life - 1
                        LifePic(j, i).Visible = True
                    Next

                End If
            End If
        Next

    End Sub

    Private Sub P_LifeImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_LifeImgSetBtn.Click

        ' ImgFileOpenDrawing's return value becomes the stored image setting, and the current
        ' setting is passed in with the controls it is drawn to. The icons are copied only in mode
        ' 1, because mode 0 does not show them.
        ps.P_LifeImg = ImgFileOpenDrawing(P_LifeImgTxt, TempLifePic, MC_LifePic(0), ps.P_LifeImg, True)

        If ps.P_LifeMode = 1 Then

            For i = 0 To 8
                ImageCopy(TempLifePic, MC_LifePic(i))
            Next

            For j = 0 To ps.EntryCount - 1
                For i = 0 To 8
                    ImageCopy(TempLifePic, LifePic(j, i))
                Next
            Next

        End If

    End Sub

    Private Sub P_LifeOptCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_LifeOptCmb.SelectedIndexChanged

        ' The display form is stored, and visibility is recalculated right away with
        ' LifeVisibleSetting.
        If Not IfSettingFlag Then
            ps.P_LifeOpt = P_LifeOptCmb.SelectedIndex
            LifeVisibleSetting()
        End If

    End Sub

    Private Sub CountDownEffect1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownEffect1.CheckedChanged

        ' Effect 0 disables the text, image and interval settings. The countdown preview is
        ' redrawn only while preview mode 1 is showing it.
        If CountDownEffect1.Checked Then

            CountDownTextField.Enabled = False
            CountDownImgField.Enabled = False

            CountDownIntervalLabel1.Enabled = False
            CountDownIntervalTxt.Enabled = False
            CountDownIntervalLabel2.Enabled = False

            If Not IfSettingFlag Then

                ps.CountDownEffect = 0

                If ps.IPW_Prev = 1 Then
                    DrawCountDownEffect()
                End If

            End If

        End If

    End Sub

#End Region

End Class
