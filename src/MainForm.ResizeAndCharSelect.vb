' Rescales the settings form's preview controls when the output resolution changes, and keeps the
' character-select preview drawn. CtrlResetting resizes the preview panels and scales the
' rock-paper-scissors screen controls by the height ratio. It copies those bounds onto each
' character's controls, adjusts the numeric limits and values, and, unless IfSettingFlag is set,
' recopies every image. The character-select preview is built in layers. DrawCharBtnPic composites
' the three buttons into TempCharBtnPic in ps.CS_ZOrder order, and the intro, decide and
' message-background pictures are then cut from that layer, so it must be drawn first.
' SelectForm_ImgReDraw keeps that order, and the option checkboxes, image buttons and context-menu
' handlers feed into it.
Imports System.Drawing.Drawing2D


Partial Public Class MainForm
    Inherits Form

    '解像度設定タブの操作に関するプロシージャ
    'キャプションタブの操作に関するプロシージャやその他のプロシージャ
#Region "解像度変更によるコントロールのサイズ変更 プロシージャ"
    ''' <summary>
    ''' Applies ps.Resol_Width and ps.Resol_Height to every preview control. The ratio is taken from
    ''' T_ImagePanel's height before that panel is resized, so it compares the new height with the
    ''' old one. When the height grows, the numeric limits are raised before the values are scaled;
    ''' when it shrinks, the values are scaled first. If the height is unchanged, neither step runs.
    ''' </summary>
    Private Sub CtrlResetting()
        Dim VPrv_H As Integer
        Dim VRto As Double
        VPrv_H = T_ImagePanel.Height
        ' Example: the panel was 480 high and the new height is 720, so VRto is 1.5. A picture at
        ' Left 100, Top 40 moves to 150, 60. The same height ratio scales both X and Y, and both
        ' position and size.
        VRto = ps.Resol_Height / VPrv_H
        'サイズ変更の内部処理中フラグをTrueにする
        ScrSizeSettingFlag = True
        'コントロールをユーザーが決定した縦横のサイズにする
        T_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        CS_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        MC_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        GO_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        ' Each result is a Double that becomes a whole pixel value when it is put into Point or
        ' Size. Repeated resizes can therefore drift by rounding.
        MC_PLifePic.Location = New Point(MC_PLifePic.Left * VRto, MC_PLifePic.Top * VRto)
        MC_CLifePic.Location = New Point(MC_CLifePic.Left * VRto, MC_CLifePic.Top * VRto)
        MC_PLifeCountPic.Location = New Point(MC_PLifeCountPic.Left * VRto, MC_PLifeCountPic.Top * VRto)
        MC_CLifeCountPic.Location = New Point(MC_CLifeCountPic.Left * VRto, MC_CLifeCountPic.Top * VRto)
        MC_PLifePic.Size = New Size(MC_PLifePic.Width * VRto, MC_PLifePic.Height * VRto)
        MC_CLifePic.Size = New Size(MC_CLifePic.Width * VRto, MC_CLifePic.Height * VRto)
        MC_PLifeCountPic.Size = New Size(MC_PLifeCountPic.Width * VRto, MC_PLifeCountPic.Height * VRto)
        MC_CLifeCountPic.Size = New Size(MC_CLifeCountPic.Width * VRto, MC_CLifeCountPic.Height * VRto)
        MC_RockPic.Location = New Point(MC_RockPic.Left * VRto, MC_RockPic.Top * VRto)
        MC_ScissorsPic.Location = New Point(MC_ScissorsPic.Left * VRto, MC_ScissorsPic.Top * VRto)
        MC_PaperPic.Location = New Point(MC_PaperPic.Left * VRto, MC_PaperPic.Top * VRto)
        MC_RockPic.Size = New Size(MC_RockPic.Width * VRto, MC_RockPic.Height * VRto)
        MC_ScissorsPic.Size = New Size(MC_ScissorsPic.Width * VRto, MC_ScissorsPic.Height * VRto)
        MC_PaperPic.Size = New Size(MC_PaperPic.Width * VRto, MC_PaperPic.Height * VRto)
        MC_ComChoicePic.Location = New Point(MC_ComChoicePic.Left * VRto, MC_ComChoicePic.Top * VRto)
        MC_FacePic.Location = New Point(MC_FacePic.Left * VRto, MC_FacePic.Top * VRto)
        MC_MsgWndPic.Location = New Point(MC_MsgWndPic.Left * VRto, MC_MsgWndPic.Top * VRto)
        MC_ComChoicePic.Size = New Size(MC_ComChoicePic.Width * VRto, MC_ComChoicePic.Height * VRto)
        MC_FacePic.Size = New Size(MC_FacePic.Width * VRto, MC_FacePic.Height * VRto)
        MC_MsgWndPic.Size = New Size(MC_MsgWndPic.Width * VRto, MC_MsgWndPic.Height * VRto)
        'ライフ以外のキャラ固有のコントロールをユーザーが決定した縦横のサイズにする
        Dim i As Integer
        ' The three character sets take the MC_ template controls' final bounds rather than
        ' scaling their own. This keeps all three aligned exactly with the template.
        For i = 0 To 2
            ImagePanel(i).Size = New Size(ps.Resol_Width, ps.Resol_Height)
            P_LifePic(i).Location = MC_PLifePic.Location
            C_LifePic(i).Location = MC_CLifePic.Location
            P_LifeCountPic(i).Location = MC_PLifeCountPic.Location
            C_LifeCountPic(i).Location = MC_CLifeCountPic.Location
            P_LifePic(i).Size = MC_PLifePic.Size
            C_LifePic(i).Size = MC_CLifePic.Size
            P_LifeCountPic(i).Size = MC_PLifeCountPic.Size
            C_LifeCountPic(i).Size = MC_CLifeCountPic.Size
            RockPic(i).Location = MC_RockPic.Location
            ScissorsPic(i).Location = MC_ScissorsPic.Location
            PaperPic(i).Location = MC_PaperPic.Location
            RockPic(i).Size = MC_RockPic.Size
            ScissorsPic(i).Size = MC_ScissorsPic.Size
            PaperPic(i).Size = MC_PaperPic.Size
            ComChoicePic(i).Location = MC_ComChoicePic.Location
            FacePic(i).Location = MC_FacePic.Location
            MsgWndPic(i).Location = MC_MsgWndPic.Location
            ComChoicePic(i).Size = MC_ComChoicePic.Size
            FacePic(i).Size = MC_FacePic.Size
            MsgWndPic(i).Size = MC_MsgWndPic.Size
        Next
        'コントロールを拡大する場合
        If ps.Resol_Height > VPrv_H Then
            '最大値を変更
            SetUserCtrlMaximum()
            'プロパティを変更
            SetUserCtrlProperty(VRto)
            'コントロールを縮小する場合
        ElseIf ps.Resol_Height < VPrv_H Then
            'プロパティを変更
            SetUserCtrlProperty(VRto)
            '最大値を変更
            SetUserCtrlMaximum()
        End If
        '画面の初期化
        If IfSettingFlag = False Then
            'タイトル、ボタン画像
            'ImageCopy関数はVB側の画像のサイズを指定する必要がある
            ImageCopy(TempTittlePic, TittlePic)
            ' These copies run after all resizing above, so every target control already has its
            ' new bounds when it is filled.
            ImageCopy(StartPic, StartBtnPic)
            ImageCopy(ExitPic, ExitBtnPic)
            ImageCopy(ExtraPic, ExtraBtnPic)
            'キャラ選択
            ImageCopy(CS_TempBgPic, CS_BgPic)
            ' Rebuilds the button layer, the intro or decide preview and the message background
            ' from the current option checkboxes.
            SelectForm_ImgReDraw()
            'じゃんけん
            ImageCopy(MC_TempRockPic, MC_RockPic)
            ImageCopy(MC_TempScissorsPic, MC_ScissorsPic)
            ImageCopy(MC_TempPaperPic, MC_PaperPic)
            ' The computer's choice picture starts out showing the rock image.
            ImageCopy(MC_TempRockPic, MC_ComChoicePic)
            'ゲームオーバー
            ImageCopy(TempGameOverPic, GameOverPic)
            'メッセージ
            md_CS_MsgWnd.fnt = New Font(_FontFamily, _FontSize, CType(ps.CS_FontStyle, FontStyle)) 'キャラ選択用メッセージウィンドウのフォントを設定
            md_MC_MsgWnd.fnt = New Font(_FontFamily, _FontSize, CType(ps.MC_FontStyle, FontStyle)) 'じゃんけん用メッセージウィンドウのフォントを設定
            ' After the fonts are rebuilt, both message windows are redrawn: the preview message
            ' and a fixed sample text.
            DrawPrevMsg()
            md_MC_MsgWnd.DrawMsgStr("メッセージを表示します。")
            'キャラ固有のコントロール
            Dim VIndex As Integer
            For VIndex = 0 To CharCount_MaxValue
                ImageCopy(TempMainPic(VIndex), MainPic(VIndex))
                ImageCopy(MC_TempRockPic, RockPic(VIndex))
                ImageCopy(MC_TempScissorsPic, ScissorsPic(VIndex))
                ImageCopy(MC_TempPaperPic, PaperPic(VIndex))
                ImageCopy(MC_TempRockPic, ComChoicePic(VIndex))
                ImageCopy(TempFacePic(VIndex), FacePic(VIndex))
                ImageCopy(TempPLifePic0(VIndex), P_LifePic(VIndex))
                ImageCopy(TempCLifePic0(VIndex), C_LifePic(VIndex))
                ImageCopy(TempPLifePic0(VIndex), P_LifePic0(VIndex))
                ImageCopy(TempPLifePic1(VIndex), P_LifePic1(VIndex))
                ImageCopy(TempPLifePic2(VIndex), P_LifePic2(VIndex))
                ImageCopy(TempPLifePic3(VIndex), P_LifePic3(VIndex))
                ImageCopy(TempPLifePic4(VIndex), P_LifePic4(VIndex))
                ImageCopy(TempPLifePic5(VIndex), P_LifePic5(VIndex))
                ImageCopy(TempCLifePic0(VIndex), C_LifePic0(VIndex))
                ImageCopy(TempCLifePic1(VIndex), C_LifePic1(VIndex))
                ImageCopy(TempCLifePic2(VIndex), C_LifePic2(VIndex))
                ImageCopy(TempCLifePic3(VIndex), C_LifePic3(VIndex))
                ImageCopy(TempCLifePic4(VIndex), C_LifePic4(VIndex))
                ImageCopy(TempCLifePic5(VIndex), C_LifePic5(VIndex))
                ' Assigns the same Image object rather than copying it through ImageCopy, so every
                ' character's message window shares the template's bitmap.
                MsgWndPic(VIndex).Image = MC_MsgWndPic.Image
            Next
            For i = 0 To 2
                ' Player counts put the sign first and computer counts put it last. With a count
                ' of 3, the player shows "×3" and the computer shows "3×".
                DrawLifeCount(P_LifeCountPic(i), "×" & CStr(ps.P_LifeCount(i)))
                DrawLifeCount(C_LifeCountPic(i), CStr(ps.C_LifeCount(i)) & "×")
            Next
            'ライフ(上のライフ画像のコピーの後に、個別設定がオフならライフイメージ1で描き直す)
            LifeCtrlResetting()
        End If
        'サイズ変更の内部処理終了のためフラグをFalseに戻す
        ScrSizeSettingFlag = False
    End Sub
    ''' <summary>
    ''' Sets each position or size spinner's upper limit to the matching screen dimension.
    ''' CtrlResetting calls this before scaling when enlarging, so that scaled values are not above
    ''' the old, smaller Maximum. When shrinking it calls this after scaling, so each value is
    ''' scaled from its original amount before the lower limit applies.
    ''' </summary>
    Private Sub SetUserCtrlMaximum()
        '最大値を変更
        StartBtnLeftTxt.Maximum = ps.Resol_Width
        StartBtnTopTxt.Maximum = ps.Resol_Height
        ExitBtnLeftTxt.Maximum = ps.Resol_Width
        ExitBtnTopTxt.Maximum = ps.Resol_Height
        ExtraBtnLeftTxt.Maximum = ps.Resol_Width
        ExtraBtnTopTxt.Maximum = ps.Resol_Height
        T_BtnWidthTxt.Maximum = ps.Resol_Width
        T_BtnHeightTxt.Maximum = ps.Resol_Height
        Char1BtnLeftTxt.Maximum = ps.Resol_Width
        Char1BtnTopTxt.Maximum = ps.Resol_Height
        Char2BtnLeftTxt.Maximum = ps.Resol_Width
        Char2BtnTopTxt.Maximum = ps.Resol_Height
        Char3BtnLeftTxt.Maximum = ps.Resol_Width
        Char3BtnTopTxt.Maximum = ps.Resol_Height
        CS_BtnWidthTxt.Maximum = ps.Resol_Width
        CS_BtnHeightTxt.Maximum = ps.Resol_Height
        IntroLeftTxt.Maximum = ps.Resol_Width
        IntroTopTxt.Maximum = ps.Resol_Height
        IntroWidthTxt.Maximum = ps.Resol_Width
        IntroHeightTxt.Maximum = ps.Resol_Height
        DecidLeftTxt.Maximum = ps.Resol_Width
        DecidTopTxt.Maximum = ps.Resol_Height
        DecidWidthTxt.Maximum = ps.Resol_Width
        DecidHeightTxt.Maximum = ps.Resol_Height
        CS_MsgWndLeftTxt.Maximum = ps.Resol_Width
        CS_MsgWndTopTxt.Maximum = ps.Resol_Height
        CS_MsgWndWidthTxt.Maximum = ps.Resol_Width
        CS_MsgWndHeightTxt.Maximum = ps.Resol_Height
        ' The standing-image width is limited to half the screen width. For example, 1281 / 2 =
        ' 640.5, and CInt rounds that to 640 (to even).
        StandImgWidthTxt.Maximum = CInt(ps.Resol_Width / 2)
        StandImgHeightTxt.Maximum = ps.Resol_Height
    End Sub
    ''' <summary>
    ''' Multiplies each spinner value on the title and character-select tabs, plus the
    ''' standing-image size, by Ratio, the new height divided by the old. Positions are assigned
    ''' directly and may become 0. Widths and heights go through ModDec so they never fall below 1.
    ''' The whole body runs only when IfSettingFlag is False.
    ''' </summary>
    Private Sub SetUserCtrlProperty(ByVal Ratio As Double)
        'プロパティを変更
        If IfSettingFlag = False Then 'プロパティの変更はキャプションファイルを読み込む際にはしない
            'タイトル
            StartBtnLeftTxt.Value = StartBtnLeftTxt.Value * Ratio
            StartBtnTopTxt.Value = StartBtnTopTxt.Value * Ratio
            ExitBtnLeftTxt.Value = ExitBtnLeftTxt.Value * Ratio
            ExitBtnTopTxt.Value = ExitBtnTopTxt.Value * Ratio
            ExtraBtnLeftTxt.Value = ExtraBtnLeftTxt.Value * Ratio
            ExtraBtnTopTxt.Value = ExtraBtnTopTxt.Value * Ratio
            T_BtnWidthTxt.Value = ModDec(T_BtnWidthTxt.Value * Ratio)
            T_BtnHeightTxt.Value = ModDec(T_BtnHeightTxt.Value * Ratio)
            'キャラ選択
            Char1BtnLeftTxt.Value = Char1BtnLeftTxt.Value * Ratio
            Char1BtnTopTxt.Value = Char1BtnTopTxt.Value * Ratio
            Char2BtnLeftTxt.Value = Char2BtnLeftTxt.Value * Ratio
            Char2BtnTopTxt.Value = Char2BtnTopTxt.Value * Ratio
            Char3BtnLeftTxt.Value = Char3BtnLeftTxt.Value * Ratio
            Char3BtnTopTxt.Value = Char3BtnTopTxt.Value * Ratio
            CS_BtnWidthTxt.Value = ModDec(CS_BtnWidthTxt.Value * Ratio)
            CS_BtnHeightTxt.Value = ModDec(CS_BtnHeightTxt.Value * Ratio)
            IntroLeftTxt.Value = IntroLeftTxt.Value * Ratio
            IntroTopTxt.Value = IntroTopTxt.Value * Ratio
            IntroWidthTxt.Value = ModDec(IntroWidthTxt.Value * Ratio)
            IntroHeightTxt.Value = ModDec(IntroHeightTxt.Value * Ratio)
            DecidLeftTxt.Value = DecidLeftTxt.Value * Ratio
            DecidTopTxt.Value = DecidTopTxt.Value * Ratio
            DecidWidthTxt.Value = ModDec(DecidWidthTxt.Value * Ratio)
            DecidHeightTxt.Value = ModDec(DecidHeightTxt.Value * Ratio)
            CS_MsgWndLeftTxt.Value = CS_MsgWndLeftTxt.Value * Ratio
            CS_MsgWndTopTxt.Value = CS_MsgWndTopTxt.Value * Ratio
            CS_MsgWndWidthTxt.Value = ModDec(CS_MsgWndWidthTxt.Value * Ratio)
            CS_MsgWndHeightTxt.Value = ModDec(CS_MsgWndHeightTxt.Value * Ratio)
            'じゃんけん
            StandImgWidthTxt.Value = ModDec(StandImgWidthTxt.Value * Ratio)
            StandImgHeightTxt.Value = ModDec(StandImgHeightTxt.Value * Ratio)
        End If
    End Sub
    'NumericUpDownコントロールのプロパティに代入する場合はこのメソッドの戻り値を使う事
    'プロパティがゼロになってErrorが発生するのを防ぐ為
    Private Function ModDec(ByVal Value As Double) As Decimal
        ' Any value below 1 becomes 1, including 0, negatives and fractions. For example, 1 × 0.5
        ' = 0.5 gives 1, while 2.7 is passed through unchanged.
        If Value < 1 Then
            Return CDec(1)
        Else
            Return CDec(Value)
        End If
    End Function
#End Region

#Region "キャプションタブに存在するコントロールに対するイベントプロシージャ"
    'オプション(キャラ選択画面でボタンを呼び出した時に選択状態にする固有の画像を使用する)
    Private Sub CS_OptCheck1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_OptCheck1.CheckedChanged
        ps.CS_OptCheck1 = CS_OptCheck1.Checked
    End Sub
    'オプション(キャラ紹介、キャラ決定画像を使用しない)
    Private Sub CS_OptCheck2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_OptCheck2.CheckedChanged
        ' Stores the option first, then updates the screen. DrawMsgWndBgPic reads
        ' CS_OptCheck2.Checked, which already holds the new state, so the background is rebuilt
        ' with or without the intro or decide picture.
        ps.CS_OptCheck2 = CS_OptCheck2.Checked
        If ps.CS_OptCheck2 = True Then
            If IfSettingFlag = False Then '読み込み時は実行しないコード
                If CS_OptCheck3.Checked = False Then
                    DrawMsgWndBgPic()
                End If
            End If
            'キャラ紹介、キャラ決定画像のPictureBoxコントロールを非表示にする
            CharIntroPic.Visible = False
            CharDecidPic.Visible = False
            'キャラ紹介、キャラ決定画像の処理(DrawCharIntroPic(),DrawCharDecidPic())を行わないよう設定
            IntroGraphicsField.Enabled = False
        Else
            ' When the pictures are turned back on, the active preview is redrawn before the
            ' background. The background's checkbox test now takes the intro or decide branch.
            If IfSettingFlag = False Then '読み込み時は実行しないコード
                If CharIntroPrev.Checked = True Then
                    DrawCharIntroPic()
                Else
                    DrawCharDecidPic()
                End If
                If CS_OptCheck3.Checked = False Then
                    DrawMsgWndBgPic()
                End If
            End If
            '保存されていたキャラ紹介/決定のどちらを表示するかを読み取る
            If ps.CharPrevMode = 0 Then
                'キャラ紹介、キャラ決定画像のPictureBoxコントロールを表示する
                CharIntroPic.Visible = True
            ElseIf ps.CharPrevMode = 1 Then
                'キャラ紹介、キャラ決定画像のPictureBoxコントロールを表示する
                CharDecidPic.Visible = True
            End If
            'キャラ紹介、キャラ決定画像の処理(DrawCharIntroPic(),DrawCharDecidPic())を行うように設定
            IntroGraphicsField.Enabled = True
        End If
    End Sub
    'オプション(キャラ選択画面でメッセージを表示するための背景表示を使用しない)
    Private Sub CS_OptCheck3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_OptCheck3.CheckedChanged
        ' Checking hides the background picture and disables its settings group. Unchecking
        ' redraws the background (unless IfSettingFlag is set) before it is shown again, so it
        ' does not appear with a stale image.
        ps.CS_OptCheck3 = CS_OptCheck3.Checked
        If ps.CS_OptCheck3 = True Then
            CS_MsgWndBgPic.Visible = False
            CS_MsgWndField.Enabled = False
        Else
            If IfSettingFlag = False Then '読み込み時は実行しないコード
                DrawMsgWndBgPic()
            End If
            CS_MsgWndBgPic.Visible = True
            CS_MsgWndField.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The button layer is redrawn first because the intro, decide and background pictures are all
    ''' cut from TempCharBtnPic. Reversing the order would compose them from the previous button
    ''' drawing.
    ''' </summary>
    Private Sub CS_OptCheck4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_OptCheck4.CheckedChanged
        ps.CS_OptCheck4 = CS_OptCheck4.Checked
        'キャラボタン画像の再描画を行う
        If IfSettingFlag = False Then '読み込み時は実行しないコード
            DrawCharBtnPic()
            If CS_OptCheck2.Checked = False Then
                If CharIntroPrev.Checked = True Then
                    DrawCharIntroPic()
                Else
                    DrawCharDecidPic()
                End If
            End If
            If CS_OptCheck3.Checked = False Then
                DrawMsgWndBgPic()
            End If
        End If
    End Sub
    Private Sub CS_OptCheck5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CS_OptCheck5.CheckedChanged
        ps.CS_OptCheck5 = CS_OptCheck5.Checked
    End Sub
    '背景画像(背景画像)
    Private Sub CS_BGImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_BGImgSetBtn.Click
        ' Stores the value returned for the background setting, passing the current ps.CS_BGImg
        ' in. The held picture is then copied into the displayed background.
        ps.CS_BGImg = ImgFileOpenDrawing(CS_BGImgTxt, CS_TempBgPic, CS_BgPic, ps.CS_BGImg, False)
        ImageCopy(CS_TempBgPic, CS_BgPic)
    End Sub
    '背景画像(背景色)
    Private Sub CS_BGColorSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_BGColorSetBtn.Click
        ' The colour is kept in ps as four separate channels, alpha included, and is applied both
        ' to the swatch label and to the preview background.
        If ColorDialog.ShowDialog() = DialogResult.OK Then
            ps.CS_BGColorA = ColorDialog.Color.A
            ps.CS_BGColorR = ColorDialog.Color.R
            ps.CS_BGColorG = ColorDialog.Color.G
            ps.CS_BGColorB = ColorDialog.Color.B
            CS_BGColorLabel.BackColor = ColorDialog.Color
            CS_BgPic.BackColor = ColorDialog.Color
        End If
    End Sub
    '背景画像(背景色透明の設定)
    Private Sub CS_BGColorTransparentSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CS_BGColorTransparentSetBtn.Click
        'Imageを使用する条件を満たしていないが、保存する際に背景色透明の設定が保存されるよう、ここで値を設定する
        ps.CS_BGColorA = 0
        ' Alpha 0 with white channels is stored so that saving keeps a fully transparent
        ' background. The swatch and preview are then given the same ARGB colour.
        ps.CS_BGColorR = 255
        ps.CS_BGColorG = 255
        ps.CS_BGColorB = 255
        CS_BGColorLabel.BackColor = Color.FromArgb(ps.CS_BGColorA, ps.CS_BGColorR, ps.CS_BGColorG, ps.CS_BGColorB)
        CS_BgPic.BackColor = CS_BGColorLabel.BackColor
    End Sub
    'キャラボタン前面に移動(コンテクストメニュー)
    Private Sub 最前面へ移動ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles 最前面へ移動ToolStripMenuItem.Click
        ' SourceControl is the control that opened the context menu. The cast to PictureBox, and
        ' the conversion of its Tag to Short, throw if either does not match.
        Dim PB As PictureBox = CType(ContextMenuStrip.SourceControl, PictureBox) 'ContextMenuStripを表示するコントロールを取得する
        Dim TargetIndex As Short = CType(PB.Tag, Short) 'Tagプロパティの値を取得する
        CharBtn_BringToFront(TargetIndex) 'TagプロパティからTargetIndexを取得できる為、パラメータとしてそれを渡し、マウスオーバーしているコントロールをZOrder上、最前面に移動する
    End Sub
    'キャラボタン背面に移動(コンテクストメニュー)
    Private Sub 最背面へ移動ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles 最背面へ移動ToolStripMenuItem.Click
        Dim PB As PictureBox = CType(ContextMenuStrip.SourceControl, PictureBox) 'ContextMenuStripを表示するコントロールを取得する
        Dim TargetIndex As Short = CType(PB.Tag, Short) 'Tagプロパティの値を取得する
        CharBtn_SendToBack(TargetIndex) 'TagプロパティからTargetIndexを取得できる為、パラメータとしてそれを渡し、マウスオーバーしているコントロールをZOrder上、最背面に移動する
    End Sub
    'キャラボタン前面に移動するためのコードを纏めたプロシージャ
    Private Sub CharBtn_BringToFront(ByVal CharIndex As Integer)
        ' ps.CS_ZOrder holds a stacking rank from 0 (back) to 2 (front) for each of the three
        ' buttons. Raising one button to 2 and moving down only the ranks that were above it keeps
        ' the three ranks distinct. Example: ranks {0,2,1} and CharIndex 0 give {2,1,0}.
        Dim i As Integer
        Dim CurrentEntryValue As Integer 'マウスオーバーしているコントロールのZOrderを格納する変数
        CurrentEntryValue = ps.CS_ZOrder(CharIndex) 'マウスオーバーしているコントロールのZOrderを取得し、代入する
        If CurrentEntryValue >= 2 Then Exit Sub 'マウスオーバーしているコントロールの値が2以上の場合、既に前面にあるのでExitSubする
        'マウスオーバーしているコントロールを前面へ移動する
        For i = 0 To 2
            If i = CharIndex Then '配列の添字がマウスオーバーしているコントロールのZOrder値を持つかどうか比較して
                ps.CS_ZOrder(i) = 2 'マウスオーバーしているコントロールのZOrder値に最大値を代入→最前面に移動する
            Else
                'マウスオーバーしているコントロールのZOrderより@の条件分岐を経た後に「高い」ZOrderを1下げる
                If ps.CS_ZOrder(i) > CurrentEntryValue Then ps.CS_ZOrder(i) -= 1
            End If
        Next
        'キャラボタン、キャラ紹介,キャラ決定の描画
        CharBtn_CtrlReArrange()
    End Sub
    'キャラボタン背面に移動するためのコードを纏めたプロシージャ
    Private Sub CharBtn_SendToBack(ByVal CharIndex As Integer)
        ' Mirror of CharBtn_BringToFront: the chosen button becomes rank 0, and only the ranks
        ' below its old rank move up by one. Example: ranks {2,0,1} and CharIndex 0 give {0,1,2}.
        Dim i As Integer
        Dim CurrentEntryValue As Integer 'マウスオーバーしているコントロールのZOrderを格納する変数
        CurrentEntryValue = ps.CS_ZOrder(CharIndex) 'マウスオーバーしているコントロールのZOrderを取得し、代入する
        If CurrentEntryValue <= 0 Then Exit Sub 'マウスオーバーしているコントロールの値が0以下の場合、既に背面にあるのでExitSubする
        'マウスオーバーしているコントロールを背面へ移動する
        For i = 0 To 2
            If i = CharIndex Then '配列の添字がマウスオーバーしているコントロールのZOrder値を持つかどうか比較して
                ps.CS_ZOrder(i) = 0 'マウスオーバーしているコントロールのZOrder値に最小値を代入→最背面に移動する
            Else
                'マウスオーバーしているコントロールのZOrderより@の条件分岐を経た後に「低い」ZOrderを1上げる
                If ps.CS_ZOrder(i) < CurrentEntryValue Then ps.CS_ZOrder(i) += 1
            End If
        Next
        'キャラボタン、キャラ紹介,キャラ決定の描画
        CharBtn_CtrlReArrange()
    End Sub
    ''' <summary>
    ''' Goes through ranks from 2 down to 0 and sends the matching button to the back each time.
    ''' Rank 2 is sent back first and rank 0 last, so rank 0 ends up rearmost and rank 2 in front of
    ''' the other two. CS_TempZOrder(rank) records which character holds that rank, and
    ''' DrawCharBtnPic relies on that table. Exit For is safe because each rank belongs to one
    ''' button only.
    ''' </summary>
    Private Sub CharBtn_CtrlReArrange()
        Dim s As Integer
        Dim k As Integer
        'キャラクターボタン画像のPictureBoxコントロールのZorderを再設定する
        For s = 2 To 0 Step -1
            For k = 0 To 2
                If ps.CS_ZOrder(k) = s Then
                    CharBtnPic(k).SendToBack()
                    CS_TempZOrder(s) = k
                    Exit For
                End If
            Next k
        Next s
        SelectForm_ImgReDraw()
    End Sub
    ''' <summary>
    ''' Shared redraw order for the select screen: first the button layer, then the intro or decide
    ''' preview if CS_OptCheck2 is off, then the message background if CS_OptCheck3 is off. Each
    ''' later step reads TempCharBtnPic.Image.
    ''' </summary>
    Private Sub SelectForm_ImgReDraw()
        'キャラ選択画面の画像を再描画する
        DrawCharBtnPic()
        If CS_OptCheck2.Checked = False Then
            If CharIntroPrev.Checked = True Then
                DrawCharIntroPic()
            Else
                DrawCharDecidPic()
            End If
        End If
        If CS_OptCheck3.Checked = False Then
            DrawMsgWndBgPic()
        End If
    End Sub
    'キャラ選択画面に表示するキャラボタン画像をTempCharBtnPicに描画(同時に各キャラボタンの枠線の有無を整理)
    Private Sub DrawCharBtnPic()
        ' Draws a fresh bitmap the size of TempCharBtnPic, one button at a time from rank 0 to
        ' rank 2. Later buttons cover earlier ones, matching the control stacking. Characters
        ' whose CharBtnVisible entry is False are skipped and leave their area empty.
        Dim g As Graphics
        Dim j As Integer
        With TempCharBtnPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            'キャラボタン画像をZOrder順に描画
            For j = 0 To 2
                With CharBtnPic(CS_TempZOrder(j))
                    If CharBtnVisible(CS_TempZOrder(j)) = True Then
                        '各キャラボタンの枠線の有無を整理
                        If CharPic(CS_TempZOrder(j)).BorderStyle = BorderStyle.None Then
                            .BorderStyle = BorderStyle.None
                        Else
                            ' Each button control takes the border style of its source character
                            ' picture.
                            .BorderStyle = BorderStyle.FixedSingle
                        End If
                        'キャラ選択から遷移可能なキャラを投影にする設定がなされている場合、その描画を行う
                        If CS_OptCheck4.Checked = True Then
                            '背景色を透明として合成
                            CompoundPic(CharBtnPic(CS_TempZOrder(j)), PictureDraw.MonotoneEffect(CharPic(CS_TempZOrder(j)).Image, 0), TempCharBtnPic.Image)
                            '遷移不可能なキャラを投影にして描画
                            g.DrawImage(PictureDraw.MonotoneEffect(CharPic(CS_TempZOrder(j)).Image, 0), .Left, .Top, .Width, .Height)
                        Else
                            '背景色を透明として合成
                            CompoundPic(CharBtnPic(CS_TempZOrder(j)), CharPic(CS_TempZOrder(j)).Image, TempCharBtnPic.Image)
                            'キャラボタンを描画
                            g.DrawImage(CharPic(CS_TempZOrder(j)).Image, .Left, .Top, .Width, .Height)
                        End If
                    End If
                End With
            Next
        End With
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Fills p with a new bitmap. The region of TempImg under p's own bounds is copied first, so
    ''' TempImg must share the coordinates of p's parent. Img is then stretched over it. Example: p
    ''' at (100,50) sized 80×40 copies source rectangle (100,50,80,40) to 0,0. DrawCharBtnPic calls
    ''' this before drawing the current button into the layer, so the button's background shows only
    ''' the buttons already drawn beneath it.
    ''' </summary>
    Private Sub CompoundPic(ByVal p As PictureBox, ByVal Img As Image, ByVal TempImg As Image)
        Dim g As Graphics
        Dim r As Rectangle
        With p
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            'MsgWnd上にキャラボタン画像を貼り付け
            r = New Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempImg, 0, 0, r, GraphicsUnit.Pixel)
            'キャラボタン(投影にした場合はMonotoneEffectメソッドで作成したImage)上に貼り付け
            g.DrawImage(Img, 0, 0, .Width, .Height)
        End With
        g.Dispose()
    End Sub
    'キャラ紹介画像をCharIntroPicに描画
    Private Sub DrawCharIntroPic()
        ' Uses the same layering as CompoundPic. The part of TempCharBtnPic under CharIntroPic's
        ' bounds becomes the backdrop, and IntroPic's image is stretched over it. TempCharBtnPic
        ' must already be up to date when this runs.
        Dim g As Graphics
        Dim r As Rectangle
        With CharIntroPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            '枠線の有無を整理
            If IntroPic.BorderStyle = BorderStyle.None Then
                .BorderStyle = BorderStyle.None
            Else
                .BorderStyle = BorderStyle.FixedSingle
            End If
            'まずキャラボタン画像を常に描画
            r = New Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempCharBtnPic.Image, 0, 0, r, GraphicsUnit.Pixel)
            'キャラボタン画像上にキャラ紹介画像を描画
            g.DrawImage(IntroPic.Image, 0, 0, .Width, .Height)
        End With
        g.Dispose()
    End Sub
    'キャラ決定画像をCharDecidPicに描画
    Private Sub DrawCharDecidPic()
        ' Same as DrawCharIntroPic, but uses DecidPic's image and border and draws into
        ' CharDecidPic.
        Dim g As Graphics
        Dim r As Rectangle
        With CharDecidPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            '枠線の有無を整理
            If DecidPic.BorderStyle = BorderStyle.None Then
                .BorderStyle = BorderStyle.None
            Else
                .BorderStyle = BorderStyle.FixedSingle
            End If
            'まずキャラボタン画像を常に描画
            r = New Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempCharBtnPic.Image, 0, 0, r, GraphicsUnit.Pixel)
            'キャラボタン画像上にキャラ決定を描画
            g.DrawImage(DecidPic.Image, 0, 0, .Width, .Height)
        End With
        g.Dispose()
    End Sub
    'メッセージ背景画像の描画
    Private Sub DrawMsgWndBgPic()
        ' Works in two passes. First a full-screen layer is built in TempMsgWndBgPic: the button
        ' layer stretched to its size, with the intro or decide image placed at its preview
        ' control's bounds. Then the part of that layer under CS_MsgWndBgPic is copied into
        ' CS_MsgWndBgPic, so the window appears to sit over the buttons and preview.
        Dim g As System.Drawing.Graphics
        Dim r As Rectangle
        'キャラ紹介、キャラ決定のどちらかを使用している場合の画像を描画
        With TempMsgWndBgPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            If CS_OptCheck2.Checked = False Then
                If CharIntroPrev.Checked = True Then
                    g.DrawImage(TempCharBtnPic.Image, 0, 0, .Width, .Height)
                    g.DrawImage(IntroPic.Image, CharIntroPic.Left, CharIntroPic.Top, CharIntroPic.Width, CharIntroPic.Height)
                Else
                    g.DrawImage(TempCharBtnPic.Image, 0, 0, .Width, .Height)
                    g.DrawImage(DecidPic.Image, CharDecidPic.Left, CharDecidPic.Top, CharDecidPic.Width, CharDecidPic.Height)
                End If
            Else
                'キャラ紹介、キャラ決定どちらも使用していない場合の画像を描画
                g.DrawImage(TempCharBtnPic.Image, 0, 0, .Width, .Height)
            End If
        End With
        ' The first Graphics is disposed before g is reused for the second bitmap, so each
        ' Graphics object is released once.
        g.Dispose()
        'MsgWnd上に貼り付け
        With CS_MsgWndBgPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            g = Graphics.FromImage(.Image)
            r = New Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempMsgWndBgPic.Image, 0, 0, r, GraphicsUnit.Pixel)
        End With
        g.Dispose()
    End Sub
    'キャラ選択ボタンの画像設定用コントロールに対するイベントプロシージャ
    Private Sub Char1BtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char1BtnImgSetBtn.Click
        ' Character 1's picture is updated through ImgFileOpenDrawing, and the whole select screen
        ' is then redrawn so that the button layer and every layer cut from it show the new image.
        ps.Char1BtnImg = ImgFileOpenDrawing(Char1BtnImgTxt, Char1Pic, Char1BtnPic, ps.Char1BtnImg, True)
        SelectForm_ImgReDraw()
    End Sub
    Private Sub Char1RolloverSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char1RolloverSetBtn.Click
        ' Only stores the value returned for the rollover image. The preview is not redrawn.
        ps.Char1RolloverImg = ImgFileOpen(Char1RolloverTxt, ps.Char1RolloverImg)
    End Sub
    Private Sub Char2BtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char2BtnImgSetBtn.Click
        ps.Char2BtnImg = ImgFileOpenDrawing(Char2BtnImgTxt, Char2Pic, Char2BtnPic, ps.Char2BtnImg, True)
        SelectForm_ImgReDraw()
    End Sub
    Private Sub Char2RolloverSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char2RolloverSetBtn.Click
        ps.Char2RolloverImg = ImgFileOpen(Char2RolloverTxt, ps.Char2RolloverImg)
    End Sub
    Private Sub Char3BtnImgSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Char3BtnImgSetBtn.Click
        ps.Char3BtnImg = ImgFileOpenDrawing(Char3BtnImgTxt, Char3Pic, Char3BtnPic, ps.Char3BtnImg, True)
        SelectForm_ImgReDraw()
    End Sub
#End Region
End Class
