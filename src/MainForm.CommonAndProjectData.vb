' Holds the form's shared state and helpers: the flags that hold back redraws, the dialog hooks
' tests replace, file-name and file-dialog helpers, preview drawing, the wiring of handlers for
' control arrays, and the project data. ProjectDataResetting builds a fresh ps. InterfaceSetting
' copies ps into every control with IfSettingFlag set, so the handlers store values without
' redrawing, and then redraws once; after that the handlers write each user change back into ps.
' Files are picked through FileOpen, which remembers the folder and filter index in aps.
' GetProjectData serialises ps to XML, and CheckFileUpdating compares that text with DefaultData
' to mark unsaved changes.
Imports System.IO
Imports System.Xml.Serialization

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Released by Dispose when the form is disposed explicitly.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    '設定値をコントロールへ書き込み中かどうか
    Private IfSettingFlag As Boolean
    '解像度変更によるサイズ変更中かどうか
    Private ScrSizeSettingFlag As Boolean
    'キャラ選択ボタンの描画順(重なり順からキャラ番号への対応)
    Private CS_TempZOrder() As Integer = {0, 1, 2}
    'プレビュー用メッセージのフォント
    Private _FontFamily As String = "MS UI Gothic"

    ''' <summary>
    ''' Each filter is a list of description|pattern pairs: the first pair lists the usual types and
    ''' the second allows any file. OpenFileDialog counts FilterIndex from 1, and the last choice is
    ''' kept per kind in aps.
    ''' </summary>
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
        ' Finally makes sure the base Form is disposed even if releasing components throws.
        Try
            ' components is released only on an explicit Dispose and only when it was created.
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
            ' The size follows the screen height alone: 480 gives 10, 600 gives 13, and any other
            ' height, such as 720, gives 16.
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
        ' The name starts after the later of the last "\" and the last "/"; with neither both give
        ' -1 and the whole string is kept. For example, "C:\snd/a.b.wav" gives "a.b.wav", and ""
        ' gives "".
        Dim Name As String = FilePath.Substring(Math.Max(FilePath.LastIndexOf("\"), FilePath.LastIndexOf("/")) + 1)
        ' Only the last dot counts and a dot at the very start is kept, so "a.b.wav" becomes "a.b"
        ' while ".wav" stays ".wav".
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
        ' A Bitmap needs a width and a height of at least 1, so a box of zero size still gets a
        ' 1x1 image instead of an exception.
        p2.Image = New Bitmap(Math.Max(p2.Width, 1), Math.Max(p2.Height, 1))
        Dim g As Graphics = Graphics.FromImage(p2.Image)
        ' The source is stretched to p2's size, not cropped. Without a source image p2 is left
        ' with a fresh empty bitmap, which clears the old preview.
        If p1.Image IsNot Nothing Then g.DrawImage(p1.Image, 0, 0, p2.Width, p2.Height)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a file dialog with the filter and its remembered index; on OK the box shows the file
    ''' name and the new path is returned, on Cancel the current path.
    ''' </summary>
    Private Function FileOpen(ByVal Txt As TextBox, ByVal FilePath As String, ByVal Filter As String, ByRef FilterIndex As Integer) As String
        ' The dialog starts in the folder of the last pick, kept in aps and shared by image and
        ' sound picks.
        Dim d As New OpenFileDialog With {.Filter = Filter, .FilterIndex = FilterIndex, .InitialDirectory = aps.CurrentRefFolderPath}
        ' On Cancel nothing is written back: the filter index, the folder and the text box stay as
        ' they were.
        If ShowDialogFunc(d) <> DialogResult.OK Then Return FilePath
        ' FilterIndex is ByRef, so the filter chosen last, such as all files (index 2), goes back
        ' into the aps field the caller passed and is used the next time.
        FilterIndex = d.FilterIndex
        aps.CurrentRefFolderPath = Path.GetDirectoryName(d.FileName)
        ' The box shows only the file name with its extension, while the full path is returned for
        ' ps.
        Txt.Text = GetFileName(d.FileName, True)
        Return d.FileName
    End Function

    Private Function ImgFileOpen(ByVal Txt As TextBox, ByVal FilePath As String) As String
        ' Images and sounds keep separate filter indexes in aps, so choosing all files for one
        ' leaves the other unchanged.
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
        ' On Cancel the old path comes back and is loaded and drawn again, so DrawPic still
        ' matches the stored path.
        FilePath = ImgFileOpen(Txt, FilePath)
        PicLoad(TempPic, FilePath, BorderFlag)
        ImageCopy(TempPic, DrawPic)
        Return FilePath
    End Function

    Private Sub PicLoad(ByVal TempPic As PictureBox, ByVal FilePath As String, ByVal BorderFlag As Boolean)
        ' PrevLoadPicture reports whether an image was loaded into TempPic. With BorderFlag a box
        ' left without an image gets a single-line frame, so an empty button area stays visible,
        ' and a loaded image drops the frame.
        Dim Loaded As Boolean = PictureDraw.PrevLoadPicture(TempPic, FilePath)
        If BorderFlag Then
            TempPic.BorderStyle = If(Loaded, BorderStyle.None, BorderStyle.FixedSingle)
        End If
    End Sub
#End Region

#Region "プレビュー描画"
    ''' <summary>
    ''' Writes the life count into p: the player's count after its sign, the computer's before it,
    ''' right-aligned, in the life font style (a FontStyle, as the game preview reads it).
    ''' </summary>
    Private Sub DrawLifeCount(ByVal p As PictureBox, ByVal s As String)
        ' Refresh and the new bitmap replace any earlier count, so the picture holds only the
        ' latest text.
        p.Refresh()
        p.Image = New Bitmap(Math.Max(p.Width, 1), Math.Max(p.Height, 1))
        Dim g As Graphics = Graphics.FromImage(p.Image)
        Dim fnt As New Font(_FontFamily, _FontSize, CType(ps.LifeFontStyle, FontStyle))
        Dim DeltaX As Integer = 0
        ' Only boxes whose name contains "CLifeCountPic" are right-aligned; the player's boxes
        ' start at the left edge.
        If p.Name.IndexOf("CLifeCountPic") > -1 Then
            ' DeltaX is the room left of the text: a 60-pixel box with 40-pixel text starts it at
            ' 20, and text wider than the box starts at 0.
            DeltaX = Math.Max(p.Width - TextRenderer.MeasureText(g, s, fnt, New Size, TextFormatFlags.NoPrefix).Width, 0)
        End If
        ' The grey copy, one pixel down and right and drawn before the white one, gives the count
        ' a shadow. NoPrefix keeps "&" from being read as an access-key mark in both measuring and
        ' drawing.
        TextRenderer.DrawText(g, s, fnt, New Point(DeltaX + 1, 1), Color.Gray, TextFormatFlags.NoPrefix)
        TextRenderer.DrawText(g, s, fnt, New Point(DeltaX, 0), Color.White, TextFormatFlags.NoPrefix)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the life pictures the life option asks for: with option 0 one picture (life image 1)
    ''' and its count, with option 1 one picture a life up to the count (six at the most), sized by
    ''' LifeImgSize and placed as the game places them (MC_LifePicSetting). The common design page
    ''' shows character 1's counts without images.
    ''' </summary>
    Private Sub LifeCtrlResetting()
        ' The common page passes False where the per-character rows pass that character's
        ' P_OptCheck or C_OptCheck; the last argument is True only for the computer's side.
        MC_LifePicSetting({MC_PLifePic0, MC_PLifePic1, MC_PLifePic2, MC_PLifePic3, MC_PLifePic4, MC_PLifePic5}, Nothing, ps.P_LifeCount(0), False, MC_PLifePic, False)
        MC_LifePicSetting({MC_CLifePic0, MC_CLifePic1, MC_CLifePic2, MC_CLifePic3, MC_CLifePic4, MC_CLifePic5}, Nothing, ps.C_LifeCount(0), False, MC_CLifePic, True)
        ' The count pictures show only with life option 0, where a single picture stands for all
        ' lives.
        MC_PLifeCountPic.Visible = (ps.LifeOpt = 0)
        MC_CLifeCountPic.Visible = (ps.LifeOpt = 0)
        ' The sign sits on the inner side: "×3" for the player and "3×" for the computer, whose
        ' box DrawLifeCount right-aligns.
        DrawLifeCount(MC_PLifeCountPic, "×" & CStr(ps.P_LifeCount(0)))
        DrawLifeCount(MC_CLifeCountPic, CStr(ps.C_LifeCount(0)) & "×")
        For i As Integer = 0 To 2
            ' Each character has its own six life pictures and six loaded source pictures, passed
            ' here as arrays in the same order.
            MC_LifePicSetting({P_LifePic0(i), P_LifePic1(i), P_LifePic2(i), P_LifePic3(i), P_LifePic4(i), P_LifePic5(i)},
                {TempPLifePic0(i), TempPLifePic1(i), TempPLifePic2(i), TempPLifePic3(i), TempPLifePic4(i), TempPLifePic5(i)}, ps.P_LifeCount(i), ps.P_OptCheck(i), P_LifePic(i), False)
            MC_LifePicSetting({C_LifePic0(i), C_LifePic1(i), C_LifePic2(i), C_LifePic3(i), C_LifePic4(i), C_LifePic5(i)},
                {TempCLifePic0(i), TempCLifePic1(i), TempCLifePic2(i), TempCLifePic3(i), TempCLifePic4(i), TempCLifePic5(i)}, ps.C_LifeCount(i), ps.C_OptCheck(i), C_LifePic(i), True)
            P_LifeCountPic(i).Visible = (ps.LifeOpt = 0)
            C_LifeCountPic(i).Visible = (ps.LifeOpt = 0)
            DrawLifeCount(P_LifeCountPic(i), "×" & CStr(ps.P_LifeCount(i)))
            DrawLifeCount(C_LifeCountPic(i), CStr(ps.C_LifeCount(i)) & "×")
        Next
    End Sub

    ''' <summary>
    ''' Draws the message of the character chosen by the Char1 to 3MsgPrev radios in the select
    ''' screen's message window, in its colours.
    ''' </summary>
    Private Sub DrawPrevMsg()
        ' md_CS_MsgWnd keeps its own colours and shadow setting, so they are copied from ps before
        ' every draw and any change shows at once.
        md_CS_MsgWnd.FontColor = Color.FromArgb(ps.CS_FontColorA, ps.CS_FontColorR, ps.CS_FontColorG, ps.CS_FontColorB)
        md_CS_MsgWnd.ShadowOpt = ps.CS_ShadowOpt
        md_CS_MsgWnd.ShadowColor = Color.FromArgb(ps.CS_ShadowColorA, ps.CS_ShadowColorR, ps.CS_ShadowColorG, ps.CS_ShadowColorB)
        ' The background as the build writes it: with CS_BgOptCheck, any colour but a transparent
        ' one shows at A = 150.
        CS_MsgWndPic.BackColor = Color.FromArgb(If(ps.CS_BgOptCheck And ps.CS_MsgWndBGColorA <> 0, 150, ps.CS_MsgWndBGColorA), ps.CS_MsgWndBGColorR, ps.CS_MsgWndBGColorG, ps.CS_MsgWndBGColorB)
        ' MsgPrevChar 0, and any value other than 1 or 2, draws character 1's message.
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
        ' CharIndex counts from 0, so with ps.CharCount 1 only index 0 is shown, and with 3
        ' indexes 0 to 2.
        Return CharIndex < ps.CharCount
    End Function

    ''' <summary>
    ''' Switches the voice controls of the voice tab and the select screen on or off.
    ''' </summary>
    Private Sub VoiceCtrlEnabledSetting(ByVal EnabledFlag As Boolean)
        ' All seven voice groups of every character are switched together with the select screen's
        ' voice group, whatever ps.CharCount is.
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
        For Each n As NumericUpDown In {StartBtnLeftTxt, StartBtnTopTxt, ExitBtnLeftTxt, ExitBtnTopTxt, ExtraBtnLeftTxt, ExtraBtnTopTxt, T_BtnWidthTxt, T_BtnHeightTxt}
            ' AddHandler adds a new subscription each time, so this method must run only once per
            ' form, or each change would run its handler twice. The title number boxes all share
            ' one handler.
            AddHandler n.ValueChanged, AddressOf T_BtnNumTxt_ValueChanged
        Next
        For Each t As TrackBar In {BGM_VolControl, SE_VolControl, Voice_VolControl}
            AddHandler t.ValueChanged, AddressOf VolControl_ValueChanged
        Next
        AddHandler MsgSpeedControl.ValueChanged, AddressOf MsgSpeedControl_ValueChanged
        '--- ゲーム画面 ---
        AddHandler LifeImgSizeControl.ValueChanged, AddressOf LifeImgSizeControl_ValueChanged
        AddHandler StandImgWidthTxt.ValueChanged, AddressOf StandImgWidthTxt_ValueChanged
        AddHandler StandImgHeightTxt.ValueChanged, AddressOf StandImgHeightTxt_ValueChanged
        ' Each loop joins element i of every array to one shared handler, which finds i again with
        ' CharIndexOf; every array must therefore list its controls in character order 0 to 2.
        For i As Integer = 0 To 2
            AddHandler JankenModeCmb(i).SelectedIndexChanged, AddressOf JankenModeCmb_SelectedIndexChanged
            AddHandler MainImgSetBtn(i).Click, AddressOf MainImgSetBtn_Click
            AddHandler FaceImgSetBtn(i).Click, AddressOf FaceImgSetBtn_Click
            AddHandler P_LifeCountCmb(i).SelectedIndexChanged, AddressOf P_LifeCountCmb_SelectedIndexChanged
            AddHandler C_LifeCountCmb(i).SelectedIndexChanged, AddressOf C_LifeCountCmb_SelectedIndexChanged
            AddHandler P_OptCheck(i).CheckedChanged, AddressOf P_OptCheck_CheckedChanged
            AddHandler C_OptCheck(i).CheckedChanged, AddressOf C_OptCheck_CheckedChanged
            AddHandler P_LifeImg1SetBtn(i).Click, AddressOf P_LifeImg1SetBtn_Click
            AddHandler P_LifeImg2SetBtn(i).Click, AddressOf P_LifeImg2SetBtn_Click
            AddHandler P_LifeImg3SetBtn(i).Click, AddressOf P_LifeImg3SetBtn_Click
            AddHandler P_LifeImg4SetBtn(i).Click, AddressOf P_LifeImg4SetBtn_Click
            AddHandler P_LifeImg5SetBtn(i).Click, AddressOf P_LifeImg5SetBtn_Click
            AddHandler P_LifeImg6SetBtn(i).Click, AddressOf P_LifeImg6SetBtn_Click
            AddHandler C_LifeImg1SetBtn(i).Click, AddressOf C_LifeImg1SetBtn_Click
            AddHandler C_LifeImg2SetBtn(i).Click, AddressOf C_LifeImg2SetBtn_Click
            AddHandler C_LifeImg3SetBtn(i).Click, AddressOf C_LifeImg3SetBtn_Click
            AddHandler C_LifeImg4SetBtn(i).Click, AddressOf C_LifeImg4SetBtn_Click
            AddHandler C_LifeImg5SetBtn(i).Click, AddressOf C_LifeImg5SetBtn_Click
            AddHandler C_LifeImg6SetBtn(i).Click, AddressOf C_LifeImg6SetBtn_Click
            AddHandler WaitTimeTxt(i).ValueChanged, AddressOf WaitTimeTxt_ValueChanged
            AddHandler PW_ImgSetBtn(i).Click, AddressOf PW_ImgSetBtn_Click
            AddHandler PW_FaceImgSetBtn(i).Click, AddressOf PW_FaceImgSetBtn_Click
            AddHandler CW_ImgSetBtn(i).Click, AddressOf CW_ImgSetBtn_Click
            AddHandler CW_FaceImgSetBtn(i).Click, AddressOf CW_FaceImgSetBtn_Click
            AddHandler DrawImgSetBtn(i).Click, AddressOf DrawImgSetBtn_Click
            AddHandler DrawFaceImgSetBtn(i).Click, AddressOf DrawFaceImgSetBtn_Click
            AddHandler TurnsLeftImgSetBtn(i).Click, AddressOf TurnsLeftImgSetBtn_Click
            AddHandler TurnsRightImgSetBtn(i).Click, AddressOf TurnsRightImgSetBtn_Click
            AddHandler P_LeftFaceImgSetBtn(i).Click, AddressOf P_LeftFaceImgSetBtn_Click
            AddHandler P_RightFaceImgSetBtn(i).Click, AddressOf P_RightFaceImgSetBtn_Click
            AddHandler C_LeftFaceImgSetBtn(i).Click, AddressOf C_LeftFaceImgSetBtn_Click
            AddHandler C_RightFaceImgSetBtn(i).Click, AddressOf C_RightFaceImgSetBtn_Click
            AddHandler C_CenterFaceImgSetBtn(i).Click, AddressOf C_CenterFaceImgSetBtn_Click
            AddHandler OpeningCmb(i).SelectedIndexChanged, AddressOf OpeningCmb_SelectedIndexChanged
            AddHandler MoreOptCheck(i).CheckedChanged, AddressOf MoreOptCheck_CheckedChanged
            AddHandler SubEndingCmb(i).SelectedIndexChanged, AddressOf SubEndingCmb_SelectedIndexChanged
            AddHandler Event1Cmb(i).SelectedIndexChanged, AddressOf Event1Cmb_SelectedIndexChanged
            AddHandler Event2Cmb(i).SelectedIndexChanged, AddressOf Event2Cmb_SelectedIndexChanged
            AddHandler Event3Cmb(i).SelectedIndexChanged, AddressOf Event3Cmb_SelectedIndexChanged
            AddHandler Event4Cmb(i).SelectedIndexChanged, AddressOf Event4Cmb_SelectedIndexChanged
            AddHandler Event5Cmb(i).SelectedIndexChanged, AddressOf Event5Cmb_SelectedIndexChanged
            AddHandler Event6Cmb(i).SelectedIndexChanged, AddressOf Event6Cmb_SelectedIndexChanged
            AddHandler Event7Cmb(i).SelectedIndexChanged, AddressOf Event7Cmb_SelectedIndexChanged
            AddHandler Event8Cmb(i).SelectedIndexChanged, AddressOf Event8Cmb_SelectedIndexChanged
            AddHandler Event9Cmb(i).SelectedIndexChanged, AddressOf Event9Cmb_SelectedIndexChanged
            AddHandler Event10Cmb(i).SelectedIndexChanged, AddressOf Event10Cmb_SelectedIndexChanged
            AddHandler MoreEventImgSetBtn(i).Click, AddressOf MoreEventImgSetBtn_Click
            AddHandler MoreEventFaceImgSetBtn(i).Click, AddressOf MoreEventFaceImgSetBtn_Click
            AddHandler MoreYesImgSetBtn(i).Click, AddressOf MoreYesImgSetBtn_Click
            AddHandler MoreYesFaceImgSetBtn(i).Click, AddressOf MoreYesFaceImgSetBtn_Click
            AddHandler MoreNoImgSetBtn(i).Click, AddressOf MoreNoImgSetBtn_Click
            AddHandler MoreNoFaceImgSetBtn(i).Click, AddressOf MoreNoFaceImgSetBtn_Click
            AddHandler PlayBGMSetBtn(i).Click, AddressOf PlayBGMSetBtn_Click
            AddHandler MoreBGMSetBtn(i).Click, AddressOf MoreBGMSetBtn_Click
            'ゲームプレビュー
            AddHandler GamePrevBtn(i).Click, AddressOf GamePrevBtn_Click
        Next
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
        For i As Integer = 0 To 2
            AddHandler EventList(i).SelectedIndexChanged, AddressOf EventList_SelectedIndexChanged
            AddHandler LabelList(i).SelectedIndexChanged, AddressOf LabelList_SelectedIndexChanged
            AddHandler ScriptList(i).SelectedIndexChanged, AddressOf ScriptList_SelectedIndexChanged
            AddHandler LabelAddBtn(i).Click, AddressOf LabelAddBtn_Click
            AddHandler LabelDelBtn(i).Click, AddressOf LabelDelBtn_Click
            AddHandler RouteSetBtn(i).Click, AddressOf RouteSetBtn_Click
            AddHandler EventPrevBtn(i).Click, AddressOf EventPrevBtn_Click
            AddHandler ScriptAddBtn(i).Click, AddressOf ScriptAddBtn_Click
            AddHandler ScriptEditBtn(i).Click, AddressOf ScriptEditBtn_Click
            AddHandler ScriptDelBtn(i).Click, AddressOf ScriptDelBtn_Click
            AddHandler ScriptAllDelBtn(i).Click, AddressOf ScriptAllDelBtn_Click
            AddHandler ScriptUpBtn(i).Click, AddressOf ScriptUpBtn_Click
            AddHandler ScriptDownBtn(i).Click, AddressOf ScriptDownBtn_Click
        Next
        '--- キャラ選択・音声 ---
        AddHandler Char1BtnLeftTxt.ValueChanged, AddressOf Char1BtnLeftTxt_ValueChanged
        ' These number boxes are single controls, so each gets a handler of its own rather than an
        ' array-wide one.
        AddHandler Char1BtnTopTxt.ValueChanged, AddressOf Char1BtnTopTxt_ValueChanged
        AddHandler Char2BtnLeftTxt.ValueChanged, AddressOf Char2BtnLeftTxt_ValueChanged
        AddHandler Char2BtnTopTxt.ValueChanged, AddressOf Char2BtnTopTxt_ValueChanged
        AddHandler Char3BtnLeftTxt.ValueChanged, AddressOf Char3BtnLeftTxt_ValueChanged
        AddHandler Char3BtnTopTxt.ValueChanged, AddressOf Char3BtnTopTxt_ValueChanged
        AddHandler CS_BtnWidthTxt.ValueChanged, AddressOf CS_BtnWidthTxt_ValueChanged
        AddHandler CS_BtnHeightTxt.ValueChanged, AddressOf CS_BtnHeightTxt_ValueChanged
        AddHandler IntroLeftTxt.ValueChanged, AddressOf IntroLeftTxt_ValueChanged
        AddHandler IntroTopTxt.ValueChanged, AddressOf IntroTopTxt_ValueChanged
        AddHandler IntroWidthTxt.ValueChanged, AddressOf IntroWidthTxt_ValueChanged
        AddHandler IntroHeightTxt.ValueChanged, AddressOf IntroHeightTxt_ValueChanged
        AddHandler DecidLeftTxt.ValueChanged, AddressOf DecidLeftTxt_ValueChanged
        AddHandler DecidTopTxt.ValueChanged, AddressOf DecidTopTxt_ValueChanged
        AddHandler DecidWidthTxt.ValueChanged, AddressOf DecidWidthTxt_ValueChanged
        AddHandler DecidHeightTxt.ValueChanged, AddressOf DecidHeightTxt_ValueChanged
        AddHandler CS_MsgWndLeftTxt.ValueChanged, AddressOf CS_MsgWndLeftTxt_ValueChanged
        AddHandler CS_MsgWndTopTxt.ValueChanged, AddressOf CS_MsgWndTopTxt_ValueChanged
        AddHandler CS_MsgWndWidthTxt.ValueChanged, AddressOf CS_MsgWndWidthTxt_ValueChanged
        AddHandler CS_MsgWndHeightTxt.ValueChanged, AddressOf CS_MsgWndHeightTxt_ValueChanged
        ' JankenVoice1 and MoreEventVoice buttons go to the paged handlers, the rest to
        ' single-file ones.
        For vc As Integer = 0 To 2
            AddHandler StartingVoiceSetBtn(vc).Click, AddressOf StartingVoiceSetBtn_Click
            AddHandler JankenVoice1SetBtn(vc).Click, AddressOf JankenVoice1SetBtn_Click
            AddHandler JankenVoice2SetBtn(vc).Click, AddressOf JankenVoice2SetBtn_Click
            AddHandler JankenVoice3SetBtn(vc).Click, AddressOf JankenVoice3SetBtn_Click
            AddHandler PWVoiceSetBtn(vc).Click, AddressOf PWVoiceSetBtn_Click
            AddHandler CWVoiceSetBtn(vc).Click, AddressOf CWVoiceSetBtn_Click
            AddHandler DrawVoiceSetBtn(vc).Click, AddressOf DrawVoiceSetBtn_Click
            AddHandler TimeOverVoiceSetBtn(vc).Click, AddressOf TimeOverVoiceSetBtn_Click
            AddHandler PWNextVoiceSetBtn(vc).Click, AddressOf PWNextVoiceSetBtn_Click
            AddHandler CWNextVoiceSetBtn(vc).Click, AddressOf CWNextVoiceSetBtn_Click
            AddHandler TurnsVoice1SetBtn(vc).Click, AddressOf TurnsVoice1SetBtn_Click
            AddHandler TurnsVoice2SetBtn(vc).Click, AddressOf TurnsVoice2SetBtn_Click
            AddHandler MoreEventVoiceSetBtn(vc).Click, AddressOf MoreEventVoiceSetBtn_Click
            AddHandler MoreYesVoiceSetBtn(vc).Click, AddressOf MoreYesVoiceSetBtn_Click
            AddHandler MoreNoVoiceSetBtn(vc).Click, AddressOf MoreNoVoiceSetBtn_Click
        Next
    End Sub

    '配列のどの要素か(キャラ番号)を返す
    Private Function CharIndexOf(ByVal Ctrls As Array, ByVal sender As Object) As Integer
        ' Array.IndexOf compares controls by reference, returning 0 to 2 for an element of the
        ' array and -1 for any other sender.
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
        ' A fresh ProjectSetting replaces ps entirely, so any value not set below keeps the type's
        ' own default.
        ps = New ProjectSetting
        ' An empty path marks a project that has not yet been saved to a file.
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
            ' Volumes are stored at 100 times the slider value and MsgSpeed at 10 times, as
            ' InterfaceSetting divides them: 1000 shows as 10 and 50 as 5.
            .BGMVolume = 1000 : .SEVolume = 1000 : .VoiceVolume = 1000
            .MsgSpeed = 50
            ' With a height of 480, _FontSize gives 10.
            .ScreenMode = 0 : .ScreenSize = 0 : .Resol_Width = 640 : .Resol_Height = 480
            .CS_BGImg = "Nothing" : .CS_BGColorA = 255 : .CS_BGColorR = 255 : .CS_BGColorG = 255 : .CS_BGColorB = 255
            .Char1BtnImg = "Nothing" : .Char1RolloverImg = "Nothing" : .Char1BtnLeft = 40 : .Char1BtnTop = 40
            .Char2BtnImg = "Nothing" : .Char2RolloverImg = "Nothing" : .Char2BtnLeft = 180 : .Char2BtnTop = 40
            .Char3BtnImg = "Nothing" : .Char3RolloverImg = "Nothing" : .Char3BtnLeft = 320 : .Char3BtnTop = 40
            .CS_BtnWidth = 100 : .CS_BtnHeight = 100
            ' CS_ZOrder {0,1,2} puts character 1 at the back and character 3 in front, as
            ' CharBtn_ZOrderSetting reads it.
            .CS_ZOrder = New Integer() {0, 1, 2}
            .Char1IntroImg = "Nothing" : .Char2IntroImg = "Nothing" : .Char3IntroImg = "Nothing"
            .IntroLeft = 40 : .IntroTop = 160 : .IntroWidth = 200 : .IntroHeight = 150
            .Char1DecidImg = "Nothing" : .Char2DecidImg = "Nothing" : .Char3DecidImg = "Nothing"
            .DecidLeft = 40 : .DecidTop = 160 : .DecidWidth = 200 : .DecidHeight = 150
            .CS_FrameImg = "Nothing"
            .CS_MsgWndLeft = 221 : .CS_MsgWndTop = 368 : .CS_MsgWndWidth = 230 : .CS_MsgWndHeight = 100
            ' Alpha 150 is not 0, so the default black window is shown at alpha 150 whether or not
            ' CS_BgOptCheck is set.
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
            ' LifeFontStyle is stored as a FontStyle; InterfaceSetting shows Bold as item 0 and
            ' Bold Or Italic as item 1.
            .LifeOpt = 0 : .LifeImgSize = 3 : .LifeFontStyle = FontStyle.Bold
            .StandImgWidth = 200 : .StandImgHeight = 300
            .ChoiceSE = "Nothing" : .ClickSE = "Nothing"
            ' The per-character arrays must already hold three entries each, since indexes 0 to 2
            ' are written directly.
            For i As Integer = 0 To 2
                .P_LifeCount(i) = 3 : .C_LifeCount(i) = 3
                .WaitTime(i) = 10
                ' Arrays are reference types, so writing a(i) changes the array held in ps;
                ' grouping them lets one loop reset every path field of character i.
                For Each a As String() In { .MainImg, .COMFaceImg, .P_LifeImg1, .P_LifeImg2, .P_LifeImg3, .P_LifeImg4, .P_LifeImg5, .P_LifeImg6,
                        .C_LifeImg1, .C_LifeImg2, .C_LifeImg3, .C_LifeImg4, .C_LifeImg5, .C_LifeImg6, .PW_Img, .PW_COMFaceImg, .CW_Img, .CW_COMFaceImg,
                        .DrawImg, .Draw_COMFaceImg, .TurnsLeftImg, .TurnsRightImg, .P_LeftFaceImg, .P_RightFaceImg, .C_LeftFaceImg, .C_RightFaceImg,
                        .C_CenterFaceImg, .MoreEventImg, .MoreEventCOMFaceImg, .MoreYesImg, .MoreYesCOMFaceImg, .MoreNoImg, .MoreNoCOMFaceImg,
                        .PlayBGM, .MoreBGM, .StartingVoice, .JankenVoice1, .JankenVoice2, .JankenVoice3, .PW_Voice, .CW_Voice, .DrawVoice,
                        .TimeOverVoice, .PW_NextVoice, .CW_NextVoice, .TurnsVoice1, .TurnsVoice2, .MoreEventVoice, .MoreYesVoice, .MoreNoVoice}
                    ' Path fields get "Nothing", the marker that GetFileName and the border checks
                    ' treat as no file.
                    a(i) = "Nothing"
                Next
                For Each a As String() In { .StartingMsg, .JankenMsg1, .JankenMsg2, .JankenMsg3, .PW_Msg, .CW_Msg, .DrawMsg, .TimeOverMsg,
                        .PW_NextMsg, .CW_NextMsg, .TurnsMsg1, .TurnsMsg2, .LaterMsg1, .LaterMsg2, .LaterMsg3, .LaterMsg4, .MoreEventMsg,
                        .MoreYesMsg, .MoreNoMsg, .OpeningScript, .EventScript1, .EventScript2, .EventScript3, .EventScript4, .EventScript5,
                        .SubEndingScript, .EndingScript, .EventScript6, .EventScript7, .EventScript8, .EventScript9, .EventScript10, .GameOverScript}
                    ' Messages and scripts start empty, and an empty paged message makes
                    ' PageVoiceListSetting store "Nothing" as its voice.
                    a(i) = ""
                Next
                For Each a As Short() In { .Event1, .Event2, .Event3, .Event4, .Event5, .Event6, .Event7, .Event8, .Event9, .Event10}
                    ' Every event choice starts at -1, which InterfaceSetting turns into a combo
                    ' index through MC_EventCmbIndex.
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
        ' Set first so the handlers raised by every assignment below store values but do not
        ' redraw; it must be cleared at the end, or later edits would never redraw.
        IfSettingFlag = True
        SetUserCtrlMaximum()
        '--- タイトル画面・ゲームオーバー画面・スタッフロール ---
        TittleTxt.Text = ps.TittleText
        TittleImgTxt.Text = GetFileName(ps.TittleImg, True)
        PRImgTxt.Text = GetFileName(ps.PRImg, True)
        TittleBGMTxt.Text = GetFileName(ps.TittleBGM, True)
        TittleSETxt.Text = GetFileName(ps.TittleSE, True)
        StartBtnImgTxt.Text = GetFileName(ps.StartBtnImg, True)
        StartRolloverTxt.Text = GetFileName(ps.StartRolloverImg, True)
        ExitBtnImgTxt.Text = GetFileName(ps.ExitBtnImg, True)
        ExitRolloverTxt.Text = GetFileName(ps.ExitRolloverImg, True)
        ExtraBtnImgTxt.Text = GetFileName(ps.ExtraBtnImg, True)
        ExtraRolloverTxt.Text = GetFileName(ps.ExtraRolloverImg, True)
        'ライト版の候補は"1"だけ
        CharCountCmb.SelectedIndex = Math.Min(ps.CharCount, CharCountCmb.Items.Count) - 1
        ' Any PlayMode other than 1 selects the first mode.
        If ps.PlayMode = 1 Then PlayMode2.Checked = True Else PlayMode1.Checked = True
        T_OptCheck1.Checked = ps.T_OptCheck1
        VC_OptCheck.Checked = ps.VC_OptCheck
        StartBtnLeftTxt.Value = ps.StartBtnLeft : StartBtnTopTxt.Value = ps.StartBtnTop
        ExitBtnLeftTxt.Value = ps.ExitBtnLeft : ExitBtnTopTxt.Value = ps.ExitBtnTop
        ExtraBtnLeftTxt.Value = ps.ExtraBtnLeft : ExtraBtnTopTxt.Value = ps.ExtraBtnTop
        T_BtnWidthTxt.Value = ps.T_BtnWidth : T_BtnHeightTxt.Value = ps.T_BtnHeight
        T_BtnLayout()
        'ボタンの枠線(画像がない間)
        StartBtnPic.BorderStyle = If(ps.StartBtnImg = "Nothing", BorderStyle.FixedSingle, BorderStyle.None)
        ExitBtnPic.BorderStyle = If(ps.ExitBtnImg = "Nothing", BorderStyle.FixedSingle, BorderStyle.None)
        ExtraBtnPic.BorderStyle = If(ps.ExtraBtnImg = "Nothing", BorderStyle.FixedSingle, BorderStyle.None)
        ' Integer division drops the remainder, so 1000 shows as 10 and 950 as 9.
        BGM_VolControl.Value = ps.BGMVolume \ 100
        SE_VolControl.Value = ps.SEVolume \ 100
        Voice_VolControl.Value = ps.VoiceVolume \ 100
        MsgSpeedControl.Value = ps.MsgSpeed \ 10
        '画面サイズ(ラジオボタンを全部設定してから、プレビューの大きさを一度変える)
        If ps.Resol_Width = ps.Resol_Height Then ScreenRatio1.Checked = True Else ScreenRatio2.Checked = True
        ScreenSize1.Checked = (ps.ScreenSize = 0) : ScreenSize2.Checked = (ps.ScreenSize = 1) : ScreenSize3.Checked = (ps.ScreenSize = 2)
        ScreenSizeTextSetting()
        CtrlResetting()
        GO_OptCheck.Checked = ps.GO_OptCheck
        GO_CommonImgTxt.Text = GetFileName(ps.GO_CommonImg, True)
        GO_Char1ImgTxt.Text = GetFileName(ps.GO_Char1Img, True)
        GO_Char2ImgTxt.Text = GetFileName(ps.GO_Char2Img, True)
        GO_Char3ImgTxt.Text = GetFileName(ps.GO_Char3Img, True)
        GO_Char1Prev.Checked = (ps.GO_PrevChar = 0) : GO_Char2Prev.Checked = (ps.GO_PrevChar = 1) : GO_Char3Prev.Checked = (ps.GO_PrevChar = 2)
        GO_BGMTxt.Text = GetFileName(ps.GO_BGM, True)
        SR_EditTxt.Text = ps.StaffrollMsg.Replace("<br>", vbCrLf)
        If ps.StaffrollMode = 1 Then SR_Mode2.Checked = True Else SR_Mode1.Checked = True
        SR_BGMTxt.Text = GetFileName(ps.SR_BGM, True)
        SR_PrevImgTxt.Text = GetFileName(ps.SR_PrevImg, True)
        '--- ゲーム画面 ---
        MC_OptCheck1.Checked = ps.MC_OptCheck1
        MC_OptCheck2.Checked = ps.MC_OptCheck2
        MC_OptCheck3.Checked = ps.MC_OptCheck3
        MC_OptCheck4.Checked = ps.MC_OptCheck4
        RockImgTxt.Text = GetFileName(ps.RockImg, True)
        ScissorsImgTxt.Text = GetFileName(ps.ScissorsImg, True)
        PaperImgTxt.Text = GetFileName(ps.PaperImg, True)
        MC_FrameImgTxt.Text = GetFileName(ps.MC_FrameImg, True)
        MC_MsgWndBGColorLabel.BackColor = Color.FromArgb(ps.MC_MsgWndBGColorA, ps.MC_MsgWndBGColorR, ps.MC_MsgWndBGColorG, ps.MC_MsgWndBGColorB)
        MC_BgOptCheck.Checked = ps.MC_BgOptCheck
        MC_FontColorLabel.BackColor = Color.FromArgb(ps.MC_FontColorA, ps.MC_FontColorR, ps.MC_FontColorG, ps.MC_FontColorB)
        MC_FontStyleCmb.SelectedIndex = ps.MC_FontStyle
        MC_ShadowColorLabel.BackColor = Color.FromArgb(ps.MC_ShadowColorA, ps.MC_ShadowColorR, ps.MC_ShadowColorG, ps.MC_ShadowColorB)
        MC_ShadowOptCheck.Checked = ps.MC_ShadowOpt
        MC_RectColorLabel.BackColor = Color.FromArgb(ps.MC_RectColorA, ps.MC_RectColorR, ps.MC_RectColorG, ps.MC_RectColorB)
        LifeOptCmb.SelectedIndex = ps.LifeOpt
        ' Only Bold Or Italic maps to item 1; Bold and every other style show item 0.
        LifeFontStyleCmb.SelectedIndex = If(ps.LifeFontStyle = (FontStyle.Bold Or FontStyle.Italic), 1, 0)
        LifeImgSizeControl.Value = ps.LifeImgSize
        StandImgWidthTxt.Value = ps.StandImgWidth
        StandImgHeightTxt.Value = ps.StandImgHeight
        ChoiceSETxt.Text = GetFileName(ps.ChoiceSE, True)
        ClickSETxt.Text = GetFileName(ps.ClickSE, True)
        For i As Integer = 0 To 2
            JankenModeCmb(i).SelectedIndex = ps.JankenMode(i)
            MainImgTxt(i).Text = GetFileName(ps.MainImg(i), True)
            FaceImgTxt(i).Text = GetFileName(ps.COMFaceImg(i), True)
            ' Counts start at 1 while combo items start at 0, so a count of 3 selects item 2.
            P_LifeCountCmb(i).SelectedIndex = ps.P_LifeCount(i) - 1
            C_LifeCountCmb(i).SelectedIndex = ps.C_LifeCount(i) - 1
            P_OptCheck(i).Checked = ps.P_OptCheck(i)
            C_OptCheck(i).Checked = ps.C_OptCheck(i)
            P_LifeImg1Txt(i).Text = GetFileName(ps.P_LifeImg1(i), True)
            P_LifeImg2Txt(i).Text = GetFileName(ps.P_LifeImg2(i), True)
            P_LifeImg3Txt(i).Text = GetFileName(ps.P_LifeImg3(i), True)
            P_LifeImg4Txt(i).Text = GetFileName(ps.P_LifeImg4(i), True)
            P_LifeImg5Txt(i).Text = GetFileName(ps.P_LifeImg5(i), True)
            P_LifeImg6Txt(i).Text = GetFileName(ps.P_LifeImg6(i), True)
            C_LifeImg1Txt(i).Text = GetFileName(ps.C_LifeImg1(i), True)
            C_LifeImg2Txt(i).Text = GetFileName(ps.C_LifeImg2(i), True)
            C_LifeImg3Txt(i).Text = GetFileName(ps.C_LifeImg3(i), True)
            C_LifeImg4Txt(i).Text = GetFileName(ps.C_LifeImg4(i), True)
            C_LifeImg5Txt(i).Text = GetFileName(ps.C_LifeImg5(i), True)
            C_LifeImg6Txt(i).Text = GetFileName(ps.C_LifeImg6(i), True)
            WaitTimeTxt(i).Value = ps.WaitTime(i)
            PW_ImgTxt(i).Text = GetFileName(ps.PW_Img(i), True)
            PW_FaceImgTxt(i).Text = GetFileName(ps.PW_COMFaceImg(i), True)
            CW_ImgTxt(i).Text = GetFileName(ps.CW_Img(i), True)
            CW_FaceImgTxt(i).Text = GetFileName(ps.CW_COMFaceImg(i), True)
            DrawImgTxt(i).Text = GetFileName(ps.DrawImg(i), True)
            DrawFaceImgTxt(i).Text = GetFileName(ps.Draw_COMFaceImg(i), True)
            TurnsLeftImgTxt(i).Text = GetFileName(ps.TurnsLeftImg(i), True)
            TurnsRightImgTxt(i).Text = GetFileName(ps.TurnsRightImg(i), True)
            P_LeftFaceImgTxt(i).Text = GetFileName(ps.P_LeftFaceImg(i), True)
            P_RightFaceImgTxt(i).Text = GetFileName(ps.P_RightFaceImg(i), True)
            C_LeftFaceImgTxt(i).Text = GetFileName(ps.C_LeftFaceImg(i), True)
            C_RightFaceImgTxt(i).Text = GetFileName(ps.C_RightFaceImg(i), True)
            C_CenterFaceImgTxt(i).Text = GetFileName(ps.C_CenterFaceImg(i), True)
            ' True selects item 0 and False item 1.
            OpeningCmb(i).SelectedIndex = If(ps.Opening(i), 0, 1)
            MoreOptCheck(i).Checked = ps.MoreOptCheck(i)
            SubEndingCmb(i).SelectedIndex = If(ps.SubEnding(i), 0, 1)
            Event1Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event1(i))
            Event2Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event2(i))
            Event3Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event3(i))
            Event4Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event4(i))
            Event5Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event5(i))
            Event6Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event6(i))
            Event7Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event7(i))
            Event8Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event8(i))
            Event9Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event9(i))
            Event10Cmb(i).SelectedIndex = MC_EventCmbIndex(ps.Event10(i))
            MoreEventImgTxt(i).Text = GetFileName(ps.MoreEventImg(i), True)
            MoreEventFaceImgTxt(i).Text = GetFileName(ps.MoreEventCOMFaceImg(i), True)
            MoreYesImgTxt(i).Text = GetFileName(ps.MoreYesImg(i), True)
            MoreYesFaceImgTxt(i).Text = GetFileName(ps.MoreYesCOMFaceImg(i), True)
            MoreNoImgTxt(i).Text = GetFileName(ps.MoreNoImg(i), True)
            MoreNoFaceImgTxt(i).Text = GetFileName(ps.MoreNoCOMFaceImg(i), True)
            PlayBGMTxt(i).Text = GetFileName(ps.PlayBGM(i), True)
            MoreBGMTxt(i).Text = GetFileName(ps.MoreBGM(i), True)
            MC_CtrlEnabledSetting(i)
            MsgWndPic(i).BackColor = Color.FromArgb(ps.MC_MsgWndBGColorA, ps.MC_MsgWndBGColorR, ps.MC_MsgWndBGColorG, ps.MC_MsgWndBGColorB)
        Next
        MC_FaceVisibleSetting()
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
        For i As Integer = 0 To 2
            '最初のイベント(オープニング)のラベルとスクリプトを表示する(既に選択済みでも表示し直す)
            EventList(i).SelectedIndex = 0
            ScriptShow(i, 0)
            ScriptAddCmb(i).SelectedIndex = 1
        Next
        '--- キャラ選択・音声 ---
        CS_OptCheck1.Checked = ps.CS_OptCheck1
        CS_OptCheck2.Checked = ps.CS_OptCheck2
        CS_OptCheck3.Checked = ps.CS_OptCheck3
        CS_OptCheck4.Checked = ps.CS_OptCheck4
        CS_OptCheck5.Checked = ps.CS_OptCheck5
        CS_BGImgTxt.Text = GetFileName(ps.CS_BGImg, True)
        CS_BGColorLabel.BackColor = Color.FromArgb(ps.CS_BGColorA, ps.CS_BGColorR, ps.CS_BGColorG, ps.CS_BGColorB)
        CS_BgPic.BackColor = CS_BGColorLabel.BackColor
        Char1BtnImgTxt.Text = GetFileName(ps.Char1BtnImg, True)
        Char2BtnImgTxt.Text = GetFileName(ps.Char2BtnImg, True)
        Char3BtnImgTxt.Text = GetFileName(ps.Char3BtnImg, True)
        Char1RolloverTxt.Text = GetFileName(ps.Char1RolloverImg, True)
        Char2RolloverTxt.Text = GetFileName(ps.Char2RolloverImg, True)
        Char3RolloverTxt.Text = GetFileName(ps.Char3RolloverImg, True)
        Char1BtnLeftTxt.Value = ps.Char1BtnLeft : Char1BtnTopTxt.Value = ps.Char1BtnTop
        Char2BtnLeftTxt.Value = ps.Char2BtnLeft : Char2BtnTopTxt.Value = ps.Char2BtnTop
        Char3BtnLeftTxt.Value = ps.Char3BtnLeft : Char3BtnTopTxt.Value = ps.Char3BtnTop
        CS_BtnWidthTxt.Value = ps.CS_BtnWidth : CS_BtnHeightTxt.Value = ps.CS_BtnHeight
        ' Runs after the button positions are set, so the stacking from the loaded ps.CS_ZOrder is
        ' applied to the buttons.
        CharBtn_ZOrderSetting()
        Char1IntroImgTxt.Text = GetFileName(ps.Char1IntroImg, True)
        Char2IntroImgTxt.Text = GetFileName(ps.Char2IntroImg, True)
        Char3IntroImgTxt.Text = GetFileName(ps.Char3IntroImg, True)
        Char1DecidImgTxt.Text = GetFileName(ps.Char1DecidImg, True)
        Char2DecidImgTxt.Text = GetFileName(ps.Char2DecidImg, True)
        Char3DecidImgTxt.Text = GetFileName(ps.Char3DecidImg, True)
        IntroLeftTxt.Value = ps.IntroLeft : IntroTopTxt.Value = ps.IntroTop
        IntroWidthTxt.Value = ps.IntroWidth : IntroHeightTxt.Value = ps.IntroHeight
        DecidLeftTxt.Value = ps.DecidLeft : DecidTopTxt.Value = ps.DecidTop
        DecidWidthTxt.Value = ps.DecidWidth : DecidHeightTxt.Value = ps.DecidHeight
        '紹介・決定画像のプレビューはキャラ1から
        Char1IntroPrev.Checked = True
        Char1DecidPrev.Checked = True
        CharIntroPrev.Checked = (ps.CharPrevMode = 0)
        CharDecidPrev.Checked = (ps.CharPrevMode = 1)
        CharPrevModeSetting()
        CS_FrameImgTxt.Text = GetFileName(ps.CS_FrameImg, True)
        CS_MsgWndLeftTxt.Value = ps.CS_MsgWndLeft : CS_MsgWndTopTxt.Value = ps.CS_MsgWndTop
        CS_MsgWndWidthTxt.Value = ps.CS_MsgWndWidth : CS_MsgWndHeightTxt.Value = ps.CS_MsgWndHeight
        ' Called explicitly because the position handlers above skip their redraw; with
        ' IfSettingFlag still set it only places the controls.
        SelectFormCtrlSetting()
        CS_MsgWndBGColorLabel.BackColor = Color.FromArgb(ps.CS_MsgWndBGColorA, ps.CS_MsgWndBGColorR, ps.CS_MsgWndBGColorG, ps.CS_MsgWndBGColorB)
        CS_BgOptCheck.Checked = ps.CS_BgOptCheck
        CS_FontColorLabel.BackColor = Color.FromArgb(ps.CS_FontColorA, ps.CS_FontColorR, ps.CS_FontColorG, ps.CS_FontColorB)
        CS_FontStyleCmb.SelectedIndex = ps.CS_FontStyle
        CS_ShadowColorLabel.BackColor = Color.FromArgb(ps.CS_ShadowColorA, ps.CS_ShadowColorR, ps.CS_ShadowColorG, ps.CS_ShadowColorB)
        CS_ShadowOptCheck.Checked = ps.CS_ShadowOpt
        ' Setting these texts raises the message handlers, which store the same text back into ps.
        Char1MsgTxt.Text = ps.Char1Msg : Char2MsgTxt.Text = ps.Char2Msg : Char3MsgTxt.Text = ps.Char3Msg
        Char1MsgPrev.Checked = (ps.MsgPrevChar = 0)
        Char2MsgPrev.Checked = (ps.MsgPrevChar = 1)
        Char3MsgPrev.Checked = (ps.MsgPrevChar = 2)
        CS_BGMTxt.Text = GetFileName(ps.CS_BGM, True)
        CS_SETxt.Text = GetFileName(ps.CS_SE, True)
        Char1VoiceTxt.Text = GetFileName(ps.Char1Voice, True)
        Char2VoiceTxt.Text = GetFileName(ps.Char2Voice, True)
        Char3VoiceTxt.Text = GetFileName(ps.Char3Voice, True)
        ' JankenVoice1 and MoreEventVoice have no text box here; their per-page lists are rebuilt
        ' by VoiceListRefresh just after.
        For vc As Integer = 0 To 2
            StartingVoiceTxt(vc).Text = GetFileName(ps.StartingVoice(vc), True)
            JankenVoice2Txt(vc).Text = GetFileName(ps.JankenVoice2(vc), True)
            JankenVoice3Txt(vc).Text = GetFileName(ps.JankenVoice3(vc), True)
            PW_VoiceTxt(vc).Text = GetFileName(ps.PW_Voice(vc), True)
            CW_VoiceTxt(vc).Text = GetFileName(ps.CW_Voice(vc), True)
            DrawVoiceTxt(vc).Text = GetFileName(ps.DrawVoice(vc), True)
            TimeOverVoiceTxt(vc).Text = GetFileName(ps.TimeOverVoice(vc), True)
            PW_NextVoiceTxt(vc).Text = GetFileName(ps.PW_NextVoice(vc), True)
            CW_NextVoiceTxt(vc).Text = GetFileName(ps.CW_NextVoice(vc), True)
            TurnsVoice1Txt(vc).Text = GetFileName(ps.TurnsVoice1(vc), True)
            TurnsVoice2Txt(vc).Text = GetFileName(ps.TurnsVoice2(vc), True)
            MoreYesVoiceTxt(vc).Text = GetFileName(ps.MoreYesVoice(vc), True)
            MoreNoVoiceTxt(vc).Text = GetFileName(ps.MoreNoVoice(vc), True)
        Next
        ' VoiceListRefresh also rewrites ps.JankenVoice1 and ps.MoreEventVoice to one part per
        ' page, so the loaded strings may change here.
        VoiceListRefresh()
        ' ps.VC_OptCheck switches every voice control on or off together.
        VoiceCtrlEnabledSetting(ps.VC_OptCheck)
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
        ' Character 1's intro and decide images go into the preview boxes, matching the radios
        ' checked above.
        PicLoad(IntroPic, ps.Char1IntroImg, True)
        PicLoad(DecidPic, ps.Char1DecidImg, True)
        PicLoad(CS_FramePic, ps.CS_FrameImg, False)
        PicLoad(MC_TempRockPic, ps.RockImg, True)
        PicLoad(MC_TempScissorsPic, ps.ScissorsImg, True)
        PicLoad(MC_TempPaperPic, ps.PaperImg, True)
        PicLoad(MC_FramePic, ps.MC_FrameImg, False)
        PicLoad(TempGameOverPic, ps.GO_CommonImg, False)
        For i As Integer = 0 To 2
            ' Each character's six player and six computer life images go into the Temp boxes that
            ' LifeCtrlResetting passes as sources.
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
        ' The game screen's message window takes its colours once here, while the select screen's
        ' are copied again in each DrawPrevMsg.
        md_MC_MsgWnd.FontColor = Color.FromArgb(ps.MC_FontColorA, ps.MC_FontColorR, ps.MC_FontColorG, ps.MC_FontColorB)
        md_MC_MsgWnd.ShadowOpt = ps.MC_ShadowOpt
        md_MC_MsgWnd.ShadowColor = Color.FromArgb(ps.MC_ShadowColorA, ps.MC_ShadowColorR, ps.MC_ShadowColorG, ps.MC_ShadowColorB)
        MC_MsgWndPic.BackColor = Color.FromArgb(ps.MC_MsgWndBGColorA, ps.MC_MsgWndBGColorR, ps.MC_MsgWndBGColorG, ps.MC_MsgWndBGColorB)
        ' This uses the raw alpha; DrawPrevMsg sets the colour again with the 150 rule for
        ' CS_BgOptCheck whenever it runs.
        CS_MsgWndPic.BackColor = Color.FromArgb(ps.CS_MsgWndBGColorA, ps.CS_MsgWndBGColorR, ps.CS_MsgWndBGColorG, ps.CS_MsgWndBGColorB)
        ' Cleared before the last CtrlResetting, the earlier call having run while redraws were
        ' held back.
        IfSettingFlag = False
        CtrlResetting()
    End Sub

    ''' <summary>
    ''' The project as the text a .prj file holds.
    ''' </summary>
    Private Function GetProjectData() As String
        Using sw As New StringWriter()
            ' The whole ps is serialised, so every member XmlSerializer writes takes part in the
            ' comparison with DefaultData.
            Dim xs As New XmlSerializer(GetType(ProjectSetting))
            xs.Serialize(sw, ps)
            Return sw.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Sets UnsavedChangesFlag when the project differs from DefaultData, the project as it was last
    ''' started, opened or saved.
    ''' </summary>
    Private Sub CheckFileUpdating()
        ' Only sets the flag: a project edited back to match DefaultData keeps UnsavedChangesFlag
        ' True until other code clears it. Any difference in the XML text counts, even one the
        ' controls do not show.
        If GetProjectData() <> DefaultData Then UnsavedChangesFlag = True
    End Sub
#End Region

End Class
