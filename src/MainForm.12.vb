Imports System.IO
Imports System.Xml.Serialization

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    '設定値をコントロールへ書き込み中かどうか
    Private IfSettingFlag As Boolean
    '解像度変更によるサイズ変更中かどうか
    Private ScrSizeSettingFlag As Boolean
    'キャラ選択ボタンの描画順(重なり順からキャラ番号への対応)
    Private CS_TempZOrder() As Integer = {0, 1, 2}
    'プレビュー用メッセージのフォント
    Private _FontFamily As String = "MS UI Gothic"

    Private Const ImgFilter As String = "画像ファイル(*.png;*.jpg;*.bmp;*.gif)|*.png;*.jpg;*.jpeg;*.bmp;*.gif|すべてのファイル(*.*)|*.*"
    Private Const SoundFilter As String = "サウンドファイル(*.mp3;*.wav;*.ogg;*.mid)|*.mp3;*.wav;*.ogg;*.mid|すべてのファイル(*.*)|*.*"

    ''' <summary>
    ''' Shows a file or colour dialog and returns its answer. Tests replace it to answer without a
    ''' window; everything after the dialog still runs.
    ''' </summary>
    Friend ShowDialogFunc As Func(Of CommonDialog, DialogResult) = Function(d) d.ShowDialog()
    'フォームをダイアログとして表示する(テストでは置き換えて、閉じるまで待たずに操作する)
    Friend ShowFormFunc As Func(Of Form, DialogResult) = Function(frm) frm.ShowDialog()
    '文字列を入力してもらう(キャンセル時は"")
    Friend InputBoxFunc As Func(Of String, String, String) = Function(Prompt, DefaultText) InputBox(Prompt, "", DefaultText)
    'メッセージボックス(テストでは置き換えて答える)
    Friend MessageFunc As Func(Of String, String, MessageBoxButtons, MessageBoxIcon, DialogResult) = Function(Text, Caption, Buttons, Icon) MessageBox.Show(Text, Caption, Buttons, Icon)

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メッセージのフォントサイズ(解像度の高さによる、EventPrevFormと同じ規則)
    Private ReadOnly Property _FontSize() As Single
        Get
            Select Case ps.Resol_Height
                Case 480
                    Return 10
                Case 600
                    Return 13
                Case Else
                    Return 16
            End Select
        End Get
    End Property

#Region "ファイル名・画像の共通処理"
    ''' <summary>
    ''' The file name of a path written with "\" or "/", with its extension when ExtensionFlag is
    ''' True. "Nothing", the mark of a path that is not set, stays "Nothing".
    ''' </summary>
    Public Function GetFileName(ByVal FilePath As String, ByVal ExtensionFlag As Boolean) As String
        If FilePath = "Nothing" Then Return "Nothing"
        Dim Name As String = FilePath.Substring(Math.Max(FilePath.LastIndexOf("\"), FilePath.LastIndexOf("/")) + 1)
        If ExtensionFlag = False AndAlso Name.LastIndexOf(".") > 0 Then
            Name = Name.Remove(Name.LastIndexOf("."))
        End If
        Return Name
    End Function

    ''' <summary>
    ''' Copies p1's image, scaled to p2's size, into a new bitmap of p2.
    ''' </summary>
    Private Sub ImageCopy(ByVal p1 As PictureBox, ByVal p2 As PictureBox)
        p2.Refresh()
        p2.Image = New Bitmap(Math.Max(p2.Width, 1), Math.Max(p2.Height, 1))
        Dim g As Graphics = Graphics.FromImage(p2.Image)
        If p1.Image IsNot Nothing Then g.DrawImage(p1.Image, 0, 0, p2.Width, p2.Height)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a file dialog with the filter and its remembered index; on OK the box shows the file
    ''' name and the new path is returned, on Cancel the current path.
    ''' </summary>
    Private Function FileOpen(ByVal Txt As TextBox, ByVal FilePath As String, ByVal Filter As String, ByRef FilterIndex As Integer) As String
        Dim d As New OpenFileDialog With {.Filter = Filter, .FilterIndex = FilterIndex, .InitialDirectory = aps.CurrentRefFolderPath}
        If ShowDialogFunc(d) <> DialogResult.OK Then Return FilePath
        FilterIndex = d.FilterIndex
        aps.CurrentRefFolderPath = Path.GetDirectoryName(d.FileName)
        Txt.Text = GetFileName(d.FileName, True)
        Return d.FileName
    End Function

    Private Function ImgFileOpen(ByVal Txt As TextBox, ByVal FilePath As String) As String
        Return FileOpen(Txt, FilePath, ImgFilter, aps.ImgFilterIndex)
    End Function

    Private Function SoundFileOpen(ByVal Txt As TextBox, ByVal FilePath As String) As String
        Return FileOpen(Txt, FilePath, SoundFilter, aps.SoundFilterIndex)
    End Function

    ''' <summary>
    ''' Opens an image like ImgFileOpen, loads it into TempPic and draws it on DrawPic. With
    ''' BorderFlag, TempPic gets a border while it holds no picture, which the previews copy.
    ''' </summary>
    Private Function ImgFileOpenDrawing(ByVal Txt As TextBox, ByVal TempPic As PictureBox, ByVal DrawPic As PictureBox, ByVal FilePath As String, ByVal BorderFlag As Boolean) As String
        FilePath = ImgFileOpen(Txt, FilePath)
        PicLoad(TempPic, FilePath, BorderFlag)
        ImageCopy(TempPic, DrawPic)
        Return FilePath
    End Function

    Private Sub PicLoad(ByVal TempPic As PictureBox, ByVal FilePath As String, ByVal BorderFlag As Boolean)
        Dim Loaded As Boolean = PictureDraw.PrevLoadPicture(TempPic, FilePath)
        If BorderFlag Then
            TempPic.BorderStyle = If(Loaded, BorderStyle.None, BorderStyle.FixedSingle)
        End If
    End Sub
#End Region

#Region "プレビュー描画"
    ''' <summary>
    ''' Writes the life count into p: the player's count after its sign, the computer's before it,
    ''' right-aligned, in the life font style (0 bold, 1 bold italic).
    ''' </summary>
    Private Sub DrawLifeCount(ByVal p As PictureBox, ByVal s As String)
        p.Refresh()
        p.Image = New Bitmap(Math.Max(p.Width, 1), Math.Max(p.Height, 1))
        Dim g As Graphics = Graphics.FromImage(p.Image)
        Dim fnt As New Font(_FontFamily, _FontSize, If(ps.LifeFontStyle = 1, FontStyle.Bold Or FontStyle.Italic, FontStyle.Bold))
        Dim DeltaX As Integer = 0
        If p.Name.IndexOf("CLifeCountPic") > -1 Then
            DeltaX = Math.Max(p.Width - TextRenderer.MeasureText(g, s, fnt, New Size, TextFormatFlags.NoPrefix).Width, 0)
        End If
        TextRenderer.DrawText(g, s, fnt, New Point(DeltaX + 1, 1), Color.Gray, TextFormatFlags.NoPrefix)
        TextRenderer.DrawText(g, s, fnt, New Point(DeltaX, 0), Color.White, TextFormatFlags.NoPrefix)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the life pictures the life option asks for: with option 0 one picture and its count,
    ''' with option 1 one picture a life up to the count (six at the most).
    ''' </summary>
    Private Sub LifeCtrlResetting()
        Dim P_Pics() As PictureBox = {MC_PLifePic0, MC_PLifePic1, MC_PLifePic2, MC_PLifePic3, MC_PLifePic4, MC_PLifePic5}
        Dim C_Pics() As PictureBox = {MC_CLifePic0, MC_CLifePic1, MC_CLifePic2, MC_CLifePic3, MC_CLifePic4, MC_CLifePic5}
        For k As Integer = 0 To 5
            P_Pics(k).Visible = (ps.LifeOpt = 1 And k < ps.P_LifeCount(0))
            C_Pics(k).Visible = (ps.LifeOpt = 1 And k < ps.C_LifeCount(0))
        Next
        MC_PLifePic.Visible = (ps.LifeOpt = 0)
        MC_CLifePic.Visible = (ps.LifeOpt = 0)
        MC_PLifeCountPic.Visible = (ps.LifeOpt = 0)
        MC_CLifeCountPic.Visible = (ps.LifeOpt = 0)
        For i As Integer = 0 To 2
            P_Pics = {P_LifePic0(i), P_LifePic1(i), P_LifePic2(i), P_LifePic3(i), P_LifePic4(i), P_LifePic5(i)}
            C_Pics = {C_LifePic0(i), C_LifePic1(i), C_LifePic2(i), C_LifePic3(i), C_LifePic4(i), C_LifePic5(i)}
            For k As Integer = 0 To 5
                P_Pics(k).Visible = (ps.LifeOpt = 1 And k < ps.P_LifeCount(i))
                C_Pics(k).Visible = (ps.LifeOpt = 1 And k < ps.C_LifeCount(i))
            Next
            P_LifePic(i).Visible = (ps.LifeOpt = 0)
            C_LifePic(i).Visible = (ps.LifeOpt = 0)
            P_LifeCountPic(i).Visible = (ps.LifeOpt = 0)
            C_LifeCountPic(i).Visible = (ps.LifeOpt = 0)
            DrawLifeCount(P_LifeCountPic(i), "×" & CStr(ps.P_LifeCount(i)))
            DrawLifeCount(C_LifeCountPic(i), CStr(ps.C_LifeCount(i)) & "×")
        Next
        DrawLifeCount(MC_PLifeCountPic, "×" & CStr(ps.P_LifeCount(0)))
        DrawLifeCount(MC_CLifeCountPic, CStr(ps.C_LifeCount(0)) & "×")
    End Sub

    ''' <summary>
    ''' Draws the message of the character chosen by the Char1 to 3MsgPrev radios in the select
    ''' screen's message window, in its colours.
    ''' </summary>
    Private Sub DrawPrevMsg()
        md_CS_MsgWnd.FontColor = Color.FromArgb(ps.CS_FontColorA, ps.CS_FontColorR, ps.CS_FontColorG, ps.CS_FontColorB)
        md_CS_MsgWnd.ShadowOpt = ps.CS_ShadowOpt
        md_CS_MsgWnd.ShadowColor = Color.FromArgb(ps.CS_ShadowColorA, ps.CS_ShadowColorR, ps.CS_ShadowColorG, ps.CS_ShadowColorB)
        Select Case ps.MsgPrevChar
            Case 1
                md_CS_MsgWnd.DrawMsgStr(md_CS_MsgWnd.CarriageReturnConv(ps.Char2Msg))
            Case 2
                md_CS_MsgWnd.DrawMsgStr(md_CS_MsgWnd.CarriageReturnConv(ps.Char3Msg))
            Case Else
                md_CS_MsgWnd.DrawMsgStr(md_CS_MsgWnd.CarriageReturnConv(ps.Char1Msg))
        End Select
    End Sub

    'キャラボタンを表示するかどうか(使用キャラ数まで)
    Private Function CharBtnVisible(ByVal CharIndex As Integer) As Boolean
        Return CharIndex < ps.CharCount
    End Function

    ''' <summary>
    ''' Switches the voice controls of the voice tab and the select screen on or off.
    ''' </summary>
    Private Sub VoiceCtrlEnabledSetting(ByVal EnabledFlag As Boolean)
        For i As Integer = 0 To 2
            For Each f As GroupBox In {StartingVoiceField(i), VC_JankenField(i), VC_JudgmentField(i), VC_NextJankenField(i), VC_TurnsField(i), VC_LaterField(i), VC_MoreEventField(i)}
                f.Enabled = EnabledFlag
            Next
        Next
        CS_VoiceField.Enabled = EnabledFlag
    End Sub
#End Region

#Region "イベント接続"
    ''' <summary>
    ''' Joins the controls that have no Handles clause: the control arrays of MakeControlArray, one
    ''' handler an array that takes its character index from the sender, and the number boxes and
    ''' sliders.
    ''' </summary>
    Private Sub EventConnectSetting()
        '--- タイトル画面・ゲームオーバー画面・スタッフロール ---
        '--- ゲーム画面 ---
        '--- 固定台詞 ---
        For i As Integer = 0 To 2
            AddHandler StartingMsgTxt(i).TextChanged, AddressOf StartingMsgTxt_TextChanged
            AddHandler JankenMsg2Txt(i).TextChanged, AddressOf JankenMsg2Txt_TextChanged
            AddHandler JankenMsg3Txt(i).TextChanged, AddressOf JankenMsg3Txt_TextChanged
            AddHandler PW_MsgTxt(i).TextChanged, AddressOf PW_MsgTxt_TextChanged
            AddHandler CW_MsgTxt(i).TextChanged, AddressOf CW_MsgTxt_TextChanged
            AddHandler DrawMsgTxt(i).TextChanged, AddressOf DrawMsgTxt_TextChanged
            AddHandler TimeOverMsgTxt(i).TextChanged, AddressOf TimeOverMsgTxt_TextChanged
            AddHandler PW_NextMsgTxt(i).TextChanged, AddressOf PW_NextMsgTxt_TextChanged
            AddHandler CW_NextMsgTxt(i).TextChanged, AddressOf CW_NextMsgTxt_TextChanged
            AddHandler TurnsMsg1Txt(i).TextChanged, AddressOf TurnsMsg1Txt_TextChanged
            AddHandler TurnsMsg2Txt(i).TextChanged, AddressOf TurnsMsg2Txt_TextChanged
            AddHandler LaterMsg1Txt(i).TextChanged, AddressOf LaterMsg1Txt_TextChanged
            AddHandler LaterMsg2Txt(i).TextChanged, AddressOf LaterMsg2Txt_TextChanged
            AddHandler LaterMsg3Txt(i).TextChanged, AddressOf LaterMsg3Txt_TextChanged
            AddHandler LaterMsg4Txt(i).TextChanged, AddressOf LaterMsg4Txt_TextChanged
            AddHandler MoreYesMsgTxt(i).TextChanged, AddressOf MoreYesMsgTxt_TextChanged
            AddHandler MoreNoMsgTxt(i).TextChanged, AddressOf MoreNoMsgTxt_TextChanged
            AddHandler JankenMsg1List(i).SelectedIndexChanged, AddressOf JankenMsg1List_SelectedIndexChanged
            AddHandler MoreEventMsgList(i).SelectedIndexChanged, AddressOf MoreEventMsgList_SelectedIndexChanged
            AddHandler PageInsBtn1(i).Click, AddressOf PageInsBtn1_Click
            AddHandler PageEditBtn1(i).Click, AddressOf PageEditBtn1_Click
            AddHandler PageDelBtn1(i).Click, AddressOf PageDelBtn1_Click
            AddHandler PageUpBtn1(i).Click, AddressOf PageUpBtn1_Click
            AddHandler PageDownBtn1(i).Click, AddressOf PageDownBtn1_Click
            AddHandler PageInsBtn2(i).Click, AddressOf PageInsBtn2_Click
            AddHandler PageEditBtn2(i).Click, AddressOf PageEditBtn2_Click
            AddHandler PageDelBtn2(i).Click, AddressOf PageDelBtn2_Click
            AddHandler PageUpBtn2(i).Click, AddressOf PageUpBtn2_Click
            AddHandler PageDownBtn2(i).Click, AddressOf PageDownBtn2_Click
        Next
        '--- イベント作成 ---
        '--- キャラ選択・音声 ---
    End Sub

    '配列のどの要素か(キャラ番号)を返す
    Private Function CharIndexOf(ByVal Ctrls As Array, ByVal sender As Object) As Integer
        Return Array.IndexOf(Ctrls, sender)
    End Function
#End Region

#Region "プロジェクトデータ"
    ''' <summary>
    ''' Starts a new project: every file path "Nothing", a 640x480 screen, one character, the
    ''' per-character values and the routes of all fourteen events filled. The new project has no
    ''' file yet.
    ''' </summary>
    Private Sub ProjectDataResetting()
        ps = New ProjectSetting
        aps.CurrentPrjFilePath = ""
        With ps
            .VersionInfo = 1
            .TittleText = ""
            .IconImg = "Nothing" : .TittleImg = "Nothing" : .PRImg = "Nothing"
            .TittleBGM = "Nothing" : .TittleSE = "Nothing"
            .CharCount = 1
            .PlayMode = 0
            .StartBtnImg = "Nothing" : .StartRolloverImg = "Nothing" : .StartBtnLeft = 270 : .StartBtnTop = 300
            .ExitBtnImg = "Nothing" : .ExitRolloverImg = "Nothing" : .ExitBtnLeft = 270 : .ExitBtnTop = 350
            .ExtraBtnImg = "Nothing" : .ExtraRolloverImg = "Nothing" : .ExtraBtnLeft = 270 : .ExtraBtnTop = 400
            .T_BtnWidth = 100 : .T_BtnHeight = 35
            .BGMVolume = 1000 : .SEVolume = 1000 : .VoiceVolume = 1000
            .MsgSpeed = 50
            .ScreenMode = 0 : .ScreenSize = 0 : .Resol_Width = 640 : .Resol_Height = 480
            .CS_BGImg = "Nothing" : .CS_BGColorA = 255 : .CS_BGColorR = 255 : .CS_BGColorG = 255 : .CS_BGColorB = 255
            .Char1BtnImg = "Nothing" : .Char1RolloverImg = "Nothing" : .Char1BtnLeft = 40 : .Char1BtnTop = 40
            .Char2BtnImg = "Nothing" : .Char2RolloverImg = "Nothing" : .Char2BtnLeft = 180 : .Char2BtnTop = 40
            .Char3BtnImg = "Nothing" : .Char3RolloverImg = "Nothing" : .Char3BtnLeft = 320 : .Char3BtnTop = 40
            .CS_BtnWidth = 100 : .CS_BtnHeight = 100
            .CS_ZOrder = New Integer() {0, 1, 2}
            .Char1IntroImg = "Nothing" : .Char2IntroImg = "Nothing" : .Char3IntroImg = "Nothing"
            .IntroLeft = 40 : .IntroTop = 160 : .IntroWidth = 200 : .IntroHeight = 150
            .Char1DecidImg = "Nothing" : .Char2DecidImg = "Nothing" : .Char3DecidImg = "Nothing"
            .DecidLeft = 40 : .DecidTop = 160 : .DecidWidth = 200 : .DecidHeight = 150
            .CS_FrameImg = "Nothing"
            .CS_MsgWndLeft = 221 : .CS_MsgWndTop = 368 : .CS_MsgWndWidth = 230 : .CS_MsgWndHeight = 100
            .CS_MsgWndBGColorA = 150 : .CS_MsgWndBGColorR = 0 : .CS_MsgWndBGColorG = 0 : .CS_MsgWndBGColorB = 0
            .CS_FontColorA = 255 : .CS_FontColorR = 255 : .CS_FontColorG = 255 : .CS_FontColorB = 255
            .CS_ShadowColorA = 255 : .CS_ShadowColorR = 0 : .CS_ShadowColorG = 0 : .CS_ShadowColorB = 0
            .Char1Msg = "" : .Char2Msg = "" : .Char3Msg = ""
            .CS_BGM = "Nothing" : .CS_SE = "Nothing"
            .Char1Voice = "Nothing" : .Char2Voice = "Nothing" : .Char3Voice = "Nothing"
            .RockImg = "Nothing" : .ScissorsImg = "Nothing" : .PaperImg = "Nothing"
            .MC_FrameImg = "Nothing"
            .MC_MsgWndBGColorA = 150 : .MC_MsgWndBGColorR = 0 : .MC_MsgWndBGColorG = 0 : .MC_MsgWndBGColorB = 0
            .MC_FontColorA = 255 : .MC_FontColorR = 255 : .MC_FontColorG = 255 : .MC_FontColorB = 255
            .MC_ShadowColorA = 255 : .MC_ShadowColorR = 0 : .MC_ShadowColorG = 0 : .MC_ShadowColorB = 0
            .MC_RectColorA = 255 : .MC_RectColorR = 0 : .MC_RectColorG = 0 : .MC_RectColorB = 255
            .LifeOpt = 0 : .LifeImgSize = 3 : .LifeFontStyle = 0
            .StandImgWidth = 200 : .StandImgHeight = 300
            .ChoiceSE = "Nothing" : .ClickSE = "Nothing"
            For i As Integer = 0 To 2
                .P_LifeCount(i) = 3 : .C_LifeCount(i) = 3
                .WaitTime(i) = 10
                For Each a As String() In { .MainImg, .COMFaceImg, .P_LifeImg1, .P_LifeImg2, .P_LifeImg3, .P_LifeImg4, .P_LifeImg5, .P_LifeImg6,
                        .C_LifeImg1, .C_LifeImg2, .C_LifeImg3, .C_LifeImg4, .C_LifeImg5, .C_LifeImg6, .PW_Img, .PW_COMFaceImg, .CW_Img, .CW_COMFaceImg,
                        .DrawImg, .Draw_COMFaceImg, .TurnsLeftImg, .TurnsRightImg, .P_LeftFaceImg, .P_RightFaceImg, .C_LeftFaceImg, .C_RightFaceImg,
                        .C_CenterFaceImg, .MoreEventImg, .MoreEventCOMFaceImg, .MoreYesImg, .MoreYesCOMFaceImg, .MoreNoImg, .MoreNoCOMFaceImg,
                        .PlayBGM, .MoreBGM, .StartingVoice, .JankenVoice1, .JankenVoice2, .JankenVoice3, .PW_Voice, .CW_Voice, .DrawVoice,
                        .TimeOverVoice, .PW_NextVoice, .CW_NextVoice, .TurnsVoice1, .TurnsVoice2, .MoreEventVoice, .MoreYesVoice, .MoreNoVoice}
                    a(i) = "Nothing"
                Next
                For Each a As String() In { .StartingMsg, .JankenMsg1, .JankenMsg2, .JankenMsg3, .PW_Msg, .CW_Msg, .DrawMsg, .TimeOverMsg,
                        .PW_NextMsg, .CW_NextMsg, .TurnsMsg1, .TurnsMsg2, .LaterMsg1, .LaterMsg2, .LaterMsg3, .LaterMsg4, .MoreEventMsg,
                        .MoreYesMsg, .MoreNoMsg, .OpeningScript, .EventScript1, .EventScript2, .EventScript3, .EventScript4, .EventScript5,
                        .SubEndingScript, .EndingScript, .EventScript6, .EventScript7, .EventScript8, .EventScript9, .EventScript10, .GameOverScript}
                    a(i) = ""
                Next
                For Each a As Short() In { .Event1, .Event2, .Event3, .Event4, .Event5, .Event6, .Event7, .Event8, .Event9, .Event10}
                    a(i) = -1
                Next
                '経路は空のもの("<>")をイベント14個分
                .RouteSetting(i) = Enumerable.Repeat("<>", 14).ToArray()
            Next
            .GO_CommonImg = "Nothing" : .GO_Char1Img = "Nothing" : .GO_Char2Img = "Nothing" : .GO_Char3Img = "Nothing"
            .GO_BGM = "Nothing"
            .StaffrollMsg = "" : .StaffrollMode = 0
            .SR_BGM = "Nothing" : .SR_PrevImg = "Nothing"
        End With
    End Sub

    ''' <summary>
    ''' Shows ps in every control, with IfSettingFlag True meanwhile, then redraws the previews
    ''' once.
    ''' </summary>
    Private Sub InterfaceSetting()
        IfSettingFlag = True
        SetUserCtrlMaximum()
        '--- タイトル画面・ゲームオーバー画面・スタッフロール ---
        '--- ゲーム画面 ---
        '--- 固定台詞 ---
        For i As Integer = 0 To 2
            StartingMsgTxt(i).Text = ps.StartingMsg(i)
            JankenMsg2Txt(i).Text = ps.JankenMsg2(i)
            JankenMsg3Txt(i).Text = ps.JankenMsg3(i)
            PW_MsgTxt(i).Text = ps.PW_Msg(i)
            CW_MsgTxt(i).Text = ps.CW_Msg(i)
            DrawMsgTxt(i).Text = ps.DrawMsg(i)
            TimeOverMsgTxt(i).Text = ps.TimeOverMsg(i)
            PW_NextMsgTxt(i).Text = ps.PW_NextMsg(i)
            CW_NextMsgTxt(i).Text = ps.CW_NextMsg(i)
            TurnsMsg1Txt(i).Text = ps.TurnsMsg1(i)
            TurnsMsg2Txt(i).Text = ps.TurnsMsg2(i)
            LaterMsg1Txt(i).Text = ps.LaterMsg1(i)
            LaterMsg2Txt(i).Text = ps.LaterMsg2(i)
            LaterMsg3Txt(i).Text = ps.LaterMsg3(i)
            LaterMsg4Txt(i).Text = ps.LaterMsg4(i)
            MoreYesMsgTxt(i).Text = ps.MoreYesMsg(i)
            MoreNoMsgTxt(i).Text = ps.MoreNoMsg(i)
            PageSetting(JankenMsg1List(i), ps.JankenMsg1(i))
            PageSetting(MoreEventMsgList(i), ps.MoreEventMsg(i))
            PageBtnEnabledSetting(i)
        Next
        '--- イベント作成 ---
        '--- キャラ選択・音声 ---
        'プレビュー用の画像
        PictureDraw.PrevLoadPicture(IconPic, ps.IconImg)
        PicLoad(TempTittlePic, ps.TittleImg, False)
        PicLoad(StartPic, ps.StartBtnImg, True)
        PicLoad(ExitPic, ps.ExitBtnImg, True)
        PicLoad(ExtraPic, ps.ExtraBtnImg, True)
        PicLoad(CS_TempBgPic, ps.CS_BGImg, False)
        PicLoad(Char1Pic, ps.Char1BtnImg, True)
        PicLoad(Char2Pic, ps.Char2BtnImg, True)
        PicLoad(Char3Pic, ps.Char3BtnImg, True)
        PicLoad(IntroPic, ps.Char1IntroImg, True)
        PicLoad(DecidPic, ps.Char1DecidImg, True)
        PicLoad(CS_FramePic, ps.CS_FrameImg, False)
        PicLoad(MC_TempRockPic, ps.RockImg, True)
        PicLoad(MC_TempScissorsPic, ps.ScissorsImg, True)
        PicLoad(MC_TempPaperPic, ps.PaperImg, True)
        PicLoad(MC_FramePic, ps.MC_FrameImg, False)
        PicLoad(TempGameOverPic, ps.GO_CommonImg, False)
        For i As Integer = 0 To 2
            PicLoad(TempMainPic(i), ps.MainImg(i), False)
            PicLoad(TempFacePic(i), ps.COMFaceImg(i), False)
            PicLoad(TempPLifePic0(i), ps.P_LifeImg1(i), False)
            PicLoad(TempPLifePic1(i), ps.P_LifeImg2(i), False)
            PicLoad(TempPLifePic2(i), ps.P_LifeImg3(i), False)
            PicLoad(TempPLifePic3(i), ps.P_LifeImg4(i), False)
            PicLoad(TempPLifePic4(i), ps.P_LifeImg5(i), False)
            PicLoad(TempPLifePic5(i), ps.P_LifeImg6(i), False)
            PicLoad(TempCLifePic0(i), ps.C_LifeImg1(i), False)
            PicLoad(TempCLifePic1(i), ps.C_LifeImg2(i), False)
            PicLoad(TempCLifePic2(i), ps.C_LifeImg3(i), False)
            PicLoad(TempCLifePic3(i), ps.C_LifeImg4(i), False)
            PicLoad(TempCLifePic4(i), ps.C_LifeImg5(i), False)
            PicLoad(TempCLifePic5(i), ps.C_LifeImg6(i), False)
        Next
        md_MC_MsgWnd.FontColor = Color.FromArgb(ps.MC_FontColorA, ps.MC_FontColorR, ps.MC_FontColorG, ps.MC_FontColorB)
        md_MC_MsgWnd.ShadowOpt = ps.MC_ShadowOpt
        md_MC_MsgWnd.ShadowColor = Color.FromArgb(ps.MC_ShadowColorA, ps.MC_ShadowColorR, ps.MC_ShadowColorG, ps.MC_ShadowColorB)
        MC_MsgWndPic.BackColor = Color.FromArgb(ps.MC_MsgWndBGColorA, ps.MC_MsgWndBGColorR, ps.MC_MsgWndBGColorG, ps.MC_MsgWndBGColorB)
        CS_MsgWndPic.BackColor = Color.FromArgb(ps.CS_MsgWndBGColorA, ps.CS_MsgWndBGColorR, ps.CS_MsgWndBGColorG, ps.CS_MsgWndBGColorB)
        IfSettingFlag = False
        CtrlResetting()
    End Sub

    ''' <summary>
    ''' The project as the text a .prj file holds.
    ''' </summary>
    Private Function GetProjectData() As String
        Using sw As New StringWriter()
            Dim xs As New XmlSerializer(GetType(ProjectSetting))
            xs.Serialize(sw, ps)
            Return sw.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Sets IOExceptionFlag when the project differs from DefaultData, the project as it was last
    ''' started, opened or saved.
    ''' </summary>
    Private Sub CheckFileUpdating()
        If GetProjectData() <> DefaultData Then IOExceptionFlag = True
    End Sub
#End Region

End Class
