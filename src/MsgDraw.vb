''' <summary>
''' Draws a message into a window picture box: the frame picture stretched to the box, then the
''' text at MW_Margin from the top-left corner, wrapped at the box's width less both margins. The
''' box's BackColor shows through where neither covers it.
''' </summary>
Public Class MsgDraw
    Public fnt As Font                  '描画に使用するフォント
    Public FontColor As Color           '文字色
    Public ShadowColor As Color         '影の色
    Public ShadowOpt As Boolean         '影を描画するか
    Public MW_Margin As Integer         'ウィンドウ四隅からの間隔（マージン）
    Public MW_Drawing As Boolean        '文字送り描画中フラグ
    Public MW_Cancel As Boolean         '文字送り中断（全文表示）要求フラグ
    Public WithEvents DrawMsgTimer As New Timer

    Private MsgPic As PictureBox        '描画先のピクチャーボックス
    Private FrmPic As PictureBox        'フレーム画像を保持するピクチャーボックス
    Private DrawStr As String           '文字送り中の文字列（折り返し済み）
    Private DrawPos As Integer          '文字送りで描画済みの文字数

    Public Sub New(ByVal pic As PictureBox, ByVal framePic As PictureBox)
        MsgPic = pic
        FrmPic = framePic
        ' No caller sets the interval: one character every 50 ms.
        DrawMsgTimer.Interval = 50
    End Sub

    '文字列を一度に描画
    Public Sub DrawMsgStr(ByVal str As String)
        DrawMsg(WrapStr(str))
    End Sub

    '文字列をDrawMsgTimerのTickごとに１文字ずつ描画
    Public Sub DrawMsgChar(ByVal str As String)
        ' Script and win/lose texts come straight from the project, so the markers are converted
        ' here. The whole text is wrapped first, so the lines do not move while it is typed out.
        DrawStr = WrapStr(CarriageReturnConv(str))
        DrawPos = 0
        MW_Cancel = False
        MW_Drawing = True
        DrawMsg("")
        DrawMsgTimer.Enabled = True
    End Sub

    '文字送りタイマー
    Private Sub DrawMsgTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawMsgTimer.Tick
        DrawPos += 1
        '改行は１文字として扱う
        If DrawPos < DrawStr.Length AndAlso DrawStr.Chars(DrawPos - 1) = vbCr Then DrawPos += 1
        ' MW_Cancel (a click or Enter) shows the rest at once.
        If MW_Cancel = True Or DrawPos >= DrawStr.Length Then
            DrawPos = DrawStr.Length
            DrawMsgTimer.Enabled = False
            MW_Drawing = False
            MW_Cancel = False
        End If
        DrawMsg(DrawStr.Substring(0, DrawPos))
    End Sub

    '改行マーカーを改行に変換
    Public Function CarriageReturnConv(ByVal str As String) As String
        ' The editor stores a text box's line breaks as <br> (ReplaceCrLf).
        Return str.Replace("<br>", vbCrLf)
    End Function

    'フレーム画像と文字列（影付き）の描画
    Private Sub DrawMsg(ByVal s As String)
        Dim g As Graphics
        With MsgPic
            .Image = New Bitmap(.Size.Width, .Size.Height)
            g = Graphics.FromImage(.Image)
            g.DrawImage(FrmPic.Image, 0, 0, .Width, .Height)
            If ShadowOpt = True Then TextRenderer.DrawText(g, s, fnt, New Point(MW_Margin + 1, MW_Margin + 1), ShadowColor, TextFormatFlags.NoPrefix)
            TextRenderer.DrawText(g, s, fnt, New Point(MW_Margin, MW_Margin), FontColor, TextFormatFlags.NoPrefix)
            g.Dispose()
        End With
    End Sub

    '描画幅（ピクチャーボックスの幅から両側のマージンを除いた幅）を超える行を折り返す
    Private Function WrapStr(ByVal str As String) As String
        Dim DrawSize_Width As Integer = MsgPic.Width - MW_Margin * 2
        Dim line As String = ""     '現在の行
        Dim ret As String = ""
        For Each c As Char In str
            If c = vbCr Or c = vbLf Then
                line = ""
            Else
                If line <> "" AndAlso TextRenderer.MeasureText(line & c, fnt, New Size, TextFormatFlags.NoPrefix).Width > DrawSize_Width Then
                    ret &= vbCrLf
                    line = ""
                End If
                line &= c
            End If
            ret &= c
        Next
        Return ret
    End Function
End Class
