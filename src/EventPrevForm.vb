' Runs a preview of one character's event script in a window that mimics the game screen. On load,
' it picks the script for the selected event, splits it into lines in ExeEventScript, and jumps to
' the line after the requested label. ScriptProcessing then runs commands until it reaches a click
' wait, a choice, or the end. Mouse clicks resume it through LinePointer, and a chosen option
' resumes it through SelectEffectTimer. Standing pictures are composited onto MainPic over a
' background copy kept in TempMainPic, in the layer order held by the two Z-order tables.
Imports System.Threading

Public Class EventPrevForm

    '//*** メンバー変数宣言 ***//
    Dim CharIndex As Short
    Dim ps As ProjectSetting
    Dim ms As MciSound
    Dim md_MsgWnd As MsgDraw

    ''' <summary>
    ''' Index of the next ExeEventScript line to execute; it persists between ScriptProcessing calls
    ''' so that a click resumes where the script paused.
    ''' </summary>
    Dim LinePointer As Integer
    ''' <summary>
    ''' True once the event has ended or been aborted on purpose; FormClosing skips its confirmation
    ''' prompt only while this is True.
    ''' </summary>
    Dim EventExitFlag As Boolean
    Dim MsgWndDrawFlag As Boolean
    Dim FaceFlag As Boolean
    ''' <summary>
    ''' Set when a click wait sits right before a closing "&lt;/label " line, so ScriptProcessing
    ''' returns quietly and the next click runs into the end of the event.
    ''' </summary>
    Dim WaitToExitFlag As Boolean
    Public StandPic() As PictureBox
    ''' <summary>
    ''' Layer rank of each standing picture, indexed by slot (0 center, 1 left, 2 right); rank 2 is
    ''' drawn on top, and the three ranks stay a permutation of 0 to 2.
    ''' </summary>
    Dim TempStandPic_ZOrder(2) As Integer
    ''' <summary>
    ''' Inverse of TempStandPic_ZOrder: the slot index to draw at each layer, from layer 0 (bottom)
    ''' to layer 2 (top).
    ''' </summary>
    Dim StandPic_ZOrder(2) As Integer
    ''' <summary>
    ''' True while a slot shows a picture; a slot that goes from False to True is raised to the top
    ''' layer.
    ''' </summary>
    Dim StandPicFlag(2) As Boolean
    Dim ExeLabelName As String
    Dim EventBGM As String


    ''' <summary>
    ''' One row per choice; column 0 holds the text shown, and column 1 holds the label name to jump
    ''' to when that choice is clicked.
    ''' </summary>
    Dim SelectStr(,) As String
    Dim SelectStrSize() As Size
    Dim SelectStrPoint() As Point
    ''' <summary>
    ''' Index of the highlighted choice, set by mouse hover and used as the SelectStr row when the
    ''' choice is confirmed.
    ''' </summary>
    Dim ChoiceSelectNo As Short
    Dim SelectFlag As Boolean
    ''' <summary>
    ''' Counts down from 3 on each SelectEffectTimer tick to flash the highlight; a negative value
    ''' means the flashing is done and the jump should happen.
    ''' </summary>
    Dim BlinkCount As Short
    Dim Blink As Boolean
    Dim MC_RectColor As Color
    '//*** メンバー変数宣言ここまで ***//
    Public Sub New(ByVal _CharIndex As Short, ByVal _ExeLabelName As String, ByVal _ps As ProjectSetting)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '//*** 初期化処理 ***//
        CharIndex = _CharIndex
        ' Label whose contents are executed; the script is searched for the line "<label " & this
        ' & ">".
        ExeLabelName = _ExeLabelName
        ps = _ps
    End Sub

    ''' <summary>
    ''' Lays out the preview to match the main editor's controls and project resolution, loads and
    ''' splits the script, finds the start label, and runs the first stretch of commands. On failure
    ''' it shows an error and closes.
    ''' </summary>
    Private Sub EventPrevForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'タイトル反映
        If ps.TittleText <> "" Then Me.Text = ps.TittleText

        'アイコン反映
        If ps.IconImg <> "Nothing" And My.Computer.FileSystem.FileExists(ps.IconImg) = True Then
            'アイコンファイル読み込み（読み込み失敗時エラー表示）
            Try
                ' The icon is applied only when the setting is not the literal "Nothing" and the
                ' file exists; an unreadable icon is reported and the default icon is kept.
                Me.Icon = New System.Drawing.Icon(ps.IconImg)
            Catch ex As Exception
                MessageBox.Show(MainForm.GetFileName(ps.IconImg, True) & " はアイコンとして使用できるピクチャではありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        EventExitFlag = False
        MsgWndDrawFlag = True
        ' The face picture is used only when the option flag is off; every later face command and
        ' visibility toggle checks FaceFlag.
        FaceFlag = Not ps.MC_OptCheck1
        WaitToExitFlag = False
        SelectFlag = False
        EventBGM = "Nothing"

        ' Array order fixes the slot numbers the script uses: 0 center, 1 left, 2 right.
        StandPic = New PictureBox() {CenterStandPic, LeftStandPic, RightStandPic}

        '//*** MsgDraw初期化処理 ***//
        Dim MainFrm As MainForm = MainForm
        ' The message window draws text through MsgDraw, using the main form's frame picture as
        ' its backdrop.
        md_MsgWnd = New MsgDraw(MsgWndPic, MainForm.MC_FramePic)

        'オブジェクト初期化処理



        Me.Size = New Size(ps.Resol_Width + 6, ps.Resol_Height + 27)
        FacePic.Location = New Point(MainFrm.MC_FacePic.Left, MainFrm.MC_FacePic.Top)
        FacePic.Size = New Size(MainFrm.MC_FacePic.Width, MainFrm.MC_FacePic.Height)

        ' Slots are centered at 1/2, 1/4 and 3/4 of the width and stand on the bottom edge; for
        ' example, with width 800 and picture width 400, x is 200, 0 and 400.
        StandPic(0).Location = New Point(ps.Resol_Width / 2 - ps.StandImgWidth / 2, ps.Resol_Height - ps.StandImgHeight)
        StandPic(1).Location = New Point(ps.Resol_Width / 2 / 2 - ps.StandImgWidth / 2, StandPic(0).Location.Y)
        StandPic(2).Location = New Point(ps.Resol_Width / 2 + ps.Resol_Width / 2 / 2 - ps.StandImgWidth / 2, StandPic(0).Location.Y)
        For i As Integer = 0 To 2
            StandPic(i).Size = New Size(ps.StandImgWidth, ps.StandImgHeight)
        Next
        MsgWndPic.Location = New Point(MainFrm.MC_MsgWndPic.Left, MainFrm.MC_MsgWndPic.Top)
        MsgWndPic.Size = New Size(MainFrm.MC_MsgWndPic.Width, MainFrm.MC_MsgWndPic.Height)
        MsgWndPic.BackColor = MainFrm.MC_MsgWndPic.BackColor

        Dim FontSize As Integer
        ' Font size and text margin step with the resolution height: 480 gives 10/12, 600 gives
        ' 13/15, and any other height gives 16/19.
        If ps.Resol_Height = 480 Then
            FontSize = 10
            md_MsgWnd.MW_Margin = 12
        ElseIf ps.Resol_Height = 600 Then
            FontSize = 13
            md_MsgWnd.MW_Margin = 15
        Else
            FontSize = 16
            md_MsgWnd.MW_Margin = 19
        End If
        md_MsgWnd.fnt = New Font("MS UI Gothic", FontSize, CType(ps.MC_FontStyle, System.Drawing.FontStyle))
        md_MsgWnd.FontColor = Color.FromArgb(ps.MC_FontColorA, ps.MC_FontColorR, ps.MC_FontColorG, ps.MC_FontColorB)
        md_MsgWnd.ShadowOpt = ps.MC_ShadowOpt
        md_MsgWnd.ShadowColor = Color.FromArgb(ps.MC_ShadowColorA, ps.MC_ShadowColorR, ps.MC_ShadowColorG, ps.MC_ShadowColorB)
        MC_RectColor = Color.FromArgb(ps.MC_RectColorA, ps.MC_RectColorR, ps.MC_RectColorG, ps.MC_RectColorB)

        ' Starts with an empty message window before any text command runs.
        md_MsgWnd.DrawMsgStr("")

        'スクリプトから各行を抽出し配列へ格納
        Dim Script As String = ""
        ' The script is chosen by the display text of the selected item in the character's event
        ' list; if no case matches, Script stays empty and the label check below reports an error.
        Select Case CStr(MainForm.EventList(CharIndex).Items(MainForm.EventList(CharIndex).SelectedIndex))
            Case "オープニング"
                Script = ps.OpeningScript(CharIndex)
            Case "イベント1"
                Script = ps.EventScript1(CharIndex)
            Case "イベント2"
                Script = ps.EventScript2(CharIndex)
            Case "イベント3"
                Script = ps.EventScript3(CharIndex)
            Case "イベント4"
                Script = ps.EventScript4(CharIndex)
            Case "イベント5"
                Script = ps.EventScript5(CharIndex)
            Case "サブエンディング"
                Script = ps.SubEndingScript(CharIndex)
            Case "エンディング"
                Script = ps.EndingScript(CharIndex)
            Case "イベント6"
                Script = ps.EventScript6(CharIndex)
            Case "イベント7"
                Script = ps.EventScript7(CharIndex)
            Case "イベント8"
                Script = ps.EventScript8(CharIndex)
            Case "イベント9"
                Script = ps.EventScript9(CharIndex)
            Case "イベント10"
                Script = ps.EventScript10(CharIndex)
            Case "ゲームオーバー"
                Script = ps.GameOverScript(CharIndex)
        End Select
        Dim CompleteFlag As Boolean = False
        Dim ExeEventScriptIndex As Integer
        ExeEventScript.Items.Clear()

        ' Splits on "$$" delimiters; only text followed by "$$" becomes a line. For example,
        ' "a$$b$$c" yields "a" and "b", and the trailing "c" is not added.
        While Not CompleteFlag
            ExeEventScriptIndex = Script.IndexOf("$$")
            If ExeEventScriptIndex > -1 Then
                ExeEventScript.Items.Add(Script.Remove(ExeEventScriptIndex))
                Script = Script.Substring(ExeEventScriptIndex + 2)
            ElseIf ExeEventScriptIndex = -1 Then
                CompleteFlag = True
            End If
        End While
        '//*** MsgDraw初期化処理ここまで ***//


        'オブジェクト初期化処理ここまで
        MainFrm = Nothing

        '//*** コンポーネント初期化処理 ***//
        If FaceFlag Then
            FacePic.Visible = True
        Else
            FacePic.Visible = False
        End If

        ' Resets every slot to its own layer (slot i at rank i), with nothing shown and a blank
        ' image.
        For i As Integer = 0 To 2
            TempStandPic_ZOrder(i) = i
            StandPic_ZOrder(i) = i
            StandPicFlag(i) = False
            PictureBoxImgFormat(StandPic(i))
        Next
        ' TempMainPic holds the current background alone so that standing pictures can be
        ' recomposited over it at any time.
        PictureBoxImgFormat(TempMainPic)

        ' Parenting the face and message window to MainPic keeps them drawn above the composited
        ' scene.
        MainPic.Controls.Add(Me.FacePic)
        MainPic.Controls.Add(Me.MsgWndPic)
        '//*** コンポーネント初期化処理ここまで ***//

        ms = New MciSound(ps)

        '//*** エラーチェック ***//
        Dim LabelNameError As Boolean = (ExeEventScript.Items.Count = 0)
        ' Execution starts on the line after the matching label tag. The error flag is set when
        ' the list is empty, or when the last line is reached without a match.
        For i As Integer = 0 To ExeEventScript.Items.Count - 1
            If "<label " & ExeLabelName & ">" = CStr(ExeEventScript.Items(i)) Then
                LinePointer = i + 1
                Exit For
            ElseIf i = ExeEventScript.Items.Count - 1 Then
                LabelNameError = True
            End If
        Next
        If LabelNameError = False Then
            ScriptProcessing()
        Else
            MessageBox.Show("ラベル（" & ExeLabelName & ") が存在しないため、イベントを実行出来ません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("プレビュー終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            EventExitFlag = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Replaces the control's image with a new bitmap of the control's size. The Graphics object is
    ''' created and disposed without drawing, so the slot is left blank.
    ''' </summary>
    Private Sub PictureBoxImgFormat(ByVal p As PictureBox)
        p.Refresh()
        p.Image = New Bitmap(p.Width, p.Height)
        Dim g As Graphics = Graphics.FromImage(p.Image)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Draws p1's image, scaled, onto a fresh bitmap sized to p2; used to keep a separate copy of
    ''' the background.
    ''' </summary>
    Private Sub ImageCopy(ByVal p1 As PictureBox, ByVal p2 As PictureBox)  
        p2.Refresh()
        p2.Image = New Bitmap(p2.Width, p2.Height)
        Dim g As Graphics = Graphics.FromImage(p2.Image)
        g.DrawImage(p1.Image, 0, 0, p2.Width, p2.Height)
        g.Dispose()

    End Sub
    ''' <summary>
    ''' Unless the event ended by itself, asks before closing. OK stops sound and both timers, while
    ''' Cancel keeps the preview open.
    ''' </summary>
    Private Sub EventPrevForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If EventExitFlag = False Then
            Dim r As System.Windows.Forms.DialogResult = MessageBox.Show("プレビューを中断しますか？", "中断", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If r = DialogResult.OK Then
                ms.BGM_Stop()
                ms.Voice_Stop()
                md_MsgWnd.DrawMsgTimer.Enabled = False
                SelectEffectTimer.Enabled = False
            ElseIf r = DialogResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Escape goes through Close, so the same confirmation in FormClosing applies.
    ''' </summary>
    Private Sub EventPrevForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs script lines from LinePointer until one needs user input or the event ends. Each line
    ''' is split at its first "//" into a command and an argument. A line without "//", such as the
    ''' closing label tag, ends the event.
    ''' </summary>
    Private Sub ScriptProcessing()
        While LinePointer < ExeEventScript.Items.Count
            Dim ScriptItem As String = ExeEventScript.Items(LinePointer)


            'コメント削除
            Dim CommentIndex As Integer = ScriptItem.IndexOf("//")
            If CommentIndex > -1 Then
                Dim DrawCommand As String = ScriptItem.Remove(CommentIndex)
                Dim DrawFile As String = ScriptItem.Substring(CommentIndex + 2)
                '//************************   各イベントコマンド記述開始   ************************//
                Select Case DrawCommand
                    Case "【グラフィック表示】"
                        ' The new background goes into MainPic and is also copied to TempMainPic,
                        ' and the standing pictures are then recomposited over it.
                        PictureDraw.PrevLoadPicture(MainPic, DrawFile)
                        ImageCopy(MainPic, TempMainPic)
                        ReDrawStandPic()
                    Case "【COMフェイス表示】"
                        If FaceFlag Then PictureDraw.PrevLoadPicture(FacePic, DrawFile)
                    Case "【テキスト表示】"
                        md_MsgWnd.DrawMsgChar(DrawFile)
                    Case "【BGM再生】"
                        ' A request for the track already playing is ignored, so the music
                        ' restarts only when the file changes.
                        If ms.BGMPlaying = True And EventBGM = DrawFile Then Exit Select
                        EventBGM = DrawFile
                        ms.BGM_Play(DrawFile, True)
                        Exit Select
                    Case "【音声再生】"
                        ms.Voice_Play(DrawFile)
                        Exit Select
                    Case "【クリック待ち】"
                        ' Looks one line ahead. If the next line starts with "</label ", the click
                        ' wait is the event's last step, and the following click ends the preview.
                        LinePointer = LinePointer + 1
                        CommentIndex = CStr(ExeEventScript.Items(LinePointer)).IndexOf("</label ")
                        If CommentIndex = 0 Then
                            WaitToExitFlag = True
                        End If
                        'テスト実行ではスクリプト終端にクリック待ちがあった場合、同ラベルへ戻る処理は行わない
                        Exit While
                    Case "【立ち絵表示】"
                        DrawStandPic(DrawFile)
                    Case "【立ち絵削除】"
                        ' The argument is the slot number to clear; CType converts it, so a
                        ' non-numeric argument throws.
                        DeleteStandPic(CType(DrawFile, Integer))
                    Case "【選択肢表示】"
                        ' Counts choices by their ">,<""" separators; for example, two separators
                        ' give three choices.
                        Dim SelectCount As Integer = 0
                        Dim SelectCountFlag As Boolean = False
                        Dim TempSelectStr As String = DrawFile
                        While SelectCountFlag = False
                            CommentIndex = TempSelectStr.IndexOf(">,<""")
                            If CommentIndex > -1 Then
                                SelectCount = SelectCount + 1
                                TempSelectStr = TempSelectStr.Substring(CommentIndex + 4)
                            Else
                                SelectCount = SelectCount + 1
                                SelectCountFlag = True
                            End If
                        End While

                        ReDim SelectStr(SelectCount - 1, 1)
                        ' Strips the leading <" and the trailing > so that only text":label pairs
                        ' separated by >,<" remain; for example, <"Yes":a>,<"No":b> gives the rows
                        ' (Yes, a) and (No, b).
                        DrawFile = DrawFile.Substring(2)
                        DrawFile = DrawFile.Remove(DrawFile.Length - 1)

                        For i As Integer = 0 To SelectCount - 1
                            CommentIndex = DrawFile.IndexOf(">,<""")
                            If CommentIndex > -1 Then
                                TempSelectStr = DrawFile.Remove(CommentIndex)
                                DrawFile = DrawFile.Substring(CommentIndex + 4)

                                CommentIndex = TempSelectStr.IndexOf(""":")

                                SelectStr(i, 0) = TempSelectStr.Remove(CommentIndex)
                                SelectStr(i, 1) = TempSelectStr.Substring(CommentIndex + 2)

                            Else
                                CommentIndex = DrawFile.IndexOf(""":")
                                SelectStr(i, 0) = DrawFile.Remove(CommentIndex)
                                SelectStr(i, 1) = DrawFile.Substring(CommentIndex + 2)
                            End If
                        Next
                        ' Stops any voice, enters choice mode with the first option highlighted,
                        ' and pauses the script until a choice is clicked.
                        ms.Voice_Stop()
                        SelectFlag = True
                        ChoiceSelectNo = 0
                        Blink = True
                        DrawSelectStr()
                        Exit While
                End Select
                '************************   各イベントコマンド記述終了   ************************//

                LinePointer = LinePointer + 1
            Else
                EventExitFlag = True
                Exit While
            End If
        End While
        ' A pause before a closing label only clears the flag; the event ends on the next click.
        ' Otherwise, reaching the end stops audio, reports completion, and closes.
        If WaitToExitFlag = True Then
            WaitToExitFlag = False
        ElseIf EventExitFlag = True And WaitToExitFlag = False Then
            ms.BGM_Stop()
            ms.Voice_Stop()
            MessageBox.Show("プレビュー終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Argument format is "file,slot", split at the last comma; for example, "a.png,1" loads a.png
    ''' into the left slot. A slot that was empty is raised to the top layer before drawing.
    ''' </summary>
    Private Sub DrawStandPic(ByVal FilePath As String)
        Dim CommaIndex As Integer = FilePath.LastIndexOf(",")
        Dim StandPos As Integer = CType(FilePath.Substring(CommaIndex + 1), Integer)
        FilePath = FilePath.Remove(CommaIndex)
        If CommaIndex > -1 Then
            If StandPicFlag(StandPos) = False Then
                ChangeStand_ZOrder(StandPos)
            End If
            StandPicFlag(StandPos) = True
            PictureDraw.PrevLoadPicture(StandPic(StandPos), FilePath)
            ReDrawStandPic()
        End If
    End Sub

    ''' <summary>
    ''' Raises one slot to the top layer and rebuilds the draw-order table. For example, with ranks
    ''' [0,1,2], raising slot 0 gives [2,0,1], so the draw order becomes slots 1, 2, 0.
    ''' </summary>
    Private Sub ChangeStand_ZOrder(ByVal StandPos As Integer)

        'タイムテーブル作成開始  
        'Zオーダー順へソートされたpictureboxのインデックス値を
        'TempStandPic_ZOrder（一時的描画用テーブル)へ格納
        If TempStandPic_ZOrder(StandPos) < 2 Then
            'テーブルのトップ以外を描画最下層へ変更する処理
            For i As Integer = 0 To 2
                If i = StandPos Then
                    TempStandPic_ZOrder(i) = 2
                Else
                    If TempStandPic_ZOrder(i) > 0 Then
                        TempStandPic_ZOrder(i) = TempStandPic_ZOrder(i) - 1
                    End If
                End If
            Next
        End If


        ' Inverts rank-by-slot into slot-by-layer so that ReDrawStandPic can iterate layers from
        ' bottom to top.
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                If TempStandPic_ZOrder(j) = i Then
                    StandPic_ZOrder(i) = j
                    Exit For
                End If
            Next
        Next
        'タイムテーブル作成終了

    End Sub


    ''' <summary>
    ''' Blanks the slot but keeps its layer rank; it is raised again when something is next shown
    ''' there.
    ''' </summary>
    Private Sub DeleteStandPic(ByVal StandPos As Integer)
        StandPicFlag(StandPos) = False
        PictureBoxImgFormat(StandPic(StandPos))
        ReDrawStandPic()
    End Sub

    ''' <summary>
    ''' Rebuilds MainPic from the stored background plus all three slots in layer order, so later
    ''' slots cover earlier ones. Blank slots contribute nothing visible.
    ''' </summary>
    Private Sub ReDrawStandPic()
        With MainPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            Dim g As Graphics = Graphics.FromImage(.Image)
            g.DrawImage(TempMainPic.Image, 0, 0, .Width, .Height)
            For i As Integer = 0 To 2
                With StandPic(StandPic_ZOrder(i))
                    g.DrawImage(StandPic(StandPic_ZOrder(i)).Image, .Left, .Top, .Width, .Height)
                End With
            Next
            g.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Shortens s one character at a time until it fits the width, then drops one more character
    ''' and appends an ellipsis. Text that already fits is returned unchanged, and a string cut down
    ''' to one character becomes just the ellipsis.
    ''' </summary>
    Private Function ModificationStr(ByVal g As Graphics, ByVal fnt As Font, ByVal s As String, ByVal DrawSize_Width As Integer) As String
        Dim Size As Size = TextRenderer.MeasureText(g, s, fnt, Nothing, TextFormatFlags.NoPrefix)
        Dim i As Integer = s.Length - 1
        Dim OmissionFlag As Boolean = False
        While Size.Width > DrawSize_Width
            OmissionFlag = True
            If i <= 0 Then
                Exit While
            End If
            s = s.Remove(i)
            Size = TextRenderer.MeasureText(g, s, fnt, Nothing, TextFormatFlags.NoPrefix)
            i = s.Length - 1
        End While
        If OmissionFlag Then
            s = s.Remove(i) & ("…")
        End If
        Return s
    End Function


    ''' <summary>
    ''' Draws only the shadow pass; callers pass a point offset by one pixel and then draw the main
    ''' text at the original point.
    ''' </summary>
    Private Sub DrawShadowText(ByVal g As Graphics, ByVal s As String, ByVal fnt As Font, ByVal DrawPoint As Point, ByVal ShadowOpt As Boolean, ByVal ShadowColor As Color)
        If ShadowOpt Then
            TextRenderer.DrawText(g, s, fnt, DrawPoint, ShadowColor, TextFormatFlags.NoPrefix)
        End If
    End Sub

    ''' <summary>
    ''' While a choice is pending and not yet confirmed, hovering over a choice's rectangle (edges
    ''' included) highlights it. Only one to three choices are hit-tested.
    ''' </summary>
    Private Sub MsgWndPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgWndPic.MouseMove
        If SelectFlag = True And SelectEffectTimer.Enabled = False Then

            Dim CurPos As Point = MsgWndPic.PointToClient(System.Windows.Forms.Cursor.Position)
            Select Case SelectStr.GetLength(0)
                Case 1
                    If CurPos.X >= SelectStrPoint(0).X And CurPos.X <= SelectStrPoint(0).X + SelectStrSize(0).Width And CurPos.Y >= SelectStrPoint(0).Y And CurPos.Y <= SelectStrPoint(0).Y + SelectStrSize(0).Height Then
                        ChoiceSelectNo = 0
                        DrawSelectStrRect()
                    End If
                Case 2
                    If CurPos.X >= SelectStrPoint(0).X And CurPos.X <= SelectStrPoint(0).X + SelectStrSize(0).Width And CurPos.Y >= SelectStrPoint(0).Y And CurPos.Y <= SelectStrPoint(0).Y + SelectStrSize(0).Height Then
                        ChoiceSelectNo = 0
                        DrawSelectStrRect()
                    ElseIf CurPos.X >= SelectStrPoint(1).X And CurPos.X <= SelectStrPoint(1).X + SelectStrSize(1).Width And CurPos.Y >= SelectStrPoint(1).Y And CurPos.Y <= SelectStrPoint(1).Y + SelectStrSize(1).Height Then
                        ChoiceSelectNo = 1
                        DrawSelectStrRect()
                    End If
                Case 3
                    If CurPos.X >= SelectStrPoint(0).X And CurPos.X <= SelectStrPoint(0).X + SelectStrSize(0).Width And CurPos.Y >= SelectStrPoint(0).Y And CurPos.Y <= SelectStrPoint(0).Y + SelectStrSize(0).Height Then
                        ChoiceSelectNo = 0
                        DrawSelectStrRect()
                    ElseIf CurPos.X >= SelectStrPoint(1).X And CurPos.X <= SelectStrPoint(1).X + SelectStrSize(1).Width And CurPos.Y >= SelectStrPoint(1).Y And CurPos.Y <= SelectStrPoint(1).Y + SelectStrSize(1).Height Then
                        ChoiceSelectNo = 1
                        DrawSelectStrRect()
                    ElseIf CurPos.X >= SelectStrPoint(2).X And CurPos.X <= SelectStrPoint(2).X + SelectStrSize(2).Width And CurPos.Y >= SelectStrPoint(2).Y And CurPos.Y <= SelectStrPoint(2).Y + SelectStrSize(2).Height Then
                        ChoiceSelectNo = 2
                        DrawSelectStrRect()
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Redraws the whole message window: the frame image, the highlight rectangle behind the
    ''' selected choice when Blink is on, then each choice's text with its shadow. The previous
    ''' image is disposed.
    ''' </summary>
    Private Sub DrawSelectStrRect()
        With MsgWndPic
            .Refresh()
            Dim OldImage As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If OldImage IsNot Nothing Then OldImage.Dispose()
            Dim g As Graphics = Graphics.FromImage(.Image)
            g.DrawImage(MainForm.MC_FramePic.Image, 0, 0, .Width, .Height)
            For i As Integer = 0 To SelectStr.GetLength(0) - 1
                If ChoiceSelectNo = i And Blink = True Then
                    Using RectBrush As New System.Drawing.SolidBrush(MC_RectColor)
                        g.FillRectangle(RectBrush, SelectStrPoint(i).X, SelectStrPoint(i).Y, SelectStrSize(i).Width, SelectStrSize(i).Height)
                    End Using

                End If
                DrawShadowText(g, SelectStr(i, 0), md_MsgWnd.fnt, New Point(SelectStrPoint(i).X + 1, SelectStrPoint(i).Y + 1), md_MsgWnd.ShadowOpt, md_MsgWnd.ShadowColor)

                TextRenderer.DrawText(g, SelectStr(i, 0), md_MsgWnd.fnt, SelectStrPoint(i), md_MsgWnd.FontColor, TextFormatFlags.NoPrefix)
            Next
            g.Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Ticks 3 to 0 flash the highlight off, on, off, on. The next tick stops the timer, looks up
    ''' the chosen label, waits half a second, clears the text, and resumes the script after that
    ''' label.
    ''' </summary>
    Private Sub SelectEffectTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectEffectTimer.Tick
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
            DrawSelectStrRect()
            BlinkCount = BlinkCount - 1
        Else
            SelectEffectTimer.Enabled = False
            SelectFlag = False
            For i As Integer = 0 To ExeEventScript.Items.Count - 1
                ' If the target label is missing, the preview reports the error and closes.
                If "<label " & SelectStr(ChoiceSelectNo, 1) & ">" = CStr(ExeEventScript.Items(i)) Then
                    Threading.Thread.Sleep(500)
                    md_MsgWnd.DrawMsgStr("")
                    LinePointer = i + 1
                    ScriptProcessing()
                    Exit For
                ElseIf i = ExeEventScript.Items.Count - 1 Then
                    MessageBox.Show("ラベル（" & SelectStr(ChoiceSelectNo, 1) & ") が存在しないため、イベントを実行出来ません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ms.BGM_Stop()
                    ms.Voice_Stop()
                    MessageBox.Show("プレビュー終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    EventExitFlag = True
                    Me.Close()
                End If
            Next

        End If
    End Sub
    ''' <summary>
    ''' During a choice, a left click confirms the hovered option and starts the flash, and clicks
    ''' are ignored while it runs. Otherwise, a click skips the text animation if one is running, or
    ''' else stops the voice and continues the script.
    ''' </summary>
    Private Sub MsgWndPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgWndPic.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then   '左クリック
            If SelectFlag = True Then
                If SelectEffectTimer.Enabled = False Then
                    ms.SE_Play(ps.ClickSE)
                    BlinkCount = 3
                    SelectEffectTimer.Enabled = True
                End If
                Exit Sub
            End If
            If md_MsgWnd.MW_Drawing = True Then
                md_MsgWnd.MW_Cancel = True
            Else
                ms.Voice_Stop()
                ScriptProcessing()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A left click on the scene toggles the message window and face on or off, for example to view
    ''' the full picture.
    ''' </summary>
    Private Sub MainPic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainPic.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then   '左クリック
            If MsgWndDrawFlag = True Then
                MsgWndDraw(False)
            Else
                MsgWndDraw(True)
            End If
        End If
    End Sub


    ''' <summary>
    ''' The face visibility follows the window only when faces are enabled, so a disabled face stays
    ''' hidden.
    ''' </summary>
    Private Sub MsgWndDraw(ByVal DrawFlag As Boolean)
        MsgWndPic.Visible = DrawFlag
        If FaceFlag = True Then
            FacePic.Visible = DrawFlag
        End If
        MsgWndDrawFlag = DrawFlag
    End Sub

    ''' <summary>
    ''' Each tick overwrites the title, replacing the project title set on load, with the available
    ''' physical and virtual memory.
    ''' </summary>
    Private Sub ResourceCheckTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResourceCheckTimer.Tick
        Me.Text = "物理メモリ：" & My.Computer.Info.AvailablePhysicalMemory & ", 仮想メモリ：" & My.Computer.Info.AvailableVirtualMemory
    End Sub
End Class
