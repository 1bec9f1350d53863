' Binds the game-screen tab's controls to ps. The common-design handlers store shared options,
' colours and files and then redraw the preview; the per-character handlers find their character
' from sender and store into ps arrays at that index. Any option that gates other fields is
' followed by MC_CtrlEnabledSetting, which is rerun for all three characters when the option is
' shared. Several redraws are skipped while IfSettingFlag is True. Previews flow from the common
' design to the characters: the message window is drawn once, and its image and colour are copied
' to each MsgWndPic, while the janken images are copied from temporary pictures into every
' character's pictures.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'ゲーム画面タブ(共通デザイン、キャラクター1～3)の操作に関するプロシージャ

#Region "ゲーム画面 共通デザイン"
    'オプション(フェイス画像を非表示にする)
    Private Sub MC_OptCheck1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_OptCheck1.CheckedChanged
        ' This option is shared by all characters, so the face-image fields of all three are
        ' re-gated and the face pictures and window widths are reset before the redraw.
        ps.MC_OptCheck1 = MC_OptCheck1.Checked
        For i As Integer = 0 To 2
            MC_CtrlEnabledSetting(i)
        Next
        MC_FaceVisibleSetting()
        If IfSettingFlag = False Then MC_DrawMsgWnd()
    End Sub
    'オプション(イベント発生時にBGMを切り替える)
    Private Sub MC_OptCheck2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_OptCheck2.CheckedChanged
        ' Stored only; nothing on this tab previews it.
        ps.MC_OptCheck2 = MC_OptCheck2.Checked
    End Sub
    'オプション(イベント発生時にライフ等を非表示にする)
    Private Sub MC_OptCheck3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_OptCheck3.CheckedChanged
        ps.MC_OptCheck3 = MC_OptCheck3.Checked
    End Sub
    'オプション(イベント終了時の画像をメインに設定する)
    Private Sub MC_OptCheck4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_OptCheck4.CheckedChanged
        ps.MC_OptCheck4 = MC_OptCheck4.Checked
    End Sub
    'ジャンケンイメージ(グー、チョキ、パー)
    Private Sub RockImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RockImgSetBtn.Click
        ' MC_DrawJankenImg copies from MC_TempRockPic, the picture passed in here, into every rock
        ' and COM-hand picture, so it runs after ImgFileOpenDrawing.
        ps.RockImg = ImgFileOpenDrawing(RockImgTxt, MC_TempRockPic, MC_RockPic, ps.RockImg, True)
        MC_DrawJankenImg()
    End Sub
    Private Sub ScissorsImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ScissorsImgSetBtn.Click
        ps.ScissorsImg = ImgFileOpenDrawing(ScissorsImgTxt, MC_TempScissorsPic, MC_ScissorsPic, ps.ScissorsImg, True)
        MC_DrawJankenImg()
    End Sub
    Private Sub PaperImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PaperImgSetBtn.Click
        ps.PaperImg = ImgFileOpenDrawing(PaperImgTxt, MC_TempPaperPic, MC_PaperPic, ps.PaperImg, True)
        MC_DrawJankenImg()
    End Sub
    'メッセージウィンドウ(フレームイメージ)
    Private Sub MC_FrameImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MC_FrameImgSetBtn.Click
        ps.MC_FrameImg = ImgFileOpen(MC_FrameImgTxt, ps.MC_FrameImg)
        ' The frame is loaded into MC_FramePic before MC_DrawMsgWnd redraws the window.
        PicLoad(MC_FramePic, ps.MC_FrameImg, False)
        MC_DrawMsgWnd()
    End Sub
    'メッセージウィンドウ(背景色)
    Private Sub MC_MsgWndBGColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MC_MsgWndBGColorSetBtn.Click
        ' ColorDialog gives opaque colours, so choosing one replaces a transparent setting with A
        ' = 255.
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ' The four channels are stored separately in ps; MC_DrawMsgWnd and the swatches
            ' rebuild the colour from them with Color.FromArgb.
            ps.MC_MsgWndBGColorA = ColorDialog.Color.A
            ps.MC_MsgWndBGColorR = ColorDialog.Color.R
            ps.MC_MsgWndBGColorG = ColorDialog.Color.G
            ps.MC_MsgWndBGColorB = ColorDialog.Color.B
            ' The label serves as the colour swatch.
            MC_MsgWndBGColorLabel.BackColor = ColorDialog.Color
            MC_DrawMsgWnd()
        End If
    End Sub
    'メッセージウィンドウ(背景色透明の設定)
    Private Sub MC_MsgWndBGColorTransparentSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MC_MsgWndBGColorTransparentSetBtn.Click
        ' Transparent is stored as alpha 0 over white; choosing a colour later brings alpha back
        ' to 255.
        ps.MC_MsgWndBGColorA = 0
        ps.MC_MsgWndBGColorR = 255
        ps.MC_MsgWndBGColorG = 255
        ps.MC_MsgWndBGColorB = 255
        ' The swatch shows the same ARGB as stored, alpha 0 included.
        MC_MsgWndBGColorLabel.BackColor = Color.FromArgb(ps.MC_MsgWndBGColorA, ps.MC_MsgWndBGColorR, ps.MC_MsgWndBGColorG, ps.MC_MsgWndBGColorB)
        MC_DrawMsgWnd()
    End Sub
    ''' <summary>
    ''' Only the flag is stored: the build turns any alpha but 0 into 150 with it. The preview keeps
    ''' the colour as stored, as InterfaceSetting and the game preview read it.
    ''' </summary>
    Private Sub MC_BgOptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_BgOptCheck.CheckedChanged
        ps.MC_BgOptCheck = MC_BgOptCheck.Checked
    End Sub
    'フォント(文字色)
    Private Sub MC_FontColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MC_FontColorSetBtn.Click
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ' Stored in four channels, as the background colour is, here for the text colour.
            ps.MC_FontColorA = ColorDialog.Color.A
            ps.MC_FontColorR = ColorDialog.Color.R
            ps.MC_FontColorG = ColorDialog.Color.G
            ps.MC_FontColorB = ColorDialog.Color.B
            MC_FontColorLabel.BackColor = ColorDialog.Color
            MC_DrawMsgWnd()
        End If
    End Sub
    'フォント(文字スタイル 0:標準 1:太字)
    Private Sub MC_FontStyleCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_FontStyleCmb.SelectedIndexChanged
        ' The list position is the stored style: 0 regular, 1 bold. MC_DrawMsgWnd casts it
        ' straight to FontStyle.
        ps.MC_FontStyle = MC_FontStyleCmb.SelectedIndex
        If IfSettingFlag = False Then MC_DrawMsgWnd()
    End Sub
    'フォント(影文字色)
    Private Sub MC_ShadowColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MC_ShadowColorSetBtn.Click
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ps.MC_ShadowColorA = ColorDialog.Color.A
            ps.MC_ShadowColorR = ColorDialog.Color.R
            ps.MC_ShadowColorG = ColorDialog.Color.G
            ps.MC_ShadowColorB = ColorDialog.Color.B
            MC_ShadowColorLabel.BackColor = ColorDialog.Color
            MC_DrawMsgWnd()
        End If
    End Sub
    'フォント(影文字設定)
    Private Sub MC_ShadowOptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_ShadowOptCheck.CheckedChanged
        ps.MC_ShadowOpt = MC_ShadowOptCheck.Checked
        If IfSettingFlag = False Then MC_DrawMsgWnd()
    End Sub
    '選択肢文字列の周辺色(ゲームプレビューとビルドが読む)
    Private Sub MC_RectColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MC_RectColorSetBtn.Click
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ' No preview here shows this colour, so there is no redraw.
            ps.MC_RectColorA = ColorDialog.Color.A
            ps.MC_RectColorR = ColorDialog.Color.R
            ps.MC_RectColorG = ColorDialog.Color.G
            ps.MC_RectColorB = ColorDialog.Color.B
            MC_RectColorLabel.BackColor = ColorDialog.Color
        End If
    End Sub
    'ライフ表示(0:ライフ数をテキスト表示 1:ライフを画像で表示)
    Private Sub LifeOptCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LifeOptCmb.SelectedIndexChanged
        ' LifeOpt decides whether lives show as text or as images, so the life-image fields of all
        ' three characters are re-gated.
        ps.LifeOpt = LifeOptCmb.SelectedIndex
        For i As Integer = 0 To 2
            MC_CtrlEnabledSetting(i)
        Next
        ' The life controls are rebuilt only while IfSettingFlag is False.
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    'ライフ数の文字スタイル(FontStyleの値で持つ。0番目:太字 1番目:太字＋斜体)
    Private Sub LifeFontStyleCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LifeFontStyleCmb.SelectedIndexChanged
        ' The stored number is the FontStyle value, not the list position: position 1 stores Bold
        ' Or Italic (3), and any other position, -1 included, stores Bold (1).
        ps.LifeFontStyle = If(LifeFontStyleCmb.SelectedIndex = 1, FontStyle.Bold Or FontStyle.Italic, FontStyle.Bold)
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    'ライフのイメージサイズ(0～3、EventConnectSettingで接続)
    Private Sub LifeImgSizeControl_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Ranges from 0 to 3; MC_LifePicSetting turns it into a picture size of 18 + 6 ×
        ' LifeImgSize.
        ps.LifeImgSize = LifeImgSizeControl.Value
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    ''' <summary>
    ''' The stand image size (EventConnectSetting joins them). Stored only while IfSettingFlag is
    ''' False: while InterfaceSetting runs, a lower Maximum may clamp the old value before ps is
    ''' written into the box, and that value must not reach ps.
    ''' </summary>
    Private Sub StandImgWidthTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IfSettingFlag = False Then ps.StandImgWidth = StandImgWidthTxt.Value
    End Sub
    Private Sub StandImgHeightTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IfSettingFlag = False Then ps.StandImgHeight = StandImgHeightTxt.Value
    End Sub
    '効果音(ジャンケン選択音、選択肢クリック音)
    Private Sub ChoiceSESetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChoiceSESetBtn.Click
        ' Only the path is kept in ps; sounds have no preview here.
        ps.ChoiceSE = SoundFileOpen(ChoiceSETxt, ps.ChoiceSE)
    End Sub
    Private Sub ClickSESetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClickSESetBtn.Click
        ps.ClickSE = SoundFileOpen(ClickSETxt, ps.ClickSE)
    End Sub
#End Region

#Region "ゲーム画面 プレビュー描画"
    'ジャンケンの手を共通デザインと各キャラのプレビューへ(COMの手はグーで表示)
    Private Sub MC_DrawJankenImg()
        ' The COM hand previews show the rock image, both in the common design and on each
        ' character's page.
        ImageCopy(MC_TempRockPic, MC_ComChoicePic)
        For i As Integer = 0 To 2
            ImageCopy(MC_TempRockPic, RockPic(i))
            ImageCopy(MC_TempScissorsPic, ScissorsPic(i))
            ImageCopy(MC_TempPaperPic, PaperPic(i))
            ImageCopy(MC_TempRockPic, ComChoicePic(i))
        Next
    End Sub

    ''' <summary>
    ''' Draws the sample message in the message window with the chosen font, colours and shadow over
    ''' the frame image and the background colour, and shows it on every character's page.
    ''' </summary>
    Private Sub MC_DrawMsgWnd()
        ' ps.MC_FontStyle (0 or 1) casts to FontStyle.Regular or FontStyle.Bold, whose values are
        ' 0 and 1. Family and size come from _FontFamily and _FontSize, not from ps.
        md_MC_MsgWnd.fnt = New Font(_FontFamily, _FontSize, CType(ps.MC_FontStyle, FontStyle))
        md_MC_MsgWnd.FontColor = Color.FromArgb(ps.MC_FontColorA, ps.MC_FontColorR, ps.MC_FontColorG, ps.MC_FontColorB)
        md_MC_MsgWnd.ShadowOpt = ps.MC_ShadowOpt
        md_MC_MsgWnd.ShadowColor = Color.FromArgb(ps.MC_ShadowColorA, ps.MC_ShadowColorR, ps.MC_ShadowColorG, ps.MC_ShadowColorB)
        ' The background colour is set on the picture box itself, behind the image that DrawMsgStr
        ' produces.
        MC_MsgWndPic.BackColor = Color.FromArgb(ps.MC_MsgWndBGColorA, ps.MC_MsgWndBGColorR, ps.MC_MsgWndBGColorG, ps.MC_MsgWndBGColorB)
        md_MC_MsgWnd.DrawMsgStr("メッセージを表示します。")
        For i As Integer = 0 To 2
            MsgWndPic(i).BackColor = MC_MsgWndPic.BackColor
            ' Each character's window gets the same Image object, not a copy, and the same back
            ' colour, so all four show one drawing.
            MsgWndPic(i).Image = MC_MsgWndPic.Image
        Next
    End Sub

    ''' <summary>
    ''' Shows the face pictures unless MC_OptCheck1 hides them. As in the game, the message window
    ''' then reaches the face's right edge; otherwise it stops 8 pixels (on a 480-high screen) left
    ''' of the face.
    ''' </summary>
    Private Sub MC_FaceVisibleSetting()
        MC_FacePic.Visible = Not ps.MC_OptCheck1
        If ps.MC_OptCheck1 Then
            ' With the face hidden, the window stretches to the face's right edge; for example,
            ' with the face at Left 500 and Right 600 and the window at Left 20, the width is 580.
            MC_MsgWndPic.Width = MC_FacePic.Right - MC_MsgWndPic.Left
        Else
            ' With the face shown, the 8-pixel gap is scaled by Resol_Height / 480: at 720 high it
            ' is 12, so with the numbers above the width is 500 - 12 - 20 = 468.
            MC_MsgWndPic.Width = MC_FacePic.Left - CInt(8 * ps.Resol_Height / 480) - MC_MsgWndPic.Left
        End If
        For i As Integer = 0 To 2
            FacePic(i).Visible = Not ps.MC_OptCheck1
            ' Only the size is copied; each character's window keeps its own location.
            MsgWndPic(i).Size = MC_MsgWndPic.Size
        Next
    End Sub

    ''' <summary>
    ''' Switches character i's fields on or off as the build reads them: the draw images only in
    ''' janken mode 0, the turn images only in mode 1, the wait time only in mode 2; the More images,
    ''' sub-ending and More BGM only with MoreOptCheck; each side's own-image option only with life
    ''' option 1, and its life images 2 to 6 only with that option on and up to the life count; the
    ''' COM face images only while MC_OptCheck1 leaves the face shown.
    ''' </summary>
    Private Sub MC_CtrlEnabledSetting(ByVal i As Integer)
        ' Each janken mode enables exactly one of these three fields.
        DrawImgField(i).Enabled = (ps.JankenMode(i) = 0)
        TurnsImgField(i).Enabled = (ps.JankenMode(i) = 1)
        WaitTimeField(i).Enabled = (ps.JankenMode(i) = 2)
        For Each c As Control In New Control() {MoreEventImgField(i), SubEndingLabel(i), SubEndingCmb(i), MoreBGMLabel(i), MoreBGMTxt(i), MoreBGMSetBtn(i)}
            c.Enabled = ps.MoreOptCheck(i)
        Next
        ' The own-image options matter only when lives are drawn as images.
        P_OptCheck(i).Enabled = (ps.LifeOpt = 1)
        C_OptCheck(i).Enabled = (ps.LifeOpt = 1)
        Dim P_Ctrls()() As Control = {
            New Control() {P_LifeImg2Label(i), P_LifeImg2Txt(i), P_LifeImg2SetBtn(i)},
            New Control() {P_LifeImg3Label(i), P_LifeImg3Txt(i), P_LifeImg3SetBtn(i)},
            New Control() {P_LifeImg4Label(i), P_LifeImg4Txt(i), P_LifeImg4SetBtn(i)},
            New Control() {P_LifeImg5Label(i), P_LifeImg5Txt(i), P_LifeImg5SetBtn(i)},
            New Control() {P_LifeImg6Label(i), P_LifeImg6Txt(i), P_LifeImg6SetBtn(i)}}
        Dim C_Ctrls()() As Control = {
            New Control() {C_LifeImg2Label(i), C_LifeImg2Txt(i), C_LifeImg2SetBtn(i)},
            New Control() {C_LifeImg3Label(i), C_LifeImg3Txt(i), C_LifeImg3SetBtn(i)},
            New Control() {C_LifeImg4Label(i), C_LifeImg4Txt(i), C_LifeImg4SetBtn(i)},
            New Control() {C_LifeImg5Label(i), C_LifeImg5Txt(i), C_LifeImg5SetBtn(i)},
            New Control() {C_LifeImg6Label(i), C_LifeImg6Txt(i), C_LifeImg6SetBtn(i)}}
        ' Row k holds life image k + 2.
        For k As Integer = 0 To 4
            For Each c As Control In P_Ctrls(k)
                ' With LifeOpt 1, the option checked and a life count of 4, rows 0 to 2 are
                ' enabled and rows 3 and 4 disabled. Life image 1 is not gated here.
                c.Enabled = (ps.LifeOpt = 1 And ps.P_OptCheck(i) And k + 2 <= ps.P_LifeCount(i))
            Next
            For Each c As Control In C_Ctrls(k)
                c.Enabled = (ps.LifeOpt = 1 And ps.C_OptCheck(i) And k + 2 <= ps.C_LifeCount(i))
            Next
        Next
        For Each c As Control In New Control() {FaceImgLabel(i), FaceImgTxt(i), FaceImgSetBtn(i), PW_FaceImgLabel(i), PW_FaceImgTxt(i), PW_FaceImgSetBtn(i),
                CW_FaceImgLabel(i), CW_FaceImgTxt(i), CW_FaceImgSetBtn(i), DrawFaceImgLabel(i), DrawFaceImgTxt(i), DrawFaceImgSetBtn(i),
                MoreEventFaceImgLabel(i), MoreEventFaceImgTxt(i), MoreEventFaceImgSetBtn(i), MoreYesFaceImgLabel(i), MoreYesFaceImgTxt(i), MoreYesFaceImgSetBtn(i),
                MoreNoFaceImgLabel(i), MoreNoFaceImgTxt(i), MoreNoFaceImgSetBtn(i)}
            ' Hiding the face pictures disables every face-image field: normal, win, lose, draw
            ' and the More images alike.
            c.Enabled = Not ps.MC_OptCheck1
        Next
    End Sub

    ''' <summary>
    ''' Sets one side's six life pictures: LifeImgSize gives their size (18, 24, 30 or 36 on a
    ''' 480-high screen) and they stack down from OnePic's top, at its left (RightFlag False) or
    ''' ending at its right edge, as the game places them. They show with life option 1 up to the
    ''' life count, OnePic with option 0. With TempPics their images are copied in: each its own
    ''' with OptFlag, else all life image 1, which the game then uses for every life.
    ''' </summary>
    Private Sub MC_LifePicSetting(ByVal Pics() As PictureBox, ByVal TempPics() As PictureBox, ByVal LifeCount As Integer, ByVal OptFlag As Boolean, ByVal OnePic As PictureBox, ByVal RightFlag As Boolean)
        ' r scales layout numbers made for a 480-high screen to the actual height; for example, it
        ' is 1.5 at 720.
        Dim r As Double = ps.Resol_Height / 480
        ' LifeImgSize values 0 to 3 give 18, 24, 30 or 36.
        Dim s As Integer = 18 + 6 * ps.LifeImgSize
        Dim y As Integer = 9
        For k As Integer = 0 To 5
            Pics(k).Size = New Size(CInt(s * r), CInt(s * r))
            Pics(k).Location = New Point(If(RightFlag, OnePic.Right - Pics(k).Width, OnePic.Left), CInt(y * r))
            ' y stays in 480-high units and is scaled per picture, so rounding does not build up
            ' down the stack. Each step is the size plus a gap of 9 × size / 36: size 36 places
            ' pictures at 9, 54, 99, 144, 189 and 234. Size 18 gives a gap of CInt(4.5) = 4,
            ' because CInt rounds halves to even, so the step is 22.
            y += s + CInt(9 * (s / 36))
            ' Only the first LifeCount pictures show, and only with life option 1: a count of 3
            ' shows pictures 0 to 2.
            Pics(k).Visible = (ps.LifeOpt = 1 And k < LifeCount)
            ' Without TempPics, only layout and visibility change and the images stay. With
            ' OptFlag, picture k gets TempPics(k); without it, every picture gets TempPics(0).
            If TempPics IsNot Nothing Then ImageCopy(TempPics(If(OptFlag, k, 0)), Pics(k))
        Next
        ' OnePic is shown only with option 0, and it gets life image 1.
        OnePic.Visible = (ps.LifeOpt = 0)
        If TempPics IsNot Nothing Then ImageCopy(TempPics(0), OnePic)
    End Sub
#End Region

#Region "ゲーム画面 キャラクター(EventConnectSettingで接続、キャラ番号はsenderから)"
    'じゃんけんモード(0:ジャンケン 1:あっちむいてホイ 2:あと出しジャンケン)
    Private Sub JankenModeCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(JankenModeCmb, sender)
        ' The list position is the mode number stored in ps.
        ps.JankenMode(i) = JankenModeCmb(i).SelectedIndex
        MC_CtrlEnabledSetting(i)
    End Sub
    '初期グラフィック(メイン、フェイス)
    Private Sub MainImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(MainImgSetBtn, sender)
        ' The path that ImgFileOpenDrawing returns is stored for this character.
        ps.MainImg(i) = ImgFileOpenDrawing(MainImgTxt(i), TempMainPic(i), MainPic(i), ps.MainImg(i), False)
    End Sub
    Private Sub FaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(FaceImgSetBtn, sender)
        ps.COMFaceImg(i) = ImgFileOpenDrawing(FaceImgTxt(i), TempFacePic(i), FacePic(i), ps.COMFaceImg(i), False)
    End Sub
    'ライフ数(1～6)
    Private Sub P_LifeCountCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeCountCmb, sender)
        ' List positions 0 to 5 store 1 to 6 lives, and the life-image rows are re-gated by the
        ' new count.
        ps.P_LifeCount(i) = P_LifeCountCmb(i).SelectedIndex + 1
        MC_CtrlEnabledSetting(i)
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    Private Sub C_LifeCountCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeCountCmb, sender)
        ps.C_LifeCount(i) = C_LifeCountCmb(i).SelectedIndex + 1
        MC_CtrlEnabledSetting(i)
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    'ライフイメージを個別に設定
    Private Sub P_OptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_OptCheck, sender)
        ' Turning the option on enables this side's life images 2 up to the life count.
        ps.P_OptCheck(i) = P_OptCheck(i).Checked
        MC_CtrlEnabledSetting(i)
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    Private Sub C_OptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_OptCheck, sender)
        ps.C_OptCheck(i) = C_OptCheck(i).Checked
        MC_CtrlEnabledSetting(i)
        If IfSettingFlag = False Then LifeCtrlResetting()
    End Sub
    'ライフイメージ1～6(TempPLifePic0～5、TempCLifePic0～5に読み込んでライフ表示を描き直す)
    Private Function MC_LifeImgFileOpen(ByVal Txt As TextBox, ByVal TempPic As PictureBox, ByVal FilePath As String) As String
        ' The path comes first, then the temporary picture, then the redraw, so LifeCtrlResetting
        ' sees the new image. This redraw is not guarded by IfSettingFlag.
        FilePath = ImgFileOpen(Txt, FilePath)
        PicLoad(TempPic, FilePath, False)
        LifeCtrlResetting()
        Return FilePath
    End Function
    Private Sub P_LifeImg1SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeImg1SetBtn, sender)
        ps.P_LifeImg1(i) = MC_LifeImgFileOpen(P_LifeImg1Txt(i), TempPLifePic0(i), ps.P_LifeImg1(i))
    End Sub
    Private Sub P_LifeImg2SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeImg2SetBtn, sender)
        ps.P_LifeImg2(i) = MC_LifeImgFileOpen(P_LifeImg2Txt(i), TempPLifePic1(i), ps.P_LifeImg2(i))
    End Sub
    Private Sub P_LifeImg3SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeImg3SetBtn, sender)
        ps.P_LifeImg3(i) = MC_LifeImgFileOpen(P_LifeImg3Txt(i), TempPLifePic2(i), ps.P_LifeImg3(i))
    End Sub
    Private Sub P_LifeImg4SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeImg4SetBtn, sender)
        ps.P_LifeImg4(i) = MC_LifeImgFileOpen(P_LifeImg4Txt(i), TempPLifePic3(i), ps.P_LifeImg4(i))
    End Sub
    Private Sub P_LifeImg5SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeImg5SetBtn, sender)
        ps.P_LifeImg5(i) = MC_LifeImgFileOpen(P_LifeImg5Txt(i), TempPLifePic4(i), ps.P_LifeImg5(i))
    End Sub
    Private Sub P_LifeImg6SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(P_LifeImg6SetBtn, sender)
        ps.P_LifeImg6(i) = MC_LifeImgFileOpen(P_LifeImg6Txt(i), TempPLifePic5(i), ps.P_LifeImg6(i))
    End Sub
    Private Sub C_LifeImg1SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeImg1SetBtn, sender)
        ps.C_LifeImg1(i) = MC_LifeImgFileOpen(C_LifeImg1Txt(i), TempCLifePic0(i), ps.C_LifeImg1(i))
    End Sub
    Private Sub C_LifeImg2SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeImg2SetBtn, sender)
        ps.C_LifeImg2(i) = MC_LifeImgFileOpen(C_LifeImg2Txt(i), TempCLifePic1(i), ps.C_LifeImg2(i))
    End Sub
    Private Sub C_LifeImg3SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeImg3SetBtn, sender)
        ps.C_LifeImg3(i) = MC_LifeImgFileOpen(C_LifeImg3Txt(i), TempCLifePic2(i), ps.C_LifeImg3(i))
    End Sub
    Private Sub C_LifeImg4SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeImg4SetBtn, sender)
        ps.C_LifeImg4(i) = MC_LifeImgFileOpen(C_LifeImg4Txt(i), TempCLifePic3(i), ps.C_LifeImg4(i))
    End Sub
    Private Sub C_LifeImg5SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeImg5SetBtn, sender)
        ps.C_LifeImg5(i) = MC_LifeImgFileOpen(C_LifeImg5Txt(i), TempCLifePic4(i), ps.C_LifeImg5(i))
    End Sub
    Private Sub C_LifeImg6SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(C_LifeImg6SetBtn, sender)
        ps.C_LifeImg6(i) = MC_LifeImgFileOpen(C_LifeImg6Txt(i), TempCLifePic5(i), ps.C_LifeImg6(i))
    End Sub
    'あと出しジャンケン待ち時間
    Private Sub WaitTimeTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(WaitTimeTxt, sender)
        ' Stored on every change without an IfSettingFlag check, so values written into the box by
        ' code also reach ps.
        ps.WaitTime(i) = WaitTimeTxt(i).Value
    End Sub
    ''' <summary>
    ''' The images below have no preview on this tab: only the path is stored, at the index of the
    ''' set button that was clicked.
    ''' </summary>
    Private Sub MC_ImgPathSetting(ByVal Paths() As String, ByVal Txts() As TextBox, ByVal Btns() As Button, ByVal sender As Object)
        ' Paths is passed ByVal, but an array is a reference, so writing Paths(i) changes the ps
        ' array itself.
        Dim i As Integer = CharIndexOf(Btns, sender)
        ' The button's index in Btns picks the character, and that same index selects the text box
        ' and the path.
        Paths(i) = ImgFileOpen(Txts(i), Paths(i))
    End Sub
    '勝ち・負け・引き分けのイメージ
    Private Sub PW_ImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.PW_Img, PW_ImgTxt, PW_ImgSetBtn, sender)
    End Sub
    Private Sub PW_FaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.PW_COMFaceImg, PW_FaceImgTxt, PW_FaceImgSetBtn, sender)
    End Sub
    Private Sub CW_ImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.CW_Img, CW_ImgTxt, CW_ImgSetBtn, sender)
    End Sub
    Private Sub CW_FaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.CW_COMFaceImg, CW_FaceImgTxt, CW_FaceImgSetBtn, sender)
    End Sub
    Private Sub DrawImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.DrawImg, DrawImgTxt, DrawImgSetBtn, sender)
    End Sub
    Private Sub DrawFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.Draw_COMFaceImg, DrawFaceImgTxt, DrawFaceImgSetBtn, sender)
    End Sub
    'あっち向いてホイ用イメージ
    Private Sub TurnsLeftImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.TurnsLeftImg, TurnsLeftImgTxt, TurnsLeftImgSetBtn, sender)
    End Sub
    Private Sub TurnsRightImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.TurnsRightImg, TurnsRightImgTxt, TurnsRightImgSetBtn, sender)
    End Sub
    Private Sub P_LeftFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.P_LeftFaceImg, P_LeftFaceImgTxt, P_LeftFaceImgSetBtn, sender)
    End Sub
    Private Sub P_RightFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.P_RightFaceImg, P_RightFaceImgTxt, P_RightFaceImgSetBtn, sender)
    End Sub
    Private Sub C_LeftFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.C_LeftFaceImg, C_LeftFaceImgTxt, C_LeftFaceImgSetBtn, sender)
    End Sub
    Private Sub C_RightFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.C_RightFaceImg, C_RightFaceImgTxt, C_RightFaceImgSetBtn, sender)
    End Sub
    Private Sub C_CenterFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.C_CenterFaceImg, C_CenterFaceImgTxt, C_CenterFaceImgSetBtn, sender)
    End Sub
    'オープニング、サブエンディング(ON/OFF)
    Private Sub OpeningCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(OpeningCmb, sender)
        ' List position 0 means on; any other position, or no selection (-1), stores False.
        ps.Opening(i) = (OpeningCmb(i).SelectedIndex = 0)
    End Sub
    Private Sub SubEndingCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(SubEndingCmb, sender)
        ps.SubEnding(i) = (SubEndingCmb(i).SelectedIndex = 0)
    End Sub
    '泣きの一回イベントを発生させる
    Private Sub MoreOptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(MoreOptCheck, sender)
        ps.MoreOptCheck(i) = MoreOptCheck(i).Checked
        ' Re-gates this character's More images, sub-ending and More BGM fields.
        MC_CtrlEnabledSetting(i)
    End Sub
    ''' <summary>
    ''' The event combo boxes list {"-", "5", "4", "3", "2", "1"}: "-" (or no choice) is -1, the
    ''' mark of an unused event, the others the life count they name.
    ''' </summary>
    Private Sub MC_EventCmbSetting(ByVal Events() As Short, ByVal Cmbs() As ComboBox, ByVal sender As Object)
        Dim i As Integer = CharIndexOf(Cmbs, sender)
        ' Picking "3" (position 3) stores CShort("3") = 3; "-" at position 0, or no selection,
        ' stores -1. Events is the ps array, so the write lands in ps.
        Events(i) = If(Cmbs(i).SelectedIndex < 1, -1, CShort(Cmbs(i).SelectedItem))
    End Sub
    'イベントの値からコンボボックスの位置へ(-1は"-")
    Private Function MC_EventCmbIndex(ByVal EventValue As Short) As Integer
        ' The inverse of the list order: 5 gives 1, 3 gives 3, 1 gives 5 and -1 gives 0. A value
        ' outside these, such as 0, would give 6, one past the last item.
        Return If(EventValue = -1, 0, 6 - EventValue)
    End Function
    Private Sub Event1Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Each of the ten event boxes maps to its own ps array; MC_EventCmbSetting finds the
        ' character from sender.
        MC_EventCmbSetting(ps.Event1, Event1Cmb, sender)
    End Sub
    Private Sub Event2Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event2, Event2Cmb, sender)
    End Sub
    Private Sub Event3Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event3, Event3Cmb, sender)
    End Sub
    Private Sub Event4Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event4, Event4Cmb, sender)
    End Sub
    Private Sub Event5Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event5, Event5Cmb, sender)
    End Sub
    Private Sub Event6Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event6, Event6Cmb, sender)
    End Sub
    Private Sub Event7Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event7, Event7Cmb, sender)
    End Sub
    Private Sub Event8Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event8, Event8Cmb, sender)
    End Sub
    Private Sub Event9Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event9, Event9Cmb, sender)
    End Sub
    Private Sub Event10Cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        MC_EventCmbSetting(ps.Event10, Event10Cmb, sender)
    End Sub
    '泣きの一回イベント用イメージ
    Private Sub MoreEventImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The More event image field is enabled only while MoreOptCheck is on, as
        ' MC_CtrlEnabledSetting sets it.
        MC_ImgPathSetting(ps.MoreEventImg, MoreEventImgTxt, MoreEventImgSetBtn, sender)
    End Sub
    Private Sub MoreEventFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.MoreEventCOMFaceImg, MoreEventFaceImgTxt, MoreEventFaceImgSetBtn, sender)
    End Sub
    Private Sub MoreYesImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.MoreYesImg, MoreYesImgTxt, MoreYesImgSetBtn, sender)
    End Sub
    Private Sub MoreYesFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.MoreYesCOMFaceImg, MoreYesFaceImgTxt, MoreYesFaceImgSetBtn, sender)
    End Sub
    Private Sub MoreNoImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.MoreNoImg, MoreNoImgTxt, MoreNoImgSetBtn, sender)
    End Sub
    Private Sub MoreNoFaceImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        MC_ImgPathSetting(ps.MoreNoCOMFaceImg, MoreNoFaceImgTxt, MoreNoFaceImgSetBtn, sender)
    End Sub
    'BGM(ゲーム対戦中、泣きの一回イベント)
    Private Sub PlayBGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PlayBGMSetBtn, sender)
        ' Only the path is stored; no sound is played here.
        ps.PlayBGM(i) = SoundFileOpen(PlayBGMTxt(i), ps.PlayBGM(i))
    End Sub
    Private Sub MoreBGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(MoreBGMSetBtn, sender)
        ' This button is enabled only while the character's MoreOptCheck is on.
        ps.MoreBGM(i) = SoundFileOpen(MoreBGMTxt(i), ps.MoreBGM(i))
    End Sub
#End Region

End Class
