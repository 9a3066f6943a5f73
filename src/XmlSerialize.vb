Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' 各設定クラスをXMLファイルへ書き出し、XMLファイルから読み込む。
''' 書き出しはすべてUTF-8で行う（MainForm.CheckFileUpdatingは保存済みのプロジェクトファイルと
''' P_Serializeの出力をUTF-8として読み、文字列のまま比較する）。
''' </summary>
Public Module XmlSerialize

    'アプリケーション設定を書き出す
    Public Sub A_Serialize(ByVal path As String, ByVal aps As AppSetting)
        ' Every writer goes through WriteXml, which overwrites the file; an error is thrown to the
        ' caller here, unlike in P_Serialize2.
        WriteXml(path, GetType(AppSetting), aps)
    End Sub

    'アプリケーション設定を読み込む
    Public Sub A_DeSerialize(ByVal path As String, ByRef aps As AppSetting)
        ' Deserialize throws if the file's root element does not match the type, and then aps is
        ' left unchanged because the assignment never happens.
        aps = CType(ReadXml(path, GetType(AppSetting)), AppSetting)
    End Sub

    'プロジェクト設定を書き出す
    Public Sub P_Serialize(ByVal path As String, ByVal ps As ProjectSetting)
        WriteXml(path, GetType(ProjectSetting), ps)
    End Sub

    'プロジェクト設定を読み込む
    Public Sub P_DeSerialize(ByVal path As String, ByRef ps As ProjectSetting)
        ps = CType(ReadXml(path, GetType(ProjectSetting)), ProjectSetting)
    End Sub

    'プロジェクト設定を書き出す（保存用）
    '書き出しに失敗した場合はメッセージを表示してTrueを返す
    Public Function P_Serialize2(ByVal path As String, ByVal ps As ProjectSetting) As Boolean
        ' Returns True on failure and False on success; any exception, such as a missing folder or
        ' denied access, is caught and shown.
        Try
            WriteXml(path, GetType(ProjectSetting), ps)
        Catch ex As Exception
            MessageBox.Show("プロジェクトファイルを保存できません" & vbCrLf & "ファイルパス：" & path, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End Try
        Return False
    End Function

    'ユーザー設定を書き出す（ビルドしたゲームのUserSetting.dat）
    Public Sub U_Serialize(ByVal path As String, ByVal us As UserSetting)
        WriteXml(path, GetType(UserSetting), us)
    End Sub

    Private Sub WriteXml(ByVal path As String, ByVal t As Type, ByVal o As Object)
        Dim serializer As New XmlSerializer(t)
        ' False truncates and rewrites the file instead of appending to it; Encoding.UTF8 makes
        ' the writer emit a byte order mark.
        Using sw As New StreamWriter(path, False, System.Text.Encoding.UTF8)
            serializer.Serialize(sw, o)
        End Using
    End Sub

    Private Function ReadXml(ByVal path As String, ByVal t As Type) As Object
        Dim serializer As New XmlSerializer(t)
        ' Reads as UTF-8 to match WriteXml; a byte order mark at the start is honoured.
        Using sr As New StreamReader(path, System.Text.Encoding.UTF8)
            Return serializer.Deserialize(sr)
        End Using
    End Function

End Module
