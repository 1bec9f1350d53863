' Plays background music, sound effects and voice clips through the Windows MCI string interface,
' using one device alias per channel, so each channel holds only one file at a time. Each Play
' call stops and closes its own alias before opening the new file, then applies that channel's
' volume from the shared ProjectSetting. Effect and voice playback start a polling timer that
' closes the alias once MCI reports it stopped, clearing the public playing flag that the Stop
' methods rely on. The literal path "Nothing" means no sound and is silently ignored.
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Threading
Imports System.Media

Imports Mjlite_dt.MUSCommon
Imports Mjlite_dt.BgmManage
Imports Mjlite_dt.FormKeyHook
Imports Mjlite_dt.SoundManage
Imports Mjlite_dt.GlobalPlan


Public Class MciSound
    ''' <summary>
    ''' Volume levels and the voice on/off switch are read from this object at each call, so changes
    ''' to it take effect on the next play or SetVolume call.
    ''' </summary>
    Private ps As ProjectSetting

    Private WithEvents BGMLoopTimer As New System.Windows.Forms.Timer

    Private WithEvents SEPlayCheckTimer As New System.Windows.Forms.Timer
    Private WithEvents VoicePlayCheckTimer As New System.Windows.Forms.Timer

    ''' <summary>
    ''' These flags decide whether stop and close commands are sent; they are True only while the
    ''' alias is open.
    ''' </summary>
    Public BGMPlaying As Boolean = False
    Public SEPlaying As Boolean = False
    Public VoicePlaying As Boolean = False

#Region "宣言"
    ''' <summary>
    ''' ANSI MCI entry point. It returns 0 on success, and a supplied return buffer receives the
    ''' reply to status queries.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
#End Region

    Public Sub New(ByVal pSetting As ProjectSetting)

        ps = pSetting

        ' The effect timer keeps the Windows Forms default interval, since only the voice timer's
        ' interval is set here.
        SEPlayCheckTimer.Enabled = False
        VoicePlayCheckTimer.Enabled = False

        BGMLoopTimer.Interval = 1000
        VoicePlayCheckTimer.Interval = 1000

    End Sub


    Public Sub BGM_Play(ByVal FilePath As String, Optional Looping As Boolean = True)

        BGM_Stop()

        If Not FilePath = "Nothing" Then
            Dim RetValue As Integer
            ' Every channel uses the mpegvideo device type, and the quotes around the path allow
            ' spaces in it.
            RetValue = mciSendString(String.Format("open ""{0}"" type mpegvideo alias BGM", FilePath), "", 0, 0)
            If RetValue = 0 Then
                If Looping Then
                    mciSendString("play BGM repeat", "", 0, 0)
                Else
                    mciSendString("play BGM", "", 0, 0)
                End If
                BGMPlaying = True
                ' Volume is set only after a successful open and play; it is not applied when the
                ' open fails.
                BGM_SetVolume()
            Else
                ' After a failed open the flag stays False, so a later BGM_Stop sends nothing.
                MessageBox.Show("指定ファイルを再生できません" & vbCrLf & "ファイルが存在しないか、または破損している可能性があります" & vbCrLf & vbCrLf & "ファイルパス：" & FilePath,
                                "再生エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Public Sub BGM_SetVolume()
        mciSendString("setaudio BGM volume to " & ps.BGMVolume, "", 0, 0)
    End Sub

    Public Sub BGM_Stop()
        If BGMPlaying = True Then
            mciSendString("stop BGM", "", 0, 0)
            mciSendString("close BGM", "", 0, 0)
            BGMPlaying = False
        End If
    End Sub

    Public Sub SE_Play(ByVal FilePath As String)
        SE_Stop()

        If Not FilePath = "Nothing" Then
            Dim RetValue As Integer
            RetValue = mciSendString(String.Format("open ""{0}"" type mpegvideo alias SE", FilePath), "", 0, 0)
            If RetValue = 0 Then
                mciSendString("play SE", "", 0, 0)
                SEPlaying = True
                SE_SetVolume()
                ' The timer releases the alias once the effect finishes, so a completed effect
                ' does not keep the device open until the next SE_Play.
                SEPlayCheckTimer.Enabled = True
            Else
                MessageBox.Show("指定ファイルを再生できません" & vbCrLf & "ファイルが存在しないか、または破損している可能性があります" & vbCrLf & vbCrLf & "ファイルパス：" & FilePath,
                                "再生エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    Public Sub SE_SetVolume()
        mciSendString("setaudio SE volume to " & ps.SEVolume, "", 0, 0)
    End Sub

    Public Sub SE_Stop()
        If SEPlaying = True Then
            SEPlayCheckTimer.Enabled = False
            mciSendString("stop SE", "", 0, 0)
            mciSendString("close SE", "", 0, 0)
            SEPlaying = False
        End If
    End Sub

    Private Sub SEPlayCheckTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SEPlayCheckTimer.Tick
        ' The reply buffer is pre-filled with 255 null characters, and the nulls are stripped
        ' afterwards, leaving only the mode word, such as "playing" or "stopped".
        Dim Mode As String = New String(Chr(0), 255)
        Dim LimitedMode As String
        mciSendString("status SE mode", Mode, Len(Mode), 0)
        LimitedMode = Replace(Mode, Chr(0), "")
        Debug.Print(LimitedMode)
        If LimitedMode = "stopped" Then
            SEPlayCheckTimer.Enabled = False
            mciSendString("close SE", "", 0, 0)
            SEPlaying = False

        End If
    End Sub

    Public Sub Voice_Play(ByVal FilePath As String)

        ' With voice disabled, the call returns at once without stopping a voice that is already
        ' playing.
        If ps.VC_OptCheck Then

            Voice_Stop()

            If Not FilePath = "Nothing" Then
                Dim RetValue As Integer
                RetValue = mciSendString(String.Format("open ""{0}"" type mpegvideo alias Voice", FilePath), "", 0, 0)
                If RetValue = 0 Then
                    mciSendString("play Voice", "", 0, 0)
                    VoicePlaying = True
                    Voice_SetVolume()
                    VoicePlayCheckTimer.Enabled = True
                Else
                    MessageBox.Show("指定ファイルを再生できません" & vbCrLf & "ファイルが存在しないか、または破損している可能性があります" & vbCrLf & vbCrLf & "ファイルパス：" & FilePath,
                                    "再生エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        End If

    End Sub

    Public Sub Voice_SetVolume()
        mciSendString("setaudio Voice volume to " & ps.VoiceVolume, "", 0, 0)
    End Sub

    Public Sub Voice_Stop()
        If VoicePlaying = True Then
            VoicePlayCheckTimer.Enabled = False
            mciSendString("stop Voice", "", 0, 0)
            mciSendString("close Voice", "", 0, 0)
            VoicePlaying = False
        End If
    End Sub

    ''' <summary>
    ''' Same polling as the effect timer, once per second, for the voice alias.
    ''' </summary>
    Private Sub VoicePlayCheckTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles VoicePlayCheckTimer.Tick
        Dim Mode As String = New String(Chr(0), 255)
        Dim LimitedMode As String
        mciSendString("status Voice mode", Mode, Len(Mode), 0)
        LimitedMode = Replace(Mode, Chr(0), "")
        Debug.Print(LimitedMode)
        If LimitedMode = "stopped" Then
            VoicePlayCheckTimer.Enabled = False
            mciSendString("close Voice", "", 0, 0)
            VoicePlaying = False
        End If
    End Sub

End Class
