''' <summary>
''' The player's settings that a build writes as UserSetting.dat beside GameSetting.dat.
''' </summary>
Public Class UserSetting
    Public VersionInfo As Integer
    Public BGMVolume As Integer
    Public SEVolume As Integer
    Public VoiceVolume As Integer
    Public ScreenMode As Short                  '画面の初期モード（0:ウィンドウ 1:フルスクリーン）
    Public MsgSpeed As Integer
End Class
