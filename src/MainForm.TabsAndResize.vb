' Keeps the main form's editing panels laid out and its tab controls in step. On resize, while
' MeStartingFlag is True, it recomputes widths, heights and positions for three parallel sets of
' word-editing controls. It then copies those sizes onto the matching voice-editing controls, so
' within each pass the message side must be computed before the voice side. The main tab control
' and the word, voice and event tab controls share one page index, offset by one on the main
' control. A timer shows free physical and virtual memory in the title bar.
Imports Mjlite_dt.GlobalPlan

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out a two-column page at half the form width: left-column panels keep their position,
    ''' right-column panels start at W - 12, and all panels are W - Margin wide. For a 1000-pixel
    ''' form, W is 500, every panel is 474 wide and right-column panels sit at Left 488. Nothing is
    ''' resized unless MeStartingFlag is True.
    ''' </summary>
    Private Sub MainForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        If MeStartingFlag = True Then

            Const Margin As Integer = 26

            Dim W As Integer
            ' Me.Width / 2 yields a Double that is rounded into the Integer, with halves going to
            ' the even number: 1001 gives 500 and 1003 gives 502.
            W = Me.Width / 2

            ' Indexes 0 to 2 address three parallel copies of every control array, each sized
            ' identically, so each array must hold at least three elements.
            For i As Integer = 0 To 2
                StartingMsgField(i).Width = W - Margin
                StartingMsgTxt(i).Width = StartingMsgField(i).Width - 22
                WC_JankenField(i).Width = W - Margin
                ' The list panel grows with the form's height: at Height 700 the panel is 258
                ' tall, the inner field 179 and the list 150.
                WC_JankenField(i).Height = Me.Height - 442
                JankenMsg1Field(i).Width = WC_JankenField(i).Width - 13
                JankenMsg1Field(i).Height = WC_JankenField(i).Height - 79
                JankenMsg1List(i).Width = JankenMsg1Field(i).Width - 146
                JankenMsg1List(i).Height = JankenMsg1Field(i).Height - 29
                ' The page-edit controls sit 17 pixels right of the list, so they follow the
                ' list's right edge as it widens.
                PageEditField1(i).Left = JankenMsg1List(i).Width + 17
                ' Paired message fields split the panel in halves: with a 474-wide panel each half
                ' is 237 - 10 = 227 wide, and the right half starts at 237 + 2 = 239.
                JankenMsg2Field(i).Width = CInt(WC_JankenField(i).Width / 2) - 10
                JankenMsg2Txt(i).Width = JankenMsg2Field(i).Width - 20
                JankenMsg3Field(i).Left = CInt(WC_JankenField(i).Width / 2) + 2
                JankenMsg3Field(i).Width = JankenMsg2Field(i).Width
                JankenMsg3Txt(i).Width = JankenMsg2Txt(i).Width
                WC_JudgmentField(i).Width = W - Margin
                PWMsgField(i).Width = CInt(WC_JudgmentField(i).Width / 2) - 10
                PW_MsgTxt(i).Width = PWMsgField(i).Width - 20
                ' Left is taken from WC_JankenField rather than WC_JudgmentField; both are W -
                ' Margin wide at this point, so the result is the same.
                CWMsgField(i).Left = CInt(WC_JankenField(i).Width / 2) + 2
                CWMsgField(i).Width = PWMsgField(i).Width
                CW_MsgTxt(i).Width = PW_MsgTxt(i).Width
                DrawMsgField(i).Width = PWMsgField(i).Width
                DrawMsgTxt(i).Width = PW_MsgTxt(i).Width
                ' The time-over field takes the right-half position, pairing with DrawMsgField on
                ' the left.
                TimeOverMsgField(i).Left = CWMsgField(i).Left
                TimeOverMsgField(i).Width = PWMsgField(i).Width
                TimeOverMsgTxt(i).Width = PW_MsgTxt(i).Width
                WC_NextJankenField(i).Width = W - Margin
                PWNextMsgField(i).Width = CInt(WC_JudgmentField(i).Width / 2) - 10
                PW_NextMsgTxt(i).Width = PWNextMsgField(i).Width - 20
                CWNextMsgField(i).Left = CInt(WC_JankenField(i).Width / 2) + 2
                CWNextMsgField(i).Width = PWNextMsgField(i).Width
                CW_NextMsgTxt(i).Width = PW_NextMsgTxt(i).Width
                WC_TurnsField(i).Left = W - 12
                WC_TurnsField(i).Width = W - Margin
                TurnsMsg1Field(i).Width = CInt(WC_TurnsField(i).Width / 2) - 10
                TurnsMsg1Txt(i).Width = TurnsMsg1Field(i).Width - 20
                TurnsMsg2Field(i).Left = CInt(WC_TurnsField(i).Width / 2) + 3
                TurnsMsg2Field(i).Width = TurnsMsg1Field(i).Width
                TurnsMsg2Txt(i).Width = TurnsMsg1Txt(i).Width
                WC_LaterField(i).Left = W - 12
                WC_LaterField(i).Width = W - Margin
                LaterMsgField1(i).Width = CInt(WC_LaterField(i).Width / 2) - 10
                LaterMsg1Txt(i).Width = LaterMsgField1(i).Width - 20
                LaterMsg2Txt(i).Width = LaterMsg1Txt(i).Width
                LaterMsgField2(i).Left = CInt(WC_LaterField(i).Width / 2) + 3
                LaterMsgField2(i).Width = LaterMsgField1(i).Width
                LaterMsg3Txt(i).Width = LaterMsg1Txt(i).Width
                LaterMsg4Txt(i).Width = LaterMsg1Txt(i).Width
                WC_MoreEventField(i).Left = W - 12
                WC_MoreEventField(i).Width = W - Margin
                ' This panel subtracts 440 and then 81 from the form height, where the Janken
                ' panel subtracts 442 and 79; both lists therefore end up Height - 550 tall.
                WC_MoreEventField(i).Height = Me.Height - 440
                MoreEventMsgField(i).Width = WC_MoreEventField(i).Width - 14
                MoreEventMsgField(i).Height = WC_MoreEventField(i).Height - 81
                MoreEventMsgList(i).Width = MoreEventMsgField(i).Width - 145
                MoreEventMsgList(i).Height = MoreEventMsgField(i).Height - 29
                PageEditField2(i).Left = MoreEventMsgList(i).Width + 16
                MoreYesMsgField(i).Width = CInt(WC_MoreEventField(i).Width / 2) - 10
                MoreYesMsgTxt(i).Width = MoreYesMsgField(i).Width - 20
                MoreNoMsgField(i).Left = CInt(WC_MoreEventField(i).Width / 2) + 3
                MoreNoMsgField(i).Width = MoreYesMsgField(i).Width
                MoreNoMsgTxt(i).Width = MoreYesMsgTxt(i).Width
                WC_DummyField(i).Left = W - 12
                WC_DummyField(i).Width = W - Margin

                ' From here each voice control copies the size or position of its message
                ' counterpart computed above, keeping the voice page's layout identical to the
                ' word page. Moving these lines ahead of the message lines would make them copy
                ' the previous sizes.
                StartingVoiceField(i).Width = StartingMsgField(i).Width
                ' Voice text boxes leave room for a set button: they are the field width minus 73
                ' (minus 81 for the starting voice), and the button's Left is the text width + 17.
                StartingVoiceTxt(i).Width = StartingVoiceField(i).Width - 81
                StartingVoiceSetBtn(i).Left = StartingVoiceTxt(i).Width + 17
                VC_JankenField(i).Width = WC_JankenField(i).Width
                VC_JankenField(i).Height = WC_JankenField(i).Height
                JankenVoice1Field(i).Width = JankenMsg1Field(i).Width
                JankenVoice1Field(i).Height = JankenMsg1Field(i).Height
                ' With a 474-wide panel, the voice list is 474 - 13 - 146 = 315 wide and its set
                ' button sits at Left 332.
                JankenVoice1List(i).Width = JankenMsg1List(i).Width
                JankenVoice1List(i).Height = JankenMsg1List(i).Height
                JankenVoice1SetBtn(i).Left = JankenVoice1List(i).Width + 17
                JankenVoice2Field(i).Width = JankenMsg2Field(i).Width
                JankenVoice2Txt(i).Width = JankenVoice2Field(i).Width - 73
                JankenVoice2SetBtn(i).Left = JankenVoice2Txt(i).Width + 17
                JankenVoice3Field(i).Left = JankenMsg3Field(i).Left
                JankenVoice3Field(i).Width = JankenMsg3Field(i).Width
                JankenVoice3Txt(i).Width = JankenVoice2Txt(i).Width
                JankenVoice3SetBtn(i).Left = JankenVoice2SetBtn(i).Left
                VC_JudgmentField(i).Width = WC_JudgmentField(i).Width
                PWVoiceField(i).Width = PWMsgField(i).Width
                PW_VoiceTxt(i).Width = PWVoiceField(i).Width - 73
                PWVoiceSetBtn(i).Left = PW_VoiceTxt(i).Width + 17
                CWVoiceField(i).Left = CWMsgField(i).Left
                CWVoiceField(i).Width = CWMsgField(i).Width
                CW_VoiceTxt(i).Width = PW_VoiceTxt(i).Width
                CWVoiceSetBtn(i).Left = PWVoiceSetBtn(i).Left
                DrawVoiceField(i).Width = DrawMsgField(i).Width
                DrawVoiceTxt(i).Width = PW_VoiceTxt(i).Width
                DrawVoiceSetBtn(i).Left = PWVoiceSetBtn(i).Left
                TimeOverVoiceField(i).Left = TimeOverMsgField(i).Left
                TimeOverVoiceField(i).Width = TimeOverMsgField(i).Width
                TimeOverVoiceTxt(i).Width = PW_VoiceTxt(i).Width
                TimeOverVoiceSetBtn(i).Left = PWVoiceSetBtn(i).Left
                VC_NextJankenField(i).Width = WC_NextJankenField(i).Width
                PWNextVoiceField(i).Width = PWNextMsgField(i).Width
                PW_NextVoiceTxt(i).Width = PWNextVoiceField(i).Width - 73
                PWNextVoiceSetBtn(i).Left = PW_NextVoiceTxt(i).Width + 17
                CWNextVoiceField(i).Left = CWNextMsgField(i).Left
                CWNextVoiceField(i).Width = CWNextMsgField(i).Width
                CW_NextVoiceTxt(i).Width = PW_NextVoiceTxt(i).Width
                CWNextVoiceSetBtn(i).Left = PWNextVoiceSetBtn(i).Left
                VC_TurnsField(i).Left = WC_TurnsField(i).Left
                VC_TurnsField(i).Width = WC_TurnsField(i).Width
                TurnsVoice1Field(i).Width = TurnsMsg1Field(i).Width
                TurnsVoice1Txt(i).Width = TurnsVoice1Field(i).Width - 73
                TurnsVoice1SetBtn(i).Left = TurnsVoice1Txt(i).Width + 17
                TurnsVoice2Field(i).Left = TurnsMsg2Field(i).Left
                TurnsVoice2Field(i).Width = TurnsMsg2Field(i).Width
                TurnsVoice2Txt(i).Width = TurnsVoice1Txt(i).Width
                TurnsVoice2SetBtn(i).Left = TurnsVoice1SetBtn(i).Left
                VC_LaterField(i).Left = WC_LaterField(i).Left
                VC_LaterField(i).Width = WC_LaterField(i).Width
                VC_MoreEventField(i).Left = WC_MoreEventField(i).Left
                VC_MoreEventField(i).Width = WC_MoreEventField(i).Width
                VC_MoreEventField(i).Height = WC_MoreEventField(i).Height
                MoreEventVoiceField(i).Width = MoreEventMsgField(i).Width
                MoreEventVoiceField(i).Height = MoreEventMsgField(i).Height
                MoreEventVoiceList(i).Width = MoreEventMsgList(i).Width
                MoreEventVoiceList(i).Height = MoreEventMsgList(i).Height
                ' Uses + 16 to match PageEditField2 on the message side, not the + 17 used
                ' elsewhere.
                MoreEventVoiceSetBtn(i).Left = MoreEventVoiceList(i).Width + 16
                MoreYesVoiceField(i).Width = MoreYesMsgField(i).Width
                MoreYesVoiceTxt(i).Width = MoreYesVoiceField(i).Width - 73
                MoreYesVoiceSetBtn(i).Left = MoreYesVoiceTxt(i).Width + 17
                MoreNoVoiceField(i).Left = MoreNoMsgField(i).Left
                MoreNoVoiceField(i).Width = MoreNoMsgField(i).Width
                MoreNoVoiceTxt(i).Width = MoreYesVoiceTxt(i).Width
                MoreNoVoiceSetBtn(i).Left = MoreYesVoiceSetBtn(i).Left
                VC_DummyField(i).Left = WC_DummyField(i).Left
                VC_DummyField(i).Width = WC_DummyField(i).Width
            Next

        End If

    End Sub


    ''' <summary>
    ''' Main tab index 0 has no counterpart in the editing tab controls. Any index n above 0 maps to
    ''' index n - 1 on the word, voice and event tab controls, and selecting index 0 leaves them
    ''' unchanged.
    ''' </summary>
    Private Sub MainFormTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainFormTab.SelectedIndexChanged

        Dim Tab As Short = MainFormTab.SelectedIndex
        If Tab > 0 Then
            WordEditTab.SelectedIndex = Tab - 1
            VoiceEditTab.SelectedIndex = Tab - 1
            EventEditTab.SelectedIndex = Tab - 1
        End If

    End Sub

    ''' <summary>
    ''' Each editing tab control pushes its own index to the other two and index + 1 to the main
    ''' tab. The handlers trigger one another through these assignments, and the chain settles once
    ''' every control holds the matching index.
    ''' </summary>
    Private Sub WordEditTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WordEditTab.SelectedIndexChanged

        Dim Tab As Short = WordEditTab.SelectedIndex
        '値を渡し
        MainFormTab.SelectedIndex = Tab + 1
        VoiceEditTab.SelectedIndex = Tab
        EventEditTab.SelectedIndex = Tab

    End Sub

    ''' <summary>
    ''' Same index propagation as WordEditTab, with VoiceEditTab as the source.
    ''' </summary>
    Private Sub VoiceEditTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VoiceEditTab.SelectedIndexChanged

        Dim Tab As Short = VoiceEditTab.SelectedIndex
        '値を渡し
        MainFormTab.SelectedIndex = Tab + 1
        WordEditTab.SelectedIndex = Tab
        EventEditTab.SelectedIndex = Tab

    End Sub

    ''' <summary>
    ''' Same index propagation as WordEditTab, with EventEditTab as the source.
    ''' </summary>
    Private Sub EventEditTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EventEditTab.SelectedIndexChanged

        Dim Tab As Short = EventEditTab.SelectedIndex
        '値を渡し
        MainFormTab.SelectedIndex = Tab + 1
        WordEditTab.SelectedIndex = Tab
        VoiceEditTab.SelectedIndex = Tab

    End Sub


    ''' <summary>
    ''' Shows free physical and virtual memory, in bytes, as the form's title, replacing any other
    ''' title text on every tick.
    ''' </summary>
    Private Sub ResourceCheckTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResourceCheckTimer.Tick

        Me.Text = "物理メモリ：" & My.Computer.Info.AvailablePhysicalMemory & ", 仮想メモリ：" & My.Computer.Info.AvailableVirtualMemory

    End Sub


End Class
