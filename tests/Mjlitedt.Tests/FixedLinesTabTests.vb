''' <summary>
''' The fixed lines tab: typed messages and the pages of the two page lists reach ps,
''' a saved project and the game preview; then the page rules.
''' </summary>
Public Class FixedLinesTabTests
    Implements IDisposable

    ''' <summary>
    ''' Leaves a fresh project, as at the start, so that a later close asks nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        TestSupport.NewProject()
    End Sub

    ''' <summary>A fresh project on the started MainForm, with the input dialog answered in order.</summary>
    Private Shared Function NewProject(ParamArray answers() As String) As MainForm
        Dim f As MainForm = TestSupport.NewProject()
        Dim q As New Queue(Of String)(answers)
        f.InputBoxFunc = Function(Prompt, DefaultText) q.Dequeue()
        Return f
    End Function

    Private Shared Function Pages(ByVal List As ListBox) As String()
        Return List.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub TypedMessagesAndPagesReachProjectFileAndGamePreview()
        Dim f As MainForm = NewProject("最初は", "グー", "もう一回", "勝負だ")
        ' Every message box, character 1, typed as the user would.
        Dim Boxes() As String = {"StartingMsg", "JankenMsg2", "JankenMsg3", "PW_Msg", "CW_Msg", "DrawMsg", "TimeOverMsg",
            "PW_NextMsg", "CW_NextMsg", "TurnsMsg1", "TurnsMsg2", "LaterMsg1", "LaterMsg2", "LaterMsg3", "LaterMsg4", "MoreYesMsg", "MoreNoMsg"}
        For Each b As String In Boxes
            Dim Txt() As TextBox = CType(GetPrivate(f, b & "Txt"), TextBox())
            Txt(0).Text = b & "の台詞"
            Assert.Equal(b & "の台詞", CType(GetPrivate(f.ps, b), String())(0))
        Next
        ' The character index comes from the sender.
        f.WC3_PWMsgTxt.Text = "三人目"
        Assert.Equal({"PW_Msgの台詞", "", "三人目"}, f.ps.PW_Msg)
        ' Pages inserted with the page buttons.
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Click(f, "PageInsBtn2_Click", f.WC1_PageInsBtn2)
        Click(f, "PageInsBtn2_Click", f.WC1_PageInsBtn2)
        Assert.Equal("最初は<p>グー", f.ps.JankenMsg1(0))
        Assert.Equal("もう一回<p>勝負だ", f.ps.MoreEventMsg(0))

        ' Saved and opened again: the tab shows it all, line breaks as typed.
        f.WC1_MoreYesMsgTxt.Text = "そうこなくちゃ" & vbCrLf & "いくよ"
        Dim prj As String = Path.Combine(NewTempDir(), "fixed.prj")
        XmlSerialize.P_Serialize(prj, f.ps)
        CallPrivate(f, "ProjectDataResetting")
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal(0, f.WC1_JankenMsg1List.Items.Count)
        XmlSerialize.P_DeSerialize(prj, f.ps)
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal({"最初は", "グー"}, Pages(f.WC1_JankenMsg1List))
        Assert.Equal({"もう一回", "勝負だ"}, Pages(f.WC1_MoreEventMsgList))
        Assert.Equal("StartingMsgの台詞", f.WC1_StartingMsgTxt.Text)
        Assert.Equal("三人目", f.WC3_PWMsgTxt.Text)
        Assert.Equal("そうこなくちゃ" & vbCrLf & "いくよ", f.WC1_MoreYesMsgTxt.Text)
        Assert.False(f.WC1_PageEditBtn1.Enabled)

        ' The game preview reads the pages back one by one (its Load only: a shown preview types
        ' the opening message on a timer that outlives its window). The event pages are read when
        ' the game screen's option for them is on.
        f.ps.MoreOptCheck(0) = True
        Using g As New GamePrevForm(0, f.ps)
            CallPrivate(g, "GamePrevForm_Load", g, EventArgs.Empty)
            Assert.Equal({"最初は", "グー"}, CType(GetPrivate(g, "JankenMsg1"), String()))
            ' One voice a page, as the preview reads them page by page.
            Assert.Equal({"Nothing", "Nothing"}, CType(GetPrivate(g, "JankenVoice1"), String()))
            Assert.Equal({"もう一回", "勝負だ"}, CType(GetPrivate(g, "MoreMsg"), String()))
        End Using
    End Sub

    <Fact>
    Public Sub PagesInsertEditDeleteAndJoin()
        Dim f As MainForm = NewProject("A", "D", "B", "C", "", "B2", "", "X")
        Dim List As ListBox = f.WC1_JankenMsg1List
        ' With nothing selected a page goes to the end; with one selected, before it, which
        ' stays selected.
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Assert.Equal(-1, List.SelectedIndex)
        Assert.False(f.WC1_PageEditBtn1.Enabled)
        List.SelectedIndex = 1
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Assert.Equal("A<p>B<p>C<p>D", f.ps.JankenMsg1(0))
        Assert.Equal(3, List.SelectedIndex)
        List.SelectedIndex = 1
        ' A cancelled input ("") inserts nothing.
        Click(f, "PageInsBtn1_Click", f.WC1_PageInsBtn1)
        Assert.Equal("A<p>B<p>C<p>D", f.ps.JankenMsg1(0))
        ' Edit changes the selected page; cancelled, it keeps it.
        Click(f, "PageEditBtn1_Click", f.WC1_PageEditBtn1)
        Assert.Equal("A<p>B2<p>C<p>D", f.ps.JankenMsg1(0))
        Click(f, "PageEditBtn1_Click", f.WC1_PageEditBtn1)
        Assert.Equal("A<p>B2<p>C<p>D", f.ps.JankenMsg1(0))
        ' Delete takes the selected page and leaves nothing selected: edit and delete then do
        ' nothing and are disabled.
        Click(f, "PageDelBtn1_Click", f.WC1_PageDelBtn1)
        Assert.Equal("A<p>C<p>D", f.ps.JankenMsg1(0))
        Assert.False(f.WC1_PageEditBtn1.Enabled)
        Assert.False(f.WC1_PageDelBtn1.Enabled)
        Click(f, "PageDelBtn1_Click", f.WC1_PageDelBtn1)
        Click(f, "PageEditBtn1_Click", f.WC1_PageEditBtn1)
        Assert.Equal("A<p>C<p>D", f.ps.JankenMsg1(0))
        ' The last pages deleted leave "", which reads back as no pages.
        For k As Integer = 1 To 3
            List.SelectedIndex = 0
            Click(f, "PageDelBtn1_Click", f.WC1_PageDelBtn1)
        Next
        Assert.Equal("", f.ps.JankenMsg1(0))
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal(0, List.Items.Count)
        ' The other list and character are their own: MoreEventMsgList of character 2.
        Click(f, "PageInsBtn2_Click", f.WC2_PageInsBtn2)
        Assert.Equal({"", "X", ""}, f.ps.MoreEventMsg)
        Assert.Equal("", f.ps.JankenMsg1(1))
    End Sub

    <Fact>
    Public Sub PagesMoveAndButtonsAtBothEnds()
        Dim f As MainForm = NewProject("N")
        f.ps.MoreEventMsg(0) = "A<p>B<p>C"
        f.ps.MoreEventVoice(0) = "a.wav<p>b.wav<p>c.wav"
        CallPrivate(f, "InterfaceSetting")
        Dim List As ListBox = f.WC1_MoreEventMsgList
        Assert.Equal({"A", "B", "C"}, Pages(List))
        ' The first page: ▲ disabled and does nothing, ▼ moves it down.
        List.SelectedIndex = 0
        Assert.False(f.WC1_PageUpBtn2.Enabled)
        Assert.True(f.WC1_PageDownBtn2.Enabled)
        Click(f, "PageUpBtn2_Click", f.WC1_PageUpBtn2)
        Assert.Equal("A<p>B<p>C", f.ps.MoreEventMsg(0))
        Click(f, "PageDownBtn2_Click", f.WC1_PageDownBtn2)
        Assert.Equal("B<p>A<p>C", f.ps.MoreEventMsg(0))
        Assert.Equal(1, List.SelectedIndex)
        ' The last page: ▼ disabled and does nothing, ▲ moves it up.
        List.SelectedIndex = 2
        Assert.False(f.WC1_PageDownBtn2.Enabled)
        Assert.True(f.WC1_PageUpBtn2.Enabled)
        Click(f, "PageDownBtn2_Click", f.WC1_PageDownBtn2)
        Assert.Equal("B<p>A<p>C", f.ps.MoreEventMsg(0))
        Click(f, "PageUpBtn2_Click", f.WC1_PageUpBtn2)
        Assert.Equal("B<p>C<p>A", f.ps.MoreEventMsg(0))
        Assert.Equal(1, List.SelectedIndex)
        Assert.True(f.WC1_PageUpBtn2.Enabled And f.WC1_PageDownBtn2.Enabled)
        ' Nothing selected: no move.
        List.SelectedIndex = -1
        Assert.False(f.WC1_PageUpBtn2.Enabled Or f.WC1_PageDownBtn2.Enabled)
        Click(f, "PageDownBtn2_Click", f.WC1_PageDownBtn2)
        Assert.Equal("B<p>C<p>A", f.ps.MoreEventMsg(0))
        ' Each page keeps its voice through the moves, an insert before it and a delete.
        Assert.Equal("b.wav<p>c.wav<p>a.wav", f.ps.MoreEventVoice(0))
        List.SelectedIndex = 1
        Click(f, "PageInsBtn2_Click", f.WC1_PageInsBtn2)
        Assert.Equal("B<p>N<p>C<p>A", f.ps.MoreEventMsg(0))
        Assert.Equal("b.wav<p>Nothing<p>c.wav<p>a.wav", f.ps.MoreEventVoice(0))
        List.SelectedIndex = 0
        Click(f, "PageDelBtn2_Click", f.WC1_PageDelBtn2)
        Assert.Equal("Nothing<p>c.wav<p>a.wav", f.ps.MoreEventVoice(0))
    End Sub

End Class
