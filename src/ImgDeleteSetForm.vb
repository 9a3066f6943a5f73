''' <summary>
''' A dialog that lets the caller choose one of three stand positions, coded as the strings "0"
''' (CenterPos), "1" (LeftPos) and "2" (RightPos). The caller sets StandPos before showing the form,
''' and Load checks the matching radio button. OK turns the checked button back into a code, stores
''' it in StandPos, sets OkBtnClickFlag and closes. Cancel closes without touching either value, so
''' the caller should read StandPos only when the flag is True.
''' </summary>
Public Class ImgDeleteSetForm
    ' ========================================================================
    '   プロパティ
    ' ========================================================================
    ' 削除したいイメージの立ち位置を取得・設定する
    Private _StandPos As String
    Public Property StandPos() As String
        Get
            Return Me._StandPos
        End Get
        Set(ByVal value As String)
            Me._StandPos = value
        End Set
    End Property

    ' OKボタンがクリックされたかを返す
    Private _OkBtnClickFlag As Boolean
    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return Me._OkBtnClickFlag
        End Get
    End Property

    ' ========================================================================
    '   フォームロード時に実行される
    ' ========================================================================
    Private Sub ImgDeleteSetForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on load so that closing by Cancel or the window's close box reports False.
        Me._OkBtnClickFlag = False

        ' デフォルトの立ち位置を選択
        Select Case Me._StandPos
            ' Any other value, including Nothing, matches no case, so this code checks no button.
            Case "0"
                Me.CenterPos.Checked = True

            Case "1"
                Me.LeftPos.Checked = True

            Case "2"
                Me.RightPos.Checked = True

        End Select
    End Sub

    ' ========================================================================
    '   OKボタンがクリックされた場合に実行される
    ' ========================================================================
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click

        ' ラジオボタンの選択状況から立ち位置を取得する
        If Me.CenterPos.Checked = True Then
            Me._StandPos = "0"

        ElseIf Me.LeftPos.Checked = True Then
            Me._StandPos = "1"

        Else
            Me._StandPos = "2"

        End If

        ' OK is the only place the flag becomes True.
        Me._OkBtnClickFlag = True
        Me.Close()

    End Sub

    ' ========================================================================
    '   キャンセルボタンがクリックされた場合に実行される
    ' ========================================================================
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' StandPos keeps the value the caller set, and the flag stays False.
        Me.Close()
    End Sub

End Class
