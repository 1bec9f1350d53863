' Keeps the character select preview and the voice settings in step with the project settings in
' ps. Number boxes, drags and file buttons write into ps and then call SelectFormCtrlSetting,
' CharPrevModeSetting or DrawPrevMsg to move or redraw the preview pictures. IfSettingFlag and
' CS_DragFlag hold the redraw back while InterfaceSetting fills the controls or while a picture is
' being dragged, and CS_PicDragEnd does the held-back redraw on release. Voice buttons store one
' sound path per character, found from the sender's place in a control array. The two paged
' messages keep one voice per page as a "<p>"-joined string, which PageVoiceListSetting rebuilds
' whenever the voice tab opens.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'キャラ選択タブと音声タブの操作に関するプロシージャ
    'キャラ選択画面の画像をドラッグ中かどうか
    Private CS_DragFlag As Boolean
    'ドラッグを始めた時のマウスの位置(画像の中での位置)
    Private CS_DragPoint As Point

#Region "キャラ選択タブ 位置・サイズ"
    ''' <summary>
    ''' Places the buttons, the intro and decide pictures and the message window as ps says, then
    ''' redraws the select screen, except while a project or a screen size is being set or a
    ''' picture is being dragged.
    ''' </summary>
    Private Sub SelectFormCtrlSetting()
        Char1BtnPic.SetBounds(ps.Char1BtnLeft, ps.Char1BtnTop, ps.CS_BtnWidth, ps.CS_BtnHeight)
        Char2BtnPic.SetBounds(ps.Char2BtnLeft, ps.Char2BtnTop, ps.CS_BtnWidth, ps.CS_BtnHeight)
        Char3BtnPic.SetBounds(ps.Char3BtnLeft, ps.Char3BtnTop, ps.CS_BtnWidth, ps.CS_BtnHeight)
        CharIntroPic.SetBounds(ps.IntroLeft, ps.IntroTop, ps.IntroWidth, ps.IntroHeight)
        CharDecidPic.SetBounds(ps.DecidLeft, ps.DecidTop, ps.DecidWidth, ps.DecidHeight)
        'メッセージウィンドウは背景(CS_MsgWndBgPic)の左上に重ねる
        CS_MsgWndBgPic.SetBounds(ps.CS_MsgWndLeft, ps.CS_MsgWndTop, ps.CS_MsgWndWidth, ps.CS_MsgWndHeight)
        ' The window gets the background's exact size, so moving or resizing the background
        ' through the number boxes carries the message window with it.
        CS_MsgWndPic.SetBounds(0, 0, ps.CS_MsgWndWidth, ps.CS_MsgWndHeight)
        ' Each mouse move of a drag sets two number boxes and so comes here twice, so the redraw
        ' is skipped then and CS_PicDragEnd redraws once on release. InterfaceSetting also sets
        ' many boxes in a row, so the redraw waits until IfSettingFlag is cleared.
        If IfSettingFlag = False And ScrSizeSettingFlag = False And CS_DragFlag = False Then
            SelectForm_ImgReDraw()
            DrawPrevMsg()
        End If
    End Sub
    ''' <summary>
    ''' Each number-box handler below copies its value into ps and lays the screen out again. They
    ''' have no Handles clause and are joined by EventConnectSetting, so a new box needs a matching
    ''' AddHandler there.
    ''' </summary>
    Private Sub Char1BtnLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.Char1BtnLeft = CInt(Char1BtnLeftTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub Char1BtnTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.Char1BtnTop = CInt(Char1BtnTopTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub Char2BtnLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.Char2BtnLeft = CInt(Char2BtnLeftTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub Char2BtnTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.Char2BtnTop = CInt(Char2BtnTopTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub Char3BtnLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.Char3BtnLeft = CInt(Char3BtnLeftTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub Char3BtnTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.Char3BtnTop = CInt(Char3BtnTopTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub CS_BtnWidthTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CS_BtnWidth = CInt(CS_BtnWidthTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub CS_BtnHeightTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CS_BtnHeight = CInt(CS_BtnHeightTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub IntroLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.IntroLeft = CInt(IntroLeftTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub IntroTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.IntroTop = CInt(IntroTopTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub IntroWidthTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.IntroWidth = CInt(IntroWidthTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub IntroHeightTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.IntroHeight = CInt(IntroHeightTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub DecidLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.DecidLeft = CInt(DecidLeftTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub DecidTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.DecidTop = CInt(DecidTopTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub DecidWidthTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.DecidWidth = CInt(DecidWidthTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub DecidHeightTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.DecidHeight = CInt(DecidHeightTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub CS_MsgWndLeftTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CS_MsgWndLeft = CInt(CS_MsgWndLeftTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub CS_MsgWndTopTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CS_MsgWndTop = CInt(CS_MsgWndTopTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub CS_MsgWndWidthTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CS_MsgWndWidth = CInt(CS_MsgWndWidthTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    Private Sub CS_MsgWndHeightTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CS_MsgWndHeight = CInt(CS_MsgWndHeightTxt.Value)
        SelectFormCtrlSetting()
    End Sub
    ''' <summary>
    ''' Restores the stacking of the buttons from ps.CS_ZOrder like CharBtn_CtrlReArrange, without
    ''' its redraw.
    ''' </summary>
    Private Sub CharBtn_ZOrderSetting()
        ' k is the button (0 for character 1) whose stacking place in ps.CS_ZOrder is s.
        Dim k As Integer
        ' Going from place 2 down to 0 and sending each button to the back leaves place 0 rearmost
        ' and place 2 frontmost. For example, ps.CS_ZOrder {2,0,1} sends character 1, then
        ' character 3, then character 2 back, so character 2 ends at the back and character 1 in
        ' front, and CS_TempZOrder becomes {1,2,0}.
        For s As Integer = 2 To 0 Step -1
            k = Array.IndexOf(ps.CS_ZOrder, s)
            ' A place missing from ps.CS_ZOrder gives -1; that place is skipped and its
            ' CS_TempZOrder entry keeps its old value.
            If k > -1 Then
                CharBtnPic(k).SendToBack()
                CS_TempZOrder(s) = k
            End If
        Next
    End Sub
#End Region

#Region "キャラ選択タブ ドラッグ"
    ''' <summary>
    ''' The first move with the left button down starts the drag at the mouse's place in the
    ''' picture; each later move sets the number boxes so that place stays under the mouse, within
    ''' their range. For example, grabbed at (5,5) and moved to (25,15), a button at (40,40) goes to
    ''' (60,50).
    ''' </summary>
    Private Sub CS_PicDrag(ByVal e As MouseEventArgs, ByVal LeftTxt As NumericUpDown, ByVal TopTxt As NumericUpDown)
        ' Moves with no button or another button neither start nor continue a drag, and they do
        ' not clear CS_DragFlag either; only the MouseUp handlers end a drag.
        If e.Button <> MouseButtons.Left Then Exit Sub
        ' The first qualifying move only records the grab point and moves nothing.
        If CS_DragFlag = False Then
            CS_DragFlag = True
            CS_DragPoint = e.Location
        Else
            ' Setting Value raises ValueChanged, whose handler stores it in ps and calls
            ' SelectFormCtrlSetting, which moves the picture. The clamp is needed because
            ' NumericUpDown throws on a value outside Minimum and Maximum; at the edge the picture
            ' stops while the mouse goes on.
            LeftTxt.Value = Math.Min(Math.Max(LeftTxt.Value + e.X - CS_DragPoint.X, LeftTxt.Minimum), LeftTxt.Maximum)
            TopTxt.Value = Math.Min(Math.Max(TopTxt.Value + e.Y - CS_DragPoint.Y, TopTxt.Minimum), TopTxt.Maximum)
        End If
    End Sub
    'ドラッグ終了(キャラ選択画面を再描画)
    Private Sub CS_PicDragEnd()
        ' Clearing the flag first lets later number-box changes redraw again; the redraw here
        ' covers every move made while the flag was set.
        CS_DragFlag = False
        SelectForm_ImgReDraw()
        DrawPrevMsg()
    End Sub
    ''' <summary>
    ''' Each picture passes the pair of number boxes that hold its position, so a drag takes the
    ''' same path through ps as typing a number.
    ''' </summary>
    Private Sub Char1BtnPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Char1BtnPic.MouseMove
        CS_PicDrag(e, Char1BtnLeftTxt, Char1BtnTopTxt)
    End Sub
    Private Sub Char1BtnPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Char1BtnPic.MouseUp
        CS_PicDragEnd()
    End Sub
    Private Sub Char2BtnPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Char2BtnPic.MouseMove
        CS_PicDrag(e, Char2BtnLeftTxt, Char2BtnTopTxt)
    End Sub
    Private Sub Char2BtnPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Char2BtnPic.MouseUp
        CS_PicDragEnd()
    End Sub
    Private Sub Char3BtnPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Char3BtnPic.MouseMove
        CS_PicDrag(e, Char3BtnLeftTxt, Char3BtnTopTxt)
    End Sub
    Private Sub Char3BtnPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Char3BtnPic.MouseUp
        CS_PicDragEnd()
    End Sub
    Private Sub CharIntroPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CharIntroPic.MouseMove
        CS_PicDrag(e, IntroLeftTxt, IntroTopTxt)
    End Sub
    Private Sub CharIntroPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CharIntroPic.MouseUp
        CS_PicDragEnd()
    End Sub
    Private Sub CharDecidPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CharDecidPic.MouseMove
        CS_PicDrag(e, DecidLeftTxt, DecidTopTxt)
    End Sub
    Private Sub CharDecidPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CharDecidPic.MouseUp
        CS_PicDragEnd()
    End Sub
    'メッセージウィンドウは背景(CS_MsgWndBgPic)ごと動く
    Private Sub CS_MsgWndPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CS_MsgWndPic.MouseMove
        ' The message window sits at (0,0) inside its background, so its mouse offsets equal the
        ' background's and the Left/Top boxes of the whole window apply.
        CS_PicDrag(e, CS_MsgWndLeftTxt, CS_MsgWndTopTxt)
    End Sub
    Private Sub CS_MsgWndPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CS_MsgWndPic.MouseUp
        CS_PicDragEnd()
    End Sub
#End Region

#Region "キャラ選択タブ 紹介・決定画像"
    '紹介(マウスオーバー)時/決定(クリック)時のどちらをプレビューするか
    Private Sub CharIntroPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CharIntroPrev.CheckedChanged
        ' CheckedChanged also fires for the radio being unchecked; acting only on the checked one
        ' sets the mode once per switch.
        If CharIntroPrev.Checked = True Then
            ps.CharPrevMode = 0
            CharPrevModeSetting()
        End If
    End Sub
    Private Sub CharDecidPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CharDecidPrev.CheckedChanged
        If CharDecidPrev.Checked = True Then
            ps.CharPrevMode = 1
            CharPrevModeSetting()
        End If
    End Sub
    ''' <summary>
    ''' Shows the intro or the decide picture as ps.CharPrevMode says, neither while CS_OptCheck2
    ''' turns them off, and redraws the select screen.
    ''' </summary>
    Private Sub CharPrevModeSetting()
        ' With mode 0 only the intro picture shows and with 1 only the decide picture; any other
        ' mode, or CS_OptCheck2 checked, hides both.
        CharIntroPic.Visible = (ps.CharPrevMode = 0 And CS_OptCheck2.Checked = False)
        CharDecidPic.Visible = (ps.CharPrevMode = 1 And CS_OptCheck2.Checked = False)
        ' InterfaceSetting calls this while IfSettingFlag is set, before every position is in
        ' place, so the redraw is skipped then.
        If IfSettingFlag = False Then SelectForm_ImgReDraw()
    End Sub
    '選ばれたキャラの紹介/決定画像をプレビュー用のPictureBoxに読み込む
    Private Sub CharPrevImgLoad(ByVal TempPic As PictureBox, ByVal FilePath As String)
        ' The border flag is True, so the preview keeps a frame while no image could be loaded for
        ' the character.
        PicLoad(TempPic, FilePath, True)
        If IfSettingFlag = False Then SelectForm_ImgReDraw()
    End Sub
    Private Sub Char1IntroPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char1IntroPrev.CheckedChanged
        ' IntroPic and DecidPic hold the image of the character being previewed; only the radio
        ' that becomes checked loads, so one switch loads once.
        If Char1IntroPrev.Checked = True Then CharPrevImgLoad(IntroPic, ps.Char1IntroImg)
    End Sub
    Private Sub Char2IntroPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char2IntroPrev.CheckedChanged
        If Char2IntroPrev.Checked = True Then CharPrevImgLoad(IntroPic, ps.Char2IntroImg)
    End Sub
    Private Sub Char3IntroPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char3IntroPrev.CheckedChanged
        If Char3IntroPrev.Checked = True Then CharPrevImgLoad(IntroPic, ps.Char3IntroImg)
    End Sub
    Private Sub Char1DecidPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char1DecidPrev.CheckedChanged
        If Char1DecidPrev.Checked = True Then CharPrevImgLoad(DecidPic, ps.Char1DecidImg)
    End Sub
    Private Sub Char2DecidPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char2DecidPrev.CheckedChanged
        If Char2DecidPrev.Checked = True Then CharPrevImgLoad(DecidPic, ps.Char2DecidImg)
    End Sub
    Private Sub Char3DecidPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char3DecidPrev.CheckedChanged
        If Char3DecidPrev.Checked = True Then CharPrevImgLoad(DecidPic, ps.Char3DecidImg)
    End Sub
    '紹介画像・決定画像(プレビュー中のキャラなら表示も更新)
    Private Sub Char1IntroSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char1IntroSetBtn.Click
        ' On Cancel ImgFileOpen returns the old path, so ps keeps it; the preview reloads only
        ' when this character is the one previewed.
        ps.Char1IntroImg = ImgFileOpen(Char1IntroImgTxt, ps.Char1IntroImg)
        If Char1IntroPrev.Checked = True Then CharPrevImgLoad(IntroPic, ps.Char1IntroImg)
    End Sub
    Private Sub Char2IntroSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char2IntroSetBtn.Click
        ps.Char2IntroImg = ImgFileOpen(Char2IntroImgTxt, ps.Char2IntroImg)
        If Char2IntroPrev.Checked = True Then CharPrevImgLoad(IntroPic, ps.Char2IntroImg)
    End Sub
    Private Sub Char3IntroSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char3IntroSetBtn.Click
        ps.Char3IntroImg = ImgFileOpen(Char3IntroImgTxt, ps.Char3IntroImg)
        If Char3IntroPrev.Checked = True Then CharPrevImgLoad(IntroPic, ps.Char3IntroImg)
    End Sub
    Private Sub Char1DecidSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char1DecidSetBtn.Click
        ps.Char1DecidImg = ImgFileOpen(Char1DecidImgTxt, ps.Char1DecidImg)
        If Char1DecidPrev.Checked = True Then CharPrevImgLoad(DecidPic, ps.Char1DecidImg)
    End Sub
    Private Sub Char2DecidSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char2DecidSetBtn.Click
        ps.Char2DecidImg = ImgFileOpen(Char2DecidImgTxt, ps.Char2DecidImg)
        If Char2DecidPrev.Checked = True Then CharPrevImgLoad(DecidPic, ps.Char2DecidImg)
    End Sub
    Private Sub Char3DecidSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char3DecidSetBtn.Click
        ps.Char3DecidImg = ImgFileOpen(Char3DecidImgTxt, ps.Char3DecidImg)
        If Char3DecidPrev.Checked = True Then CharPrevImgLoad(DecidPic, ps.Char3DecidImg)
    End Sub
    Private Sub Char3RolloverSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char3RolloverSetBtn.Click
        ' The path is only stored; no preview is reloaded here.
        ps.Char3RolloverImg = ImgFileOpen(Char3RolloverTxt, ps.Char3RolloverImg)
    End Sub
#End Region

#Region "キャラ選択タブ メッセージウィンドウ"
    'フレーム画像
    Private Sub CS_FrameImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_FrameImgSetBtn.Click
        ' No border flag is passed, so CS_FramePic's border stays as it is whether or not the
        ' image loads.
        ps.CS_FrameImg = ImgFileOpen(CS_FrameImgTxt, ps.CS_FrameImg)
        PicLoad(CS_FramePic, ps.CS_FrameImg, False)
        DrawPrevMsg()
    End Sub
    'メッセージウィンドウの背景色
    Private Sub CS_MsgWndBGColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_MsgWndBGColorSetBtn.Click
        ' ShowDialogFunc lets tests answer the dialog, and on Cancel nothing changes. The four
        ' channels are stored apart in ps and joined again by Color.FromArgb in DrawPrevMsg.
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ps.CS_MsgWndBGColorA = ColorDialog.Color.A
            ps.CS_MsgWndBGColorR = ColorDialog.Color.R
            ps.CS_MsgWndBGColorG = ColorDialog.Color.G
            ps.CS_MsgWndBGColorB = ColorDialog.Color.B
            CS_MsgWndBGColorLabel.BackColor = ColorDialog.Color
            DrawPrevMsg()
        End If
    End Sub
    'メッセージウィンドウの背景色(透明)
    Private Sub CS_MsgWndBGColorTransparentSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_MsgWndBGColorTransparentSetBtn.Click
        ' Alpha 0 marks the colour as transparent: DrawPrevMsg keeps A at 0 even with
        ' CS_BgOptCheck, while any other alpha, for example 200, is shown at 150 when that box is
        ' checked.
        ps.CS_MsgWndBGColorA = 0
        ps.CS_MsgWndBGColorR = 255
        ps.CS_MsgWndBGColorG = 255
        ps.CS_MsgWndBGColorB = 255
        CS_MsgWndBGColorLabel.BackColor = Color.FromArgb(ps.CS_MsgWndBGColorA, ps.CS_MsgWndBGColorR, ps.CS_MsgWndBGColorG, ps.CS_MsgWndBGColorB)
        DrawPrevMsg()
    End Sub
    '背景を半透明で表示する
    Private Sub CS_BgOptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_BgOptCheck.CheckedChanged
        ' ps is written even while InterfaceSetting sets the box; only the redraw waits.
        ps.CS_BgOptCheck = CS_BgOptCheck.Checked
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
    '文字の色
    Private Sub CS_FontColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_FontColorSetBtn.Click
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ps.CS_FontColorA = ColorDialog.Color.A
            ps.CS_FontColorR = ColorDialog.Color.R
            ps.CS_FontColorG = ColorDialog.Color.G
            ps.CS_FontColorB = ColorDialog.Color.B
            CS_FontColorLabel.BackColor = ColorDialog.Color
            DrawPrevMsg()
        End If
    End Sub
    '文字のスタイル(0:標準 1:太字)
    Private Sub CS_FontStyleCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_FontStyleCmb.SelectedIndexChanged
        ps.CS_FontStyle = CShort(CS_FontStyleCmb.SelectedIndex)
        ' The font is rebuilt with the current _FontSize, which follows ps.Resol_Height, for
        ' example 13 at a height of 600.
        md_CS_MsgWnd.fnt = New Font(_FontFamily, _FontSize, CType(ps.CS_FontStyle, FontStyle))
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
    '影文字の色
    Private Sub CS_ShadowColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_ShadowColorSetBtn.Click
        If ShowDialogFunc(ColorDialog) = DialogResult.OK Then
            ps.CS_ShadowColorA = ColorDialog.Color.A
            ps.CS_ShadowColorR = ColorDialog.Color.R
            ps.CS_ShadowColorG = ColorDialog.Color.G
            ps.CS_ShadowColorB = ColorDialog.Color.B
            CS_ShadowColorLabel.BackColor = ColorDialog.Color
            DrawPrevMsg()
        End If
    End Sub
    '影文字設定
    Private Sub CS_ShadowOptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_ShadowOptCheck.CheckedChanged
        ' ShadowOpt is copied into md_CS_MsgWnd only by DrawPrevMsg, so the change shows when that
        ' runs.
        ps.CS_ShadowOpt = CS_ShadowOptCheck.Checked
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
    'キャラごとのメッセージ
    Private Sub Char1MsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char1MsgTxt.TextChanged
        ' The text goes into ps on every keystroke. DrawPrevMsg draws whichever character's
        ' message is chosen for preview, so editing another character's text still redraws the
        ' current one.
        ps.Char1Msg = Char1MsgTxt.Text
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
    Private Sub Char2MsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char2MsgTxt.TextChanged
        ps.Char2Msg = Char2MsgTxt.Text
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
    Private Sub Char3MsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char3MsgTxt.TextChanged
        ps.Char3Msg = Char3MsgTxt.Text
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
    'どのキャラのメッセージをプレビューするか
    Private Sub Char1MsgPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char1MsgPrev.CheckedChanged
        If Char1MsgPrev.Checked = True Then MsgPrevCharSetting(0)
    End Sub
    Private Sub Char2MsgPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char2MsgPrev.CheckedChanged
        If Char2MsgPrev.Checked = True Then MsgPrevCharSetting(1)
    End Sub
    Private Sub Char3MsgPrev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Char3MsgPrev.CheckedChanged
        If Char3MsgPrev.Checked = True Then MsgPrevCharSetting(2)
    End Sub
    ''' <summary>
    ''' CharIndex 0 to 2 matches the cases of DrawPrevMsg, where any other value falls back to
    ''' character 1.
    ''' </summary>
    Private Sub MsgPrevCharSetting(ByVal CharIndex As Short)
        ps.MsgPrevChar = CharIndex
        If IfSettingFlag = False Then DrawPrevMsg()
    End Sub
#End Region

#Region "キャラ選択タブ サウンド"
    Private Sub CS_BGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_BGMSetBtn.Click
        ' SoundFileOpen shows the chosen file name in the box and returns the full path, or the
        ' old path on Cancel.
        ps.CS_BGM = SoundFileOpen(CS_BGMTxt, ps.CS_BGM)
    End Sub
    Private Sub CS_SESetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_SESetBtn.Click
        ps.CS_SE = SoundFileOpen(CS_SETxt, ps.CS_SE)
    End Sub
    'キャラ選択時の声
    Private Sub Char1VoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char1VoiceSetBtn.Click
        ps.Char1Voice = SoundFileOpen(Char1VoiceTxt, ps.Char1Voice)
    End Sub
    Private Sub Char2VoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char2VoiceSetBtn.Click
        ps.Char2Voice = SoundFileOpen(Char2VoiceTxt, ps.Char2Voice)
    End Sub
    Private Sub Char3VoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char3VoiceSetBtn.Click
        ps.Char3Voice = SoundFileOpen(Char3VoiceTxt, ps.Char3Voice)
    End Sub
#End Region

#Region "音声タブ(VC1～3、EventConnectSettingで接続)"
    Private Sub StartingVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' CharIndexOf gives the sender's place in the button array, 0 to 2 for the buttons
        ' EventConnectSetting joins here. The same index picks the text box and the ps entry, so
        ' all three arrays must be in character order.
        Dim i As Integer = CharIndexOf(StartingVoiceSetBtn, sender)
        ps.StartingVoice(i) = SoundFileOpen(StartingVoiceTxt(i), ps.StartingVoice(i))
    End Sub
    Private Sub JankenVoice2SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(JankenVoice2SetBtn, sender)
        ps.JankenVoice2(i) = SoundFileOpen(JankenVoice2Txt(i), ps.JankenVoice2(i))
    End Sub
    Private Sub JankenVoice3SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(JankenVoice3SetBtn, sender)
        ps.JankenVoice3(i) = SoundFileOpen(JankenVoice3Txt(i), ps.JankenVoice3(i))
    End Sub
    Private Sub PWVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PWVoiceSetBtn, sender)
        ps.PW_Voice(i) = SoundFileOpen(PW_VoiceTxt(i), ps.PW_Voice(i))
    End Sub
    Private Sub CWVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(CWVoiceSetBtn, sender)
        ps.CW_Voice(i) = SoundFileOpen(CW_VoiceTxt(i), ps.CW_Voice(i))
    End Sub
    Private Sub DrawVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(DrawVoiceSetBtn, sender)
        ps.DrawVoice(i) = SoundFileOpen(DrawVoiceTxt(i), ps.DrawVoice(i))
    End Sub
    Private Sub TimeOverVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(TimeOverVoiceSetBtn, sender)
        ps.TimeOverVoice(i) = SoundFileOpen(TimeOverVoiceTxt(i), ps.TimeOverVoice(i))
    End Sub
    Private Sub PWNextVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PWNextVoiceSetBtn, sender)
        ps.PW_NextVoice(i) = SoundFileOpen(PW_NextVoiceTxt(i), ps.PW_NextVoice(i))
    End Sub
    Private Sub CWNextVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(CWNextVoiceSetBtn, sender)
        ps.CW_NextVoice(i) = SoundFileOpen(CW_NextVoiceTxt(i), ps.CW_NextVoice(i))
    End Sub
    Private Sub TurnsVoice1SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(TurnsVoice1SetBtn, sender)
        ps.TurnsVoice1(i) = SoundFileOpen(TurnsVoice1Txt(i), ps.TurnsVoice1(i))
    End Sub
    Private Sub TurnsVoice2SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(TurnsVoice2SetBtn, sender)
        ps.TurnsVoice2(i) = SoundFileOpen(TurnsVoice2Txt(i), ps.TurnsVoice2(i))
    End Sub
    Private Sub MoreYesVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(MoreYesVoiceSetBtn, sender)
        ps.MoreYesVoice(i) = SoundFileOpen(MoreYesVoiceTxt(i), ps.MoreYesVoice(i))
    End Sub
    Private Sub MoreNoVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(MoreNoVoiceSetBtn, sender)
        ps.MoreNoVoice(i) = SoundFileOpen(MoreNoVoiceTxt(i), ps.MoreNoVoice(i))
    End Sub
    '選んだページの声(じゃんけん掛け声1・もうある場合のイベント)
    Private Sub JankenVoice1SetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' These messages have pages, so only the voice of the selected page is replaced and the
        ' whole string is rebuilt.
        Dim i As Integer = CharIndexOf(JankenVoice1SetBtn, sender)
        ps.JankenVoice1(i) = PageVoiceSetting(JankenVoice1List(i), JankenVoice1SubList(i), ps.JankenMsg1(i), ps.JankenVoice1(i))
    End Sub
    Private Sub MoreEventVoiceSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(MoreEventVoiceSetBtn, sender)
        ps.MoreEventVoice(i) = PageVoiceSetting(MoreEventVoiceList(i), MoreEventVoiceSubList(i), ps.MoreEventMsg(i), ps.MoreEventVoice(i))
    End Sub
    ''' <summary>
    ''' Asks for the voice of the page selected in List and returns the voices of all pages, joined
    ''' by "&lt;p&gt;". Nothing changes while no page is selected.
    ''' </summary>
    Private Function PageVoiceSetting(ByVal List As ListBox, ByVal SubList As ListBox, ByVal Msg As String, ByVal Voice As String) As String
        Dim Page As Integer = List.SelectedIndex
        ' With no page selected no dialog opens and the old string is returned unchanged.
        If Page < 0 Then Return Voice
        ' A throwaway TextBox takes the file name SoundFileOpen writes, since each page shows its
        ' name in List instead; Using disposes it.
        Using Txt As New TextBox
            ' On Cancel the page keeps its old path, which may be "Nothing".
            SubList.Items(Page) = SoundFileOpen(Txt, CStr(SubList.Items(Page)))
        End Using
        ' Voice is rebuilt from every page's entry in SubList, so it has exactly as many parts as
        ' there are pages.
        Voice = String.Join("<p>", SubList.Items.Cast(Of String)())
        ' Rebuilding clears both lists and loses the selection, which the next line puts back on
        ' the same page. The returned string is not needed, because Voice already matches the
        ' pages.
        PageVoiceListSetting(List, SubList, Msg, Voice)
        List.SelectedIndex = Page
        Return Voice
    End Function
    ''' <summary>
    ''' Fills the voice lists with one voice for each page of Msg (pages joined by "&lt;p&gt;"):
    ''' SubList holds the paths, List shows each voice's file name before its page. A page without a
    ''' voice gets "Nothing" and voices past the last page are dropped. Returns the voices joined by
    ''' "&lt;p&gt;", "Nothing" when there is no page. For example, pages "a&lt;p&gt;b" with voice
    ''' "x.wav" give "x.wav&lt;p&gt;Nothing".
    ''' </summary>
    Private Function PageVoiceListSetting(ByVal List As ListBox, ByVal SubList As ListBox, ByVal Msg As String, ByVal Voice As String) As String
        ' Split of an empty string gives one empty part, so an empty Msg would count as one page;
        ' the check below returns before the loop.
        Dim Pages() As String = Split(Msg, "<p>")
        Dim Voices() As String = Split(Voice, "<p>")
        Dim v As String
        List.Items.Clear()
        SubList.Items.Clear()
        ' Both lists stay empty and the stored voice becomes "Nothing" when there is no message
        ' text.
        If Msg = "" Then Return "Nothing"
        For j As Integer = 0 To Pages.Length - 1
            v = "Nothing"
            ' Voices are matched to pages by position. For example, pages "a<p>b<p>c" with voices
            ' "x.wav<p><p>y.wav<p>z.wav" give x.wav, Nothing and y.wav, and z.wav is dropped.
            If j < Voices.Length AndAlso Voices(j) <> "" Then v = Voices(j)
            SubList.Items.Add(v)
            ' GetFileName keeps "Nothing" as it is, so a page without a voice shows as "[Nothing]
            ' " before its text.
            List.Items.Add("[" & GetFileName(v, True) & "] " & Pages(j))
        Next
        Return String.Join("<p>", SubList.Items.Cast(Of String)())
    End Function
    '音声リストを台詞のページに合わせて作り直す
    Private Sub VoiceListRefresh()
        ' The result is written back into ps so each stored string keeps one part per page, even
        ' after the messages were edited on another tab.
        For i As Integer = 0 To 2
            ps.JankenVoice1(i) = PageVoiceListSetting(JankenVoice1List(i), JankenVoice1SubList(i), ps.JankenMsg1(i), ps.JankenVoice1(i))
            ps.MoreEventVoice(i) = PageVoiceListSetting(MoreEventVoiceList(i), MoreEventVoiceSubList(i), ps.MoreEventMsg(i), ps.MoreEventVoice(i))
        Next
    End Sub
    '音声タブを開いた時(固定台詞タブでページが変わっているかもしれない)
    Private Sub DesignTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DesignTab.SelectedIndexChanged
        ' Only switching to VoiceEditPage rebuilds, since page edits made on other tabs leave
        ' these lists untouched.
        If DesignTab.SelectedTab Is VoiceEditPage Then VoiceListRefresh()
    End Sub
#End Region

End Class
