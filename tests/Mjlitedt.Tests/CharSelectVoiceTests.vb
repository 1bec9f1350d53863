''' <summary>
''' The character select and voice tabs, which the Lite start hides: a drag on the
''' select screen, then the rules behind it (number boxes, z order, previews, message window) and
''' the voice tab (set buttons joined by loops, voice lists in step with their pages).
''' </summary>
Public Class CharSelectVoiceTests

    Private Function Pixel(ByVal p As PictureBox, ByVal x As Integer, ByVal y As Integer) As Color
        Return CType(p.Image, Bitmap).GetPixel(x, y)
    End Function

    Private Sub Mouse(ByVal f As MainForm, ByVal handler As String, ByVal sender As Object, ByVal x As Integer, ByVal y As Integer)
        CallPrivate(f, handler, sender, New MouseEventArgs(MouseButtons.Left, 0, x, y, 0))
    End Sub

    <Fact>
    Public Sub DraggingAButtonMovesItAndRedrawsTheSelectScreenAtMouseUp()
        Dim f As MainForm = NewProject()
        AnswerFileDialogs(f, MakePicture(NewTempDir(), "red.png", Color.Red))
        Click(f, "Char1BtnImgSetBtn_Click")
        ' The button (40,40 to 139,139) is drawn on the select screen's button layer.
        Assert.Equal(Color.Red.ToArgb(), Pixel(f.TempCharBtnPic, 90, 90).ToArgb())

        ' Grabbed at (5,5) and moved to (105,155): 100 right, 150 down.
        Mouse(f, "Char1BtnPic_MouseMove", f.Char1BtnPic, 5, 5)
        Mouse(f, "Char1BtnPic_MouseMove", f.Char1BtnPic, 105, 155)
        Assert.Equal(140, f.ps.Char1BtnLeft)
        Assert.Equal(190, f.ps.Char1BtnTop)
        Assert.Equal(140D, f.Char1BtnLeftTxt.Value)
        Assert.Equal(190D, f.Char1BtnTopTxt.Value)
        Assert.Equal(New Point(140, 190), f.Char1BtnPic.Location)
        ' No redraw while dragging.
        Assert.Equal(Color.Red.ToArgb(), Pixel(f.TempCharBtnPic, 90, 90).ToArgb())
        Assert.Equal(0, Pixel(f.TempCharBtnPic, 190, 240).A)

        Mouse(f, "Char1BtnPic_MouseUp", f.Char1BtnPic, 105, 155)
        Assert.Equal(0, Pixel(f.TempCharBtnPic, 90, 90).A)
        Assert.Equal(Color.Red.ToArgb(), Pixel(f.TempCharBtnPic, 190, 240).ToArgb())
        ' A move without the left button does not drag.
        CallPrivate(f, "Char1BtnPic_MouseMove", f.Char1BtnPic, New MouseEventArgs(MouseButtons.None, 0, 90, 90, 0))
        Assert.Equal(140, f.ps.Char1BtnLeft)
    End Sub

    <Fact>
    Public Sub MessageWindowDragStaysInRangeAndNumberBoxesReachPsAndPictures()
        Dim f As MainForm = NewProject()
        ' The window moves with its background; a drag past the left edge stops at 0.
        Mouse(f, "CS_MsgWndPic_MouseMove", f.CS_MsgWndPic, 0, 0)
        Mouse(f, "CS_MsgWndPic_MouseMove", f.CS_MsgWndPic, -500, 10)
        Mouse(f, "CS_MsgWndPic_MouseUp", f.CS_MsgWndPic, -500, 10)
        Assert.Equal(0, f.ps.CS_MsgWndLeft)
        Assert.Equal(378, f.ps.CS_MsgWndTop)
        Assert.Equal(New Point(0, 378), f.CS_MsgWndBgPic.Location)
        Assert.Equal(Point.Empty, f.CS_MsgWndPic.Location)

        ' A size box resizes the window and its message is drawn again at the new size.
        f.CS_MsgWndWidthTxt.Value = 300
        Assert.Equal(300, f.ps.CS_MsgWndWidth)
        Assert.Equal(300, f.CS_MsgWndBgPic.Width)
        Assert.Equal(300, f.CS_MsgWndPic.Image.Width)
        f.CS_BtnHeightTxt.Value = 70
        Assert.Equal(70, f.ps.CS_BtnHeight)
        Assert.Equal({70, 70, 70}, f.CharBtnPic.Select(Function(p) p.Height).ToArray())

        ' A project's values reach the boxes and the pictures.
        f.ps.IntroLeft = 100
        f.ps.DecidHeight = 120
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal(100D, f.IntroLeftTxt.Value)
        Assert.Equal(100, f.CharIntroPic.Left)
        Assert.Equal(120, f.CharDecidPic.Height)
    End Sub

    <Fact>
    Public Sub ZOrderMenuMovesAButtonToFrontOrBackAndAProjectRestoresIt()
        Dim f As MainForm = NewProject()
        CallPrivate(f, "CharBtn_BringToFront", 0)
        Assert.Equal({2, 0, 1}, f.ps.CS_ZOrder)
        Assert.Equal({1, 2, 0}, CType(GetPrivate(f, "CS_TempZOrder"), Integer()))
        ' Already at the front: nothing changes.
        CallPrivate(f, "CharBtn_BringToFront", 0)
        Assert.Equal({2, 0, 1}, f.ps.CS_ZOrder)
        CallPrivate(f, "CharBtn_SendToBack", 0)
        Assert.Equal({0, 1, 2}, f.ps.CS_ZOrder)

        f.ps.CS_ZOrder = {1, 2, 0}
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal({2, 0, 1}, CType(GetPrivate(f, "CS_TempZOrder"), Integer()))
        ' The front button (character 2) comes first among the pictures, the back one last.
        Dim c As Control.ControlCollection = f.CS_BgPic.Controls
        Assert.True(c.GetChildIndex(f.Char2BtnPic) < c.GetChildIndex(f.Char1BtnPic))
        Assert.True(c.GetChildIndex(f.Char1BtnPic) < c.GetChildIndex(f.Char3BtnPic))
    End Sub

    <Fact>
    Public Sub PreviewRadiosChooseModeCharacterAndMessage()
        Dim f As MainForm = NewProject()
        Dim dir As String = NewTempDir()
        f.CharDecidPrev.Checked = True
        Assert.Equal(1S, f.ps.CharPrevMode)
        ' The decide image of the previewed character is drawn on the select screen.
        AnswerFileDialogs(f, MakePicture(dir, "blue.png", Color.Blue), MakePicture(dir, "green.png", Color.Green))
        Click(f, "Char2DecidSetBtn_Click")
        Assert.Equal(Path.Combine(dir, "blue.png"), f.ps.Char2DecidImg)
        Assert.Equal("blue.png", f.Char2DecidImgTxt.Text)
        Assert.NotEqual(Color.Blue.ToArgb(), Pixel(f.CharDecidPic, 100, 75).ToArgb())
        f.Char2DecidPrev.Checked = True
        Assert.Equal(Color.Blue.ToArgb(), Pixel(f.CharDecidPic, 100, 75).ToArgb())
        Click(f, "Char2DecidSetBtn_Click")
        Assert.Equal(Color.Green.ToArgb(), Pixel(f.CharDecidPic, 100, 75).ToArgb())
        f.CharIntroPrev.Checked = True
        Assert.Equal(0S, f.ps.CharPrevMode)

        f.Char3MsgTxt.Text = "よろしく"
        f.Char3MsgPrev.Checked = True
        Assert.Equal("よろしく", f.ps.Char3Msg)
        Assert.Equal(2S, f.ps.MsgPrevChar)
        f.ps.MsgPrevChar = 1
        CallPrivate(f, "InterfaceSetting")
        Assert.True(f.Char2MsgPrev.Checked)
        Assert.False(f.Char3MsgPrev.Checked)
    End Sub

    <Fact>
    Public Sub MessageWindowColoursFontAndFrame()
        Dim f As MainForm = NewProject()
        f.ShowDialogFunc = Function(d)
                               CType(d, ColorDialog).Color = Color.FromArgb(255, 10, 20, 30)
                               Return DialogResult.OK
                           End Function
        Click(f, "CS_MsgWndBGColorSetBtn_Click")
        Assert.Equal({255, 10, 20, 30}, {f.ps.CS_MsgWndBGColorA, f.ps.CS_MsgWndBGColorR, f.ps.CS_MsgWndBGColorG, f.ps.CS_MsgWndBGColorB}.Select(Function(b) CInt(b)).ToArray())
        Assert.Equal(255, f.CS_MsgWndPic.BackColor.A)
        ' Half transparent shows any colour at A = 150, as the build writes it, but keeps a
        ' transparent one transparent.
        f.CS_BgOptCheck.Checked = True
        Assert.True(f.ps.CS_BgOptCheck)
        Assert.Equal(Color.FromArgb(150, 10, 20, 30), f.CS_MsgWndPic.BackColor)
        Click(f, "CS_MsgWndBGColorTransparentSetBtn_Click")
        Assert.Equal(0, f.ps.CS_MsgWndBGColorA)
        Assert.Equal(0, f.CS_MsgWndPic.BackColor.A)

        Click(f, "CS_FontColorSetBtn_Click")
        Click(f, "CS_ShadowColorSetBtn_Click")
        Assert.Equal(Color.FromArgb(255, 10, 20, 30), Color.FromArgb(f.ps.CS_FontColorA, f.ps.CS_FontColorR, f.ps.CS_FontColorG, f.ps.CS_FontColorB))
        Assert.Equal(Color.FromArgb(255, 10, 20, 30), Color.FromArgb(f.ps.CS_ShadowColorA, f.ps.CS_ShadowColorR, f.ps.CS_ShadowColorG, f.ps.CS_ShadowColorB))
        f.CS_ShadowOptCheck.Checked = True
        Assert.True(f.ps.CS_ShadowOpt)
        f.CS_FontStyleCmb.SelectedIndex = 1
        Assert.Equal(1S, f.ps.CS_FontStyle)

        ' A cancelled dialog keeps the colour.
        f.ShowDialogFunc = Function(d) DialogResult.Cancel
        Click(f, "CS_FontColorSetBtn_Click")
        Assert.Equal(10, CInt(f.ps.CS_FontColorR))

        AnswerFileDialogs(f, MakePicture(NewTempDir(), "frame.png", Color.Yellow))
        Click(f, "CS_FrameImgSetBtn_Click")
        Assert.Equal("frame.png", f.CS_FrameImgTxt.Text)
        Assert.Equal(Color.Yellow.ToArgb(), Pixel(f.CS_MsgWndPic, 115, 50).ToArgb())
    End Sub

    <Fact>
    Public Sub VoiceSetButtonsAreJoinedAndStoreAtTheCharacterIndex()
        Dim f As MainForm = NewProject()
        AnswerFileDialogs(f, "/voices/start.wav", "/voices/win.ogg")
        ' Raised as a click on the third character's buttons, through the handlers the loops join.
        CallPrivate(f.VC3_StartingVoiceSetBtn, "OnClick", EventArgs.Empty)
        CallPrivate(f.VC3_PWVoiceSetBtn, "OnClick", EventArgs.Empty)
        Assert.Equal("/voices/start.wav", f.ps.StartingVoice(2))
        Assert.Equal("start.wav", f.VC3_StartingVoiceTxt.Text)
        Assert.Equal("/voices/win.ogg", f.ps.PW_Voice(2))
        Assert.Equal("Nothing", f.ps.StartingVoice(0))

        AnswerFileDialogs(f, "/voices/select.wav")
        Click(f, "Char1VoiceSetBtn_Click")
        Assert.Equal("/voices/select.wav", f.ps.Char1Voice)

        ' VC_OptCheck's value switches the voice controls.
        CallPrivate(f, "VoiceCtrlEnabledSetting", True)
        Assert.True(f.VC2_JankenField.Enabled And f.VC3_MoreEventField.Enabled)
        CallPrivate(f, "VoiceCtrlEnabledSetting", False)
        Assert.False(f.VC2_JankenField.Enabled Or f.VC3_MoreEventField.Enabled)
    End Sub

    <Fact>
    Public Sub VoiceListKeepsOneVoiceForEachPage()
        Dim f As MainForm = NewProject()
        Assert.Equal("Nothing", f.ps.JankenVoice1(0))
        Assert.Equal(0, f.VC1_JankenVoice1List.Items.Count)

        f.ps.JankenMsg1(0) = "さあ<p>いくよ<p>じゃんけん"
        f.ps.JankenVoice1(0) = "/voices/saa.wav"
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal("/voices/saa.wav<p>Nothing<p>Nothing", f.ps.JankenVoice1(0))
        Assert.Equal({"[saa.wav] さあ", "[Nothing] いくよ", "[Nothing] じゃんけん"}, f.VC1_JankenVoice1List.Items.Cast(Of String)().ToArray())

        ' The set button gives the selected page its voice.
        f.VC1_JankenVoice1List.SelectedIndex = 1
        AnswerFileDialogs(f, "/voices/iku.wav")
        CallPrivate(f.VC1_JankenVoice1SetBtn, "OnClick", EventArgs.Empty)
        Assert.Equal("/voices/saa.wav<p>/voices/iku.wav<p>Nothing", f.ps.JankenVoice1(0))
        Assert.Equal("[iku.wav] いくよ", f.VC1_JankenVoice1List.Items(1))
        Assert.Equal(1, f.VC1_JankenVoice1List.SelectedIndex)
        ' Without a selected page it asks for nothing.
        f.VC1_JankenVoice1List.SelectedIndex = -1
        f.ShowDialogFunc = Function(d)
                               Throw New InvalidOperationException("no dialog expected")
                           End Function
        Click(f, "JankenVoice1SetBtn_Click", f.VC1_JankenVoice1SetBtn)
        Assert.Equal("/voices/saa.wav<p>/voices/iku.wav<p>Nothing", f.ps.JankenVoice1(0))

        ' Pages taken away on the fixed lines tab take their voices with them when the list is
        ' shown again; no pages leave "Nothing".
        f.ps.JankenMsg1(0) = "さあ"
        f.ps.MoreEventMsg(1) = "もう一回？"
        CallPrivate(f, "VoiceListRefresh")
        Assert.Equal("/voices/saa.wav", f.ps.JankenVoice1(0))
        Assert.Equal("Nothing", f.ps.MoreEventVoice(1))
        Assert.Equal("[Nothing] もう一回？", f.VC2_MoreEventVoiceList.Items(0))
        f.ps.JankenMsg1(0) = ""
        CallPrivate(f, "VoiceListRefresh")
        Assert.Equal("Nothing", f.ps.JankenVoice1(0))
    End Sub

End Class
