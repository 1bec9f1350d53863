''' <summary>
''' Plays a preview of one character's rock-paper-scissors match, taking every image, message, voice
''' and option from the ProjectSetting entries selected by CharIndex. Load makes the game pictures
''' children of MainPic and lays them out, scaled from a 480-line base, and GameStartSetting fills
''' the pictures and splits "&lt;p&gt;"-separated texts into pages. After that, events drive all
''' play: message-window clicks advance pages and branch on shared flags (GamePlayFlag,
''' P_ChoiceFlag, TimeOverFlag, the More flags), hand clicks start scoring, and timers cycle the
''' computer's shown hand, time the answer in mode 2 and animate the rematch prompt. JankenMode
''' picks the rules: 0 is plain play, 1 adds a left/right stage after a decisive hand, and 2 has the
''' computer show first while the player answers within WaitTime. The preview ends through PrevExit,
''' which sets PrevExitFlag so FormClosing skips its confirmation.
''' </summary>
Public Class GamePrevForm
    ''' <summary>
    ''' Index into every per-character array of ps; it is set once in the constructor.
    ''' </summary>
    Private CharIndex As Short
    Private ps As ProjectSetting
    Private ms As MciSound
    Private md_MsgWnd As MsgDraw
    Private P_LifePic() As PictureBox
    Private C_LifePic() As PictureBox
    Private P_ChoicePic() As PictureBox
    Private NoChoicePic() As PictureBox
    Private LR_ChoicePic() As PictureBox
    Private TurnsPic() As PictureBox
    ''' <summary>
    ''' Checked in JankenStart, P_ChoicePic_MouseUp and J_Judgment; in J_Judgment any value other
    ''' than 0 takes the left/right path of mode 1, and mode 2 never reaches it.
    ''' </summary>
    Private JankenMode As Short
    ''' <summary>
    ''' Starting life totals, assigned only in GameStartSetting; they fix how many life pictures are
    ''' shown, unlike P_LifeCount and C_LifeCount, which count down.
    ''' </summary>
    Private P_LifeValue As Short
    Private C_LifeValue As Short
    Private MoreFlag As Boolean
    Private WaitTime As Integer
    Private FaceFlag As Boolean
    Private EventBGMFlag As Boolean
    Private HideControlFlag As Boolean
    Private JankenMsg1() As String
    Private PW_NextMsg() As String
    Private CW_NextMsg() As String
    Private MoreMsg() As String
    Private JankenVoice1() As String
    Private PW_NextVoice() As String
    Private CW_NextVoice() As String
    Private MoreVoice() As String
    ''' <summary>
    ''' False while the opening JankenMsg1 pages are still being shown; set when the first round
    ''' starts and never cleared afterwards.
    ''' </summary>
    Private GamePlayFlag As Boolean = False
    ''' <summary>
    ''' Set only by PrevExit just before Close, so FormClosing treats that close as the normal end
    ''' and does not ask.
    ''' </summary>
    Private PrevExitFlag As Boolean = False
    ''' <summary>
    ''' False means a hand pick is open: hand clicks are accepted and the message window ignores
    ''' clicks. Starting True keeps hand clicks from being accepted before JankenStart runs.
    ''' </summary>
    Private P_ChoiceFlag As Boolean = True
    Private MoreEventFlag As Boolean = False
    Private MoreYesFlag As Boolean = False
    Private MoreNoFlag As Boolean = False
    ''' <summary>
    ''' Set by LimitTimer_Tick when the answer time runs out; the next message-window click scores
    ''' the round and clears it.
    ''' </summary>
    Private TimeOverFlag As Boolean = False
    ''' <summary>
    ''' Each of these flags keeps what loading its picture in GameStartSetting returned; that
    ''' picture is copied onto MainPic or FacePic only when its flag is True, so otherwise the
    ''' current picture stays.
    ''' </summary>
    Private PW_PicFlag As Boolean = False
    Private PW_FacePicFlag As Boolean = False
    Private CW_PicFlag As Boolean = False
    Private CW_FacePicFlag As Boolean = False
    Private DrawPicFlag As Boolean = False
    Private DrawFacePicFlag As Boolean = False
    Private MorePicFlag As Boolean = False
    Private MoreFacePicFlag As Boolean = False
    Private MoreYesPicFlag As Boolean = False
    Private MoreYesFacePicFlag As Boolean = False
    Private MoreNoPicFlag As Boolean = False
    Private MoreNoFacePicFlag As Boolean = False
    ''' <summary>
    ''' Remaining lives; PlayerWin and PlayerLose lower them but never below zero, and
    ''' MsgWndPic_MouseUp ends the game or offers a rematch once one reaches zero.
    ''' </summary>
    Private P_LifeCount As Integer
    Private C_LifeCount As Integer
    ''' <summary>
    ''' Next life picture to grey out when pictures are used instead of a counter; pictures grey
    ''' from slot 0 downward, so each index equals the lives already lost.
    ''' </summary>
    Private P_LifeIndex As Integer = 0
    Private C_LifeIndex As Integer = 0
    ''' <summary>
    ''' Index of the hand shown next by the cycling timers; RandamDrawTimer uses it as 0 to 2 and
    ''' LR_RandamDrawTimer as 0 to 1, so J_PlayerLose resets it before starting the second.
    ''' </summary>
    Private RandamDraw As Integer = 0
    ''' <summary>
    ''' Page cursor shared by the opening pages, the rematch event pages and the pages after each
    ''' round; each sequence resets it to 0 when its last page is shown, so only one sequence may be
    ''' in progress at a time.
    ''' </summary>
    Private MsgPointer As Integer = 0
    ''' <summary>
    ''' Index of the picked hand in the order of P_ChoicePic: 0 rock, 1 scissors, 2 paper.
    ''' </summary>
    Private P_ChoiceValue As Short
    Private C_ChoiceValue As Short
    ''' <summary>
    ''' Instruction drawn by LaterSetting: 0 or 1 asks the player to beat the computer's hand, 2 or
    ''' 3 to hold the hand that loses to it.
    ''' </summary>
    Private LaterValue As Short
    ''' <summary>
    ''' Time counted by LimitTimer_Tick, in steps of 100 per tick, since the computer showed its
    ''' hand in mode 2.
    ''' </summary>
    Private ElapsedTime As Integer
    ''' <summary>
    ''' Outcome of the hand round in mode 1 before the left/right stage: 1 player won, 2 player
    ''' lost; Judgment reads it to decide who points and who looks.
    ''' </summary>
    Private J_JudgmentResult As Short
    ''' <summary>
    ''' Last scored result: 1 player won, 2 computer won, 0 a draw or a freshly accepted rematch;
    ''' MsgWndPic_MouseUp branches on it.
    ''' </summary>
    Private JudgmentResult As Short
    ''' <summary>
    ''' Rematch window texts: indexes 0 and 1 are the two answers and 2 is the question; the three
    ''' arrays below use the same indexes for the cut text, its measured size and its drawing
    ''' position.
    ''' </summary>
    Private MoreStr() As String = {"はい", "いいえ", "勝負を受けますか？"}
    Private MoreModStr(2) As String
    Private MoreStr_Size(2) As Size
    Private MoreStr_Point(2) As Point
    ''' <summary>
    ''' Highlighted answer, 0 or 1; it is also the answer applied when the confirm blink finishes.
    ''' </summary>
    Private MoreChoice As Short
    ''' <summary>
    ''' Blink turns the highlight rectangle on or off; BlinkCount counts down the remaining ticks of
    ''' MoreEffectTimer.
    ''' </summary>
    Private Blink As Boolean
    Private BlinkCount As Short
    Private Later_Font As Font
    Private Life_Font As Font
    ''' <summary>
    ''' Fill colour of the highlight rectangle drawn behind the selected answer.
    ''' </summary>
    Private MC_RectColor As Color
    ''' <summary>
    ''' Only keeps the character index and settings; all controls are filled later in Load.
    ''' </summary>
    Public Sub New(ByVal _CharIndex As Short, ByVal _ps As ProjectSetting)

        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        ps = _ps
    End Sub
    Private Sub GamePrevForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォーム設定
        If ps.TittleText <> "" Then Me.Text = ps.TittleText

        'アイコンファイルの存在判定、アイコン指定
        If ps.IconImg <> "Nothing" And My.Computer.FileSystem.FileExists(ps.IconImg) Then
            ' A file that cannot become an icon only produces a message; the form keeps its
            ' default icon and loading continues.
            Try
                Me.Icon = New System.Drawing.Icon(ps.IconImg)
            Catch ex As Exception
                MessageBox.Show(MainForm.GetFileName(ps.IconImg, True) + " はアイコンとして使用できるピクチャではありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        '配列格納
        P_LifePic = New PictureBox() {PlayerLifePic0, PlayerLifePic1, PlayerLifePic2, _
        PlayerLifePic3, PlayerLifePic4, PlayerLifePic5}
        ' The arrays give indexed access to the designer controls: life slots 0 to 5 from the top,
        ' hands in rock, scissors, paper order, and left/right pairs with index 0 on the left.
        C_LifePic = New PictureBox() {ComLifePic0, ComLifePic1, ComLifePic2, _
        ComLifePic3, ComLifePic4, ComLifePic5}
        P_ChoicePic = New PictureBox() {PlayerChoicePic0, PlayerChoicePic1, PlayerChoicePic2}
        NoChoicePic = New PictureBox() {NoChoicePic0, NoChoicePic1, NoChoicePic2}
        LR_ChoicePic = New PictureBox() {LeftChoicePic, RightChoicePic}
        TurnsPic = New PictureBox() {TurnsLeftPic, TurnsRightPic}

        'MainPicの子コントロールに設定
        MainPic.Controls.AddRange(P_LifePic)
        ' As children of MainPic the pictures draw over the background image, and the Location
        ' values set in SetGamePrevFormCtrlProperty are taken relative to MainPic.
        MainPic.Controls.AddRange(C_LifePic)
        MainPic.Controls.Add(PLifeCountPic)
        MainPic.Controls.Add(CLifeCountPic)

        MainPic.Controls.AddRange(P_ChoicePic)
        MainPic.Controls.AddRange(NoChoicePic)
        MainPic.Controls.Add(ComChoicePic)
        MainPic.Controls.Add(FacePic)
        MainPic.Controls.Add(MsgWndPic)
        MainPic.Controls.Add(MoreWndPic)
        MainPic.Controls.Add(LR_ChoicePic(0))
        MainPic.Controls.Add(LR_ChoicePic(1))
        MainPic.Controls.Add(LR_ComChoicePic)
        MainPic.Controls.Add(LaterWndPic)

        'イベントハンドラー設定
        For i As Integer = 0 To 2
            ' One handler serves every picture of an array; it reads the sender's Tag to learn
            ' which picture was clicked.
            AddHandler Me.P_ChoicePic(i).MouseUp, AddressOf P_ChoicePic_MouseUp
        Next i
        For i As Integer = 0 To 1
            AddHandler Me.LR_ChoicePic(i).MouseUp, AddressOf LR_ChoicePic_MouseUp
        Next i
        'コントロールプロパティ設定
        SetGamePrevFormCtrlProperty()
        With MainForm
            ' MsgDraw draws the message pages into MsgWndPic using the frame picture of MainForm;
            ' the same frame image is also the background of the late-play and rematch windows.
            md_MsgWnd = New MsgDraw(MsgWndPic, .MC_FramePic)
            ms = New MciSound(ps)
            'フォントサイズ取得、配置コントロールのサイズ設定
            Dim msgFontSize, laterFontSize As Integer
            ' Font sizes and the text margin follow the same three resolutions as the layout
            ' ratio: 480 lines gives 10 and 15 points with a 12 px margin, 600 gives 13, 19 and
            ' 15, any other height 16, 24 and 19.
            If ps.Resol_Height = 480 Then
                msgFontSize = 10
                laterFontSize = 15
                md_MsgWnd.MW_Margin = 12
            ElseIf ps.Resol_Height = 600 Then
                msgFontSize = 13
                laterFontSize = 19
                md_MsgWnd.MW_Margin = 15
            Else
                msgFontSize = 16
                laterFontSize = 24
                md_MsgWnd.MW_Margin = 19
            End If
            ' The late-play and rematch windows copy the message window's background colour so all
            ' three match.
            MsgWndPic.BackColor = .MC_MsgWndPic.BackColor
            MoreWndPic.BackColor = MsgWndPic.BackColor
            LaterWndPic.BackColor = MsgWndPic.BackColor
            md_MsgWnd.fnt = _
            New Font("MS UI Gothic", msgFontSize, CType(ps.MC_FontStyle, FontStyle))
            md_MsgWnd.FontColor = Color.FromArgb(ps.MC_FontColorA, ps.MC_FontColorR, _
            ps.MC_FontColorG, ps.MC_FontColorB)
            '影付き文字オプション
            md_MsgWnd.ShadowOpt = ps.MC_ShadowOpt
            md_MsgWnd.ShadowColor = Color.FromArgb(ps.MC_ShadowColorA, ps.MC_ShadowColorR, _
            ps.MC_ShadowColorG, ps.MC_ShadowColorB)
            MC_RectColor = Color.FromArgb(ps.MC_RectColorA, ps.MC_RectColorR, _
            ps.MC_RectColorG, ps.MC_RectColorB)
            ' Later_Font and Life_Font belong to this form and are disposed when the preview
            ' closes, either in PrevExit or on the confirmed path of FormClosing.
            Later_Font = _
            New Font("MS UI Gothic", laterFontSize, CType(ps.MC_FontStyle, FontStyle))
            Life_Font = _
            New Font("MS UI Gothic", msgFontSize, CType(ps.LifeFontStyle, FontStyle))
        End With
        ' Runs after the fonts exist because DrawLifeCount measures and draws with Life_Font.
        GameStartSetting()
    End Sub
    ''' <summary>
    ''' Shows the opening message only once the form is on screen; the first message-window click
    ''' then moves on to the JankenMsg1 pages.
    ''' </summary>
    Private Sub GamePrevForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        md_MsgWnd.DrawMsgChar(ps.StartingMsg(CharIndex))
        ms.Voice_Play(ps.StartingVoice(CharIndex))
        ms.BGM_Play(ps.PlayBGM(CharIndex), True)
    End Sub
    ''' <summary>
    ''' Any close not started by PrevExit, including Escape and the window's close button, asks
    ''' first and Cancel keeps the form open. On OK the sounds, the message timer and, in mode 2,
    ''' both play timers are stopped before the form goes.
    ''' </summary>
    Private Sub GamePrevForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If PrevExitFlag = False Then
            Dim tmpResult As DialogResult = MessageBox.Show("プレビューを中断しますか？", "中断", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If tmpResult = DialogResult.OK Then
                ms.BGM_Stop()
                ms.SE_Stop()
                ms.Voice_Stop()
                md_MsgWnd.DrawMsgTimer.Enabled = False
                If JankenMode = 2 Then
                    ComChoiceTimer.Enabled = False
                    LimitTimer.Enabled = False
                End If
                Later_Font.Dispose()
                Life_Font.Dispose()
            ElseIf tmpResult = DialogResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Escape goes through Close, so the FormClosing confirmation still applies.
    ''' </summary>
    Private Sub GamePrevForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    ''' <summary>
    ''' Sizes and places every control from coordinates meant for a 480-line screen, multiplied by
    ''' ResolRatio; assigning the Double results to Size or Point rounds to the nearest integer,
    ''' halves to even. At 600 lines the 55-unit hand pictures become 68.75, stored as 69, and the
    ''' first hand sits at x 35, y 395.
    ''' </summary>
    Private Sub SetGamePrevFormCtrlProperty()
        Dim lifePicSize As Size
        Dim TmpX, TmpY As Integer
        Dim ResolRatio As Double
        If ps.Resol_Height = 480 Then
            ResolRatio = 1.0
        ElseIf ps.Resol_Height = 600 Then
            ResolRatio = 1.25
        Else
            ResolRatio = 1.6
        End If
        With MainForm
            'ウィンドウ枠分：高さ+27px、幅+6px
            Me.Size = New Size(ps.Resol_Width + 6, ps.Resol_Height + 27)
            TmpY = 9
            ' With LifeOpt 0 one 18-unit picture and a 36-unit text counter are used per side, the
            ' player's counter right of its picture and the computer's left of its own. At 480
            ' lines and width 640 the computer picture is at x 610 and its counter at 574, so the
            ' counter ends exactly where the picture starts.
            If ps.LifeOpt = 0 Then
                lifePicSize = New Size(18, 18)
                PLifeCountPic.Size = New Size(36 * ResolRatio, 18 * ResolRatio)
                CLifeCountPic.Size = New Size(36 * ResolRatio, 18 * ResolRatio)
                PLifeCountPic.Location = New Point((12 + lifePicSize.Width) * ResolRatio, TmpY * ResolRatio)
                CLifeCountPic.Location = New Point(ps.Resol_Width - (36 + lifePicSize.Width + 12) * ResolRatio, TmpY * ResolRatio)
            Else
                ' Other LifeOpt values stack up to six pictures, sized by LifeImgSize 0 to 3 as
                ' 18, 24, 30 or 36 units before scaling.
                Select Case ps.LifeImgSize
                    Case 0
                        lifePicSize = New Size(18, 18)
                    Case 1
                        lifePicSize = New Size(24, 24)
                    Case 2
                        lifePicSize = New Size(30, 30)
                    Case 3
                        lifePicSize = New Size(36, 36)
                End Select
            End If
            For i As Integer = 0 To 5
                'ピクチャーサイズ
                P_LifePic(i).Size = New Size(lifePicSize.Width * ResolRatio, lifePicSize.Height * ResolRatio)
                C_LifePic(i).Size = New Size(lifePicSize.Width * ResolRatio, lifePicSize.Height * ResolRatio)
                P_LifePic(i).Location = New Point(12 * ResolRatio, TmpY * ResolRatio)
                C_LifePic(i).Location = New Point(ps.Resol_Width - (lifePicSize.Width + 12) * ResolRatio, TmpY * ResolRatio)
                ' TmpY stays in unscaled units: each slot advances by the picture height plus a
                ' gap of a quarter of it, rounded by CInt to even, so 36 gives 45, 30 gives 38, 24
                ' gives 30 and 18 gives 22.
                TmpY += lifePicSize.Height + CInt(9 * (lifePicSize.Height / 36))
            Next i
            'プレイヤーのじゃんけんコントロールの座標設定
            TmpX = 28
            ' The three hands start at x 28 and step 62 (28, 90, 152 before scaling); each grey
            ' copy sits exactly under its coloured hand, so swapping Visible swaps the look.
            For i As Integer = 0 To 2
                'ピクチャーサイズ
                P_ChoicePic(i).Size = New Size(55 * ResolRatio, 55 * ResolRatio)
                NoChoicePic(i).Size = New Size(55 * ResolRatio, 55 * ResolRatio)
                P_ChoicePic(i).Location = New Point(TmpX * ResolRatio, 316 * ResolRatio)
                NoChoicePic(i).Location = New Point(TmpX * ResolRatio, 316 * ResolRatio)
                TmpX += 62
            Next i
            '左右選択用コントロール
            For i As Integer = 0 To 1
                'ピクチャーサイズ
                LR_ChoicePic(i).Size = New Size(55 * ResolRatio, 55 * ResolRatio)
            Next i
            '左右選択用コントロールの座標設定
            LR_ChoicePic(0).Location = New Point(CInt(ps.Resol_Width / 2 - 67 * ResolRatio), 316 * ResolRatio)
            ' The pair is centred: the left picture starts 67 units left of centre and the right
            ' one 80 further, leaving a 25-unit gap between two 55-unit pictures, e.g. x 253 and
            ' 333 on a 640-wide screen.
            LR_ChoicePic(1).Location = New Point(CInt(LR_ChoicePic(0).Left + 80 * ResolRatio), 316 * ResolRatio)
            'コンピューターのじゃんけんコントロールのサイズ
            ComChoicePic.Size = New Size(70 * ResolRatio, 70 * ResolRatio)
            FacePic.Size = New Size(85 * ResolRatio, 85 * ResolRatio)
            'コンピューターの左右選択用コントロールのサイズ
            LR_ComChoicePic.Size = New Size(110 * ResolRatio, 110 * ResolRatio)
            'コンピューターの顔コントロールのサイズ設定
            PW_FacePic.Size = New Size(FacePic.Width, FacePic.Height)
            CW_FacePic.Size = New Size(FacePic.Width, FacePic.Height)
            DrawFacePic.Size = New Size(FacePic.Width, FacePic.Height)
            MoreFacePic.Size = New Size(FacePic.Width, FacePic.Height)
            MoreYesFacePic.Size = New Size(FacePic.Width, FacePic.Height)
            MoreNoFacePic.Size = New Size(FacePic.Width, FacePic.Height)
            'コンピューターのじゃんけんコントロールの座標設定
            ComChoicePic.Location = New Point(ps.Resol_Width - 97 * ResolRatio, 301 * ResolRatio)
            FacePic.Location = New Point(ps.Resol_Width - 97 * ResolRatio, 383 * ResolRatio)
            'コンピューターの左右選択用コントロールの座標設定
            LR_ComChoicePic.Location = New Point(CInt(ps.Resol_Width / 2 - ((110 * ResolRatio) / 2)), 189 * ResolRatio)
            'コンピューターの顔コントロールの座標設定
            PW_FacePic.Location = New Point(FacePic.Left, FacePic.Top)
            CW_FacePic.Location = New Point(FacePic.Left, FacePic.Top)
            DrawFacePic.Location = New Point(FacePic.Left, FacePic.Top)
            MoreFacePic.Location = New Point(FacePic.Left, FacePic.Top)
            MoreYesFacePic.Location = New Point(FacePic.Left, FacePic.Top)
            MoreNoFacePic.Location = New Point(FacePic.Left, FacePic.Top)
            'ウィンドウピクチャのサイズ
            MoreWndPic.Size = New Size(230 * ResolRatio, 85 * ResolRatio)
            LaterWndPic.Size = New Size(230 * ResolRatio, 52 * ResolRatio)
            'メッセージウィンドウの幅
            If ps.MC_OptCheck1 = False Then
                ' When the face is shown (MC_OptCheck1 False, the same test that sets FaceFlag)
                ' the window stops 117 units short of the right edge, clear of the 85-unit face at
                ' Resol_Width - 97; otherwise it spans the width less 12 units each side.
                MsgWndPic.Size = New Size(ps.Resol_Width - 117 * ResolRatio, 85 * ResolRatio)
            Else
                MsgWndPic.Size = New Size(ps.Resol_Width - 24 * ResolRatio, 85 * ResolRatio)
            End If
            'ウィンドウピクチャの座標設定
            MoreWndPic.Location = New Point(CInt(ps.Resol_Width / 2 - ((230 * ResolRatio) / 2)), 134 * ResolRatio)
            ' Both pop-up windows are centred horizontally, the rematch prompt above the late-play
            ' instruction.
            LaterWndPic.Location = New Point(CInt(ps.Resol_Width / 2 - ((230 * ResolRatio) / 2)), 241 * ResolRatio)
            MsgWndPic.Location = New Point(12 * ResolRatio, 383 * ResolRatio)
        End With
    End Sub
    ''' <summary>
    ''' Copies the character's options into fields, loads every picture the chosen mode and options
    ''' need, and splits message and voice strings into pages. Pictures for unused features are not
    ''' loaded and their flags stay False, so later code never copies them.
    ''' </summary>
    Public Sub GameStartSetting()
        Dim tmpArray(0) As String
        With ps
            '変数設定
            JankenMode = .JankenMode(CharIndex)
            MoreFlag = .MoreOptCheck(CharIndex)
            WaitTime = .WaitTime(CharIndex)
            ' FaceFlag is the inverse of MC_OptCheck1, which also selected the wider message
            ' window in SetGamePrevFormCtrlProperty.
            FaceFlag = Not .MC_OptCheck1
            EventBGMFlag = .MC_OptCheck2
            HideControlFlag = .MC_OptCheck3
            'ビットマップ格納
            PictureDraw.PrevLoadPicture(MainPic, .MainImg(CharIndex))
            PW_PicFlag = PictureDraw.PrevLoadPicture(PW_Pic, .PW_Img(CharIndex))
            CW_PicFlag = PictureDraw.PrevLoadPicture(CW_Pic, .CW_Img(CharIndex))
            DrawPicFlag = PictureDraw.PrevLoadPicture(DrawPic, .DrawImg(CharIndex))
            If MoreFlag = True Then
                MorePicFlag = PictureDraw.PrevLoadPicture(MorePic, .MoreEventImg(CharIndex))
                MoreYesPicFlag = PictureDraw.PrevLoadPicture(MoreYesPic, .MoreYesImg(CharIndex))
                MoreNoPicFlag = PictureDraw.PrevLoadPicture(MoreNoPic, .MoreNoImg(CharIndex))
            End If
            If FaceFlag = True Then
                PW_FacePicFlag = PictureDraw.PrevLoadPicture(PW_FacePic, .PW_COMFaceImg(CharIndex))
                CW_FacePicFlag = PictureDraw.PrevLoadPicture(CW_FacePic, .CW_COMFaceImg(CharIndex))
                PictureDraw.PrevLoadPicture(FacePic, .COMFaceImg(CharIndex))
                ' The draw face is loaded only in mode 0, the only mode in which J_Judgment calls
                ' PlayerDraw.
                If JankenMode = 0 Then
                    DrawFacePicFlag = PictureDraw.PrevLoadPicture(DrawFacePic, .Draw_COMFaceImg(CharIndex))
                End If
                If MoreFlag = True Then
                    MoreFacePicFlag = PictureDraw.PrevLoadPicture(MoreFacePic, .MoreEventCOMFaceImg(CharIndex))
                    MoreYesFacePicFlag = PictureDraw.PrevLoadPicture(MoreYesFacePic, .MoreYesCOMFaceImg(CharIndex))
                    MoreNoFacePicFlag = PictureDraw.PrevLoadPicture(MoreNoFacePic, .MoreNoCOMFaceImg(CharIndex))
                End If
            End If
            P_LifeValue = .P_LifeCount(CharIndex)
            P_LifeCount = P_LifeValue
            C_LifeValue = .C_LifeCount(CharIndex)
            C_LifeCount = C_LifeValue
            ' Counter mode: the player's text is "×N" and the computer's "N×", mirrored so each
            ' reads away from its own picture.
            If ps.LifeOpt = 0 Then
                PictureDraw.PrevLoadPicture(P_LifePic(0), .P_LifeImg1(CharIndex))
                DrawLifeCount(PLifeCountPic, "×" & P_LifeCount)
                P_LifePic(0).Visible = True
                PLifeCountPic.Visible = True
                PictureDraw.PrevLoadPicture(C_LifePic(0), .C_LifeImg1(CharIndex))
                DrawLifeCount(CLifeCountPic, C_LifeCount & "×")
                C_LifePic(0).Visible = True
                CLifeCountPic.Visible = True
            Else
                ' With P_OptCheck each slot gets its own picture through PLifeImgSetting,
                ' otherwise every slot loads P_LifeImg1. Slots 0 to P_LifeValue - 1 are indexed
                ' here, so P_LifeValue must not exceed the six slots.
                If .P_OptCheck(CharIndex) = True Then
                    PLifeImgSetting()
                Else
                    PictureDraw.PrevLoadPicture(P_LifePic(0), .P_LifeImg1(CharIndex))
                    For i As Integer = 1 To P_LifeValue - 1
                        PictureDraw.PrevLoadPicture(P_LifePic(i), .P_LifeImg1(CharIndex))
                    Next i
                End If
                For i As Integer = 0 To P_LifeValue - 1
                    P_LifePic(i).Visible = True
                Next i
                If .C_OptCheck(CharIndex) = True Then
                    CLifeImgSetting()
                Else
                    PictureDraw.PrevLoadPicture(C_LifePic(0), .C_LifeImg1(CharIndex))
                    For i As Integer = 1 To C_LifeValue - 1
                        PictureDraw.PrevLoadPicture(C_LifePic(i), .C_LifeImg1(CharIndex))
                    Next i
                End If
                For i As Integer = 0 To C_LifeValue - 1
                    C_LifePic(i).Visible = True
                Next i
            End If
            ' The hand pictures are the same for every character; grey copies are made from them
            ' with MonotoneEffect, and the computer's hand starts as a copy of the rock picture
            ' until the cycling timer replaces it.
            PictureDraw.PrevLoadPicture(P_ChoicePic(0), .RockImg)
            PictureDraw.PrevLoadPicture(P_ChoicePic(1), .ScissorsImg)
            PictureDraw.PrevLoadPicture(P_ChoicePic(2), .PaperImg)
            For i As Integer = 0 To 2
                NoChoicePic(i).Image = _
                    PictureDraw.MonotoneEffect(P_ChoicePic(i).Image, 0)
            Next i
            ImageCopy(P_ChoicePic(0), ComChoicePic)
            '左右選択用
            If JankenMode = 1 Then
                ' Left/right pictures are needed only in mode 1.
                PictureDraw.PrevLoadPicture(TurnsPic(0), .TurnsLeftImg(CharIndex))
                PictureDraw.PrevLoadPicture(TurnsPic(1), .TurnsRightImg(CharIndex))
                PictureDraw.PrevLoadPicture(P_LeftFacePic, .P_LeftFaceImg(CharIndex))
                PictureDraw.PrevLoadPicture(P_RightFacePic, .P_RightFaceImg(CharIndex))
                PictureDraw.PrevLoadPicture(C_LeftFacePic, .C_LeftFaceImg(CharIndex))
                PictureDraw.PrevLoadPicture(C_RightFacePic, .C_RightFaceImg(CharIndex))
                PictureDraw.PrevLoadPicture(C_CenterFacePic, .C_CenterFaceImg(CharIndex))
            End If
            '文字列格納
            ReDim JankenMsg1(MsgPreservation(.JankenMsg1(CharIndex), tmpArray))
            ' MsgPreservation fills tmpArray and returns its last index; the clone then gives the
            ' field an independent array, so later calls that reuse tmpArray leave it unchanged.
            JankenMsg1 = CType(tmpArray.Clone(), String())
            ReDim JankenVoice1(MsgPreservation(.JankenVoice1(CharIndex), tmpArray))
            JankenVoice1 = CType(tmpArray.Clone(), String())
            ' An empty first voice becomes the "Nothing" marker, the value these settings use for
            ' no voice file.
            If JankenVoice1(0) = "" Then
                JankenVoice1(0) = "Nothing"
            End If
            'プレイヤー勝利
            If .PW_NextMsg(CharIndex) <> "" Then '勝利後のメッセージ設定(プレイヤー勝利)
                ReDim PW_NextMsg(MsgPreservation(.PW_NextMsg(CharIndex) & "<p>" & .JankenMsg2(CharIndex), tmpArray))
                PW_NextMsg = CType(tmpArray.Clone(), String())
                ReDim PW_NextVoice(MsgPreservation(.PW_NextVoice(CharIndex) & "<p>" & .JankenVoice2(CharIndex), tmpArray))
                PW_NextVoice = CType(tmpArray.Clone(), String())
            Else
                'メッセージが空白の場合、ボイスが無い場合(PW_NextVoice = "Nothing")はスルー
                If .PW_NextVoice(CharIndex) <> "Nothing" Then
                    ' With no message but a voice, VC_OptCheck keeps an empty first page so that
                    ' voice still plays; with the option off, or with no voice at all, only the
                    ' JankenMsg2 pages are used.
                    If .VC_OptCheck = True Then
                        ReDim PW_NextMsg(MsgPreservation(.PW_NextMsg(CharIndex) & "<p>" & .JankenMsg2(CharIndex), tmpArray))
                        PW_NextMsg = CType(tmpArray.Clone(), String())
                        ReDim PW_NextVoice(MsgPreservation(.PW_NextVoice(CharIndex) & "<p>" & .JankenVoice2(CharIndex), tmpArray))
                        PW_NextVoice = CType(tmpArray.Clone(), String())
                    Else
                        ReDim PW_NextMsg(MsgPreservation(.JankenMsg2(CharIndex), tmpArray))
                        PW_NextMsg = CType(tmpArray.Clone(), String())
                        ReDim PW_NextVoice(MsgPreservation(.JankenVoice2(CharIndex), tmpArray))
                        PW_NextVoice = CType(tmpArray.Clone(), String())
                    End If
                Else
                    ReDim PW_NextMsg(MsgPreservation(.JankenMsg2(CharIndex), tmpArray))
                    PW_NextMsg = CType(tmpArray.Clone(), String())
                    ReDim PW_NextVoice(MsgPreservation(.JankenVoice2(CharIndex), tmpArray))
                    PW_NextVoice = CType(tmpArray.Clone(), String())
                End If
            End If
            'コンピューター勝利
            If .CW_NextMsg(CharIndex) <> "" Then  '勝利後のメッセージ設定(コンピューター勝利)
                ' Computer-win pages are built by the same rules as the player-win pages above.
                ReDim CW_NextMsg(MsgPreservation(.CW_NextMsg(CharIndex) & "<p>" & .JankenMsg2(CharIndex), tmpArray))
                CW_NextMsg = CType(tmpArray.Clone(), String())
                ReDim CW_NextVoice(MsgPreservation(.CW_NextVoice(CharIndex) & "<p>" & .JankenVoice2(CharIndex), tmpArray))
                CW_NextVoice = CType(tmpArray.Clone(), String())
            Else
                'メッセージが空白の場合、ボイスが無い場合(CW_NextVoice = "Nothing")はスルー
                If .CW_NextVoice(CharIndex) <> "Nothing" Then
                    If .VC_OptCheck = True Then
                        ReDim CW_NextMsg(MsgPreservation(.CW_NextMsg(CharIndex) & "<p>" & .JankenMsg2(CharIndex), tmpArray))
                        CW_NextMsg = CType(tmpArray.Clone(), String())
                        ReDim CW_NextVoice(MsgPreservation(.CW_NextVoice(CharIndex) & "<p>" & .JankenVoice2(CharIndex), tmpArray))
                        CW_NextVoice = CType(tmpArray.Clone(), String())
                    Else
                        ReDim CW_NextMsg(MsgPreservation(.JankenMsg2(CharIndex), tmpArray))
                        CW_NextMsg = CType(tmpArray.Clone(), String())
                        ReDim CW_NextVoice(MsgPreservation(.JankenVoice2(CharIndex), tmpArray))
                        CW_NextVoice = CType(tmpArray.Clone(), String())
                    End If
                Else
                    ReDim CW_NextMsg(MsgPreservation(.JankenMsg2(CharIndex), tmpArray))
                    CW_NextMsg = CType(tmpArray.Clone(), String())
                    ReDim CW_NextVoice(MsgPreservation(.JankenVoice2(CharIndex), tmpArray))
                    CW_NextVoice = CType(tmpArray.Clone(), String())
                End If
            End If

            ' Rematch pages are prepared only when the rematch option is on, the only case in
            ' which MsgWndPic_MouseUp reads them.
            If MoreFlag = True Then
                ReDim MoreMsg(MsgPreservation(.MoreEventMsg(CharIndex), tmpArray))
                MoreMsg = CType(tmpArray.Clone(), String())
                ReDim MoreVoice(MsgPreservation(.MoreEventVoice(CharIndex), tmpArray))
                MoreVoice = CType(tmpArray.Clone(), String())
                If MoreVoice(0) = "" Then
                    MoreVoice(0) = "Nothing"
                End If
            End If
        End With
        ' Only FacePic is made visible here; its alternate pictures serve as copy sources.
        If FaceFlag = True Then
            FacePic.Visible = True
        Else
            FacePic.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Redraws a life counter as text on a new bitmap the size of the picture: a grey copy one
    ''' pixel down and right, then the white text over it as a shadow. The computer counter, found
    ''' by its control name, is right-aligned by measuring first; text wider than the box starts at
    ''' x 0.
    ''' </summary>
    Private Sub DrawLifeCount(ByVal p As PictureBox, ByVal s As String)
        Dim LifeCountSize As Size
        p.Refresh()
        p.Image = New Bitmap(p.Width, p.Height)
        Dim g As Graphics = Graphics.FromImage(p.Image)

        'コンピューター側(CLifeCountPic)は右寄せ
        Dim tmpDeltaX As Integer = 0
        If p.Name.IndexOf("CLifeCountPic") > -1 Then
            LifeCountSize = TextRenderer.MeasureText(g, s, Life_Font, _
                                New Size, TextFormatFlags.NoPrefix)
            If LifeCountSize.Width > p.Width Then
                LifeCountSize.Width = p.Width
            End If
            tmpDeltaX = p.Width - LifeCountSize.Width
        End If
        TextRenderer.DrawText(g, s, Life_Font, _
                New Point(tmpDeltaX + 1, 1), _
                Color.Gray, TextFormatFlags.NoPrefix)
        TextRenderer.DrawText(g, s, Life_Font, _
                New Point(tmpDeltaX, 0), _
                Color.White, TextFormatFlags.NoPrefix)
        'クリア
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Splits MsgLine at each "&lt;p&gt;" into TempArray and returns the last index, one less than
    ''' the page count. "a&lt;p&gt;b&lt;p&gt;c" gives {"a", "b", "c"} and returns 2; a line without
    ''' a marker, even an empty one, gives one page and returns 0, and a trailing "&lt;p&gt;" adds
    ''' an empty last page.
    ''' </summary>
    Private Function MsgPreservation(ByVal MsgLine As String, _
ByRef TempArray() As String) As Integer
        Dim StopPoint As Integer
        Dim tmpIndex As Integer
        Dim tmpStringFlag As Boolean = False
        StopPoint = 0
        ReDim TempArray(StopPoint)
        Do Until tmpStringFlag = True
            tmpIndex = MsgLine.IndexOf("<p>")
            If tmpIndex > -1 Then                   '改行があった場合
                TempArray(StopPoint) = MsgLine.Remove(tmpIndex)
                ' Skips the three characters of the marker itself.
                MsgLine = MsgLine.Substring(tmpIndex + 3)
                StopPoint += 1
                ReDim Preserve TempArray(StopPoint)
            ElseIf tmpIndex = -1 Then               '改行が無かった場合
                TempArray(StopPoint) = MsgLine
                tmpStringFlag = True
            End If
        Loop
        Return StopPoint
    End Function
    ''' <summary>
    ''' Gives the picture a new, fully transparent bitmap of its own size, clearing whatever it
    ''' showed.
    ''' </summary>
    Private Sub PictureBoxImgFormat(ByVal p As PictureBox)
        p.Refresh()
        p.Image = New Bitmap(p.Width, p.Height)
        Dim g As Graphics = Graphics.FromImage(p.Image)
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Shows p1's image on p2 scaled to p2's size, drawn into a new bitmap so p2 never shares p1's
    ''' image. p2's previous image is disposed only after the new one is assigned, so the control
    ''' never holds a disposed image; p1 must already have an image.
    ''' </summary>
    Private Sub ImageCopy(ByVal p1 As PictureBox, ByVal p2 As PictureBox)
        p2.Refresh()
        Dim oldImg As Image = p2.Image
        p2.Image = New Bitmap(p2.Width, p2.Height)
        Dim g As Graphics = Graphics.FromImage(p2.Image)
        g.DrawImage(p1.Image, 0, 0, p2.Width, p2.Height)
        g.Dispose()
        If oldImg IsNot Nothing Then oldImg.Dispose()
    End Sub
    ''' <summary>
    ''' Slot 0 always gets P_LifeImg1 and slots 1 up to P_LifeValue - 1 get their own numbered
    ''' pictures; a value outside 2 to 6 loads only slot 0.
    ''' </summary>
    Private Sub PLifeImgSetting()
        With ps
            PictureDraw.PrevLoadPicture(P_LifePic(0), .P_LifeImg1(CharIndex))
            Select Case P_LifeValue
                Case 2
                    PictureDraw.PrevLoadPicture(P_LifePic(1), .P_LifeImg2(CharIndex))
                Case 3
                    PictureDraw.PrevLoadPicture(P_LifePic(1), .P_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(2), .P_LifeImg3(CharIndex))
                Case 4
                    PictureDraw.PrevLoadPicture(P_LifePic(1), .P_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(2), .P_LifeImg3(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(3), .P_LifeImg4(CharIndex))
                Case 5
                    PictureDraw.PrevLoadPicture(P_LifePic(1), .P_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(2), .P_LifeImg3(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(3), .P_LifeImg4(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(4), .P_LifeImg5(CharIndex))
                Case 6
                    PictureDraw.PrevLoadPicture(P_LifePic(1), .P_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(2), .P_LifeImg3(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(3), .P_LifeImg4(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(4), .P_LifeImg5(CharIndex))
                    PictureDraw.PrevLoadPicture(P_LifePic(5), .P_LifeImg6(CharIndex))
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Computer counterpart of PLifeImgSetting, driven by C_LifeValue.
    ''' </summary>
    Private Sub CLifeImgSetting()
        With ps
            PictureDraw.PrevLoadPicture(C_LifePic(0), .C_LifeImg1(CharIndex))
            Select Case C_LifeValue
                Case 2
                    PictureDraw.PrevLoadPicture(C_LifePic(1), .C_LifeImg2(CharIndex))
                Case 3
                    PictureDraw.PrevLoadPicture(C_LifePic(1), .C_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(2), .C_LifeImg3(CharIndex))
                Case 4
                    PictureDraw.PrevLoadPicture(C_LifePic(1), .C_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(2), .C_LifeImg3(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(3), .C_LifeImg4(CharIndex))
                Case 5
                    PictureDraw.PrevLoadPicture(C_LifePic(1), .C_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(2), .C_LifeImg3(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(3), .C_LifeImg4(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(4), .C_LifeImg5(CharIndex))
                Case 6
                    PictureDraw.PrevLoadPicture(C_LifePic(1), .C_LifeImg2(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(2), .C_LifeImg3(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(3), .C_LifeImg4(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(4), .C_LifeImg5(CharIndex))
                    PictureDraw.PrevLoadPicture(C_LifePic(5), .C_LifeImg6(CharIndex))
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Shows or hides the life display and the hand row together; EventStartSetting and
    ''' EventEndSetting use it when HideControlFlag asks for a bare scene during the rematch event.
    ''' </summary>
    Private Sub ControlDraw(ByVal DrawFlag As Boolean)
        LifeControlDraw(DrawFlag)
        ChoiceControlDraw(DrawFlag)
    End Sub
    ''' <summary>
    ''' Only slots up to the starting totals are touched, so slots that were never shown stay hidden
    ''' when the display comes back.
    ''' </summary>
    Private Sub LifeControlDraw(ByVal DrawFlag As Boolean)
        If ps.LifeOpt = 0 Then
            P_LifePic(0).Visible = DrawFlag
            PLifeCountPic.Visible = DrawFlag
            C_LifePic(0).Visible = DrawFlag
            CLifeCountPic.Visible = DrawFlag
        Else
            For i As Integer = 0 To P_LifeValue - 1
                P_LifePic(i).Visible = DrawFlag
            Next i
            For i As Integer = 0 To C_LifeValue - 1
                C_LifePic(i).Visible = DrawFlag
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the hand row as it stands after a pick: the picked hand in colour, the other
    ''' two grey, and the computer's hand; the coloured pictures of the unpicked hands are not
    ''' touched.
    ''' </summary>
    Private Sub ChoiceControlDraw(ByVal DrawFlag As Boolean)
        P_ChoicePic(P_ChoiceValue).Visible = DrawFlag
        For i As Integer = 0 To 2
            If i <> P_ChoiceValue Then NoChoicePic(i).Visible = DrawFlag
        Next i
        ComChoicePic.Visible = DrawFlag
    End Sub
    ''' <summary>
    ''' Starts the rematch event by hiding the game display if configured and stopping any sound
    ''' effect; EventEndSetting undoes the hiding and, when the event had its own music, returns to
    ''' the game music.
    ''' </summary>
    Private Sub EventStartSetting()
        If HideControlFlag = True Then
            ControlDraw(False)
        End If
        ms.SE_Stop()
    End Sub
    Private Sub EventEndSetting()
        If HideControlFlag = True Then
            ControlDraw(True)
        End If
        If EventBGMFlag Then
            ms.BGM_Play(ps.PlayBGM(CharIndex), True)
        End If
    End Sub
#Region "じゃんけん開始"
    ''' <summary>
    ''' Each left click on the message window moves the preview on by one step. A click while text
    ''' is still being drawn only sets MW_Cancel; otherwise the flags choose the step: next opening
    ''' page, scoring a time-out, the pages after a round, the rematch event and prompt, or the end.
    ''' </summary>
    Private Sub MsgWndPic_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgWndPic.MouseUp
        If e.Button = MouseButtons.Left Then
            If md_MsgWnd.MW_Drawing = True Then
                md_MsgWnd.MW_Cancel = True
            Else
                If GamePlayFlag = False Then
                    ' The loop body always leaves through Exit Do, so each click shows exactly one
                    ' page; the click that shows the last opening page also starts the first
                    ' round.
                    Do Until MsgPointer >= JankenMsg1.Length
                        md_MsgWnd.DrawMsgChar(JankenMsg1(MsgPointer))
                        ms.Voice_Play(JankenVoice1(MsgPointer))
                        MsgPointer += 1
                        If MsgPointer = JankenMsg1.Length Then
                            GamePlayFlag = True
                            MsgPointer = 0
                            JankenStart()
                            Exit Do
                        Else
                            Exit Do
                        End If
                    Loop
                    'タイムオーバー
                ElseIf GamePlayFlag = True And P_ChoiceFlag = True And TimeOverFlag = True Then
                    ' A timed-out round is scored on this click with no pause; the tie forced by
                    ' LimitTimer_Tick counts as a loss.
                    TimeOverFlag = False
                    Later_Judgment(0)
                ElseIf GamePlayFlag = True And P_ChoiceFlag = True And TimeOverFlag = False Then
                    'サブルーチンの分岐
                    If C_LifeCount > 0 And P_LifeCount > 0 Then
                        ' With both sides alive, result 1 plays the player-win pages, and any
                        ' other result, 0 included, plays the computer-win pages.
                        If JudgmentResult = 1 Then
                            NextJanken(PW_NextMsg, PW_NextVoice)
                        Else
                            NextJanken(CW_NextMsg, CW_NextVoice)
                        End If
                    ElseIf C_LifeCount = 0 Then
                        ' The computer is out of lives: with the rematch option the event and
                        ' prompt follow, otherwise the preview ends.
                        If MoreFlag = True Then
                            ' Before any answer: the event pages, one per click, and after the
                            ' last of them every further click reopens the prompt.
                            If MoreYesFlag = False And MoreNoFlag = False Then
                                If MoreEventFlag = False Then
                                    Do Until MsgPointer >= MoreMsg.Length
                                        ' The first event page also switches the scene: display
                                        ' hidden if configured, event music if enabled, the event
                                        ' background or the normal one back, and the event face
                                        ' when loaded.
                                        If MsgPointer = 0 Then
                                            EventStartSetting()
                                            If EventBGMFlag Then
                                                ms.BGM_Play(ps.MoreBGM(CharIndex), True)
                                            End If
                                            If MorePicFlag Then
                                                ImageCopy(MorePic, MainPic)
                                            Else
                                                PictureDraw.PrevLoadPicture(MainPic, ps.MainImg(CharIndex))
                                            End If
                                            If MoreFacePicFlag Then
                                                ImageCopy(MoreFacePic, FacePic)
                                            ElseIf FaceFlag Then
                                                PictureDraw.PrevLoadPicture(FacePic, ps.COMFaceImg(CharIndex))
                                            End If
                                        End If
                                        md_MsgWnd.DrawMsgChar(MoreMsg(MsgPointer))
                                        ms.Voice_Play(MoreVoice(MsgPointer))
                                        MsgPointer += 1
                                        Exit Do
                                    Loop
                                    ' Showing the last page only sets MoreEventFlag, so the prompt
                                    ' appears on the following click.
                                    If MsgPointer = MoreMsg.Length Then
                                        MsgPointer = 0
                                        MoreEventFlag = True
                                    End If
                                ElseIf MoreEventFlag = True Then
                                    ms.Voice_Stop()
                                    ' Each redraw of the prompt selects the first answer again.
                                    DrawMoreWndStr()
                                    MoreWndPic.Visible = True
                                End If
                            ElseIf MoreYesFlag = True Then
                                ' MorePlaying left JudgmentResult at 0, so this click starts the
                                ' extra round; once it ends with a win or loss (1 or 2) the next
                                ' click ends the preview, while a draw keeps 0 and starts another
                                ' round. The computer's lives stay at 0, so PlayerWin no longer
                                ' lowers them.
                                If JudgmentResult = 0 Then
                                    md_MsgWnd.DrawMsgChar(ps.JankenMsg2(CharIndex))
                                    ms.Voice_Play(ps.JankenVoice2(CharIndex))
                                    PictureDraw.PrevLoadPicture(MainPic, ps.MainImg(CharIndex))
                                    If FaceFlag Then
                                        PictureDraw.PrevLoadPicture(FacePic, ps.COMFaceImg(CharIndex))
                                    End If
                                    JankenStart()
                                ElseIf JudgmentResult = 1 Or JudgmentResult = 2 Then
                                    PrevExit()
                                End If
                            ElseIf MoreNoFlag = True Then
                                ' Declining ends the preview on the click after the refusal
                                ' message.
                                PrevExit()
                            End If
                        Else
                            PrevExit()
                        End If
                    ElseIf P_LifeCount = 0 Then
                        PrevExit()
                    End If
                End If
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Opens a round and starts cycling the computer's shown hand. In modes 0 and 1 the player's
    ''' hands are clickable at once; in mode 2 they are greyed, and ComChoiceTimer waits for the
    ''' message and voice to finish before the computer shows its hand.
    ''' </summary>
    Private Sub JankenStart()
        'プレイヤー選択制御
        RandamDrawTimer.Enabled = True
        If JankenMode = 2 Then
            For i As Integer = 0 To 2
                P_ChoicePic(i).Visible = False
                NoChoicePic(i).Visible = True
            Next i
            ' In mode 2 no pick is possible yet even though P_ChoiceFlag is False, because only
            ' the grey pictures, which have no handler, are visible.
            P_ChoiceFlag = False
            ' While a voice plays the timer checks every 100 ms; otherwise the computer shows its
            ' hand after a fixed 2 s, provided the message has finished drawing.
            If ms.VoicePlaying = True Then
                ComChoiceTimer.Interval = 100
            Else
                ComChoiceTimer.Interval = 2000
            End If
            ComChoiceTimer.Enabled = True
        Else
            For i As Integer = 0 To 2
                P_ChoicePic(i).Visible = True
                NoChoicePic(i).Visible = False
            Next i
            P_ChoiceFlag = False 'とりあえず連続クリックでメッセージ飛ばすんじゃねぇぜ
        End If
    End Sub
    ''' <summary>
    ''' Shows one page of the after-round sequence per call, keeping its place in MsgPointer across
    ''' clicks; the first page also restores the normal background and face, and the call that shows
    ''' the last page starts the next round. NextVoice must hold at least as many pages as NextMsg.
    ''' </summary>
    Private Sub NextJanken(ByVal NextMsg() As String, ByVal NextVoice() As String)
        ' The left/right stage hid the hand row in mode 1, so it is shown again for the pages.
        If JankenMode = 1 Then
            '選択コントロールの描画
            ChoiceControlDraw(True)
        End If
        Do Until MsgPointer >= NextMsg.Length
            md_MsgWnd.DrawMsgChar(NextMsg(MsgPointer))
            ms.Voice_Play(NextVoice(MsgPointer))
            If MsgPointer = 0 Then
                PictureDraw.PrevLoadPicture(MainPic, ps.MainImg(CharIndex))
                If FaceFlag Then
                    PictureDraw.PrevLoadPicture(FacePic, ps.COMFaceImg(CharIndex))
                End If
            End If
            MsgPointer += 1
            Exit Do
        Loop
        If MsgPointer = NextMsg.Length Then
            MsgPointer = 0
            JankenStart()
        End If
    End Sub
    ''' <summary>
    ''' Normal end of the preview: stops all sound, releases the two fonts, tells the user, and sets
    ''' PrevExitFlag before Close so FormClosing closes without asking.
    ''' </summary>
    Private Sub PrevExit()
        ms.BGM_Stop()
        ms.SE_Stop()
        ms.Voice_Stop()
        Later_Font.Dispose()
        Life_Font.Dispose()
        MessageBox.Show("プレビュー終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        PrevExitFlag = True
        Me.Close()
    End Sub
#Region "プレイヤー選択"
    ''' <summary>
    ''' Accepts a hand only while P_ChoiceFlag is False. Modes 0 and 2 close the pick at once; mode
    ''' 1 leaves it open because J_Judgment moves on to the left/right stage, which hides the hand
    ''' row, and LR_ChoicePic_MouseUp closes it there.
    ''' </summary>
    Private Sub P_ChoicePic_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            If P_ChoiceFlag = False Then
                If JankenMode = 0 Or JankenMode = 1 Then
                    ms.Voice_Play(ps.JankenVoice3(CharIndex))
                End If
                ms.SE_Play(ps.ChoiceSE)
                If JankenMode = 0 Or JankenMode = 2 Then
                    P_ChoiceFlag = True
                End If
                ' The clicked picture's Tag must convert to 0, 1 or 2 in the P_ChoicePic order.
                P_ChoiceValue = CType(CType(sender, PictureBox).Tag, Short)
                For i As Integer = 0 To 2
                    If i <> P_ChoiceValue Then
                        NoChoicePic(i).Visible = True
                        P_ChoicePic(i).Visible = False
                    End If
                Next i
                ' In mode 2 the computer has already shown its hand, so the answer is scored
                ' against it after a 1 s pause, with the timer stopped and the instruction removed
                ' first.
                If JankenMode = 2 Then
                    LimitTimer.Enabled = False
                    LaterWndPic.Visible = False
                    Later_Judgment(1000)
                Else
                    ' Any message still being drawn is stopped before JankenMsg3 is drawn, so the
                    ' two cannot overlap during the judgment's pause.
                    If md_MsgWnd.MW_Drawing = True Then
                        md_MsgWnd.DrawMsgTimer.Enabled = False
                        md_MsgWnd.MW_Drawing = False
                    End If
                    md_MsgWnd.DrawMsgStr(ps.JankenMsg3(CharIndex))
                    J_Judgment()
                End If
            End If
        End If
    End Sub
#End Region
#Region "ComChoiceTimer"
    ''' <summary>
    ''' Polls until the message is fully drawn and no voice is playing, then lets the computer show
    ''' its hand once and stops itself.
    ''' </summary>
    Private Sub ComChoiceTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComChoiceTimer.Tick
        If md_MsgWnd.MW_Drawing = False And ms.VoicePlaying = False Then
            LaterComChoice()
            ComChoiceTimer.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Mode 2: the computer picks a random hand and shows it, the player's hands become clickable,
    ''' a random instruction appears, and LimitTimer starts counting the answer time from zero.
    ''' </summary>
    Private Sub LaterComChoice()
        ms.Voice_Play(ps.JankenVoice3(CharIndex))
        C_ChoiceValue = CType((New Random()).Next(3), Short)
        RandamDrawTimer.Enabled = False
        ImageCopy(P_ChoicePic(C_ChoiceValue), ComChoicePic)
        For i As Integer = 0 To 2
            ' P_ChoiceFlag is still False from JankenStart, so showing the coloured hands is what
            ' opens the pick.
            P_ChoicePic(i).Visible = True
            NoChoicePic(i).Visible = False
        Next i
        md_MsgWnd.DrawMsgStr(ps.JankenMsg3(CharIndex))
        LaterSetting()
        'タイムカウント初期化
        ElapsedTime = 0
        LimitTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Picks one of four late-play instructions at random and shows it in LaterWndPic; the seed
    ''' adds a second random number to the tick count, and value n shows LaterMsg n + 1.
    ''' </summary>
    Private Sub LaterSetting()
        Dim randSeed As Integer
        randSeed = System.Environment.TickCount + (New Random).Next(10)
        LaterValue = CType((New Random(randSeed)).Next(4), Short)
        Select Case LaterValue
            Case 0
                DrawLaterWndStr(ps.LaterMsg1(CharIndex))
            Case 1
                DrawLaterWndStr(ps.LaterMsg2(CharIndex))
            Case 2
                DrawLaterWndStr(ps.LaterMsg3(CharIndex))
            Case 3
                DrawLaterWndStr(ps.LaterMsg4(CharIndex))
        End Select
        LaterWndPic.Visible = True
    End Sub
    ''' <summary>
    ''' Draws one line centred on the frame image. Text wider than the window less both margins is
    ''' cut one character at a time until it fits, then one more character gives way to an ellipsis;
    ''' at 480 lines the window is 230 wide with a 12 margin, leaving 206 px for text.
    ''' </summary>
    Private Sub DrawLaterWndStr(ByVal LaterStr As String)
        Dim g As Graphics
        Dim drawPos As Point
        Dim LaterStrSize As Size
        Dim LaterStrIndex As Integer
        With LaterWndPic
            .Refresh()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            g = Graphics.FromImage(.Image)
            '背景描画
            g.DrawImage(MainForm.MC_FramePic.Image, 0, 0, .Width, .Height)
            LaterStrSize = TextRenderer.MeasureText(g, LaterStr, Later_Font, _
                New Size, TextFormatFlags.NoPrefix)
            LaterStrIndex = LaterStr.Length - 1
            If LaterStrSize.Width > .Width - (md_MsgWnd.MW_Margin * 2) Then
                Do Until LaterStrSize.Width <= .Width - (md_MsgWnd.MW_Margin * 2)
                    LaterStr = LaterStr.Remove(LaterStrIndex)
                    LaterStrSize = TextRenderer.MeasureText(g, LaterStr, Later_Font, _
                        New Size, TextFormatFlags.NoPrefix)
                    LaterStrIndex = LaterStr.Length - 1
                Loop
                LaterStr = LaterStr.Remove(LaterStrIndex) & "…"
            End If
            ' Centring uses the size measured before the ellipsis was added.
            drawPos.X = CInt((.Width - LaterStrSize.Width) / 2)
            drawPos.Y = CInt((.Height - (LaterStrSize.Height)) / 2)
            DrawShadowText(g, LaterStr, Later_Font, _
               New Point(drawPos.X + 1, drawPos.Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
            TextRenderer.DrawText(g, LaterStr, Later_Font, _
                drawPos, md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            g.Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Modes 0 and 1: the computer shows a random hand, and DoEvents lets it repaint before Sleep
    ''' holds the form for a second. Each hand beats the next in 0, 1, 2 order and 2 beats 0, so
    ''' player 2 against computer 0 is a player win. Mode 0 scores directly; mode 1 passes a win or
    ''' loss to the left/right stage and replays a draw.
    ''' </summary>
    Private Sub J_Judgment()
        C_ChoiceValue = CType((New Random()).Next(3), Short)
        RandamDrawTimer.Enabled = False
        ImageCopy(P_ChoicePic(C_ChoiceValue), ComChoicePic)
        My.Application.DoEvents()
        System.Threading.Thread.Sleep(1000)
        If P_ChoiceValue = C_ChoiceValue Then 'あいこ
            If JankenMode = 0 Then
                PlayerDraw()
            Else
                J_PlayerDraw()
            End If
        ElseIf (P_ChoiceValue = 0 And C_ChoiceValue = 1) Then 'Player勝ち
            If JankenMode = 0 Then
                PlayerWin()
            Else
                J_PlayerWin()
            End If
        ElseIf (P_ChoiceValue = 1 And C_ChoiceValue = 2) Then 'Player勝ち
            If JankenMode = 0 Then
                PlayerWin()
            Else
                J_PlayerWin()
            End If
        ElseIf (P_ChoiceValue = 2 And C_ChoiceValue = 0) Then 'Player勝ち
            If JankenMode = 0 Then
                PlayerWin()
            Else
                J_PlayerWin()
            End If
        Else
            If JankenMode = 0 Then 'Player負け
                PlayerLose()
            Else
                J_PlayerLose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 1 after the player wins the hands: the hand row hides, the player picks a direction on
    ''' the two TurnsPic images, and the computer shows its centre face until Judgment turns it.
    ''' </summary>
    Private Sub J_PlayerWin()
        Dim i As Integer
        ChoiceControlDraw(False)
        J_JudgmentResult = 1
        md_MsgWnd.DrawMsgChar(ps.TurnsMsg1(CharIndex))
        ms.Voice_Play(ps.TurnsVoice1(CharIndex))
        ImageCopy(TurnsPic(0), LR_ChoicePic(0))
        ImageCopy(TurnsPic(1), LR_ChoicePic(1))
        For i = 0 To 1
            LR_ChoicePic(i).Enabled = True
            LR_ChoicePic(i).Visible = True
        Next i
        ImageCopy(C_CenterFacePic, LR_ComChoicePic)
        LR_ComChoicePic.Visible = True
    End Sub
    ''' <summary>
    ''' Mode 1 after the player loses the hands: the player picks between their own left and right
    ''' faces, while the computer's picture is cleared and then cycles through the two TurnsPic
    ''' images until Judgment stops it.
    ''' </summary>
    Private Sub J_PlayerLose()
        Dim i As Integer
        ChoiceControlDraw(False)
        J_JudgmentResult = 2
        md_MsgWnd.DrawMsgChar(ps.TurnsMsg1(CharIndex))
        ms.Voice_Play(ps.TurnsVoice1(CharIndex))
        ImageCopy(P_LeftFacePic, LR_ChoicePic(0))
        ImageCopy(P_RightFacePic, LR_ChoicePic(1))
        For i = 0 To 1
            LR_ChoicePic(i).Enabled = True
            LR_ChoicePic(i).Visible = True
        Next i
        PictureBoxImgFormat(LR_ComChoicePic)
        LR_ComChoicePic.Visible = True
        ' The hand cycle can leave RandamDraw at 3, and LR_RandamDrawTimer only wraps at 2, so it
        ' must start from 0 here.
        RandamDraw = 0
        LR_RandamDrawTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' A mode-1 draw goes straight back to picking hands with the draw message; JudgmentResult is
    ''' left as it was.
    ''' </summary>
    Private Sub J_PlayerDraw()
        RePlayJanken()
        md_MsgWnd.DrawMsgChar(ps.DrawMsg(CharIndex))
        ms.Voice_Play(ps.DrawVoice(CharIndex))
    End Sub
    ''' <summary>
    ''' Reopens the hand pick without the mode-2 timers; only the mode-1 paths call it.
    ''' </summary>
    Private Sub RePlayJanken()
        RandamDrawTimer.Enabled = True
        For i As Integer = 0 To 2
            P_ChoicePic(i).Visible = True
            NoChoicePic(i).Visible = False
        Next i
        P_ChoiceFlag = False 'とりあえず連続クリックでメッセージ飛ばすんじゃねぇぜ
    End Sub
    ''' <summary>
    ''' Mode-1 left/right pick. P_ChoiceFlag is not checked here; repeat clicks are blocked because
    ''' both pictures are disabled until J_PlayerWin or J_PlayerLose enables them again. The Tag
    ''' must equal the picture's index in LR_ChoicePic.
    ''' </summary>
    Private Sub LR_ChoicePic_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            ms.Voice_Play(ps.TurnsVoice2(CharIndex))
            ms.SE_Play(ps.ChoiceSE)
            ' Setting P_ChoiceFlag lets the message window continue once this stage is decided.
            P_ChoiceFlag = True
            Dim Choice_Value As Integer = CInt(CType(sender, PictureBox).Tag)
            'クリックされたほうを無効に
            LR_ChoicePic(Choice_Value).Enabled = False
            'クリックされなかった方は白黒
            For i As Integer = 0 To 1
                If i <> Choice_Value Then
                    LR_ChoicePic(i).Image = _
                        PictureDraw.MonotoneEffect(LR_ChoicePic(i).Image, 0)
                    LR_ChoicePic(i).Enabled = False
                End If
            Next i
            If md_MsgWnd.MW_Drawing = True Then
                md_MsgWnd.DrawMsgTimer.Enabled = False
                md_MsgWnd.MW_Drawing = False
            End If
            md_MsgWnd.DrawMsgStr(ps.TurnsMsg2(CharIndex))
            Judgment(Choice_Value)
        End If
    End Sub
    ''' <summary>
    ''' Settles the left/right stage with a random 0 or 1 for the computer. After a hand win
    ''' (J_JudgmentResult 1) the computer turns its face and a match is a player win; after a loss
    ''' the computer points and a match is a player loss; no match replays the hands with
    ''' JankenMsg2. Example: player won and clicked right (1), ComValue 1 shows C_RightFacePic and
    ''' PlayerWin follows.
    ''' </summary>
    Private Sub Judgment(ByVal LR_ChoiceVaue As Integer)
        Dim ComValue As Integer = (New Random()).Next(2)
        If J_JudgmentResult = 1 Then
            If ComValue = 0 Then
                ImageCopy(C_LeftFacePic, LR_ComChoicePic)
            Else
                ImageCopy(C_RightFacePic, LR_ComChoicePic)
            End If
            ' DoEvents paints the computer's picture before the one-second pause.
            My.Application.DoEvents()
            System.Threading.Thread.Sleep(1000)
            If LR_ChoiceVaue = ComValue Then
                LR_ChoiceControlDraw(False)
                PlayerWin()
            Else
                ChoiceControlDraw(True)
                LR_ChoiceControlDraw(False)
                RePlayJanken()
                md_MsgWnd.DrawMsgChar(ps.JankenMsg2(CharIndex))
                ms.Voice_Play(ps.JankenVoice2(CharIndex))
            End If
        Else
            LR_RandamDrawTimer.Enabled = False
            ImageCopy(TurnsPic(ComValue), LR_ComChoicePic)
            My.Application.DoEvents()
            System.Threading.Thread.Sleep(1000)
            If LR_ChoiceVaue = ComValue Then
                LR_ChoiceControlDraw(False)
                PlayerLose()
            Else
                ChoiceControlDraw(True)
                LR_ChoiceControlDraw(False)
                RePlayJanken()
                md_MsgWnd.DrawMsgChar(ps.JankenMsg2(CharIndex))
                ms.Voice_Play(ps.JankenVoice2(CharIndex))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the whole left/right stage at once.
    ''' </summary>
    Private Sub LR_ChoiceControlDraw(ByVal DrawFlag As Boolean)
        LR_ComChoicePic.Visible = DrawFlag
        LR_ChoicePic(0).Visible = DrawFlag
        LR_ChoicePic(1).Visible = DrawFlag
    End Sub
#End Region
#Region "後出し"
    ''' <summary>
    ''' Scores a mode-2 answer after SleepTime ms, with DoEvents first so pending repaints happen
    ''' before the pause. Under instructions 0 and 1 the player must beat the computer's hand; under
    ''' 2 and 3 the player must hold the hand it beats, e.g. player 0 against computer 2. A tie
    ''' loses under both, which is how a forced time-out tie becomes a loss.
    ''' </summary>
    Private Sub Later_Judgment(ByVal SleepTime As Integer)
        My.Application.DoEvents()
        System.Threading.Thread.Sleep(SleepTime)
        If LaterValue = 0 Or LaterValue = 1 Then '後出し判定(後出し)
            If (P_ChoiceValue = 0 And C_ChoiceValue = 1) Then 'Player勝ち
                PlayerWin()
            ElseIf (P_ChoiceValue = 1 And C_ChoiceValue = 2) Then 'Player勝ち
                PlayerWin()
            ElseIf (P_ChoiceValue = 2 And C_ChoiceValue = 0) Then 'Player勝ち
                PlayerWin()
            Else
                PlayerLose()
            End If
        Else
            If (P_ChoiceValue = 0 And C_ChoiceValue = 2) Then 'Player勝ち
                PlayerWin()
            ElseIf (P_ChoiceValue = 1 And C_ChoiceValue = 0) Then 'Player勝ち
                PlayerWin()
            ElseIf (P_ChoiceValue = 2 And C_ChoiceValue = 1) Then 'Player勝ち
                PlayerWin()
            Else
                PlayerLose()
            End If
        End If
    End Sub
#End Region
#Region "勝ち負け関連"
    ''' <summary>
    ''' Records a player win: takes one computer life if any remain, by rewriting the counter text
    ''' or greying the next picture, then shows the win message and voice and, where loaded, the win
    ''' background and face.
    ''' </summary>
    Private Sub PlayerWin()
        JudgmentResult = 1
        If C_LifeCount > 0 Then
            C_LifeCount -= 1
            If ps.LifeOpt = 0 Then
                DrawLifeCount(CLifeCountPic, C_LifeCount & "×")
            Else
                C_LifePic(C_LifeIndex).Image = _
                    PictureDraw.MonotoneEffect(C_LifePic(C_LifeIndex).Image, 0)
                C_LifeIndex += 1
            End If
        End If
        md_MsgWnd.DrawMsgChar(ps.PW_Msg(CharIndex))
        ms.Voice_Play(ps.PW_Voice(CharIndex))
        If PW_PicFlag = True Then
            ImageCopy(PW_Pic, MainPic)
        End If
        If PW_FacePicFlag = True Then
            ImageCopy(PW_FacePic, FacePic)
        End If
    End Sub
    ''' <summary>
    ''' Mirror of PlayerWin for a computer win, lowering the player's lives and using the CW
    ''' pictures.
    ''' </summary>
    Private Sub PlayerLose()
        JudgmentResult = 2
        If P_LifeCount > 0 Then
            P_LifeCount -= 1
            If ps.LifeOpt = 0 Then
                DrawLifeCount(PLifeCountPic, "×" & P_LifeCount)
            Else
                P_LifePic(P_LifeIndex).Image = _
                    PictureDraw.MonotoneEffect(P_LifePic(P_LifeIndex).Image, 0)
                P_LifeIndex += 1
            End If
        End If
        md_MsgWnd.DrawMsgChar(ps.CW_Msg(CharIndex))
        ms.Voice_Play(ps.CW_Voice(CharIndex))
        If CW_PicFlag = True Then
            ImageCopy(CW_Pic, MainPic)
        End If
        If CW_FacePicFlag = True Then
            ImageCopy(CW_FacePic, FacePic)
        End If
    End Sub
    ''' <summary>
    ''' Mode-0 draw: no lives change, and the draw pictures replace the scene only where they were
    ''' loaded.
    ''' </summary>
    Private Sub PlayerDraw()
        JudgmentResult = 0
        md_MsgWnd.DrawMsgChar(ps.DrawMsg(CharIndex))
        ms.Voice_Play(ps.DrawVoice(CharIndex))
        If DrawPicFlag = True Then
            ImageCopy(DrawPic, MainPic)
        End If
        If DrawFacePicFlag = True Then
            ImageCopy(DrawFacePic, FacePic)
        End If
    End Sub
#End Region
#Region "ランダムドロータイマー"
    ''' <summary>
    ''' Cycles the computer's shown hand through 0, 1, 2 until a pick stops the timer; the wrap is
    ''' tested before use, so RandamDraw can rest at 3 between ticks.
    ''' </summary>
    Private Sub RandamDrawTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandamDrawTimer.Tick
        If RandamDraw = 3 Then RandamDraw = 0
        ImageCopy(P_ChoicePic(RandamDraw), ComChoicePic)
        RandamDraw += 1
    End Sub
    ''' <summary>
    ''' The same cycle over the two TurnsPic images; RandamDraw must be 0 or 1 when this timer
    ''' starts.
    ''' </summary>
    Private Sub LR_RandamDrawTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LR_RandamDrawTimer.Tick
        If RandamDraw = 2 Then RandamDraw = 0
        ImageCopy(TurnsPic(RandamDraw), LR_ComChoicePic)
        RandamDraw += 1
    End Sub
#End Region
    ''' <summary>
    ''' Counts answer time in steps of 100 per tick, and the tick after ElapsedTime reaches WaitTime
    ''' ends the pick: WaitTime 3000 takes 30 counting ticks and fires on the 31st. The time-out
    ''' copies the computer's hand to the player, a tie Later_Judgment scores as a loss, and sets
    ''' P_ChoiceFlag so no hand can be picked.
    ''' </summary>
    Private Sub LimitTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitTimer.Tick
        If ElapsedTime < WaitTime Then
            ElapsedTime += 100
        Else
            For i As Integer = 0 To 2
                P_ChoicePic(i).Visible = False
                NoChoicePic(i).Visible = True
            Next i
            md_MsgWnd.DrawMsgChar(ps.TimeOverMsg(CharIndex))
            ms.Voice_Play(ps.TimeOverVoice(CharIndex))
            P_ChoiceValue = C_ChoiceValue
            P_ChoiceFlag = True
            TimeOverFlag = True
            LaterWndPic.Visible = False
            LimitTimer.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Lays out the rematch prompt: the question on top and each answer centred in its own half
    ''' below, every text cut to fit by ModificationStr. The cut texts, sizes and positions stay in
    ''' the MoreStr arrays because hit testing and DrawMoreStrRect work from them; it ends by
    ''' selecting the first answer and drawing the highlighted version.
    ''' </summary>
    Private Sub DrawMoreWndStr()
        Dim g As Graphics
        With MoreWndPic
            .Refresh()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            g = Graphics.FromImage(.Image)
            '背景描画
            g.DrawImage(MainForm.MC_FramePic.Image, 0, 0, .Width, .Height)
            '修正str描画
            MoreModStr(2) = ModificationStr(g, md_MsgWnd.fnt, MoreStr(2), .Width - (md_MsgWnd.MW_Margin * 2))
            MoreStr_Size(2) = TextRenderer.MeasureText(g, MoreModStr(2), md_MsgWnd.fnt, _
                New Size, TextFormatFlags.NoPrefix)
            MoreStr_Point(2).X = CInt((.Width - MoreStr_Size(2).Width) / 2)
            ' The question is placed as the top line of a two-line block centred vertically, and
            ' the answers start 4 px below it.
            MoreStr_Point(2).Y = CInt((.Height - (MoreStr_Size(2).Height * 2)) / 2)
            DrawShadowText(g, MoreModStr(2), md_MsgWnd.fnt, _
                New Point(MoreStr_Point(2).X + 1, MoreStr_Point(2).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
            TextRenderer.DrawText(g, MoreModStr(2), md_MsgWnd.fnt, _
                MoreStr_Point(2), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            'はい
            MoreModStr(0) = ModificationStr(g, md_MsgWnd.fnt, MoreStr(0), .Width / 2 - (md_MsgWnd.MW_Margin * 2))
            MoreStr_Size(0) = TextRenderer.MeasureText(g, MoreModStr(0), md_MsgWnd.fnt, _
                New Size, TextFormatFlags.NoPrefix)
            MoreStr_Point(0).X = CInt(((.Width / 2) - MoreStr_Size(0).Width) / 2)
            MoreStr_Point(0).Y = MoreStr_Point(2).Y + MoreStr_Size(2).Height + 4
            DrawShadowText(g, MoreModStr(0), md_MsgWnd.fnt, _
                New Point(MoreStr_Point(0).X + 1, MoreStr_Point(0).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
            TextRenderer.DrawText(g, MoreModStr(0), md_MsgWnd.fnt, _
                MoreStr_Point(0), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            'いいえ
            MoreModStr(1) = ModificationStr(g, md_MsgWnd.fnt, MoreStr(1), .Width / 2 - (md_MsgWnd.MW_Margin * 2))
            MoreStr_Size(1) = TextRenderer.MeasureText(g, MoreModStr(1), md_MsgWnd.fnt, _
                New Size, TextFormatFlags.NoPrefix)
            ' The second answer is centred within the right half, offset by half the window width.
            MoreStr_Point(1).X = CInt(.Width / 2 + (((.Width / 2) - MoreStr_Size(1).Width) / 2))
            MoreStr_Point(1).Y = MoreStr_Point(0).Y
            DrawShadowText(g, MoreModStr(1), md_MsgWnd.fnt, _
                New Point(MoreStr_Point(1).X + 1, MoreStr_Point(1).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
            TextRenderer.DrawText(g, MoreModStr(1), md_MsgWnd.fnt, _
                MoreStr_Point(1), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            g.Dispose()
            'ブリンクオプション初期化
            MoreChoice = 0
            Blink = True
            DrawMoreStrRect()
        End With
    End Sub
    ''' <summary>
    ''' Returns s unchanged if it fits DrawSize_Width; otherwise removes characters from the end
    ''' until it fits and then gives one more character's place to an ellipsis. If "ABCDE" is too
    ''' wide and "ABC" is the longest fitting prefix, the result is "AB…"; the cutting stops at one
    ''' character even if it still does not fit, which yields the ellipsis alone.
    ''' </summary>
    Private Function ModificationStr(ByVal g As Graphics, _
        ByVal fnt As Font, ByVal s As String, ByVal DrawSize_Width As Integer) As String
        Dim sSize As Size
        Dim sIndex As Integer
        Dim sModFlag As Boolean
        sSize = TextRenderer.MeasureText(g, s, fnt, _
            New Size, TextFormatFlags.NoPrefix)
        sIndex = s.Length - 1
        sModFlag = False
        Do Until sSize.Width <= DrawSize_Width
            sModFlag = True
            If sIndex <= 0 Then Exit Do
            s = s.Remove(sIndex)
            sSize = TextRenderer.MeasureText(g, s, fnt, _
            New Size, TextFormatFlags.NoPrefix)
            sIndex = s.Length - 1
        Loop
        If sModFlag Then
            s = s.Remove(sIndex) & "…"
        End If
        Return s
    End Function
    ''' <summary>
    ''' Hovering over an answer selects it and redraws the highlight, comparing the pointer in
    ''' MoreWndPic's client coordinates with the rectangles stored by DrawMoreWndStr. Ignored while
    ''' the confirm blink runs, so the choice stays fixed during it.
    ''' </summary>
    Private Sub MoreWndPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoreWndPic.MouseMove
        'マウス座標のオプション判定(上下左右)
        If MoreEffectTimer.Enabled = False Then
            Dim MousePos As Point = MoreWndPic.PointToClient(Cursor.Position)
            'はい/いいえコントロール上判定
            If MousePos.X >= MoreStr_Point(0).X And MousePos.X <= MoreStr_Point(0).X + MoreStr_Size(0).Width And MousePos.Y >= MoreStr_Point(0).Y And MousePos.Y <= MoreStr_Point(0).Y + MoreStr_Size(0).Height Then
                MoreChoice = 0
                DrawMoreStrRect()
            ElseIf MousePos.X >= MoreStr_Point(1).X And MousePos.X <= MoreStr_Point(1).X + MoreStr_Size(1).Width And MousePos.Y >= MoreStr_Point(1).Y And MousePos.Y <= MoreStr_Point(1).Y + MoreStr_Size(1).Height Then
                MoreChoice = 1
                DrawMoreStrRect()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Redraws the whole prompt on a new bitmap, disposing the old one, from the stored texts and
    ''' positions; the highlight rectangle is filled behind the selected answer's text only while
    ''' Blink is True.
    ''' </summary>
    Private Sub DrawMoreStrRect()
        Dim g As Graphics
        With MoreWndPic
            .Refresh()
            Dim oldImg As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If oldImg IsNot Nothing Then oldImg.Dispose()
            g = Graphics.FromImage(.Image)
            '背景描画
            g.DrawImage(MainForm.MC_FramePic.Image, 0, 0, .Width, .Height)
            'str描画
            DrawShadowText(g, MoreModStr(2), md_MsgWnd.fnt, _
                New Point(MoreStr_Point(2).X + 1, MoreStr_Point(2).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
            TextRenderer.DrawText(g, MoreModStr(2), md_MsgWnd.fnt, _
                MoreStr_Point(2), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            For i As Integer = 0 To 1
                '選択四角描画
                If MoreChoice = i And Blink = True Then
                    Using rectBrush As New SolidBrush(MC_RectColor)
                        g.FillRectangle(rectBrush, MoreStr_Point(i).X, MoreStr_Point(i).Y, _
                                        MoreStr_Size(i).Width, MoreStr_Size(i).Height)
                    End Using
                End If
                DrawShadowText(g, MoreModStr(i), md_MsgWnd.fnt, _
                    New Point(MoreStr_Point(i).X + 1, MoreStr_Point(i).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)
                TextRenderer.DrawText(g, MoreModStr(i), md_MsgWnd.fnt, _
                    MoreStr_Point(i), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            Next i
            g.Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Draws the shadow copy only when the shadow option is on; callers pass the text position
    ''' shifted one pixel right and down and draw the main text over it afterwards.
    ''' </summary>
    Private Sub DrawShadowText(ByVal g As Graphics, ByVal s As String, ByVal fnt As Font, ByVal DrawPoint As Point, ByVal ShadowOpt As Boolean, ByVal ShadowColor As Color)
        If ShadowOpt = True Then
            TextRenderer.DrawText(g, s, fnt, DrawPoint, ShadowColor, TextFormatFlags.NoPrefix)
        End If
    End Sub
    ''' <summary>
    ''' A left click anywhere in the prompt confirms the highlighted answer by starting the blink;
    ''' clicks during the blink are ignored.
    ''' </summary>
    Private Sub MoreWndPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoreWndPic.MouseUp
        If e.Button = MouseButtons.Left Then
            If MoreEffectTimer.Enabled = False Then
                ms.SE_Play(ps.ClickSE)
                BlinkCount = 3
                MoreEffectTimer.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticks with BlinkCount 3, 2, 1, 0 draw the highlight off, on, off, on; the next tick stops
    ''' the timer, waits a second, hides the prompt and applies MoreChoice.
    ''' </summary>
    Private Sub MoreEffectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreEffectTimer.Tick
        If BlinkCount >= 0 Then
            If BlinkCount = 3 Then
                Blink = False
            ElseIf BlinkCount = 2 Then
                Blink = True
            ElseIf BlinkCount = 1 Then
                Blink = False
            ElseIf BlinkCount = 0 Then
                Blink = True
            End If
            DrawMoreStrRect()
            BlinkCount -= 1
        Else
            MoreEffectTimer.Enabled = False
            System.Threading.Thread.Sleep(1000)
            MoreWndPic.Visible = False
            If MoreChoice = 0 Then
                MorePlaying()
            ElseIf MoreChoice = 1 Then
                MoreCancel()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Accepts the rematch: MoreYesFlag routes the next message click, the display and game music
    ''' return, and JudgmentResult 0 makes that click start the extra round.
    ''' </summary>
    Private Sub MorePlaying()
        MoreYesFlag = True
        md_MsgWnd.DrawMsgChar(ps.MoreYesMsg(CharIndex))
        ms.Voice_Play(ps.MoreYesVoice(CharIndex))
        EventEndSetting()
        If MoreYesPicFlag = True Then
            ImageCopy(MoreYesPic, MainPic)
        End If
        If MoreYesFacePicFlag = True Then
            ImageCopy(MoreYesFacePic, FacePic)
        End If
        JudgmentResult = 0
        ' The left/right stage hid the hand row in mode 1, so it is shown again.
        If JankenMode = 1 Then
            '選択コントロールの描画
            ChoiceControlDraw(True)
        End If
    End Sub
    ''' <summary>
    ''' Declines: MoreNoFlag makes the next message click end the preview; the event's display state
    ''' and music are left as they are.
    ''' </summary>
    Private Sub MoreCancel()
        MoreNoFlag = True
        md_MsgWnd.DrawMsgChar(ps.MoreNoMsg(CharIndex))
        ms.Voice_Play(ps.MoreNoVoice(CharIndex))
        If MoreNoPicFlag = True Then
            ImageCopy(MoreNoPic, MainPic)
        End If
        If MoreNoFacePicFlag = True Then
            ImageCopy(MoreNoFacePic, FacePic)
        End If
    End Sub
    ''' <summary>
    ''' Each tick replaces the window caption, including the title set in Load, with the available
    ''' physical and virtual memory in bytes.
    ''' </summary>
    Private Sub ResourceCheckTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResourceCheckTimer.Tick
        Me.Text = "物理メモリ：" & My.Computer.Info.AvailablePhysicalMemory & _
        ", 仮想メモリ：" & My.Computer.Info.AvailableVirtualMemory
    End Sub
End Class
