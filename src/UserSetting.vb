''' <summary>
''' Holds user preferences as public fields: a version number, the volumes for BGM, sound effects
''' and voice, the screen mode, the message speed, and options for converting romaji input to
''' hiragana.
''' </summary>
Public Class UserSetting
    Public VersionInfo As Integer

    '音量関連
    Public BGMVolume As Integer
    Public SEVolume As Integer
    Public VoiceVolume As Integer

    '画面モード
    Public ScreenMode As Short

    'メッセージ速度
    Public MsgSpeed As Integer

    'ローマ字入力→ひらがな自動変換設定
    Public RomanOpt_Si As Short
    Public RomanOpt_Zi As Short
    Public RomanOpt_Ti As Short
    Public RomanOpt_Tu As Short
    Public RomanOpt_Hu As Short
    Public RomanOpt_N As Short
    Public RomanOpt_Sya As Short
    Public RomanOpt_Zya As Short
    Public RomanOpt_Tya As Short
    Public RomanOpt_Lx As Short
End Class
