Imports System.Reflection

''' <summary>
''' The game preview: the game screen's プレビュー button opens GamePrevForm for its
''' character, and a round can be played there; then the rule the button rests on.
''' </summary>
Public Class GamePreviewTests

    Private Shared ReadOnly LeftClick As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    Private Shared Sub SetPrivate(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    ''' <summary>A project with a main image, the three hands, janken messages, win and lose
    ''' messages and a BGM, at 800x600, shown in the controls.</summary>
    Private Shared Sub SetUpProject(ByVal f As MainForm)
        Dim dir As String = NewTempDir()
        With f.ps
            .Resol_Width = 800 : .Resol_Height = 600 : .ScreenSize = 1
            .MsgSpeed = 0
            .MainImg(0) = MakePicture(dir, "main.png", Color.SkyBlue)
            .RockImg = MakePicture(dir, "rock.png", Color.Red)
            .ScissorsImg = MakePicture(dir, "scissors.png", Color.Green)
            .PaperImg = MakePicture(dir, "paper.png", Color.Yellow)
            .StartingMsg(0) = "勝負だ！"
            .JankenMsg1(0) = "いくよ！<p>じゃーんけーん…" : .JankenVoice1(0) = "Nothing<p>Nothing"
            .JankenMsg2(0) = "もう一回！" : .JankenMsg3(0) = "ぽん！"
            .PW_Msg(0) = "負けた～" : .CW_Msg(0) = "私の勝ち！" : .DrawMsg(0) = "あいこ"
            .PlayBGM(0) = Path.Combine(dir, "bgm.mp3")
        End With
        File.WriteAllText(f.ps.PlayBGM(0), "music")
        CallPrivate(f, "InterfaceSetting")
    End Sub

    <Fact>
    Public Sub PrevButtonOpensPreviewAndPlaysARound()
        Dim f As MainForm = StartMainForm()
        SetUpProject(f)
        Dim opened As Boolean = False
        f.ShowFormFunc = Function(frm)
                             opened = True
                             Dim p As GamePrevForm = CType(frm, GamePrevForm)
                             p.Show()
                             Application.DoEvents()
                             ' The project's screen size, the BGM opened through the winmm stand-in.
                             Assert.Equal(New Size(806, 627), p.Size)
                             Assert.True(CType(GetPrivate(p, "ms"), MciSound).BGMPlaying)
                             ' Two pages of the janken message, then the hands can be picked.
                             CallPrivate(p, "MsgWndPic_MouseUp", p.MsgWndPic, LeftClick)
                             Assert.False(CBool(GetPrivate(p, "GamePlayFlag")))
                             CallPrivate(p, "MsgWndPic_MouseUp", p.MsgWndPic, LeftClick)
                             Assert.True(CBool(GetPrivate(p, "GamePlayFlag")))
                             Assert.True(p.PlayerChoicePic0.Visible)
                             ' The computer picks at random: a draw starts another throw after a
                             ' click on the message, until a life drops.
                             For round As Integer = 1 To 20
                                 CallPrivate(p, "P_ChoicePic_MouseUp", p.PlayerChoicePic0, LeftClick)
                                 If CInt(GetPrivate(p, "JudgmentResult")) <> 0 Then Exit For
                                 CallPrivate(p, "MsgWndPic_MouseUp", p.MsgWndPic, LeftClick)
                             Next
                             Dim result As Integer = CInt(GetPrivate(p, "JudgmentResult"))
                             Assert.Equal(If(result = 1, 2, 3), CInt(GetPrivate(p, "C_LifeCount")))
                             Assert.Equal(If(result = 2, 2, 3), CInt(GetPrivate(p, "P_LifeCount")))
                             ' The extra round, taken with "yes" once the computer has no lives
                             ' left: a lost throw still costs the player a life.
                             SetPrivate(p, "C_LifeCount", 0)
                             SetPrivate(p, "MoreFlag", True)
                             Dim lives As Integer = CInt(GetPrivate(p, "P_LifeCount"))
                             Do
                                 CallPrivate(p, "MorePlaying")
                                 CallPrivate(p, "MsgWndPic_MouseUp", p.MsgWndPic, LeftClick)
                                 CallPrivate(p, "P_ChoicePic_MouseUp", p.PlayerChoicePic0, LeftClick)
                             Loop Until CInt(GetPrivate(p, "JudgmentResult")) = 2
                             Assert.Equal(lives - 1, CInt(GetPrivate(p, "P_LifeCount")))
                             ' Every way out of the preview shows a message box (the question on
                             ' closing, or "プレビュー終了"): the flag PrevExit sets lets it close
                             ' without one.
                             SetPrivate(p, "PrevExitFlag", True)
                             p.Close()
                             Application.DoEvents()
                             Assert.True(p.IsDisposed)
                             Return DialogResult.OK
                         End Function
        Try
            Click(f, "GamePrevBtn_Click", f.MC1_PrevBtn)
            Assert.True(opened)
        Finally
            NewProject()
        End Try
    End Sub

    <Fact>
    Public Sub EachPrevButtonOpensItsCharacter()
        Dim f As MainForm = StartMainForm()
        Dim chars As New List(Of Short)
        f.ShowFormFunc = Function(frm)
                             chars.Add(CShort(GetPrivate(frm, "CharIndex")))
                             Return DialogResult.Cancel
                         End Function
        Try
            ' The click of each button, as joined by EventConnectSetting (characters 2 and 3 are
            ' hidden in Lite, but joined all the same).
            For Each b As Button In {f.MC1_PrevBtn, f.MC2_PrevBtn, f.MC3_PrevBtn}
                CallPrivate(b, "OnClick", EventArgs.Empty)
            Next
            Assert.Equal(New Short() {0, 1, 2}, chars.ToArray())
        Finally
            NewProject()
        End Try
    End Sub

End Class
