' Handlers for the title, game over and staff roll tabs copy each control's value into the project
' settings object ps, and some of them redraw a preview. File choices pass a text box and the
' current ps path to shared open helpers and keep the path they return. Title buttons can be
' dragged: MouseMove records a grab point, then writes the clamped place into the number boxes,
' whose ValueChanged handler stores it in ps and calls T_BtnLayout, while MouseUp clears the drag
' flag shared by both. Most handlers check IfSettingFlag, so filling the controls from ps neither
' writes back nor redraws.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'タイトル画面・ゲームオーバー画面・スタッフロールタブの操作に関するプロシージャ

    'アイコンを開く時のフィルタ(ビルドしたゲームはアイコンファイルをそのまま使う)
    Private Const IconFilter As String = "アイコンファイル(*.ico)|*.ico|すべてのファイル(*.*)|*.*"
    'タイトルボタンをドラッグ中かどうかと、つかんだ位置(ボタン内の座標)
    Private T_BtnDragging As Boolean
    Private T_BtnDragPoint As Point

#Region "タイトル画面"
    Private Sub IconSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IconSetBtn.Click
        'アイコンにはファイル名欄がない
        ps.IconImg = FileOpen(New TextBox, ps.IconImg, IconFilter, 1)
        ' The preview is loaded after ps.IconImg is assigned, so it reads the newly chosen path.
        PictureDraw.PrevLoadPicture(IconPic, ps.IconImg)
    End Sub
    Private Sub TittleTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TittleTxt.TextChanged
        ' Unlike most handlers in this file, this one has no IfSettingFlag check, so setting the
        ' box from code also writes ps.TittleText.
        ps.TittleText = TittleTxt.Text
    End Sub
    Private Sub TittleImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TittleImgSetBtn.Click
        ps.TittleImg = ImgFileOpenDrawing(TittleImgTxt, TempTittlePic, TittlePic, ps.TittleImg, False)
    End Sub
    Private Sub PRImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PRImgSetBtn.Click
        ps.PRImg = ImgFileOpen(PRImgTxt, ps.PRImg)
    End Sub
    Private Sub TittleBGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TittleBGMSetBtn.Click
        ps.TittleBGM = SoundFileOpen(TittleBGMTxt, ps.TittleBGM)
    End Sub
    Private Sub TittleSESetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TittleSESetBtn.Click
        ps.TittleSE = SoundFileOpen(TittleSETxt, ps.TittleSE)
    End Sub

    'ボタン画像(画像がない間は枠線を付ける)
    Private Sub StartBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StartBtnImgSetBtn.Click
        ' The last argument is True here and for the other two buttons, but False for the title
        ' image. Afterwards the visible button picture copies the border style of its source
        ' picture StartPic.
        ps.StartBtnImg = ImgFileOpenDrawing(StartBtnImgTxt, StartPic, StartBtnPic, ps.StartBtnImg, True)
        StartBtnPic.BorderStyle = StartPic.BorderStyle
    End Sub
    Private Sub StartRolloverSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StartRolloverSetBtn.Click
        ps.StartRolloverImg = ImgFileOpen(StartRolloverTxt, ps.StartRolloverImg)
    End Sub
    Private Sub ExitBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitBtnImgSetBtn.Click
        ps.ExitBtnImg = ImgFileOpenDrawing(ExitBtnImgTxt, ExitPic, ExitBtnPic, ps.ExitBtnImg, True)
        ExitBtnPic.BorderStyle = ExitPic.BorderStyle
    End Sub
    Private Sub ExitRolloverSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitRolloverSetBtn.Click
        ps.ExitRolloverImg = ImgFileOpen(ExitRolloverTxt, ps.ExitRolloverImg)
    End Sub
    Private Sub ExtraBtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraBtnImgSetBtn.Click
        ps.ExtraBtnImg = ImgFileOpenDrawing(ExtraBtnImgTxt, ExtraPic, ExtraBtnPic, ps.ExtraBtnImg, True)
        ExtraBtnPic.BorderStyle = ExtraPic.BorderStyle
    End Sub
    Private Sub ExtraRolloverSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExtraRolloverSetBtn.Click
        ps.ExtraRolloverImg = ImgFileOpen(ExtraRolloverTxt, ps.ExtraRolloverImg)
    End Sub

    ''' <summary>
    ''' Dragging a title button with the left button: the first move takes the point grabbed, each
    ''' further move writes the new place into the button's number boxes (kept inside their range),
    ''' whose handler stores it and moves the picture. MouseUp ends the drag.
    ''' </summary>
    Private Sub T_BtnPic_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles StartBtnPic.MouseMove, ExitBtnPic.MouseMove, ExtraBtnPic.MouseMove
        ' Moves without the left button return at once and leave the drag state as it is.
        If e.Button <> MouseButtons.Left Then Exit Sub
        ' The first left-button move only records the grab point and moves nothing, so the button
        ' starts following on the next event.
        If T_BtnDragging = False Then
            T_BtnDragging = True
            T_BtnDragPoint = e.Location
            Exit Sub
        End If
        ' The sender's position among the three pictures picks its Left and Top boxes from arrays
        ' in the same order, so the three lists must stay aligned.
        Dim i As Integer = Array.IndexOf({StartBtnPic, ExitBtnPic, ExtraBtnPic}, sender)
        Dim LeftTxt As NumericUpDown = {StartBtnLeftTxt, ExitBtnLeftTxt, ExtraBtnLeftTxt}(i)
        Dim TopTxt As NumericUpDown = {StartBtnTopTxt, ExitBtnTopTxt, ExtraBtnTopTxt}(i)
        Dim p As PictureBox = CType(sender, PictureBox)
        ' e.X is relative to the picture. With Left 100, a grab at X 10 and the mouse now at X 25,
        ' the new Left is 100 + 25 - 10 = 115, then clamped. Setting Value moves the picture, so
        ' the next e.X is measured from the new place and the grab point stays under the cursor.
        LeftTxt.Value = Math.Min(Math.Max(p.Left + e.X - T_BtnDragPoint.X, LeftTxt.Minimum), LeftTxt.Maximum)
        TopTxt.Value = Math.Min(Math.Max(p.Top + e.Y - T_BtnDragPoint.Y, TopTxt.Minimum), TopTxt.Maximum)
    End Sub
    Private Sub T_BtnPic_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles StartBtnPic.MouseUp, ExitBtnPic.MouseUp, ExtraBtnPic.MouseUp
        ' Clearing the flag makes the next drag record a fresh grab point.
        T_BtnDragging = False
    End Sub

    ''' <summary>
    ''' The title buttons' number boxes (joined in EventConnectSetting): the box's value goes to ps
    ''' and the buttons are placed again. Nothing is stored while InterfaceSetting writes ps into
    ''' the boxes: a Maximum lowered there for a smaller screen clamps the old value, which must
    ''' not reach the new project. During a resize (ScrSizeSettingFlag) the scaled values are
    ''' stored but the pictures are redrawn by CtrlResetting.
    ''' </summary>
    Private Sub T_BtnNumTxt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IfSettingFlag = True Then Exit Sub
        Dim v As Integer = CInt(CType(sender, NumericUpDown).Value)
        ' The first case whose sender test holds is taken. Any other sender stores nothing but
        ' still lays the buttons out again.
        Select Case True
            Case sender Is StartBtnLeftTxt : ps.StartBtnLeft = v
            Case sender Is StartBtnTopTxt : ps.StartBtnTop = v
            Case sender Is ExitBtnLeftTxt : ps.ExitBtnLeft = v
            Case sender Is ExitBtnTopTxt : ps.ExitBtnTop = v
            Case sender Is ExtraBtnLeftTxt : ps.ExtraBtnLeft = v
            Case sender Is ExtraBtnTopTxt : ps.ExtraBtnTop = v
            Case sender Is T_BtnWidthTxt : ps.T_BtnWidth = v
            Case sender Is T_BtnHeightTxt : ps.T_BtnHeight = v
        End Select
        T_BtnLayout()
        ' A position change needs only SetBounds. A new width or height also copies each source
        ' image into its button picture again.
        If ScrSizeSettingFlag = False And (sender Is T_BtnWidthTxt Or sender Is T_BtnHeightTxt) Then
            ImageCopy(StartPic, StartBtnPic)
            ImageCopy(ExitPic, ExitBtnPic)
            ImageCopy(ExtraPic, ExtraBtnPic)
        End If
    End Sub

    'タイトルボタンをpsの位置と大きさに置く(TittlePicの上)
    Private Sub T_BtnLayout()
        ' All three buttons share one width and height, so changing T_BtnWidth or T_BtnHeight
        ' resizes them together.
        StartBtnPic.SetBounds(ps.StartBtnLeft, ps.StartBtnTop, ps.T_BtnWidth, ps.T_BtnHeight)
        ExitBtnPic.SetBounds(ps.ExitBtnLeft, ps.ExitBtnTop, ps.T_BtnWidth, ps.T_BtnHeight)
        ExtraBtnPic.SetBounds(ps.ExtraBtnLeft, ps.ExtraBtnTop, ps.T_BtnWidth, ps.T_BtnHeight)
    End Sub

    'オプション(おまけボタンを使う)
    Private Sub T_OptCheck1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles T_OptCheck1.CheckedChanged
        ps.T_OptCheck1 = T_OptCheck1.Checked
        ' Unchecking disables the field and also hides the extra button from the title preview.
        ExtraBtnField.Enabled = T_OptCheck1.Checked
        ExtraBtnPic.Visible = T_OptCheck1.Checked
    End Sub
    'プレイモード(0:キャラクター選択 1:勝ち抜き)
    Private Sub PlayMode1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PlayMode1.CheckedChanged
        ' Only the radio that becomes checked writes, so the one being unchecked in the same click
        ' cannot overwrite PlayMode.
        If PlayMode1.Checked Then ps.PlayMode = 0
    End Sub
    Private Sub PlayMode2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PlayMode2.CheckedChanged
        If PlayMode2.Checked Then ps.PlayMode = 1
    End Sub
    'キャラクター数(キャラ選択画面のボタンの数)
    Private Sub CharCountCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CharCountCmb.SelectedIndexChanged
        ' Index 0 means one character, so CharCount starts at 1. The visibility loop runs only
        ' after the new count is stored.
        ps.CharCount = CharCountCmb.SelectedIndex + 1
        For i As Integer = 0 To 2
            CharBtnPic(i).Visible = CharBtnVisible(i)
        Next
        If IfSettingFlag = False Then SelectForm_ImgReDraw()
    End Sub

    ''' <summary>
    ''' The screen: the size radios give the height (480, 600, 768), the ratio radios the width
    ''' (1:1 the same, 4:3 four thirds of it). The previews are resized through CtrlResetting,
    ''' which scales the number boxes with the height; a narrower width lowers their maximum, which
    ''' keeps the buttons inside. Skipped while InterfaceSetting sets the radios one by one; it
    ''' resizes once afterwards.
    ''' </summary>
    Private Sub ScreenSize_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ScreenSize1.CheckedChanged, ScreenSize2.CheckedChanged, ScreenSize3.CheckedChanged, ScreenRatio1.CheckedChanged, ScreenRatio2.CheckedChanged
        ' A click raises CheckedChanged on both the radio that turns off and the one that turns
        ' on. The unchecked one returns here, so the body runs once per click.
        If IfSettingFlag = True Or CType(sender, RadioButton).Checked = False Then Exit Sub
        ' For example, with ScreenSize2 checked and ScreenSize3 not, ScreenSize is 1 and the
        ' height is 600.
        ps.ScreenSize = If(ScreenSize3.Checked, 2, If(ScreenSize2.Checked, 1, 0))
        ps.Resol_Height = {480, 600, 768}(ps.ScreenSize)
        ' Integer division truncates. At 4:3, 480 gives 640, 600 gives 800 and 768 gives 1024.
        ps.Resol_Width = If(ScreenRatio1.Checked, ps.Resol_Height, ps.Resol_Height * 4 \ 3)
        ScreenSizeTextSetting()
        CtrlResetting()
        'CtrlResettingは高さが変わった時だけ最大値を変えるので、幅だけ変わった時のために
        SetUserCtrlMaximum()
    End Sub
    '画面サイズの表示を縦横比に合わせる
    Private Sub ScreenSizeTextSetting()
        For Each rb As RadioButton In {ScreenSize1, ScreenSize2, ScreenSize3}
            ' Each radio's height comes from its place in the list, so with 4:3 checked the labels
            ' read 640×480, 800×600 and 1024×768.
            Dim h As Integer = {480, 600, 768}(Array.IndexOf({ScreenSize1, ScreenSize2, ScreenSize3}, rb))
            rb.Text = CStr(If(ScreenRatio1.Checked, h, h * 4 \ 3)) & "×" & CStr(h)
        Next
    End Sub

    'サウンドボリューム(スライダー0～10を0～1000に)
    Private Sub VolControl_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IfSettingFlag = True Then Exit Sub
        Select Case True
            ' The slider's 0 to 10 becomes 0 to 1000 in steps of 100, so a setting of 7 stores
            ' 700.
            Case sender Is BGM_VolControl : ps.BGMVolume = BGM_VolControl.Value * 100
            Case sender Is SE_VolControl : ps.SEVolume = SE_VolControl.Value * 100
            Case sender Is Voice_VolControl : ps.VoiceVolume = Voice_VolControl.Value * 100
        End Select
    End Sub
    'メッセージスピード(1文字のミリ秒、0～100)。ラベルは左が「速い」、右が「遅い」
    Private Sub MsgSpeedControl_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IfSettingFlag = True Then Exit Sub
        ' For example, a slider value of 5 stores 50 ms per character.
        ps.MsgSpeed = MsgSpeedControl.Value * 10
    End Sub
    'オプション(音声を使用する)
    Private Sub VC_OptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VC_OptCheck.CheckedChanged
        ps.VC_OptCheck = VC_OptCheck.Checked
        Voice_VolControlField.Enabled = VC_OptCheck.Checked
        ' The volume slider and every voice control follow the same check, so turning voices off
        ' disables both.
        VoiceCtrlEnabledSetting(VC_OptCheck.Checked)
    End Sub
#End Region

#Region "ゲームオーバー画面"
    'オプション(キャラクター別にグラフィックを設定する)
    Private Sub GO_OptCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GO_OptCheck.CheckedChanged
        ps.GO_OptCheck = GO_OptCheck.Checked
        GO_CharGraphicsField.Enabled = GO_OptCheck.Checked
        ' Exactly one of the two graphics fields is enabled at a time, chosen by the check.
        GO_CommonGraphicsField.Enabled = Not GO_OptCheck.Checked
        If IfSettingFlag = False Then DrawGameOverPic()
    End Sub
    Private Sub GO_CommonImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GO_CommonImgSetBtn.Click
        ps.GO_CommonImg = ImgFileOpen(GO_CommonImgTxt, ps.GO_CommonImg)
        ' A choice is redrawn at once, and DrawGameOverPic shows it only if it is the image the
        ' current mode selects.
        DrawGameOverPic()
    End Sub
    Private Sub GO_Char1ImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GO_Char1ImgSetBtn.Click
        ps.GO_Char1Img = ImgFileOpen(GO_Char1ImgTxt, ps.GO_Char1Img)
        DrawGameOverPic()
    End Sub
    Private Sub GO_Char2ImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GO_Char2ImgSetBtn.Click
        ps.GO_Char2Img = ImgFileOpen(GO_Char2ImgTxt, ps.GO_Char2Img)
        DrawGameOverPic()
    End Sub
    Private Sub GO_Char3ImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GO_Char3ImgSetBtn.Click
        ps.GO_Char3Img = ImgFileOpen(GO_Char3ImgTxt, ps.GO_Char3Img)
        DrawGameOverPic()
    End Sub
    'プレビューするキャラクター
    Private Sub GO_Char1Prev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GO_Char1Prev.CheckedChanged
        If GO_Char1Prev.Checked Then GO_PrevCharSetting(0)
    End Sub
    Private Sub GO_Char2Prev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GO_Char2Prev.CheckedChanged
        If GO_Char2Prev.Checked Then GO_PrevCharSetting(1)
    End Sub
    Private Sub GO_Char3Prev_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GO_Char3Prev.CheckedChanged
        If GO_Char3Prev.Checked Then GO_PrevCharSetting(2)
    End Sub
    Private Sub GO_PrevCharSetting(ByVal CharIndex As Short)
        ' DrawGameOverPic uses this index only when per-character graphics are on.
        ps.GO_PrevChar = CharIndex
        If IfSettingFlag = False Then DrawGameOverPic()
    End Sub
    Private Sub GO_BGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GO_BGMSetBtn.Click
        ps.GO_BGM = SoundFileOpen(GO_BGMTxt, ps.GO_BGM)
    End Sub

    'ゲームオーバー画像の描画(キャラクター別の時はプレビューするキャラの画像)
    Private Sub DrawGameOverPic()
        Dim ImgPath As String = ps.GO_CommonImg
        ' GO_PrevChar must be 0 to 2 to index the three paths. A value of 1 picks GO_Char2Img.
        If ps.GO_OptCheck Then ImgPath = {ps.GO_Char1Img, ps.GO_Char2Img, ps.GO_Char3Img}(ps.GO_PrevChar)
        ' The image is loaded into TempGameOverPic first and then copied into the visible
        ' GameOverPic, the same source-then-copy pattern the title buttons use.
        PicLoad(TempGameOverPic, ImgPath, False)
        ImageCopy(TempGameOverPic, GameOverPic)
    End Sub
#End Region

#Region "スタッフロール"
    ''' <summary>
    ''' The text is kept on one line, its line breaks as "&lt;br&gt;" (as in the messages), so that
    ''' it stays one "staffroll_msg;" line of the built file; pages are split by "&lt;p&gt;".
    ''' </summary>
    Private Sub SR_EditTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SR_EditTxt.TextChanged
        If IfSettingFlag = True Then Exit Sub
        ' CrLf is replaced before the bare Lf. In the other order "A" CrLf "B" would keep its CR
        ' and become "A", CR, "<br>B" rather than "A<br>B".
        ps.StaffrollMsg = SR_EditTxt.Text.Replace(vbCrLf, "<br>").Replace(vbLf, "<br>")
    End Sub
    '改ページ挿入(カーソルの位置に)
    Private Sub SR_FormFeedInsBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SR_FormFeedInsBtn.Click
        Dim Pos As Integer = SR_EditTxt.SelectionStart
        ' Replacing Text raises TextChanged, which stores the new text in ps, and moves the caret,
        ' so it is restored just after the three characters of "<p>". Any selected text stays; the
        ' tag goes in at the selection start.
        SR_EditTxt.Text = SR_EditTxt.Text.Insert(Pos, "<p>")
        SR_EditTxt.SelectionStart = Pos + 3
        SR_EditTxt.Focus()
    End Sub
    'スタッフロールモード(0:下から上 1:中央表示)
    Private Sub SR_Mode1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SR_Mode1.CheckedChanged
        ' As with the play mode radios, only the radio that becomes checked writes the mode.
        If SR_Mode1.Checked Then ps.StaffrollMode = 0
    End Sub
    Private Sub SR_Mode2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SR_Mode2.CheckedChanged
        If SR_Mode2.Checked Then ps.StaffrollMode = 1
    End Sub
    Private Sub SR_BGMSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SR_BGMSetBtn.Click
        ps.SR_BGM = SoundFileOpen(SR_BGMTxt, ps.SR_BGM)
    End Sub
    Private Sub SR_PrevImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SR_PrevImgSetBtn.Click
        ps.SR_PrevImg = ImgFileOpen(SR_PrevImgTxt, ps.SR_PrevImg)
    End Sub
    'プレビュー(画面サイズのウィンドウで、メッセージと同じフォント)
    Private Sub SR_PrevBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SR_PrevBtn.Click
        ' The preview size comes from Resol_Width and Resol_Height, which the screen radios set.
        ' Using disposes the form once ShowFormFunc returns.
        Using frm As New StaffrollPrevForm(ps.StaffrollMsg, ps.SR_PrevImg, ps.StaffrollMode, New Size(ps.Resol_Width, ps.Resol_Height), New Font(_FontFamily, _FontSize))
            ShowFormFunc(frm)
        End Using
    End Sub
#End Region

End Class
