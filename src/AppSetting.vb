''' <summary>
''' プログラム自体の設定。暗号化したXMLとしてLocalApplicationData\Maketype_dt\AppSetting.datに保存され、
''' 起動時に読み込まれる（MainForm_Load、SaveAppSetting）。
''' </summary>
Public Class AppSetting
    Public CurrentPrjFilePath As String                         '最後に開いた（保存した）プロジェクトファイルのパス
    Public CurrentRefFolderPath As String                       '問題ファイルの読込・書出に最後に使ったフォルダのパス
    ''' <summary>
    ''' ImageSetForm offers this FilterIndex again and stores the one chosen; OpenFileDialog counts
    ''' filters from 1.
    ''' </summary>
    Public ImgFilterIndex As Integer                            '画像選択ダイアログのファイルの種類
    ''' <summary>
    ''' The same one-based FilterIndex, for sound dialogs.
    ''' </summary>
    Public SoundFilterIndex As Integer                          'サウンド選択ダイアログのファイルの種類
    Public UserInfo As String                                   'ライセンス認証情報（ユーザー名＋ライセンスキー）
End Class
