' Draws image files stretched to fill PictureBox controls, makes grey or sepia copies of images
' through a ColorMatrix, and plays a fade by drawing frames straight onto a control's screen
' surface. LoadPicture and PrevLoadPicture handle paths the same way: the literal text "Nothing"
' skips drawing, a trailing ",true" makes the top-left pixel's colour transparent, and "\" becomes
' the platform separator. FadeOut calls DrawFadedImage ten times with falling alpha, and
' DrawFadedImage calls MonotoneEffect in sepia mode to build the backdrop.
Imports System.Drawing.Imaging

Public Class PictureDraw

    '画像の描画
    Public Shared Sub LoadPicture(ByVal p As PictureBox, ByVal FilePath As String, Optional ByVal bStyleNone As Boolean = True)
        Dim g As Graphics

        p.Refresh()
        ' Any earlier image is replaced by a blank bitmap the size of the control, so a skipped or
        ' failed load leaves the box empty instead of showing the old picture.
        p.Image = New Bitmap(p.Width, p.Height)

        g = Graphics.FromImage(p.Image)

        ' The border is shown first so an empty or failed box stays visible; it is removed only
        ' after a successful draw, and only when bStyleNone is True.
        p.BorderStyle = BorderStyle.FixedSingle

        If FilePath <> "Nothing" Then

            Dim colorkeyindex As Integer
            Dim colorkey As Boolean = False

            ' A ",true" suffix turns on colour keying, e.g. "img\a.png,true" becomes "img\a.png"
            ' with colorkey set; Remove cuts from the last match to the end, so anything after the
            ' suffix is dropped too.
            colorkeyindex = FilePath.LastIndexOf(",true")
            If colorkeyindex > -1 Then
                FilePath = FilePath.Remove(colorkeyindex)
                colorkey = True
            End If

            '画像の描画
            Try
                Dim tmpbmp As Bitmap
                tmpbmp = CType(Image.FromFile(FilePath.Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)
                If colorkey = True Then
                    ' Every pixel matching the colour of pixel (0, 0) becomes fully transparent,
                    ' so the control's background shows through those areas.
                    tmpbmp.MakeTransparent(tmpbmp.GetPixel(0, 0))
                End If
                g.DrawImage(tmpbmp, 0, 0, p.Width, p.Height)
                tmpbmp.Dispose()
                If bStyleNone = True Then p.BorderStyle = BorderStyle.None
            Catch ex As Exception
                MessageBox.Show("指定ファイルを描画できません" & vbNewLine & "ファイルが存在しないか、または破損している可能性があります" & vbNewLine & vbNewLine & "コントロール名：" & p.Name & vbNewLine & "ファイルパス：" & FilePath, "描画エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        g.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the same loading steps as LoadPicture, but leaves the border alone and reports the
    ''' outcome: True only when the file was drawn, and False for the "Nothing" path or any
    ''' exception.
    ''' </summary>
    Public Shared Function PrevLoadPicture(ByVal p As PictureBox, ByVal FilePath As String) As Boolean
        Dim g As Graphics
        p.Refresh()
        p.Image = New Bitmap(p.Width, p.Height)
        g = Graphics.FromImage(p.Image)

        If FilePath <> "Nothing" Then

            Dim colorkeyindex As Integer
            Dim colorkey As Boolean = False

            colorkeyindex = FilePath.LastIndexOf(",true")
            If colorkeyindex > -1 Then
                FilePath = FilePath.Remove(colorkeyindex)
                colorkey = True
            End If

            '画像の描画
            Try
                Dim tmpbmp As Bitmap
                tmpbmp = CType(Image.FromFile(FilePath.Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)
                If colorkey = True Then
                    tmpbmp.MakeTransparent(tmpbmp.GetPixel(0, 0))
                End If
                g.DrawImage(tmpbmp, 0, 0, p.Width, p.Height)
                tmpbmp.Dispose()
                PrevLoadPicture = True
            Catch ex As Exception
                MessageBox.Show("指定ファイルを描画できません" & vbNewLine & "ファイルが存在しないか、または破損している可能性があります" & vbNewLine & vbNewLine & "ファイルパス：" & FilePath, "描画エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                PrevLoadPicture = False
            End Try
        Else
            Return False
        End If

    End Function

    'モノトーン加工(グレースケールのみ)
    Public Shared Function MonotoneEffect(ByVal OrgImg As Image, ByVal EffectMode As Byte) As Bitmap
        'Bitmap型変数の作成
        Dim canvas As New Bitmap(OrgImg.Width, OrgImg.Height)

        'GraphicsオブジェクトとBitmapオブジェクトの生成
        Dim g As Graphics = Graphics.FromImage(canvas)
        ' The source is drawn through the matrix onto a new bitmap of the same size, and the
        ' caller owns the result. GDI+ treats each pixel as a row vector, so output red =
        ' Matrix00·R + Matrix10·G + Matrix20·B. Mode 0 makes every channel 0.4·(R+G+B), so (100,
        ' 50, 0) gives (60, 60, 60), and bright pixels clamp at 255. Any other mode uses sepia
        ' weights, so (100, 50, 0) gives about (78, 69, 54).
        Dim ia As New ImageAttributes()
        Dim cm As New ColorMatrix()

        '0.4RGB編
        If EffectMode = 0 Then
            'R
            cm.Matrix00 = 0.4
            cm.Matrix01 = 0.4
            cm.Matrix02 = 0.4
            'G
            cm.Matrix10 = 0.4
            cm.Matrix11 = 0.4
            cm.Matrix12 = 0.4
            'B
            cm.Matrix20 = 0.4
            cm.Matrix21 = 0.4
            cm.Matrix22 = 0.4
            cm.Matrix33 = 1
            cm.Matrix44 = 1
            '1.00RGB編
        Else
            'R
            cm.Matrix00 = 0.393
            cm.Matrix01 = 0.349
            cm.Matrix02 = 0.272
            'G
            cm.Matrix10 = 0.769
            cm.Matrix11 = 0.686
            cm.Matrix12 = 0.534
            'B
            cm.Matrix20 = 0.189
            cm.Matrix21 = 0.168
            cm.Matrix22 = 0.131
            cm.Matrix33 = 1
            cm.Matrix44 = 1
        End If
        'ColorMatrixオブジェクトの作成
        ia.SetColorMatrix(cm)
        'グレースケール化
        g.DrawImage(OrgImg, New Rectangle(New Point(0, 0), OrgImg.Size), 0, 0, OrgImg.Width, OrgImg.Height, GraphicsUnit.Pixel, ia)

        Return canvas
    End Function

    Public Shared Sub FadeOut(ByVal p As PictureBox, ByVal FadedImg As Image, ByVal FadedMode As Short)
        ' CreateGraphics paints on the control's screen surface, so these frames are not kept in
        ' p.Image and disappear when the control repaints.
        Dim g As Graphics = p.CreateGraphics()
        Dim w As Integer = p.Width
        Dim h As Integer = p.Height
        Dim img As Image = FadedImg
        Dim i As Integer
        ' i runs from 9 down to 0, giving alpha 0.9, 0.8 … 0.0. That is ten frames 50 ms apart,
        ' about half a second during which the calling thread is blocked.
        For i = 9 To 0 Step -1
            Console.WriteLine(i * 0.1F)
            DrawFadedImage(g, img, i * 0.1F, w, h, FadedImg, FadedMode)
            System.Threading.Thread.Sleep(50)
        Next
        ' img and FadedImg are the same object, so the caller's image is disposed here and must
        ' not be used afterwards.
        img.Dispose()
        g.Dispose()
    End Sub

    Public Shared Sub DrawFadedImage(ByVal g As Graphics, ByVal img As Image, ByVal alpha As Single, ByVal p_Width As Integer, ByVal p_Height As Integer, ByVal FadedImg As Image, ByVal FadedMode As Short)
        ' Each frame is built off-screen and copied to g in one call. The backdrop is the sepia
        ' version of FadedImg in mode 0 and plain black otherwise, and img is drawn over it at the
        ' given opacity, so at alpha 0.0 only the backdrop remains.
        Dim dummy As New Bitmap(p_Width, p_Height)
        Dim dummy_Gr As Graphics = Graphics.FromImage(dummy)

        If FadedMode = 0 Then
            dummy_Gr.DrawImage(MonotoneEffect(FadedImg, 1), 0, 0, p_Width, p_Height)
        Else
            dummy_Gr.Clear(Color.Black)
        End If

        Dim cm As New ColorMatrix
        cm.Matrix00 = 1
        cm.Matrix11 = 1
        cm.Matrix22 = 1
        ' Matrix33 scales each pixel's alpha, so alpha 0.3 draws an opaque pixel at roughly 30 %
        ' opacity.
        cm.Matrix33 = alpha
        cm.Matrix44 = 1
        Dim ia As New ImageAttributes
        ia.SetColorMatrix(cm)

        dummy_Gr.DrawImage(img, New Rectangle(0, 0, p_Width, p_Height), 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, ia)
        g.DrawImage(dummy, 0, 0)
        dummy_Gr.Dispose()
        dummy.Dispose()
    End Sub

    Public Shared Sub DrawBackColor(ByVal p As PictureBox)
        Dim g As Graphics

        ' The image is replaced with a new bitmap of the control's current size, filled entirely
        ' with black.
        p.Image = New Bitmap(p.Width, p.Height)
        g = Graphics.FromImage(p.Image)

        Dim p_BGRect As New RectangleF(0, 0, p.Width, p.Height)
        g.FillRectangle(Brushes.Black, p_BGRect)
        g.Dispose()

    End Sub

End Class
