''' <summary>
''' The game screen tab: common design and character 1 set through their handlers, shown
''' in the previews and written back by InterfaceSetting; then the rules the tab rests on: the
''' fields switched by janken mode, More and the face option, the life gauge, and the stand image
''' size kept while InterfaceSetting lowers its maximum.
''' </summary>
Public Class GameScreenTabTests

    Private Shared Function Pixel(ByVal p As PictureBox) As Integer
        Return CType(p.Image, Bitmap).GetPixel(p.Image.Width \ 2, p.Image.Height \ 2).ToArgb()
    End Function

    Private Shared Sub AnswerColor(ByVal f As MainForm, ByVal c As Color)
        f.ShowDialogFunc = Function(d)
                               CType(d, ColorDialog).Color = c
                               Return DialogResult.OK
                           End Function
    End Sub

    ''' <summary>The game screen tab and character 1's page shown (Visible reads the parents).</summary>
    Private Shared Function StartOnCharPage() As MainForm
        Dim f As MainForm = StartMainForm()
        f.DesignTab.SelectedTab = f.MainFormPage
        f.MainFormTab.SelectedTab = f.MF_Char1Page
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub SetCharacter1AndCommonDesignShowAndComeBack()
        Dim dir As String = NewTempDir()
        Dim main As String = MakePicture(dir, "main.png", Color.Red)
        Dim face As String = MakePicture(dir, "face.png", Color.Lime)
        Dim rock As String = MakePicture(dir, "rock.png", Color.Yellow)
        Dim pw As String = MakePicture(dir, "pw.png", Color.Gray)
        Dim f As MainForm = StartOnCharPage()
        Try
            AnswerFileDialogs(f, main, face, rock, pw, Path.Combine(dir, "play.mp3"))
            Click(f, "MainImgSetBtn_Click", f.MainImgSetBtn(0))
            Click(f, "FaceImgSetBtn_Click", f.FaceImgSetBtn(0))
            Click(f, "RockImgSetBtn_Click", f.RockImgSetBtn)
            Click(f, "PW_ImgSetBtn_Click", f.PW_ImgSetBtn(0))
            Click(f, "PlayBGMSetBtn_Click", f.PlayBGMSetBtn(0))
            Assert.Equal(main, f.ps.MainImg(0))
            Assert.Equal("main.png", f.MainImgTxt(0).Text)
            Assert.Equal(Color.Red.ToArgb(), Pixel(f.MainPic(0)))
            Assert.Equal(face, f.ps.COMFaceImg(0))
            Assert.Equal(Color.Lime.ToArgb(), Pixel(f.FacePic(0)))
            Assert.Equal(rock, f.ps.RockImg)
            Assert.Equal(Color.Yellow.ToArgb(), Pixel(f.RockPic(0)))
            Assert.Equal(Color.Yellow.ToArgb(), Pixel(f.ComChoicePic(0)))
            Assert.Equal(pw, f.ps.PW_Img(0))
            Assert.Equal("pw.png", f.PW_ImgTxt(0).Text)
            Assert.Equal(Path.Combine(dir, "play.mp3"), f.ps.PlayBGM(0))

            AnswerColor(f, Color.Blue)
            Click(f, "MC_MsgWndBGColorSetBtn_Click")
            AnswerColor(f, Color.Yellow)
            Click(f, "MC_FontColorSetBtn_Click")
            f.MC_FontStyleCmb.SelectedIndex = 1
            f.MC_ShadowOptCheck.Checked = True
            Assert.Equal({255, 0, 0, 255}, {CInt(f.ps.MC_MsgWndBGColorA), f.ps.MC_MsgWndBGColorR, f.ps.MC_MsgWndBGColorG, f.ps.MC_MsgWndBGColorB})
            Assert.Equal(Color.Blue.ToArgb(), f.MsgWndPic(0).BackColor.ToArgb())
            Assert.Same(f.MC_MsgWndPic.Image, f.MsgWndPic(0).Image)
            Dim md As MsgDraw = CType(GetPrivate(f, "md_MC_MsgWnd"), MsgDraw)
            Assert.Equal(Color.Yellow.ToArgb(), md.FontColor.ToArgb())
            Assert.True(md.fnt.Bold)
            Assert.True(md.ShadowOpt)
            Click(f, "MC_MsgWndBGColorTransparentSetBtn_Click")
            Assert.Equal(0, f.MsgWndPic(0).BackColor.A)

            ' Combo boxes: "-" is -1, the others their number; ON is True.
            f.Event1Cmb(0).SelectedIndex = 2
            f.Event6Cmb(0).SelectedIndex = 5
            f.OpeningCmb(0).SelectedIndex = 0
            f.JankenModeCmb(0).SelectedIndex = 2
            f.WaitTimeTxt(0).Value = 1500
            Assert.Equal({4S, 1S, -1S}, {f.ps.Event1(0), f.ps.Event6(0), f.ps.Event2(0)})
            Assert.True(f.ps.Opening(0))
            Assert.Equal({2, 1500}, {CInt(f.ps.JankenMode(0)), f.ps.WaitTime(0)})

            ' Saved and opened again: InterfaceSetting writes it all back.
            Dim prj As String = Path.Combine(dir, "game.prj")
            XmlSerialize.P_Serialize(prj, f.ps)
            NewProject()
            Assert.Equal("Nothing", f.MainImgTxt(0).Text)
            Assert.Equal(0, f.Event1Cmb(0).SelectedIndex)
            XmlSerialize.P_DeSerialize(prj, f.ps)
            CallPrivate(f, "InterfaceSetting")
            Assert.Equal("main.png", f.MainImgTxt(0).Text)
            Assert.Equal(Color.Red.ToArgb(), Pixel(f.MainPic(0)))
            Assert.Equal(Color.Yellow.ToArgb(), Pixel(f.RockPic(0)))
            Assert.Equal("pw.png", f.PW_ImgTxt(0).Text)
            Assert.Equal("play.mp3", f.PlayBGMTxt(0).Text)
            Assert.Equal({2, 5, 0, 2, 1}, {f.Event1Cmb(0).SelectedIndex, f.Event6Cmb(0).SelectedIndex, f.OpeningCmb(0).SelectedIndex, f.JankenModeCmb(0).SelectedIndex, f.MC_FontStyleCmb.SelectedIndex})
            Assert.Equal(1500D, f.WaitTimeTxt(0).Value)
            Assert.Equal(Color.Yellow.ToArgb(), f.MC_FontColorLabel.BackColor.ToArgb())
            Assert.True(f.MC_ShadowOptCheck.Checked)
            Assert.Equal({4S, 1S, -1S}, {f.ps.Event1(0), f.ps.Event6(0), f.ps.Event2(0)})
        Finally
            NewProject()
        End Try
    End Sub

    <Fact>
    Public Sub JankenModeMoreAndFaceOptionSwitchFields()
        Dim f As MainForm = StartOnCharPage()
        Try
            ' The draw images only in mode 0, the turn images in mode 1, the wait time in mode 2.
            For mode As Integer = 0 To 2
                f.JankenModeCmb(0).SelectedIndex = mode
                Assert.Equal({mode = 0, mode = 1, mode = 2}, {f.DrawImgField(0).Enabled, f.TurnsImgField(0).Enabled, f.WaitTimeField(0).Enabled})
            Next
            ' The More images, sub-ending and More BGM only with MoreOptCheck.
            Assert.False(f.MoreEventImgField(0).Enabled Or f.SubEndingCmb(0).Enabled Or f.MoreBGMSetBtn(0).Enabled)
            f.MoreOptCheck(0).Checked = True
            Assert.True(f.ps.MoreOptCheck(0))
            Assert.True(f.MoreEventImgField(0).Enabled And f.SubEndingCmb(0).Enabled And f.MoreBGMSetBtn(0).Enabled)
            ' MC_OptCheck1 hides the face: its fields go off and the message window takes its place.
            Dim w As Integer = f.MsgWndPic(0).Width
            f.MC_OptCheck1.Checked = True
            Assert.True(f.ps.MC_OptCheck1)
            Assert.False(f.FaceImgSetBtn(0).Enabled Or f.PW_FaceImgTxt(0).Enabled Or f.MoreYesFaceImgSetBtn(0).Enabled)
            Assert.True(f.PW_ImgSetBtn(0).Enabled)
            Assert.False(f.FacePic(0).Visible)
            Assert.Equal(f.FacePic(0).Right - f.MsgWndPic(0).Left, f.MsgWndPic(0).Width)
            f.MC_OptCheck1.Checked = False
            Assert.True(f.FaceImgSetBtn(0).Enabled And f.FacePic(0).Visible)
            Assert.Equal(w, f.MsgWndPic(0).Width)
        Finally
            NewProject()
        End Try
    End Sub

    <Fact>
    Public Sub LifeGaugeFollowsOptionCountAndOwnImages()
        Dim dir As String = NewTempDir()
        Dim f As MainForm = StartOnCharPage()
        Try
            ' Option 0: one picture and the count.
            Assert.True(f.P_LifePic(0).Visible And f.P_LifeCountPic(0).Visible)
            Assert.False(f.P_LifePic0(0).Visible Or f.P_OptCheck(0).Enabled)
            f.LifeOptCmb.SelectedIndex = 1
            f.P_LifeCountCmb(0).SelectedIndex = 3
            Assert.Equal(1S, f.ps.LifeOpt)
            Assert.Equal(4S, f.ps.P_LifeCount(0))
            ' Option 1: one picture a life up to the count.
            Dim pics() As PictureBox = {f.P_LifePic0(0), f.P_LifePic1(0), f.P_LifePic2(0), f.P_LifePic3(0), f.P_LifePic4(0), f.P_LifePic5(0)}
            Assert.Equal({True, True, True, True, False, False}, pics.Select(Function(p) p.Visible).ToArray())
            Assert.False(f.P_LifePic(0).Visible Or f.P_LifeCountPic(0).Visible)
            ' Own images 2 to 6 only with the side's option, up to the count.
            Assert.True(f.P_OptCheck(0).Enabled)
            Assert.False(f.P_LifeImg2SetBtn(0).Enabled)
            AnswerFileDialogs(f, MakePicture(dir, "life1.png", Color.Red), MakePicture(dir, "life2.png", Color.Blue))
            Click(f, "P_LifeImg1SetBtn_Click", f.P_LifeImg1SetBtn(0))
            f.P_OptCheck(0).Checked = True
            Assert.Equal({True, True, True, False, False}, {f.P_LifeImg2SetBtn(0).Enabled, f.P_LifeImg3Txt(0).Enabled, f.P_LifeImg4Label(0).Enabled, f.P_LifeImg5SetBtn(0).Enabled, f.P_LifeImg6SetBtn(0).Enabled})
            Assert.False(f.C_LifeImg2SetBtn(0).Enabled)
            Click(f, "P_LifeImg2SetBtn_Click", f.P_LifeImg2SetBtn(0))
            Assert.Equal(Color.Blue.ToArgb(), Pixel(f.P_LifePic1(0)))
            ' Without the option every life shows image 1, as the build writes it.
            f.P_OptCheck(0).Checked = False
            Assert.Equal(Color.Red.ToArgb(), Pixel(f.P_LifePic1(0)))
            Assert.False(f.P_LifeImg2SetBtn(0).Enabled)
            CallPrivate(f, "InterfaceSetting")
            Assert.Equal(Color.Red.ToArgb(), Pixel(f.P_LifePic1(0)))
            ' LifeImgSize 0 to 3 gives 18 to 36 pixels, stacked as the game stacks them.
            f.LifeImgSizeControl.Value = 0
            Assert.Equal(0S, f.ps.LifeImgSize)
            Assert.Equal({18, 12, 9, 31}, {f.P_LifePic0(0).Width, f.P_LifePic0(0).Left, f.P_LifePic0(0).Top, f.P_LifePic1(0).Top})
            Assert.Equal(f.C_LifePic(0).Right, f.C_LifePic0(0).Right)
            ' The count's style is kept as the FontStyle the game preview reads.
            f.LifeFontStyleCmb.SelectedIndex = 1
            Assert.Equal(CShort(FontStyle.Bold Or FontStyle.Italic), f.ps.LifeFontStyle)
            CallPrivate(f, "InterfaceSetting")
            Assert.Equal(1, f.LifeFontStyleCmb.SelectedIndex)
            ' Back to option 0: the own-image option goes off with it.
            f.LifeOptCmb.SelectedIndex = 0
            Assert.True(f.P_LifeCountPic(0).Visible)
            Assert.False(f.P_OptCheck(0).Enabled Or f.P_LifePic0(0).Visible)
        Finally
            NewProject()
        End Try
    End Sub

    <Fact>
    Public Sub StandImgSizeKeptWhileInterfaceSettingLowersMaximum()
        Dim f As MainForm = StartMainForm()
        Try
            f.StandImgWidthTxt.Value = 300
            Assert.Equal(300, f.ps.StandImgWidth)
            ' A project whose screen allows 200 at most: the maximum clamps the box to 200 first.
            CallPrivate(f, "ProjectDataResetting")
            f.ps.Resol_Width = 400
            f.ps.StandImgWidth = 150
            CallPrivate(f, "InterfaceSetting")
            Assert.Equal(150, f.ps.StandImgWidth)
            Assert.Equal(150D, f.StandImgWidthTxt.Value)
        Finally
            NewProject()
        End Try
    End Sub

End Class
