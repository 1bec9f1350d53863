''' <summary>
''' The title, game over and staff roll tabs: each tab's settings through its handlers,
''' into the preview and the project and back through a .prj; then the rules they rest on: the
''' drag and the number boxes kept in step, the screen size rescaling, the staff roll pages.
''' </summary>
Public Class TitleTabTests
    Implements IDisposable

    'After each test the project counts as saved, so that closing the form asks nothing.
    Public Sub Dispose() Implements IDisposable.Dispose
        TestSupport.NewProject()
    End Sub

    'The project saved to a .prj, a new one started, and the file opened again.
    Private Sub SaveAndOpen(ByVal f As MainForm)
        Dim prj As String = Path.Combine(NewTempDir(), "test.prj")
        XmlSerialize.P_Serialize(prj, f.ps)
        CallPrivate(f, "ProjectDataResetting")
        CallPrivate(f, "InterfaceSetting")
        XmlSerialize.P_DeSerialize(prj, f.ps)
        CallPrivate(f, "InterfaceSetting")
    End Sub

    'The colour in the middle of a preview (its edges are blended by the scaling).
    Private Function Centre(ByVal p As PictureBox) As Color
        Return CType(p.Image, Bitmap).GetPixel(p.Image.Width \ 2, p.Image.Height \ 2)
    End Function

    Private Sub MouseMove(ByVal f As MainForm, ByVal pic As PictureBox, ByVal x As Integer, ByVal y As Integer, ByVal b As MouseButtons)
        CallPrivate(f, "T_BtnPic_MouseMove", pic, New MouseEventArgs(b, 0, x, y, 0))
    End Sub

    <Fact>
    Public Sub TitleImageButtonDragAndNumberBoxesReachProjectAndComeBack()
        Dim f As MainForm = NewProject()
        Dim dir As String = NewTempDir()
        AnswerFileDialogs(f, MakePicture(dir, "title.png", Color.Red), MakePicture(dir, "start.png", Color.Blue), Path.Combine(dir, "title.mp3"))
        Click(f, "TittleImgSetBtn_Click")
        Click(f, "StartBtnImgSetBtn_Click")
        Click(f, "TittleBGMSetBtn_Click")
        f.TittleTxt.Text = "じゃんけん大会"
        Assert.Equal("title.png", f.TittleImgTxt.Text)
        Assert.Equal(Color.Red.ToArgb(), Centre(f.TittlePic).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), Centre(f.StartBtnPic).ToArgb())
        Assert.Equal(BorderStyle.None, f.StartBtnPic.BorderStyle)
        Assert.Equal("title.mp3", f.TittleBGMTxt.Text)
        ' The button sits over the title picture at its place and size.
        Assert.Same(f.TittlePic, f.StartBtnPic.Parent)
        Assert.Equal(New Rectangle(270, 300, 100, 35), f.StartBtnPic.Bounds)

        ' Number boxes: the value goes to ps and moves or resizes the buttons.
        f.StartBtnLeftTxt.Value = 100
        f.T_BtnWidthTxt.Value = 120
        Assert.Equal(100, f.ps.StartBtnLeft)
        Assert.Equal(New Rectangle(100, 300, 120, 35), f.StartBtnPic.Bounds)
        Assert.Equal(120, f.ExitBtnPic.Width)
        ' Drag: the first move grabs, the next moves by the mouse; the boxes follow.
        MouseMove(f, f.StartBtnPic, 5, 5, MouseButtons.Left)
        MouseMove(f, f.StartBtnPic, 25, 15, MouseButtons.Left)
        CallPrivate(f, "T_BtnPic_MouseUp", f.StartBtnPic, New MouseEventArgs(MouseButtons.Left, 1, 25, 15, 0))
        Assert.Equal(120D, f.StartBtnLeftTxt.Value)
        Assert.Equal(310D, f.StartBtnTopTxt.Value)
        Assert.Equal(120, f.ps.StartBtnLeft)
        Assert.Equal(310, f.ps.StartBtnTop)
        Assert.Equal(New Point(120, 310), f.StartBtnPic.Location)

        ' Sliders: volume 0 to 1000; message speed in ms a character, left (速い) the fastest.
        Assert.Equal(5, f.MsgSpeedControl.Value)
        f.BGM_VolControl.Value = 4
        f.MsgSpeedControl.Value = 2
        Assert.Equal(400, f.ps.BGMVolume)
        Assert.Equal(20, f.ps.MsgSpeed)

        SaveAndOpen(f)
        Assert.Equal("じゃんけん大会", f.TittleTxt.Text)
        Assert.Equal("start.png", f.StartBtnImgTxt.Text)
        Assert.Equal(New Rectangle(120, 310, 120, 35), f.StartBtnPic.Bounds)
        Assert.Equal(120D, f.StartBtnLeftTxt.Value)
        Assert.Equal(4, f.BGM_VolControl.Value)
        Assert.Equal(2, f.MsgSpeedControl.Value)
        Assert.Equal(20, f.ps.MsgSpeed)
        Assert.Equal(Color.Red.ToArgb(), Centre(f.TittlePic).ToArgb())
    End Sub

    <Fact>
    Public Sub DragOnlyWithLeftButtonAndKeptInsideTheScreen()
        Dim f As MainForm = NewProject()
        ' A move without the button does nothing; after MouseUp a new drag grabs again.
        MouseMove(f, f.ExitBtnPic, 50, 10, MouseButtons.None)
        Assert.Equal(270, f.ps.ExitBtnLeft)
        MouseMove(f, f.ExitBtnPic, 50, 10, MouseButtons.Left)
        MouseMove(f, f.ExitBtnPic, -500, -500, MouseButtons.Left)
        Assert.Equal(0D, f.ExitBtnLeftTxt.Value)
        Assert.Equal(0D, f.ExitBtnTopTxt.Value)
        Assert.Equal(Point.Empty, f.ExitBtnPic.Location)
        MouseMove(f, f.ExitBtnPic, 5000, 5000, MouseButtons.Left)
        Assert.Equal(640, f.ps.ExitBtnLeft)
        Assert.Equal(480, f.ps.ExitBtnTop)
        CallPrivate(f, "T_BtnPic_MouseUp", f.ExitBtnPic, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        MouseMove(f, f.ExitBtnPic, 30, 30, MouseButtons.Left)
        Assert.Equal(640, f.ps.ExitBtnLeft)
        CallPrivate(f, "T_BtnPic_MouseUp", f.ExitBtnPic, New MouseEventArgs(MouseButtons.Left, 1, 30, 30, 0))
    End Sub

    <Fact>
    Public Sub ScreenSizeResizesPreviewsAndScalesNumberBoxes()
        Dim f As MainForm = NewProject()
        Assert.True(f.ScreenSize1.Checked And f.ScreenRatio2.Checked)
        Assert.Equal("640×480", f.ScreenSize1.Text)
        f.ScreenSize2.Checked = True
        Assert.Equal(New Size(800, 600), New Size(f.ps.Resol_Width, f.ps.Resol_Height))
        Assert.Equal(1S, f.ps.ScreenSize)
        Assert.Equal(New Size(800, 600), f.T_ImagePanel.Size)
        Assert.Equal(New Size(800, 600), f.GO_ImagePanel.Size)
        ' 600 / 480 = 1.25 for places and sizes, in the boxes, ps and the buttons alike.
        Assert.Equal(338, f.ps.StartBtnLeft)
        Assert.Equal(375, f.ps.StartBtnTop)
        Assert.Equal(125, f.ps.T_BtnWidth)
        Assert.Equal(New Rectangle(338, 375, 125, 44), f.StartBtnPic.Bounds)
        Assert.Equal(800D, f.StartBtnLeftTxt.Maximum)
        ' 1:1 keeps the height, so nothing is scaled.
        f.ScreenRatio1.Checked = True
        Assert.Equal(New Size(600, 600), f.T_ImagePanel.Size)
        Assert.Equal("600×600", f.ScreenSize2.Text)
        Assert.Equal(338, f.ps.StartBtnLeft)
        Assert.Equal(600D, f.StartBtnLeftTxt.Maximum)
        f.ScreenSize3.Checked = True
        Assert.Equal(New Size(768, 768), New Size(f.ps.Resol_Width, f.ps.Resol_Height))

        ' Opening a project shows its values as saved, whatever the screen before: neither
        ' scaled to the new height nor clamped by the old maximum.
        CallPrivate(f, "ProjectDataResetting")
        CallPrivate(f, "InterfaceSetting")
        f.ps.StartBtnLeft = 900 : f.ps.Resol_Width = 1024 : f.ps.Resol_Height = 768 : f.ps.ScreenSize = 2
        CallPrivate(f, "InterfaceSetting")
        Assert.True(f.ScreenRatio2.Checked And f.ScreenSize3.Checked)
        Assert.Equal("1024×768", f.ScreenSize3.Text)
        Assert.Equal(New Size(1024, 768), f.T_ImagePanel.Size)
        Assert.Equal(900, f.ps.StartBtnLeft)
        Assert.Equal(100, f.ps.T_BtnWidth)
        CallPrivate(f, "ProjectDataResetting")
        CallPrivate(f, "InterfaceSetting")
        Assert.Equal(New Size(640, 480), f.T_ImagePanel.Size)
        Assert.Equal(270, f.ps.StartBtnLeft)
        Assert.Equal(270D, f.StartBtnLeftTxt.Value)
    End Sub

    <Fact>
    Public Sub GameOverPictureCommonOrPerCharacterAndLiteOptionsStayOff()
        Dim f As MainForm = NewProject()
        Dim dir As String = NewTempDir()
        AnswerFileDialogs(f, MakePicture(dir, "go.png", Color.Red), MakePicture(dir, "go2.png", Color.Blue), Path.Combine(dir, "go.mp3"))
        Click(f, "GO_CommonImgSetBtn_Click")
        Assert.Equal("go.png", f.GO_CommonImgTxt.Text)
        Assert.Equal(Color.Red.ToArgb(), Centre(f.GameOverPic).ToArgb())
        ' Per character (the full edition's option): the radios choose which one is shown.
        f.GO_OptCheck.Checked = True
        Assert.True(f.GO_CharGraphicsField.Enabled)
        Click(f, "GO_Char2ImgSetBtn_Click")
        Click(f, "GO_BGMSetBtn_Click")
        f.GO_Char2Prev.Checked = True
        Assert.Equal(1S, f.ps.GO_PrevChar)
        Assert.Equal(Color.Blue.ToArgb(), Centre(f.GameOverPic).ToArgb())
        f.GO_Char1Prev.Checked = True
        Assert.Equal(0, Centre(f.GameOverPic).A)
        f.GO_OptCheck.Checked = False
        Assert.Equal(Color.Red.ToArgb(), Centre(f.GameOverPic).ToArgb())
        Assert.Equal("go.mp3", f.GO_BGMTxt.Text)
        SaveAndOpen(f)
        Assert.Equal("go2.png", f.GO_Char2ImgTxt.Text)
        Assert.Equal("go.mp3", f.GO_BGMTxt.Text)
        Assert.Equal(Color.Red.ToArgb(), Centre(f.GameOverPic).ToArgb())
        ' The options the Lite restriction turns off stay off after the project is shown.
        Assert.False(f.GO_OptCheck.Enabled Or f.T_OptCheck1.Enabled Or f.VC_OptCheck.Enabled Or f.PlayMode2.Enabled)
        Assert.True(f.PlayMode1.Checked)
        Assert.Equal(1S, f.ps.CharCount)
    End Sub

    <Fact>
    Public Sub StaffrollTextPagesModeAndPreview()
        Dim f As MainForm = NewProject()
        f.SR_EditTxt.Text = "STAFF" & vbCrLf & "A" & vbCrLf & "B"
        f.SR_EditTxt.SelectionStart = 8
        Click(f, "SR_FormFeedInsBtn_Click")
        Assert.Equal("STAFF<br>A<p><br>B", f.ps.StaffrollMsg)
        f.SR_Mode2.Checked = True
        Assert.Equal(1S, f.ps.StaffrollMode)
        Dim dir As String = NewTempDir()
        AnswerFileDialogs(f, MakePicture(dir, "sr.png", Color.Red))
        Click(f, "SR_PrevImgSetBtn_Click")

        Dim frm As StaffrollPrevForm = Nothing
        f.ShowFormFunc = Function(x)
                             frm = CType(x, StaffrollPrevForm)
                             ' Mode 1: one page at a time in the centre, then the end.
                             Assert.Equal({"STAFF" & vbLf & "A", "B"}, frm.Pages)
                             Assert.Equal(New Size(640, 480), frm.ClientSize)
                             Dim h As Integer = frm.PageHeight(0)
                             Assert.Equal((480 - h) \ 2, frm.PageTop(0))
                             Assert.Equal(Integer.MinValue, frm.PageTop(1))
                             frm.Tick = StaffrollPrevForm.PageTicks
                             Assert.Equal(Integer.MinValue, frm.PageTop(0))
                             Assert.False(frm.Finished())
                             frm.Tick = 2 * StaffrollPrevForm.PageTicks
                             Assert.True(frm.Finished())
                             ' Mode 0: from the bottom up, the next page one screen after.
                             frm.Mode = 0
                             frm.Tick = 10
                             Assert.Equal(480 - 10 * StaffrollPrevForm.ScrollStep, frm.PageTop(0))
                             Assert.Equal(frm.PageTop(0) + h + 480, frm.PageTop(1))
                             frm.Tick = (480 + h + 480 + frm.PageHeight(1)) \ StaffrollPrevForm.ScrollStep + 1
                             Assert.True(frm.Finished())
                             Return DialogResult.OK
                         End Function
        Click(f, "SR_PrevBtn_Click")
        Assert.NotNull(frm)
        Assert.True(frm.IsDisposed)

        SaveAndOpen(f)
        Assert.Equal("STAFF" & vbCrLf & "A<p>" & vbCrLf & "B", f.SR_EditTxt.Text)
        Assert.True(f.SR_Mode2.Checked)
        Assert.Equal("sr.png", f.SR_PrevImgTxt.Text)
    End Sub

End Class
