' Serializes one difficulty's game settings from ps into a text block of key;value lines, wrapped
' in an <easy>, <normal> or <hard> tag, on a StreamWriter supplied by the caller. BuildGameSetting
' is the entry point and writes the keys in a fixed order. It hands the life-image rows to
' WriteLinePLifeImg and WriteLineCLifeImg, and sends voice fields that may hold several files to
' GetFileNameStr. The route list goes through RouteSettingConversion, which calls ReqConversion
' for And/Or requirements. The caller opens and closes the writer, and calls BuildGameSetting once
' for each difficulty index whose block it wants.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one ListBox per difficulty index. BuildGameSetting reads only the item count of
    ''' EventList(i) to bound its route loop, so the array needs an element at each index passed in,
    ''' and the list positions must line up with the inner index of ps.RouteSetting(i).
    ''' </summary>
    Public EventList() As ListBox

#Region "ゲームオーバー画面設定"
    ' ゲームオーバー画像
#End Region

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' i is both the index into every per-difficulty array of ps and the selector of the wrapping
    ''' tag. sw is only written to here, never opened, flushed or closed.
    ''' </summary>
    Private Sub BuildGameSetting(ByVal i As Short, ByRef sw As StreamWriter)
        Dim OptStartTagUse As String = ""
        Dim OptEndTagUse As String = ""

        ' Only 0, 1 and 2 pick a tag. Any other i leaves both tags empty, so the first and last
        ' lines come out blank while the key lines are still written. gameover_img is then skipped
        ' too, because its Select has no Case Else.
        Select Case i
            Case 0
                OptStartTagUse = "<easy>"
                OptEndTagUse = "</easy>"
            Case 1
                OptStartTagUse = "<normal>"
                OptEndTagUse = "</normal>"
            Case 2
                OptStartTagUse = "<hard>"
                OptEndTagUse = "</hard>"
        End Select

        With sw
            .WriteLine(OptStartTagUse)
            .WriteLine("janken_mode;" & ps.JankenMode(i))
            .WriteLine("p_life;" & ps.P_LifeCount(i))
            .WriteLine("c_life;" & ps.C_LifeCount(i))
            .WriteLine("opening;" & ps.Opening(i))
            .WriteLine("event1;" & ps.Event1(i))
            .WriteLine("event2;" & ps.Event2(i))
            .WriteLine("event3;" & ps.Event3(i))
            .WriteLine("event4;" & ps.Event4(i))
            .WriteLine("event5;" & ps.Event5(i))
            .WriteLine("event6;" & ps.Event6(i))
            .WriteLine("event7;" & ps.Event7(i))
            .WriteLine("event8;" & ps.Event8(i))
            .WriteLine("event9;" & ps.Event9(i))
            .WriteLine("event10;" & ps.Event10(i))
            .WriteLine("more;" & ps.MoreOptCheck(i))
            .WriteLine("subending;" & ps.SubEnding(i))
            ' com_face is written as the inverse of MC_OptCheck1. The face-image keys further down
            ' are written only when MC_OptCheck1 is False, so they appear exactly when com_face is
            ' True.
            .WriteLine("com_face;" & Not ps.MC_OptCheck1)
            .WriteLine("event_bgm;" & ps.MC_OptCheck2)
            .WriteLine("hidecontrol;" & ps.MC_OptCheck3)
            .WriteLine("event_img_copy;" & ps.MC_OptCheck4)
            ' Every file field goes through GetFileName: image keys pass False as the second
            ' argument and sound keys pass True.
            .WriteLine("msg_frame_img;" & GetFileName(ps.MC_FrameImg, False))
            ' With MC_BgOptCheck set, the stored alpha collapses to two values: any non-zero alpha
            ' becomes 150 and zero stays 0. For example, a stored 40 is written as 150. Without
            ' the option, the stored alpha is written unchanged.
            If ps.MC_BgOptCheck Then
                If ps.MC_MsgWndBGColorA <> 0 Then
                    .WriteLine("msgwnd_bgcolor_a;" & 150)
                Else
                    .WriteLine("msgwnd_bgcolor_a;" & 0)
                End If
            Else
                .WriteLine("msgwnd_bgcolor_a;" & ps.MC_MsgWndBGColorA)
            End If
            .WriteLine("msgwnd_bgcolor_r;" & ps.MC_MsgWndBGColorR)
            .WriteLine("msgwnd_bgcolor_g;" & ps.MC_MsgWndBGColorG)
            .WriteLine("msgwnd_bgcolor_b;" & ps.MC_MsgWndBGColorB)
            .WriteLine("msgwnd_fcolor_a;" & ps.MC_FontColorA)
            .WriteLine("msgwnd_fcolor_r;" & ps.MC_FontColorR)
            .WriteLine("msgwnd_fcolor_g;" & ps.MC_FontColorG)
            .WriteLine("msgwnd_fcolor_b;" & ps.MC_FontColorB)
            .WriteLine("msgwnd_rectcolor_a;" & ps.MC_RectColorA)
            .WriteLine("msgwnd_rectcolor_r;" & ps.MC_RectColorR)
            .WriteLine("msgwnd_rectcolor_g;" & ps.MC_RectColorG)
            .WriteLine("msgwnd_rectcolor_b;" & ps.MC_RectColorB)
            .WriteLine("msgwnd_shadow_color_a;" & ps.MC_ShadowColorA)
            .WriteLine("msgwnd_shadow_color_r;" & ps.MC_ShadowColorR)
            .WriteLine("msgwnd_shadow_color_g;" & ps.MC_ShadowColorG)
            .WriteLine("msgwnd_shadow_color_b;" & ps.MC_ShadowColorB)
            .WriteLine("font_style;" & ps.MC_FontStyle)
            .WriteLine("msgwnd_shadow_opt;" & ps.MC_ShadowOpt)
            .WriteLine("life_opt;" & ps.LifeOpt)
            .WriteLine("life_img_size;" & ps.LifeImgSize)
            .WriteLine("life_fontstyle;" & ps.LifeFontStyle)
            ' Slot 1 always comes from P_LifeImg1. Slots 2 to 6 follow, either from their own
            ' settings or all repeating slot 1.
            .WriteLine("p_life_img1;" & GetFileName(ps.P_LifeImg1(i), False))
            ' Separate images are used only when LifeOpt is 1 and the player option for this
            ' difficulty is on. Slots beyond the life count get the literal "Nothing", so a count
            ' of 3 writes images 2 and 3 plus three "Nothing" slots. A count outside 2 to 6 falls
            ' into the empty Case Else, and no p_life_img2 to p_life_img6 lines are written at
            ' all.
            If ps.LifeOpt = 1 And ps.P_OptCheck(i) Then
                Select Case ps.P_LifeCount(i)
                    Case 2
                        WriteLinePLifeImg(ps.P_LifeImg2(i), "Nothing", "Nothing", "Nothing", "Nothing", sw)
                    Case 3
                        WriteLinePLifeImg(ps.P_LifeImg2(i), ps.P_LifeImg3(i), "Nothing", "Nothing", "Nothing", sw)
                    Case 4
                        WriteLinePLifeImg(ps.P_LifeImg2(i), ps.P_LifeImg3(i), ps.P_LifeImg4(i), "Nothing", "Nothing", sw)
                    Case 5
                        WriteLinePLifeImg(ps.P_LifeImg2(i), ps.P_LifeImg3(i), ps.P_LifeImg4(i), ps.P_LifeImg5(i), "Nothing", sw)
                    Case 6
                        WriteLinePLifeImg(ps.P_LifeImg2(i), ps.P_LifeImg3(i), ps.P_LifeImg4(i), ps.P_LifeImg5(i), ps.P_LifeImg6(i), sw)
                    Case Else
                End Select
            Else
                ' With separate images off, all five remaining slots repeat the first image, so
                ' this path always writes six p_life_img entries.
                .WriteLine("p_life_img2;" & GetFileName(ps.P_LifeImg1(i), False))
                .WriteLine("p_life_img3;" & GetFileName(ps.P_LifeImg1(i), False))
                .WriteLine("p_life_img4;" & GetFileName(ps.P_LifeImg1(i), False))
                .WriteLine("p_life_img5;" & GetFileName(ps.P_LifeImg1(i), False))
                .WriteLine("p_life_img6;" & GetFileName(ps.P_LifeImg1(i), False))
            End If
            .WriteLine("c_life_img1;" & GetFileName(ps.C_LifeImg1(i), False))
            ' Same rule as the player side, driven by C_LifeCount(i) and C_OptCheck(i) instead.
            If ps.LifeOpt = 1 And ps.C_OptCheck(i) Then
                Select Case ps.C_LifeCount(i)
                    Case 2
                        WriteLineCLifeImg(ps.C_LifeImg2(i), "Nothing", "Nothing", "Nothing", "Nothing", sw)
                    Case 3
                        WriteLineCLifeImg(ps.C_LifeImg2(i), ps.C_LifeImg3(i), "Nothing", "Nothing", "Nothing", sw)
                    Case 4
                        WriteLineCLifeImg(ps.C_LifeImg2(i), ps.C_LifeImg3(i), ps.C_LifeImg4(i), "Nothing", "Nothing", sw)
                    Case 5
                        WriteLineCLifeImg(ps.C_LifeImg2(i), ps.C_LifeImg3(i), ps.C_LifeImg4(i), ps.C_LifeImg5(i), "Nothing", sw)
                    Case 6
                        WriteLineCLifeImg(ps.C_LifeImg2(i), ps.C_LifeImg3(i), ps.C_LifeImg4(i), ps.C_LifeImg5(i), ps.C_LifeImg6(i), sw)
                    Case Else
                End Select
            Else
                .WriteLine("c_life_img2;" & GetFileName(ps.C_LifeImg1(i), False))
                .WriteLine("c_life_img3;" & GetFileName(ps.C_LifeImg1(i), False))
                .WriteLine("c_life_img4;" & GetFileName(ps.C_LifeImg1(i), False))
                .WriteLine("c_life_img5;" & GetFileName(ps.C_LifeImg1(i), False))
                .WriteLine("c_life_img6;" & GetFileName(ps.C_LifeImg1(i), False))
            End If
            .WriteLine("choice_img1;" & GetFileName(ps.RockImg, False))
            .WriteLine("choice_img2;" & GetFileName(ps.ScissorsImg, False))
            .WriteLine("choice_img3;" & GetFileName(ps.PaperImg, False))
            ' The extra keys depend on JankenMode(i). Mode 1 writes the face and turns images and
            ' the turn messages. Mode 2 writes the wait time, the delayed messages and the timeout
            ' message. Any other mode writes neither group. Voice keys inside each group appear
            ' only when VC_OptCheck is set.
            If ps.JankenMode(i) = 1 Then
                .WriteLine("c_leftface_img;" & GetFileName(ps.C_LeftFaceImg(i), False))
                .WriteLine("c_rightface_img;" & GetFileName(ps.C_RightFaceImg(i), False))
                .WriteLine("c_centerface_img;" & GetFileName(ps.C_CenterFaceImg(i), False))
                .WriteLine("p_leftface_img;" & GetFileName(ps.P_LeftFaceImg(i), False))
                .WriteLine("p_rightface_img;" & GetFileName(ps.P_RightFaceImg(i), False))
                .WriteLine("turnsleft_img;" & GetFileName(ps.TurnsLeftImg(i), False))
                .WriteLine("turnsright_img;" & GetFileName(ps.TurnsRightImg(i), False))
                .WriteLine("turns_msg1;" & ps.TurnsMsg1(i))
                .WriteLine("turns_msg2;" & ps.TurnsMsg2(i))
                If ps.VC_OptCheck Then
                    .WriteLine("turns_voice1;" & GetFileName(ps.TurnsVoice1(i), True))
                    .WriteLine("turns_voice2;" & GetFileName(ps.TurnsVoice2(i), True))
                End If
            ElseIf ps.JankenMode(i) = 2 Then
                .WriteLine("waittime;" & ps.WaitTime(i))
                .WriteLine("later_msg1;" & ps.LaterMsg1(i))
                .WriteLine("later_msg2;" & ps.LaterMsg2(i))
                .WriteLine("later_msg3;" & ps.LaterMsg3(i))
                .WriteLine("later_msg4;" & ps.LaterMsg4(i))
                .WriteLine("timeover_msg;" & ps.TimeOverMsg(i))
                If ps.VC_OptCheck Then
                    .WriteLine("timeover_voice;" & GetFileName(ps.TimeOverVoice(i), True))
                End If
            End If
            .WriteLine("starting_img;" & GetFileName(ps.MainImg(i), False))
            .WriteLine("pw_img;" & GetFileName(ps.PW_Img(i), False))
            .WriteLine("cw_img;" & GetFileName(ps.CW_Img(i), False))
            ' draw_img is written only in mode 0. draw_msg and draw_voice further down are written
            ' in modes 0 and 1.
            If ps.JankenMode(i) = 0 Then .WriteLine("draw_img;" & GetFileName(ps.DrawImg(i), False))
            .WriteLine("starting_msg;" & ps.StartingMsg(i))
            .WriteLine("janken_msg1;" & ps.JankenMsg1(i))
            .WriteLine("janken_msg2;" & ps.JankenMsg2(i))
            .WriteLine("janken_msg3;" & ps.JankenMsg3(i))
            .WriteLine("pw_msg;" & ps.PW_Msg(i))
            ' pw_next_msg always ends with JankenMsg2, optionally preceded by a first part and
            ' "<p>". Its layout mirrors pw_next_voice: when voices are on and either a next
            ' message or a next voice exists, both lines carry two <p>-separated parts. Example:
            ' PW_NextMsg empty, PW_NextVoice set, VC_OptCheck on. The message is then written as
            ' "<p>" followed by JankenMsg2, an empty first part matching the voice line's first
            ' part.
            If ps.PW_NextMsg(i) <> "" Then
                .WriteLine("pw_next_msg;" & ps.PW_NextMsg(i) & "<p>" & ps.JankenMsg2(i))
            Else
                ' A PW_NextVoice equal to the string "Nothing" counts as no voice. With voices
                ' off, no voice line is written, so the empty leading part is left out and only
                ' JankenMsg2 remains.
                If ps.PW_NextVoice(i) <> "Nothing" Then
                    If ps.VC_OptCheck Then
                        .WriteLine("pw_next_msg;" & ps.PW_NextMsg(i) & "<p>" & ps.JankenMsg2(i))
                    Else
                        .WriteLine("pw_next_msg;" & ps.JankenMsg2(i))
                    End If
                Else
                    .WriteLine("pw_next_msg;" & ps.JankenMsg2(i))
                End If
            End If
            .WriteLine("cw_msg;" & ps.CW_Msg(i))
            ' Built the same way as pw_next_msg, from the COM-win message and voice fields.
            If ps.CW_NextMsg(i) <> "" Then
                .WriteLine("cw_next_msg;" & ps.CW_NextMsg(i) & "<p>" & ps.JankenMsg2(i))
            Else
                If ps.CW_NextVoice(i) <> "Nothing" Then
                    If ps.VC_OptCheck Then
                        .WriteLine("cw_next_msg;" & ps.CW_NextMsg(i) & "<p>" & ps.JankenMsg2(i))
                    Else
                        .WriteLine("cw_next_msg;" & ps.JankenMsg2(i))
                    End If
                Else
                    .WriteLine("cw_next_msg;" & ps.JankenMsg2(i))
                End If
            End If
            If ps.VC_OptCheck Then
                .WriteLine("starting_voice;" & GetFileName(ps.StartingVoice(i), True))
                ' janken_voice1 may hold several files joined by "<p>", so it goes through
                ' GetFileNameStr, which converts each part separately. The neighbouring voice keys
                ' each hold a single file.
                .WriteLine("janken_voice1;" & GetFileNameStr(ps.JankenVoice1(i)))
                .WriteLine("janken_voice2;" & GetFileName(ps.JankenVoice2(i), True))
                .WriteLine("janken_voice3;" & GetFileName(ps.JankenVoice3(i), True))
                .WriteLine("pw_voice;" & GetFileName(ps.PW_Voice(i), True))
                ' This condition is the exact complement of the one that gave pw_next_msg two
                ' parts while voices are on. The message line and the voice line therefore always
                ' have the same number of <p>-separated parts.
                If ps.PW_NextMsg(i) = "" And ps.PW_NextVoice(i) = "Nothing" Then
                    .WriteLine("pw_next_voice;" & GetFileName(ps.JankenVoice2(i), True))
                Else
                    .WriteLine("pw_next_voice;" & GetFileName(ps.PW_NextVoice(i), True) & "<p>" & GetFileName(ps.JankenVoice2(i), True))
                End If
                .WriteLine("cw_voice;" & GetFileName(ps.CW_Voice(i), True))
                ' Same pairing as for pw_next_voice, keyed on CW_NextMsg and CW_NextVoice.
                If ps.CW_NextMsg(i) = "" And ps.CW_NextVoice(i) = "Nothing" Then
                    .WriteLine("cw_next_voice;" & GetFileName(ps.JankenVoice2(i), True))
                Else
                    .WriteLine("cw_next_voice;" & GetFileName(ps.CW_NextVoice(i), True) & "<p>" & GetFileName(ps.JankenVoice2(i), True))
                End If
            End If
            If ps.JankenMode(i) = 0 Or ps.JankenMode(i) = 1 Then
                .WriteLine("draw_msg;" & ps.DrawMsg(i))
                If ps.VC_OptCheck Then
                    .WriteLine("draw_voice;" & GetFileName(ps.DrawVoice(i), True))
                End If
            End If
            ' COM face images are written only when MC_OptCheck1 is False. d_face_img again
            ' depends on mode 0, and the three more_* faces depend on the extra event being
            ' enabled for this difficulty.
            If Not ps.MC_OptCheck1 Then
                .WriteLine("st_face_img;" & GetFileName(ps.COMFaceImg(i), False))
                .WriteLine("pw_face_img;" & GetFileName(ps.PW_COMFaceImg(i), False))
                .WriteLine("cw_face_img;" & GetFileName(ps.CW_COMFaceImg(i), False))
                If ps.JankenMode(i) = 0 Then .WriteLine("d_face_img;" & GetFileName(ps.Draw_COMFaceImg(i), False))
                If ps.MoreOptCheck(i) Then
                    .WriteLine("more_face_img;" & GetFileName(ps.MoreEventCOMFaceImg(i), False))
                    .WriteLine("more_y_face_img;" & GetFileName(ps.MoreYesCOMFaceImg(i), False))
                    .WriteLine("more_n_face_img;" & GetFileName(ps.MoreNoCOMFaceImg(i), False))
                End If
            End If
            ' The extra-event keys are written all together or not at all, depending on
            ' MoreOptCheck(i). more_voice, like janken_voice1, may hold several <p>-joined files
            ' and uses GetFileNameStr.
            If ps.MoreOptCheck(i) Then
                .WriteLine("more_img;" & GetFileName(ps.MoreEventImg(i), False))
                .WriteLine("more_y_img;" & GetFileName(ps.MoreYesImg(i), False))
                .WriteLine("more_n_img;" & GetFileName(ps.MoreNoImg(i), False))
                .WriteLine("more_msg;" & ps.MoreEventMsg(i))
                .WriteLine("more_y_msg;" & ps.MoreYesMsg(i))
                .WriteLine("more_n_msg;" & ps.MoreNoMsg(i))
                If ps.VC_OptCheck Then
                    .WriteLine("more_voice;" & GetFileNameStr(ps.MoreEventVoice(i)))
                    .WriteLine("more_y_voice;" & GetFileName(ps.MoreYesVoice(i), True))
                    .WriteLine("more_n_voice;" & GetFileName(ps.MoreNoVoice(i), True))
                End If
                .WriteLine("more_bgm;" & GetFileName(ps.MoreBGM(i), True))
            End If
            ' With GO_OptCheck on, each difficulty gets its own game-over image chosen by i.
            ' Otherwise every difficulty writes GO_CommonImg.
            If ps.GO_OptCheck Then
                Select Case i
                    Case 0
                        .WriteLine("gameover_img;" & GetFileName(ps.GO_Char1Img, False))
                    Case 1
                        .WriteLine("gameover_img;" & GetFileName(ps.GO_Char2Img, False))
                    Case 2
                        .WriteLine("gameover_img;" & GetFileName(ps.GO_Char3Img, False))
                End Select
            Else
                .WriteLine("gameover_img;" & GetFileName(ps.GO_CommonImg, False))
            End If
            .WriteLine("main_bgm;" & GetFileName(ps.PlayBGM(i), True))
            .WriteLine("choice_se;" & GetFileName(ps.ChoiceSE, True))
            .WriteLine("click_se;" & GetFileName(ps.ClickSE, True))
            .WriteLine("gameover_bgm;" & GetFileName(ps.GO_BGM, True))
            .WriteLine("stand_pic_width;" & ps.StandImgWidth)
            .WriteLine("stand_pic_height;" & ps.StandImgHeight)
            ' Collects each emitted route entry as name, "//", converted setting and "$$", all on
            ' one line. An example result is "opening//...$$ending//...$$".
            Dim RouteSettingBuf As String = ""
            ' The list index j fixes the event: 0 is opening, 1 to 5 are event1 to event5, 6 is
            ' subending, 7 is ending, 8 to 12 are event6 to event10, and 13 is gameover. Indices
            ' above 13 are ignored. ps.RouteSetting(i)(j) is read only for entries that are
            ' emitted, so it needs an element for each of those j.
            For j = 0 To EventList(i).Items.Count - 1
                Select Case j
                    Case 0
                        If ps.Opening(i) Then
                            RouteSettingBuf = RouteSettingBuf & "opening//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 1
                        ' An event value of -1 marks the event as unused, and its route entry is
                        ' left out. The same test guards event2 to event10.
                        If ps.Event1(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event1//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 2
                        If ps.Event2(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event2//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 3
                        If ps.Event3(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event3//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 4
                        If ps.Event4(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event4//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 5
                        If ps.Event5(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event5//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 6
                        ' subending is emitted only when both the extra event and the sub-ending
                        ' are enabled. ending and gameover are emitted whenever the list reaches
                        ' their index.
                        If ps.MoreOptCheck(i) And ps.SubEnding(i) Then
                            RouteSettingBuf = RouteSettingBuf & "subending//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 7
                        RouteSettingBuf = RouteSettingBuf & "ending//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                    Case 8
                        If ps.Event6(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event6//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 9
                        If ps.Event7(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event7//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 10
                        If ps.Event8(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event8//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 11
                        If ps.Event9(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event9//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 12
                        If ps.Event10(i) <> -1 Then
                            RouteSettingBuf = RouteSettingBuf & "event10//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                        End If
                    Case 13
                        RouteSettingBuf = RouteSettingBuf & "gameover//" & RouteSettingConversion(ps.RouteSetting(i)(j)) & "$$"
                    Case Else
                End Select
            Next j
            ' With no entries, an empty "route_setting;" line is still written. The closing tag
            ' and a blank line then end the block, separating it from whatever the caller writes
            ' next.
            .WriteLine("route_setting;" & RouteSettingBuf)
            .WriteLine(OptEndTagUse)
            .WriteLine("")
        End With
    End Sub

    ''' <summary>
    ''' Writes player life slots 2 to 6 in order. BuildGameSetting passes "Nothing" for the slots
    ''' beyond the life count.
    ''' </summary>
    Private Sub WriteLinePLifeImg(ByVal P_LifeImg2 As String, ByVal P_LifeImg3 As String, ByVal P_LifeImg4 As String, ByVal P_LifeImg5 As String, ByVal P_LifeImg6 As String, ByRef sw As StreamWriter)
        With sw
            .WriteLine("p_life_img2;" & GetFileName(P_LifeImg2, False))
            .WriteLine("p_life_img3;" & GetFileName(P_LifeImg3, False))
            .WriteLine("p_life_img4;" & GetFileName(P_LifeImg4, False))
            .WriteLine("p_life_img5;" & GetFileName(P_LifeImg5, False))
            .WriteLine("p_life_img6;" & GetFileName(P_LifeImg6, False))
        End With
    End Sub

    ''' <summary>
    ''' Writes COM life slots 2 to 6 in order, with "Nothing" passed for the slots beyond the life
    ''' count.
    ''' </summary>
    Private Sub WriteLineCLifeImg(ByVal C_LifeImg2 As String, ByVal C_LifeImg3 As String, ByVal C_LifeImg4 As String, ByVal C_LifeImg5 As String, ByVal C_LifeImg6 As String, ByRef sw As StreamWriter)
        With sw
            .WriteLine("c_life_img2;" & GetFileName(C_LifeImg2, False))
            .WriteLine("c_life_img3;" & GetFileName(C_LifeImg3, False))
            .WriteLine("c_life_img4;" & GetFileName(C_LifeImg4, False))
            .WriteLine("c_life_img5;" & GetFileName(C_LifeImg5, False))
            .WriteLine("c_life_img6;" & GetFileName(C_LifeImg6, False))
        End With
    End Sub

    ''' <summary>
    ''' Splits fLine on "&lt;p&gt;", passes each part through GetFileName as a sound file, and
    ''' rejoins the results with "&lt;p&gt;". Example: "a&lt;p&gt;b" gives GetFileName of "a", then
    ''' "&lt;p&gt;", then GetFileName of "b". fLine must not be Nothing, or IndexOf throws.
    ''' </summary>
    Private Function GetFileNameStr(ByVal fLine As String) As String
        Dim Buf As String = ""
        Dim BufRoot As Integer
        Dim EndLoop As Boolean = False

        Do Until EndLoop
            BufRoot = fLine.IndexOf("<p>")
            If BufRoot > -1 Then
                Buf = Buf & GetFileName(fLine.Remove(BufRoot), True) & "<p>"
                fLine = fLine.Substring(BufRoot + 3)
            ElseIf BufRoot = -1 Then
                ' The last part is converted only if it is non-empty, so a trailing "<p>" stays
                ' without a converted part after it. Buf can end up empty only when fLine was
                ' empty from the start, because every earlier part adds at least "<p>". An empty
                ' input therefore returns "Nothing".
                If fLine <> "" Then Buf = Buf & GetFileName(fLine, True)
                EndLoop = True
            End If
        Loop

        If Buf <> "" Then
            Return Buf
        Else
            Return "Nothing"
        End If
    End Function

    ''' <summary>
    ''' Rewrites a route setting of the form "&lt;...&gt;,&lt;...&gt;". Each bracketed entry is a
    ''' requirement, " :" and an event name. Only the requirement's event names go through
    ''' EventNameConversion; text from the first backslash on and the " :" tail are copied. Trace:
    ''' "&lt;A\x :E&gt;,&lt;Z&gt;" becomes "&lt;", then EventNameConversion("A"), then "\x
    ''' :E&gt;,&lt;Z&gt;".
    ''' </summary>
    Private Function RouteSettingConversion(ByVal RouteSetting As String) As String
        Dim Buf As String = ""
        Dim BufRoot As Integer
        Dim BufTemp As String
        Dim EndLoop As Boolean = False

        ' Drops the leading "<". The input must be non-empty, because Substring(1) on an empty
        ' string throws.
        RouteSetting = RouteSetting.Substring(1)
        Do Until EndLoop
            ' ">,<" separates entries, and each entry found here is rebuilt with "<" before it and
            ' ">," after it. An empty entry, such as the one produced by "<>,<", is skipped.
            BufRoot = RouteSetting.IndexOf(">,<")
            If BufRoot > -1 Then
                BufTemp = RouteSetting.Remove(BufRoot)
                RouteSetting = RouteSetting.Substring(BufRoot + 3)
                If BufTemp <> "" Then
                    ' Every non-empty entry must contain " :", and its requirement must contain a
                    ' backslash (in every operand when And or Or is used). Otherwise IndexOf
                    ' returns -1 and Remove throws ArgumentOutOfRangeException.
                    BufRoot = BufTemp.IndexOf(" :")
                    Dim Requirement As String = BufTemp.Remove(BufRoot)
                    Dim EventName As String = BufTemp.Substring(BufRoot)
                    Dim RouteEvent As String
                    ' " And " is tested first. A requirement holding both operators is split only
                    ' on " And ", and any " Or " stays inside an operand's option text without
                    ' being converted.
                    If Requirement.IndexOf(" And ") > -1 Then
                        Buf = Buf & "<" & ReqConversion(Requirement, " And ") & EventName & ">,"
                    ElseIf Requirement.IndexOf(" Or ") > -1 Then
                        Buf = Buf & "<" & ReqConversion(Requirement, " Or ") & EventName & ">,"
                    Else
                        BufRoot = Requirement.IndexOf("\")
                        RouteEvent = Requirement.Remove(BufRoot)
                        Requirement = Requirement.Substring(BufRoot)

                        Buf = Buf & "<" & EventNameConversion(RouteEvent) & Requirement & EventName & ">,"
                    End If
                End If
            Else
                ' The text after the last ">,<" is appended behind a restored "<" exactly as it
                ' stands, including its closing ">", without event name conversion.
                Buf = Buf & "<" & RouteSetting
                EndLoop = True
            End If
        Loop

        Return Buf
    End Function

    ''' <summary>
    ''' Splits Requirement on Logical, which is " And " or " Or ". Each operand is cut at its first
    ''' backslash into an event name and option text, only the name is converted with
    ''' EventNameConversion, and the parts are rejoined with the same operator. Example: "A\1 And
    ''' B\2" becomes EventNameConversion("A"), "\1 And ", EventNameConversion("B"), "\2".
    ''' </summary>
    Private Function ReqConversion(ByVal Requirement As String, ByVal Logical As String) As String
        Dim Buf As String = ""
        Dim BufRoot As Integer
        Dim BufTemp As String
        Dim EndLoop As Boolean = False

        Do Until EndLoop
            BufRoot = Requirement.IndexOf(Logical)
            If BufRoot > -1 Then
                BufTemp = Requirement.Remove(BufRoot)
                Requirement = Requirement.Substring(BufRoot + Logical.Length)

                ' Each operand must contain a backslash; without one, IndexOf gives -1 and Remove
                ' throws.
                BufRoot = BufTemp.IndexOf("\")
                Dim RouteEvent As String = BufTemp.Remove(BufRoot)
                Dim OptStr As String = BufTemp.Substring(BufRoot)

                Buf = Buf & EventNameConversion(RouteEvent) & OptStr & Logical
            Else
                ' The operand after the last operator is handled here, and it ends the loop.
                BufRoot = Requirement.IndexOf("\")
                Dim RouteEvent As String = Requirement.Remove(BufRoot)
                Dim OptStr As String = Requirement.Substring(BufRoot)

                Buf = Buf & EventNameConversion(RouteEvent) & OptStr
                EndLoop = True
            End If
        Loop

        Return Buf
    End Function

End Class
