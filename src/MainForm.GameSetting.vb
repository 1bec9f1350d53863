' Writes a game's settings into a keyed text file inside a Temp subfolder of the build folder,
' passes it to Crypto.Encryption, and then does the same for a serialized user settings file
' before removing the Temp folder. BuildGameSetting writes a "<tittle>" section, then an optional
' "<level_select>" section, then one block per character through an overload that shares the open
' writer. The three WriteLineCharNSetting helpers fill in the per-character button lines of the
' level select section. Every value comes from ps, and the Boolean options decide which lines
' appear.
Imports System.IO
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Variable"
    ''' <summary>
    ''' Kept on the form, so each build overwrites the fields assigned below. Any field not assigned
    ''' there keeps whatever it held before.
    ''' </summary>
    Private us As New UserSetting
#End Region

#Region "Game Setting Info Generate"
    ''' <summary>
    ''' Writes each value as "key;value" on its own line. A Boolean joined with &amp; becomes "True"
    ''' or "False", so the text reads the same as the options. The writer must be closed before
    ''' encrypting, and both encrypted files must exist before the Temp folder is deleted.
    ''' </summary>
    Private Sub BuildGameSetting(ByVal BuildFolderPath As String)
        ' Both plain files are written here and then encrypted into BuildFolderPath itself under
        ' the same names.
        Dim TempFolder As String = BuildFolderPath & "\Temp"
        Dim sw As System.IO.StreamWriter
        Dim Charlc As Integer

        'Temp Folder生成
        My.Computer.FileSystem.CreateDirectory(TempFolder)
        ' Append is False, so any leftover GameSetting.dat in Temp is overwritten rather than
        ' extended. Encoding.Default is the system's ANSI code page.
        sw = New StreamWriter(TempFolder & "\GameSetting.dat", False, System.Text.Encoding.Default)

        With sw
            'Title情報の記述
            .WriteLine("<tittle>")
            .WriteLine("version_info;" & ps.VersionInfo)
            .WriteLine("tittle_txt;" & ps.TittleText)
            .WriteLine("icon_img;" & GetFileName(ps.IconImg, False))
            .WriteLine("tittle_img;" & GetFileName(ps.TittleImg, False))
            .WriteLine("pr_img;" & GetFileName(ps.PRImg, False))
            .WriteLine("start_img;" & GetFileName(ps.StartBtnImg, False))
            ' The literal string "Nothing" marks an unset rollover image, and the normal button
            ' image is reused in its place. The exit and extra buttons follow the same rule.
            If ps.StartRolloverImg = "Nothing" Then
                .WriteLine("st_rollover_img;" & GetFileName(ps.StartBtnImg, False))
            Else
                .WriteLine("st_rollover_img;" & GetFileName(ps.StartRolloverImg, False))
            End If
            .WriteLine("st_btn_left;" & ps.StartBtnLeft)
            .WriteLine("st_btn_top;" & ps.StartBtnTop)
            .WriteLine("exit_img;" & GetFileName(ps.ExitBtnImg, False))
            If ps.ExitRolloverImg = "Nothing" Then
                .WriteLine("ex_rollover_img;" & GetFileName(ps.ExitBtnImg, False))
            Else
                .WriteLine("ex_rollover_img;" & GetFileName(ps.ExitRolloverImg, False))
            End If
            .WriteLine("ex_btn_left;" & ps.ExitBtnLeft)
            .WriteLine("ex_btn_top;" & ps.ExitBtnTop)
            ' The extra button lines appear only when T_OptCheck1 is on, and the same flag is
            ' written later as "extra;".
            If ps.T_OptCheck1 Then
                .WriteLine("extra_img;" & GetFileName(ps.ExtraBtnImg, False))
                If ps.ExtraRolloverImg = "Nothing" Then
                    .WriteLine("et_rollover_img;" & GetFileName(ps.ExtraBtnImg, False))
                Else
                    .WriteLine("et_rollover_img;" & GetFileName(ps.ExtraRolloverImg, False))
                End If
                .WriteLine("et_btn_left;" & ps.ExtraBtnLeft)
                .WriteLine("et_btn_top;" & ps.ExtraBtnTop)
            End If
            .WriteLine("btn_width;" & ps.T_BtnWidth)
            .WriteLine("btn_height;" & ps.T_BtnHeight)
            .WriteLine("play_mode;" & ps.PlayMode)
            ' Without activation, level select is always written as False. With it, the value is
            ' the inverse of CS_OptCheck1.
            If ActivationFlag = True Then
                .WriteLine("lv_select;" & Not ps.CS_OptCheck1)
            Else
                .WriteLine("lv_select;" & False)
            End If
            .WriteLine("lv_count;" & ps.CharCount)
            .WriteLine("extra;" & ps.T_OptCheck1)
            .WriteLine("voice;" & ps.VC_OptCheck)
            .WriteLine("tittle_bgm;" & GetFileName(ps.TittleBGM, True))
            .WriteLine("tittle_se;" & GetFileName(ps.TittleSE, True))
            .WriteLine("staffroll_mode;" & ps.StaffrollMode)
            .WriteLine("staffroll_msg;" & ps.StaffrollMsg)
            .WriteLine("staffroll_bgm;" & GetFileName(ps.SR_BGM, True))
            ' trial_mode is the inverse of ActivationFlag, so an unactivated build is marked as a
            ' trial.
            If ActivationFlag = True Then
                .WriteLine("trial_mode;" & False)
            Else
                .WriteLine("trial_mode;" & True)
            End If
            .WriteLine("resol_width;" & ps.Resol_Width)
            .WriteLine("resol_height;" & ps.Resol_Height)
            .WriteLine("</tittle>")
            .WriteLine("")

            ' This section is written only under the same conditions that make lv_select True, and
            ' also only when PlayMode is 0. With PlayMode 1, lv_select can still say True but no
            ' section follows.
            If ActivationFlag = True Then
                If ps.PlayMode = 0 And ps.CS_OptCheck1 = False Then
                    .WriteLine("<level_select>")
                    .WriteLine("bg_img;" & GetFileName(ps.CS_BGImg, False))
                    .WriteLine("bgcolor_a;" & ps.CS_BGColorA)
                    .WriteLine("bgcolor_r;" & ps.CS_BGColorR)
                    .WriteLine("bgcolor_g;" & ps.CS_BGColorG)
                    .WriteLine("bgcolor_b;" & ps.CS_BGColorB)
                    ' The blocks build up, so a count of 2 writes the e_ lines and then the n_
                    ' lines. A count outside 1 to 3 writes no character button lines, yet lv_count
                    ' still records it.
                    Select Case ps.CharCount
                        Case 1
                            WriteLineChar1Setting(sw)
                        Case 2
                            WriteLineChar1Setting(sw)
                            WriteLineChar2Setting(sw)
                        Case 3
                            WriteLineChar1Setting(sw)
                            WriteLineChar2Setting(sw)
                            WriteLineChar3Setting(sw)
                    End Select
                    .WriteLine("btn_width;" & ps.CS_BtnWidth)
                    .WriteLine("btn_height;" & ps.CS_BtnHeight)
                    ' CS_OptCheck2 turns the info and decision pictures off. Their geometry is
                    ' skipped here, and the same flag controls the image lines in each character
                    ' helper.
                    If ps.CS_OptCheck2 = False Then
                        .WriteLine("info_pic_left;" & ps.IntroLeft)
                        .WriteLine("info_pic_top;" & ps.IntroTop)
                        .WriteLine("info_pic_width;" & ps.IntroWidth)
                        .WriteLine("info_pic_height;" & ps.IntroHeight)
                        .WriteLine("decid_pic_left;" & ps.DecidLeft)
                        .WriteLine("decid_pic_top;" & ps.DecidTop)
                        .WriteLine("decid_pic_width;" & ps.DecidWidth)
                        .WriteLine("decid_pic_height;" & ps.DecidHeight)
                    End If
                    If ps.CS_OptCheck3 = False Then
                        .WriteLine("msg_frame_img;" & GetFileName(ps.CS_FrameImg, False))
                        ' When CS_BgOptCheck is on, the alpha is reduced to two levels: any
                        ' nonzero value, for example 255 or 30, is written as 150, and 0 stays 0.
                        ' When it is off, the stored alpha is written as is.
                        If ps.CS_BgOptCheck = True Then
                            If ps.CS_MsgWndBGColorA <> 0 Then
                                .WriteLine("msgwnd_bgcolor_a;" & 150)
                            Else
                                .WriteLine("msgwnd_bgcolor_a;" & 0)
                            End If
                        Else
                            .WriteLine("msgwnd_bgcolor_a;" & ps.CS_MsgWndBGColorA)
                        End If
                        .WriteLine("msgwnd_bgcolor_r;" & ps.CS_MsgWndBGColorR)
                        .WriteLine("msgwnd_bgcolor_g;" & ps.CS_MsgWndBGColorG)
                        .WriteLine("msgwnd_bgcolor_b;" & ps.CS_MsgWndBGColorB)
                        .WriteLine("msgwnd_fcolor_a;" & ps.CS_FontColorA)
                        .WriteLine("msgwnd_fcolor_r;" & ps.CS_FontColorR)
                        .WriteLine("msgwnd_fcolor_g;" & ps.CS_FontColorG)
                        .WriteLine("msgwnd_fcolor_b;" & ps.CS_FontColorB)
                        .WriteLine("msgwnd_shadow_color_a;" & ps.CS_ShadowColorA)
                        .WriteLine("msgwnd_shadow_color_r;" & ps.CS_ShadowColorR)
                        .WriteLine("msgwnd_shadow_color_g;" & ps.CS_ShadowColorG)
                        .WriteLine("msgwnd_shadow_color_b;" & ps.CS_ShadowColorB)
                        .WriteLine("msgwnd_left;" & ps.CS_MsgWndLeft)
                        .WriteLine("msgwnd_top;" & ps.CS_MsgWndTop)
                        .WriteLine("msgwnd_width;" & ps.CS_MsgWndWidth)
                        .WriteLine("msgwnd_height;" & ps.CS_MsgWndHeight)
                    End If
                    .WriteLine("font_style;" & ps.CS_FontStyle)
                    .WriteLine("msgwnd_shadow_opt;" & ps.CS_ShadowOpt)
                    ' The enabled flags are the inverses of the options that hid the matching
                    ' lines above, so a reader knows which of those keys to expect.
                    .WriteLine("info_pic_enabled;" & Not ps.CS_OptCheck2)
                    .WriteLine("msgwnd_enabled;" & Not ps.CS_OptCheck3)
                    .WriteLine("lv_select_bgm;" & GetFileName(ps.CS_BGM, True))
                    .WriteLine("lv_select_se;" & GetFileName(ps.CS_SE, True))
                    ' Reads indexes 0 to 2, so CS_ZOrder needs at least three entries. Output
                    ' looks like "select_btn_zorder;2,0,1".
                    .WriteLine("select_btn_zorder;" & ps.CS_ZOrder(0) & "," & ps.CS_ZOrder(1) & "," & ps.CS_ZOrder(2))
                    .WriteLine("mono_effect;" & ps.CS_OptCheck4)
                    .WriteLine("btn_visible;" & Not ps.CS_OptCheck5)
                    .WriteLine("</level_select>")
                    .WriteLine("")
                End If
            End If

            ' Calls the overload once per character, from index 0 to CharCount - 1, on the same
            ' open writer, so its lines follow the sections above. When CharCount is 0 or less,
            ' nothing is written.
            For Charlc = 0 To ps.CharCount - 1
                Call BuildGameSetting(Charlc, sw)
            Next

            ' Closing flushes the buffered text to disk, which must happen before
            ' Crypto.Encryption reads the file just below.
            .Close()
        End With

        'GameSetting.datの暗号化
        Call Crypto.Encryption(TempFolder & "\GameSetting.dat", BuildFolderPath, "GameSetting.dat", CryptoKey, False)

        'UserSetting退避
        us.VersionInfo = ps.VersionInfo
        ' Copies the current volume and message speed for the user settings file. ScreenMode is
        ' always reset to 0, whatever the current value is.
        us.BGMVolume = ps.BGMVolume
        us.SEVolume = ps.SEVolume
        us.VoiceVolume = ps.VoiceVolume
        us.ScreenMode = 0
        us.MsgSpeed = ps.MsgSpeed
        ' Serialized into Temp first, like GameSetting.dat, so the encryption step writes the
        ' final file into BuildFolderPath.
        Call XmlSerialize.U_Serialize(TempFolder & "\UserSetting.dat", us)
        Call Crypto.Encryption(TempFolder & "\UserSetting.dat", BuildFolderPath, "UserSetting.dat", CryptoKey, False)

        'Tempフォルダーの削除
        My.Computer.FileSystem.DeleteFile(TempFolder & "\GameSetting.dat")
        My.Computer.FileSystem.DeleteFile(TempFolder & "\UserSetting.dat")
        ' DeleteAllContents also removes anything else left in Temp, so the two DeleteFile calls
        ' above only clear the known files first.
        My.Computer.FileSystem.DeleteDirectory(TempFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    ''' <summary>
    ''' Writes the first character's e_ prefixed lines into the open level select section. Which
    ''' lines appear depends on the same CS_OptCheck2, CS_OptCheck3 and VC_OptCheck flags used by
    ''' the caller, so keys and flags stay consistent.
    ''' </summary>
    Private Sub WriteLineChar1Setting(ByRef sw As StreamWriter)
        With sw
            .WriteLine("e_btn_img;" & GetFileName(ps.Char1BtnImg, False))
            ' The string "Nothing" falls back to the character's normal button image.
            If ps.Char1RolloverImg = "Nothing" Then
                .WriteLine("e_rollover_img;" & GetFileName(ps.Char1BtnImg, False))
            Else
                .WriteLine("e_rollover_img;" & GetFileName(ps.Char1RolloverImg, False))
            End If
            ' The intro and decision images are written only while the info picture is enabled.
            ' The message line is written only while the message window is enabled, and the voice
            ' line only when voices are on.
            If ps.CS_OptCheck2 = False Then
                .WriteLine("easy_img;" & GetFileName(ps.Char1IntroImg, False))
                .WriteLine("e_decid_img;" & GetFileName(ps.Char1DecidImg, False))
            End If
            If ps.CS_OptCheck3 = False Then
                .WriteLine("easy_msg;" & ps.Char1Msg)
            End If
            If ps.VC_OptCheck = True Then
                .WriteLine("easy_voice;" & GetFileName(ps.Char1Voice, True))
            End If
            .WriteLine("e_btn_left;" & ps.Char1BtnLeft)
            .WriteLine("e_btn_top;" & ps.Char1BtnTop)
        End With
    End Sub

    ''' <summary>
    ''' Same layout as the first character, using the Char2 values with n_ and normal_ keys. It is
    ''' written only when CharCount is 2 or 3.
    ''' </summary>
    Private Sub WriteLineChar2Setting(ByRef sw As StreamWriter)
        With sw
            .WriteLine("n_btn_img;" & GetFileName(ps.Char2BtnImg, False))
            If ps.Char2RolloverImg = "Nothing" Then
                .WriteLine("n_rollover_img;" & GetFileName(ps.Char2BtnImg, False))
            Else
                .WriteLine("n_rollover_img;" & GetFileName(ps.Char2RolloverImg, False))
            End If
            If ps.CS_OptCheck2 = False Then
                .WriteLine("normal_img;" & GetFileName(ps.Char2IntroImg, False))
                .WriteLine("n_decid_img;" & GetFileName(ps.Char2DecidImg, False))
            End If
            If ps.CS_OptCheck3 = False Then
                .WriteLine("normal_msg;" & ps.Char2Msg)
            End If
            If ps.VC_OptCheck = True Then
                .WriteLine("normal_voice;" & GetFileName(ps.Char2Voice, True))
            End If
            .WriteLine("n_btn_left;" & ps.Char2BtnLeft)
            .WriteLine("n_btn_top;" & ps.Char2BtnTop)
        End With
    End Sub

    ''' <summary>
    ''' Same layout again, using the Char3 values with h_ and hard_ keys. It is written only when
    ''' CharCount is 3.
    ''' </summary>
    Private Sub WriteLineChar3Setting(ByRef sw As StreamWriter)
        With sw
            .WriteLine("h_btn_img;" & GetFileName(ps.Char3BtnImg, False))
            If ps.Char3RolloverImg = "Nothing" Then
                .WriteLine("h_rollover_img;" & GetFileName(ps.Char3BtnImg, False))
            Else
                .WriteLine("h_rollover_img;" & GetFileName(ps.Char3RolloverImg, False))
            End If
            If ps.CS_OptCheck2 = False Then
                .WriteLine("hard_img;" & GetFileName(ps.Char3IntroImg, False))
                .WriteLine("h_decid_img;" & GetFileName(ps.Char3DecidImg, False))
            End If
            If ps.CS_OptCheck3 = False Then
                .WriteLine("hard_msg;" & ps.Char3Msg)
            End If
            If ps.VC_OptCheck = True Then
                .WriteLine("hard_voice;" & GetFileName(ps.Char3Voice, True))
            End If
            .WriteLine("h_btn_left;" & ps.Char3BtnLeft)
            .WriteLine("h_btn_top;" & ps.Char3BtnTop)
        End With
    End Sub

#End Region

End Class
