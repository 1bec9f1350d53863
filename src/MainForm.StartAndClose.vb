' Runs the main form's startup and shutdown. Activation shows the license dialog and, on success,
' saves the settings object. LiteVersionSetting removes tabs and options and starts in trial mode.
' Both routes end in AppStarting. AppStarting builds and reparents the control arrays, creates the
' two MsgDraw helpers, applies trial restrictions when ActivationFlag is False, resets the project
' and snapshots it into DefaultData, then sets MeStartingFlag. On close, the form checks for
' unsaved work and calls SaveAppSetting. Saving serializes aps to a temp folder, encrypts it into
' a folder under LocalApplicationData, and then deletes the temp folder.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settings object written by both Activation and SaveAppSetting. Activation is the only code
    ''' here that changes one of its members, UserInfo, before the write.
    ''' </summary>
    Public aps As New AppSetting
    ''' <summary>
    ''' Must be assigned before AppStarting runs, because AppStarting reads it once to choose
    ''' between Restriction with a maximum of 0 and the activated maximum of 2. Activation and
    ''' LiteVersionSetting each set it just before their AppStarting call.
    ''' </summary>
    Public ActivationFlag As Boolean
    ''' <summary>
    ''' Assigned only in AppStarting, from ActivationFlag, and not changed again anywhere in this
    ''' file.
    ''' </summary>
    Private CharCount_MaxValue As Integer
    ''' <summary>
    ''' Stays False, its default, until the last line of AppStarting, so FormClosing treats any
    ''' earlier close as a close with nothing to check or save.
    ''' </summary>
    Private MeStartingFlag As Boolean
    ''' <summary>
    ''' Snapshot of the project data taken once, right after ProjectDataResetting and
    ''' InterfaceSetting have run. It therefore holds the reset project rather than anything the
    ''' user loaded later.
    ''' </summary>
    Private DefaultData As String
    ''' <summary>
    ''' Public and reset to False at the start of each serialize-and-encrypt sequence. Nothing in
    ''' this file sets it to True.
    ''' </summary>
    Public CopyErrorFlag As Boolean
    ''' <summary>
    ''' Read only in FormClosing, immediately after CheckFileUpdating. Its value at that moment
    ''' decides whether the Yes/No prompt appears.
    ''' </summary>
    Private UnsavedChangesFlag As Boolean
    ''' <summary>
    ''' The same key is passed to Crypto.Encryption by both Activation and SaveAppSetting.
    ''' </summary>
    Private CryptoKey As String

    ''' <summary>
    ''' Two independent drawing helpers, each built in AppStarting from one message-window
    ''' PictureBox and one frame PictureBox.
    ''' </summary>
    Private md_CS_MsgWnd As MsgDraw, md_MC_MsgWnd As MsgDraw

    '表示用PictureBox配列[CharBtnPic] ※単一の場合は[1]を対象とする
    Public CharBtnPic() As PictureBox
    '表示用PictureBox配列[MainPic]
    Public MainPic() As PictureBox
    '表示用PictureBox配列[P_LifePic] プレイヤーキャラライフ格納
    Public P_LifePic0() As PictureBox
    ''' <summary>
    ''' Like P_LifePic0, these arrays are indexed 0 to 2 in ParentControlSetting, one element per
    ''' MainPic, so each must hold at least three elements by then.
    ''' </summary>
    Public P_LifePic1() As PictureBox
    Public P_LifePic2() As PictureBox
    Public P_LifePic3() As PictureBox
    Public P_LifePic4() As PictureBox
    Public P_LifePic5() As PictureBox
    Public P_LifePic() As PictureBox
    Public P_LifeCountPic() As PictureBox
    '表示用PictureBox配列[C_LifePic] コマンドキャラライフ格納
    Public C_LifePic0() As PictureBox
    ''' <summary>
    ''' The command-side life arrays follow the same rule as the player ones: index 0 to 2, one per
    ''' MainPic.
    ''' </summary>
    Public C_LifePic1() As PictureBox
    Public C_LifePic2() As PictureBox
    Public C_LifePic3() As PictureBox
    Public C_LifePic4() As PictureBox
    Public C_LifePic5() As PictureBox
    Public C_LifePic() As PictureBox
    Public C_LifeCountPic() As PictureBox
    'グーチョキパー選択時のイメージを表示する為のPictureBox配列
    Public RockPic() As PictureBox
    ''' <summary>
    ''' The hand-choice image arrays are also read at indices 0 to 2 when they are added under
    ''' MainPic.
    ''' </summary>
    Public ScissorsPic() As PictureBox
    Public PaperPic() As PictureBox
    Public ComChoicePic() As PictureBox
    'メッセージウィンドウ表示用のPictureBox配列
    Public MsgWndPic() As PictureBox
    'おかお表示用のPictureBox配列
    Public FacePic() As PictureBox
    'MakeControlArrayで作成するその他のコントロール配列
    Public CharPic() As PictureBox
    ''' <summary>
    ''' These arrays are declared without bounds, so each is Nothing until assigned. Any access
    ''' before MakeControlArray has run in AppStarting would throw a NullReferenceException.
    ''' </summary>
    Public ImagePanel() As Panel
    Public TempMainPic() As PictureBox
    Public TempFacePic() As PictureBox
    Public TempPLifePic0() As PictureBox
    Public TempPLifePic1() As PictureBox
    Public TempPLifePic2() As PictureBox
    Public TempPLifePic3() As PictureBox
    Public TempPLifePic4() As PictureBox
    Public TempPLifePic5() As PictureBox
    Public TempCLifePic0() As PictureBox
    Public TempCLifePic1() As PictureBox
    Public TempCLifePic2() As PictureBox
    Public TempCLifePic3() As PictureBox
    Public TempCLifePic4() As PictureBox
    Public TempCLifePic5() As PictureBox
    Public JankenModeCmb() As ComboBox
    Public MainImgTxt() As TextBox
    Public FaceImgTxt() As TextBox
    Public MainImgSetBtn() As Button
    Public FaceImgSetBtn() As Button
    Public P_LifeCountCmb() As ComboBox
    Public P_LifeImg1Txt() As TextBox
    Public P_LifeImg2Txt() As TextBox
    Public P_LifeImg3Txt() As TextBox
    Public P_LifeImg4Txt() As TextBox
    Public P_LifeImg5Txt() As TextBox
    Public P_LifeImg6Txt() As TextBox
    Public P_LifeImg1SetBtn() As Button
    Public P_LifeImg2SetBtn() As Button
    Public P_LifeImg3SetBtn() As Button
    Public P_LifeImg4SetBtn() As Button
    Public P_LifeImg5SetBtn() As Button
    Public P_LifeImg6SetBtn() As Button
    Public C_LifeCountCmb() As ComboBox
    Public C_LifeImg1Txt() As TextBox
    Public C_LifeImg2Txt() As TextBox
    Public C_LifeImg3Txt() As TextBox
    Public C_LifeImg4Txt() As TextBox
    Public C_LifeImg5Txt() As TextBox
    Public C_LifeImg6Txt() As TextBox
    Public C_LifeImg1SetBtn() As Button
    Public C_LifeImg2SetBtn() As Button
    Public C_LifeImg3SetBtn() As Button
    Public C_LifeImg4SetBtn() As Button
    Public C_LifeImg5SetBtn() As Button
    Public C_LifeImg6SetBtn() As Button
    Public WaitTimeTxt() As NumericUpDown
    Public PW_ImgTxt() As TextBox
    Public PW_ImgSetBtn() As Button
    Public PW_FaceImgTxt() As TextBox
    Public PW_FaceImgSetBtn() As Button
    Public CW_ImgTxt() As TextBox
    Public CW_ImgSetBtn() As Button
    Public CW_FaceImgTxt() As TextBox
    Public CW_FaceImgSetBtn() As Button
    Public DrawImgTxt() As TextBox
    Public DrawImgSetBtn() As Button
    Public DrawFaceImgTxt() As TextBox
    Public DrawFaceImgSetBtn() As Button
    Public TurnsLeftImgTxt() As TextBox
    Public TurnsRightImgTxt() As TextBox
    Public P_LeftFaceImgTxt() As TextBox
    Public P_RightFaceImgTxt() As TextBox
    Public C_LeftFaceImgTxt() As TextBox
    Public C_RightFaceImgTxt() As TextBox
    Public C_CenterFaceImgTxt() As TextBox
    Public TurnsLeftImgSetBtn() As Button
    Public TurnsRightImgSetBtn() As Button
    Public P_LeftFaceImgSetBtn() As Button
    Public P_RightFaceImgSetBtn() As Button
    Public C_LeftFaceImgSetBtn() As Button
    Public C_RightFaceImgSetBtn() As Button
    Public C_CenterFaceImgSetBtn() As Button
    Public OpeningCmb() As ComboBox
    Public SubEndingCmb() As ComboBox
    Public Event1Cmb() As ComboBox
    Public Event2Cmb() As ComboBox
    Public Event3Cmb() As ComboBox
    Public Event4Cmb() As ComboBox
    Public Event5Cmb() As ComboBox
    Public Event6Cmb() As ComboBox
    Public Event7Cmb() As ComboBox
    Public Event8Cmb() As ComboBox
    Public Event9Cmb() As ComboBox
    Public Event10Cmb() As ComboBox
    Public MoreEventImgTxt() As TextBox
    Public MoreEventFaceImgTxt() As TextBox
    Public MoreYesImgTxt() As TextBox
    Public MoreYesFaceImgTxt() As TextBox
    Public MoreNoImgTxt() As TextBox
    Public MoreNoFaceImgTxt() As TextBox
    Public MoreEventImgSetBtn() As Button
    Public MoreEventFaceImgSetBtn() As Button
    Public MoreYesImgSetBtn() As Button
    Public MoreYesFaceImgSetBtn() As Button
    Public MoreNoImgSetBtn() As Button
    Public MoreNoFaceImgSetBtn() As Button
    Public PlayBGMTxt() As TextBox
    Public MoreBGMTxt() As TextBox
    Public PlayBGMSetBtn() As Button
    Public MoreBGMSetBtn() As Button
    Public GamePrevBtn() As Button
    Public FaceImgLabel() As Label
    Public P_LifeImg2Label() As Label
    Public P_LifeImg3Label() As Label
    Public P_LifeImg4Label() As Label
    Public P_LifeImg5Label() As Label
    Public P_LifeImg6Label() As Label
    Public C_LifeImg2Label() As Label
    Public C_LifeImg3Label() As Label
    Public C_LifeImg4Label() As Label
    Public C_LifeImg5Label() As Label
    Public C_LifeImg6Label() As Label
    Public WaitTimeField() As GroupBox
    Public PW_FaceImgLabel() As Label
    Public CW_FaceImgLabel() As Label
    Public DrawFaceImgLabel() As Label
    Public DrawImgField() As GroupBox
    Public TurnsImgField() As GroupBox
    Public SubEndingLabel() As Label
    Public MoreEventImgField() As GroupBox
    Public MoreQuestionField() As GroupBox
    Public MoreEventFaceImgLabel() As Label
    Public MoreYesField() As GroupBox
    Public MoreYesFaceImgLabel() As Label
    Public MoreNoField() As GroupBox
    Public MoreNoFaceImgLabel() As Label
    Public MoreBGMLabel() As Label
    Public StartingMsgTxt() As TextBox
    Public JankenMsg1List() As ListBox
    Public JankenMsg2Txt() As TextBox
    Public JankenMsg3Txt() As TextBox
    Public PW_MsgTxt() As TextBox
    Public CW_MsgTxt() As TextBox
    Public DrawMsgTxt() As TextBox
    Public TimeOverMsgTxt() As TextBox
    Public PW_NextMsgTxt() As TextBox
    Public CW_NextMsgTxt() As TextBox
    Public TurnsMsg1Txt() As TextBox
    Public TurnsMsg2Txt() As TextBox
    Public LaterMsg1Txt() As TextBox
    Public LaterMsg2Txt() As TextBox
    Public LaterMsg3Txt() As TextBox
    Public LaterMsg4Txt() As TextBox
    Public MoreEventMsgList() As ListBox
    Public MoreYesMsgTxt() As TextBox
    Public MoreNoMsgTxt() As TextBox
    Public PageInsBtn1() As Button
    Public PageEditBtn1() As Button
    Public PageDelBtn1() As Button
    Public PageUpBtn1() As Button
    Public PageDownBtn1() As Button
    Public PageInsBtn2() As Button
    Public PageEditBtn2() As Button
    Public PageDelBtn2() As Button
    Public PageUpBtn2() As Button
    Public PageDownBtn2() As Button
    Public StartingMsgField() As GroupBox
    Public WC_JankenField() As GroupBox
    Public JankenMsg1Field() As GroupBox
    Public PageEditField1() As GroupBox
    Public JankenMsg2Field() As GroupBox
    Public JankenMsg3Field() As GroupBox
    Public WC_JudgmentField() As GroupBox
    Public PWMsgField() As GroupBox
    Public CWMsgField() As GroupBox
    Public DrawMsgField() As GroupBox
    Public TimeOverMsgField() As GroupBox
    Public WC_NextJankenField() As GroupBox
    Public PWNextMsgField() As GroupBox
    Public CWNextMsgField() As GroupBox
    Public WC_TurnsField() As GroupBox
    Public TurnsMsg1Field() As GroupBox
    Public TurnsMsg2Field() As GroupBox
    Public WC_LaterField() As GroupBox
    Public LaterMsgField1() As GroupBox
    Public LaterMsgField2() As GroupBox
    Public WC_MoreEventField() As GroupBox
    Public MoreEventMsgField() As GroupBox
    Public PageEditField2() As GroupBox
    Public MoreYesMsgField() As GroupBox
    Public MoreNoMsgField() As GroupBox
    Public WC_DummyField() As GroupBox
    Public StartingVoiceTxt() As TextBox
    Public JankenVoice1List() As ListBox
    Public JankenVoice1SubList() As ListBox
    Public JankenVoice2Txt() As TextBox
    Public JankenVoice3Txt() As TextBox
    Public PW_VoiceTxt() As TextBox
    Public CW_VoiceTxt() As TextBox
    Public DrawVoiceTxt() As TextBox
    Public TimeOverVoiceTxt() As TextBox
    Public PW_NextVoiceTxt() As TextBox
    Public CW_NextVoiceTxt() As TextBox
    Public TurnsVoice1Txt() As TextBox
    Public TurnsVoice2Txt() As TextBox
    Public MoreEventVoiceList() As ListBox
    Public MoreEventVoiceSubList() As ListBox
    Public MoreYesVoiceTxt() As TextBox
    Public MoreNoVoiceTxt() As TextBox
    Public StartingVoiceSetBtn() As Button
    Public JankenVoice1SetBtn() As Button
    Public JankenVoice2SetBtn() As Button
    Public JankenVoice3SetBtn() As Button
    Public PWVoiceSetBtn() As Button
    Public CWVoiceSetBtn() As Button
    Public DrawVoiceSetBtn() As Button
    Public TimeOverVoiceSetBtn() As Button
    Public PWNextVoiceSetBtn() As Button
    Public CWNextVoiceSetBtn() As Button
    Public TurnsVoice1SetBtn() As Button
    Public TurnsVoice2SetBtn() As Button
    Public MoreEventVoiceSetBtn() As Button
    Public MoreYesVoiceSetBtn() As Button
    Public MoreNoVoiceSetBtn() As Button
    Public StartingVoiceField() As GroupBox
    Public VC_JankenField() As GroupBox
    Public JankenVoice1Field() As GroupBox
    Public JankenVoice2Field() As GroupBox
    Public JankenVoice3Field() As GroupBox
    Public VC_JudgmentField() As GroupBox
    Public PWVoiceField() As GroupBox
    Public CWVoiceField() As GroupBox
    Public DrawVoiceField() As GroupBox
    Public TimeOverVoiceField() As GroupBox
    Public VC_NextJankenField() As GroupBox
    Public PWNextVoiceField() As GroupBox
    Public CWNextVoiceField() As GroupBox
    Public VC_TurnsField() As GroupBox
    Public TurnsVoice1Field() As GroupBox
    Public TurnsVoice2Field() As GroupBox
    Public VC_LaterField() As GroupBox
    Public VC_MoreEventField() As GroupBox
    Public MoreEventVoiceField() As GroupBox
    Public MoreYesVoiceField() As GroupBox
    Public MoreNoVoiceField() As GroupBox
    Public PageMoveField1() As GroupBox
    Public PageMoveField2() As GroupBox
    Public VC_DummyField() As GroupBox
    Public RouteSetBtn() As Button
    Public LabelList() As ListBox
    Public LabelAddBtn() As Button
    Public LabelDelBtn() As Button
    Public ScriptList() As ListBox
    Public ScriptSubList() As ListBox
    Public ScriptAddCmb() As ComboBox
    Public ScriptAddBtn() As Button
    Public ScriptEditBtn() As Button
    Public ScriptDelBtn() As Button
    Public ScriptAllDelBtn() As Button
    Public ScriptMoveField() As GroupBox
    Public ScriptUpBtn() As Button
    Public ScriptDownBtn() As Button
    Public EventPrevBtn() As Button


    ''' <summary>
    ''' ShowDialog blocks until the activation form closes, so its flag and key are read only after
    ''' the user has finished. Either branch ends in exactly one AppStarting call.
    ''' </summary>
    Private Sub Activation()
        ' ShowDialog hides the form on close rather than disposing it, so ActivationFlag and
        ' LicenseKey are still readable on the default instance afterwards.
        ActivationForm.ShowDialog()

        If ActivationForm.ActivationFlag = True Then
            ' The stored user info is the Windows user name with the license key appended
            ' directly, with no separator.
            aps.UserInfo = My.User.Name & ActivationForm.LicenseKey
            ' GetTempPath already ends in a separator, so this path has a doubled backslash, which
            ' Windows path handling accepts.
            Dim tempPath As String = Path.GetTempPath & "\Mjlite_dt_Temp"
            ' CreateDirectory does not fail when the folder already exists, so a temp folder left
            ' by an earlier run does not block activation.
            My.Computer.FileSystem.CreateDirectory(tempPath)
            CopyErrorFlag = False
            ' Settings are written right after activation, not only at close, so the activated
            ' state is persisted even if the window never closes normally.
            XmlSerialize.A_Serialize(tempPath & "\AppSetting.dat", aps)
            ' The destination folder and the file name are passed to Crypto.Encryption separately.
            ' The encrypted file keeps the name AppSetting.dat, the same name SaveAppSetting uses.
            Dim destPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Mjlite_dt"
            Crypto.Encryption(tempPath & "\AppSetting.dat", destPath, "AppSetting.dat", CryptoKey, False)
            ' The plain serialized file is removed once the encrypted copy exists, so the
            ' unencrypted settings do not stay in the temp folder. DeleteAllContents removes
            ' anything else left in that folder too.
            My.Computer.FileSystem.DeleteFile(tempPath & "\AppSetting.dat")
            My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            ' Set to True before AppStarting, so Restriction is skipped and the character maximum
            ' becomes 2.
            ActivationFlag = True
            AppStarting()
        Else
            ' The warning says license activation is not complete and that the program will start
            ' in trial mode. Only after the user dismisses it does startup continue.
            MessageBox.Show("ライセンス認証が完了していないため、試用モードで起動します", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ActivationFlag = False
            AppStarting()
        End If
    End Sub

    ''' <summary>
    ''' The lite edition always starts in trial mode, so it never gets the maximum of 2 that
    ''' activation allows.
    ''' </summary>
    Private Sub LiteVersionSetting()
        'プロジェクトファイルから、次のリストにある項目を削除してライトバージョンとする
        ' ・人物2　人物3に関する要素(タブ、グループボックスやコマンドボタン等)
        ' ・音声再生スクリプト
        ' ・メッセージスピード表示倍率文字列 [○倍]の○部分
        ' ・メッセージスピード設定法選択の「スレッドスリープ」「メッセージスピード表示倍率数値」

        'Personality_Tab_Page_Remove
        DesignTab.TabPages.Remove(CharSelectFormPage)
        ' TabPages.Remove only detaches a page and does not dispose it, so its child controls
        ' still exist. Later code such as Restriction disabling CharSelectFormPage still works on
        ' a removed page.
        DesignTab.TabPages.Remove(VoiceEditPage)
        MainFormTab.TabPages.Remove(MF_Char2Page)
        MainFormTab.TabPages.Remove(MF_Char3Page)
        WordEditTab.TabPages.Remove(WE_Char2Page)
        WordEditTab.TabPages.Remove(WE_Char3Page)
        EventEditTab.TabPages.Remove(EE_Char2Page)
        EventEditTab.TabPages.Remove(EE_Char3Page)
        'Off_MsgSpeed_Option
        T_OptionField.Visible = False
        'Off_SoundControl_Option
        ExtraBtnField.Visible = False
        Voice_VolControlField.Visible = False
        ' VC_OptCheck is hidden here and, because ActivationFlag is False, Restriction later
        ' disables it as well. Both states apply together.
        VC_OptCheck.Visible = False
        T_DummyField2.Visible = False
        GO_OptionField.Visible = False
        GO_CommonGraphicsField.Visible = False
        GO_CharGraphicsField.Visible = False
        'Remove_AudioPlay
        EC1_ScriptAddCmb.Items.Remove("音声再生")
        EC2_ScriptAddCmb.Items.Remove("音声再生")
        EC3_ScriptAddCmb.Items.Remove("音声再生")

        '下記はGUIレイアウトの為に要素の位置を調整しているのみ

        'Set_BasicInfoHeight
        T_BasicInfoField.Height = 227
        'Basic_Info_Field_Location
        StartBtnField.Top = 237
        ' Fields are stacked top to bottom at fixed offsets. For example, SoundVolumeField at 529
        ' with height 89 ends at 618, leaving 7 pixels before MsgSpeedField at 625. Changing any
        ' height means shifting every later Top.
        ExitBtnField.Top = 383
        SoundVolumeField.Top = 529
        SoundVolumeField.Height = 89
        MsgSpeedField.Top = 625
        ScreenSettingField.Top = 705
        'BGM_Field_Location
        GO_GraphicsField.Controls.Add(GO_CommonImgTxt)
        GO_GraphicsField.Controls.Add(GO_CommonImgSetBtn)
        GO_GraphicsField.Height = 46
        GO_CommonImgTxt.Left = 103
        GO_CommonImgTxt.Top = 19
        GO_CommonImgSetBtn.Left = 179
        ' The button is placed 2 pixels higher than the text box beside it (Top 17 against 19).
        GO_CommonImgSetBtn.Top = 17
        GO_BGMField.Top = 55

        ' LiteVersionSetting never reads the activation dialog, so it always forces trial mode
        ' here. AppStarting therefore also applies Restriction on top of the hidden controls.
        ActivationFlag = False
        AppStarting()

    End Sub

    ''' <summary>
    ''' Controls are disabled rather than hidden, so trial users still see the options. The
    ''' character count list is cut to the single entry "1".
    ''' </summary>
    Private Sub Restriction()
        ' Clearing the items also clears the current selection, so no previously selected count
        ' remains once only "1" is left.
        CharCountCmb.Items.Clear()
        CharCountCmb.Items.Add("1")
        PlayMode2.Enabled = False
        T_OptCheck1.Enabled = False
        VC_OptCheck.Enabled = False
        ' In the lite layout this page has already been detached from DesignTab, but disabling it
        ' still takes effect if it is shown again.
        CharSelectFormPage.Enabled = False
        GO_OptCheck.Enabled = False
    End Sub

    Private Sub AppStarting()

        ' ParentControlSetting indexes MainPic and the life, choice, message and face arrays at 0
        ' to 2 and adds every element of CharBtnPic, so those arrays must be filled before it
        ' runs.
        MakeControlArray()
        ' Called after MakeControlArray, so it runs once the control arrays have been built.
        EventConnectSetting()
        ParentControlSetting()

        ' Created after ParentControlSetting, so each message-window PictureBox is already inside
        ' its final parent when MsgDraw receives it.
        md_CS_MsgWnd = New MsgDraw(CS_MsgWndPic, CS_FramePic)
        md_MC_MsgWnd = New MsgDraw(MC_MsgWndPic, MC_FramePic)
        ' Restriction runs after the controls it disables have been reparented. Trial mode pairs a
        ' maximum of 0 with the single "1" entry that Restriction leaves in CharCountCmb.
        If ActivationFlag = False Then
            Restriction()
            CharCount_MaxValue = 0
        Else
            'ライセンス認証済
            CharCount_MaxValue = 2
        End If
        ' Runs in both trial and activated mode, so voice controls always start disabled whatever
        ' the license state.
        VoiceCtrlEnabledSetting(False)
        ' ProjectDataResetting and InterfaceSetting must both precede GetProjectData. Otherwise
        ' DefaultData would capture a project that has not yet been reset.
        ProjectDataResetting()
        InterfaceSetting()
        DefaultData = GetProjectData() '初期化後にデフォルトのプロジェクトデータを変数に格納
        ' Set last, so FormClosing saves settings only after every startup step above has
        ' finished.
        MeStartingFlag = True
    End Sub

    ''' <summary>
    ''' Settings are saved only once AppStarting has finished. If the window closes before then,
    ''' nothing is written. The IO flag is cleared first so a True value left from an earlier close
    ''' attempt cannot trigger the prompt. Answering No cancels the close and skips the settings
    ''' save.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MeStartingFlag = True Then
            UnsavedChangesFlag = False
            ' Only CheckFileUpdating runs between clearing and reading the flag, so whether the
            ' prompt appears depends entirely on the value it leaves in UnsavedChangesFlag.
            CheckFileUpdating()
            If UnsavedChangesFlag = True Then
                ' Yes saves only the application settings in aps, not the project. The close then
                ' continues and the unsaved project work is dropped.
                If MessageBox.Show("作業中のプロジェクトは保存されていません" & vbCrLf & "終了しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    SaveAppSetting()
                Else
                    ' Cancelling keeps the form open. The next close attempt repeats the whole
                    ' check from a cleared flag.
                    e.Cancel = True
                End If
            Else
                ' With no unsaved work, settings are saved without asking, so every completed
                ' close after startup writes AppSetting.dat.
                SaveAppSetting()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same temp-serialize, encrypt and delete sequence as in Activation. Keep the two identical so
    ''' both write the same file name, location and key.
    ''' </summary>
    Private Sub SaveAppSetting()
        ' Uses the same temp folder name as Activation, so both write through one shared location.
        Dim tempPath As String = Path.GetTempPath & "\Mjlite_dt_Temp"
        My.Computer.FileSystem.CreateDirectory(tempPath)
        CopyErrorFlag = False
        ' There is no exception handling here. If serialization or encryption throws, the deletes
        ' below are skipped, the temp folder stays, and the exception passes to the caller.
        XmlSerialize.A_Serialize(tempPath & "\AppSetting.dat", aps)
        Dim destPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Mjlite_dt"
        ' Receives the temp file, the destination folder, the file name and CryptoKey. The final
        ' False argument matches the call in Activation.
        Crypto.Encryption(tempPath & "\AppSetting.dat", destPath, "AppSetting.dat", CryptoKey, False)
        My.Computer.FileSystem.DeleteFile(tempPath & "\AppSetting.dat")
        ' DeleteAllContents removes the folder even when files other than AppSetting.dat remain in
        ' it.
        My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    ''' <summary>
    ''' After reparenting, each child's Location is measured from its new parent's client area, not
    ''' from the form.
    ''' </summary>
    Private Sub ParentControlSetting()
        '複数選択紐付け PictureBox Control
        TittlePic.Controls.Add(StartBtnPic)
        ' Once added, these buttons are drawn inside TittlePic and clipped to its bounds. Their
        ' Location values are read against TittlePic.
        TittlePic.Controls.Add(ExitBtnPic)
        TittlePic.Controls.Add(ExtraBtnPic)
        '複数選択紐付け メッセージウィンドウ用 Picture Box Control
        CS_BgPic.Controls.Add(CS_MsgWndBgPic)
        ' This nests two levels deep: CS_MsgWndPic sits inside CS_MsgWndBgPic, which itself sits
        ' inside CS_BgPic. Its position is therefore relative to CS_MsgWndBgPic.
        CS_MsgWndBgPic.Controls.Add(CS_MsgWndPic)
        CS_BgPic.Controls.Add(CharDecidPic)
        CS_BgPic.Controls.Add(CharIntroPic)
        ' AddRange reparents every element of CharBtnPic, including index 0, even though the field
        ' comment names index 1 as the single-case target.
        CS_BgPic.Controls.AddRange(CharBtnPic)
        'ライフゲージ関連PictureBoxの紐付け(MC_MainPicへ)[PlayerLife]
        MC_MainPic.Controls.Add(MC_PLifePic0)
        ' The six numbered life pictures and their count picture all become children of
        ' MC_MainPic, so their coordinates are relative to it.
        MC_MainPic.Controls.Add(MC_PLifePic1)
        MC_MainPic.Controls.Add(MC_PLifePic2)
        MC_MainPic.Controls.Add(MC_PLifePic3)
        MC_MainPic.Controls.Add(MC_PLifePic4)
        MC_MainPic.Controls.Add(MC_PLifePic5)
        MC_MainPic.Controls.Add(MC_PLifePic)
        MC_MainPic.Controls.Add(MC_PLifeCountPic)
        'ライフゲージ関連PictureBoxの紐付け(MC_MainPicへ)[CommandLife]
        MC_MainPic.Controls.Add(MC_CLifePic0)
        MC_MainPic.Controls.Add(MC_CLifePic1)
        MC_MainPic.Controls.Add(MC_CLifePic2)
        MC_MainPic.Controls.Add(MC_CLifePic3)
        MC_MainPic.Controls.Add(MC_CLifePic4)
        MC_MainPic.Controls.Add(MC_CLifePic5)
        MC_MainPic.Controls.Add(MC_CLifePic)
        MC_MainPic.Controls.Add(MC_CLifeCountPic)
        'グーチョキパー選択時イメージPictureBoxの紐付け
        MC_MainPic.Controls.Add(MC_RockPic)
        ' The hand images and the computer's choice image share MC_MainPic as their parent,
        ' together with the life pictures.
        MC_MainPic.Controls.Add(MC_ScissorsPic)
        MC_MainPic.Controls.Add(MC_PaperPic)
        MC_MainPic.Controls.Add(MC_ComChoicePic)
        'メッセージウィンドウの紐付け
        MC_MainPic.Controls.Add(MC_MsgWndPic)
        'おかおの紐付け
        MC_MainPic.Controls.Add(MC_FacePic)
        'Create_MainPic_ChildControlAdd
        For a As Integer = 0 To 2
            ' Each of the three MainPic boxes receives its own element of all 22 overlay arrays.
            ' For example, with a = 1, P_LifePic0(1) through FacePic(1) move under MainPic(1). Any
            ' array with fewer than three elements throws an IndexOutOfRangeException here.
            MainPic(a).Controls.Add(P_LifePic0(a))
            MainPic(a).Controls.Add(P_LifePic1(a))
            MainPic(a).Controls.Add(P_LifePic2(a))
            MainPic(a).Controls.Add(P_LifePic3(a))
            MainPic(a).Controls.Add(P_LifePic4(a))
            MainPic(a).Controls.Add(P_LifePic5(a))
            MainPic(a).Controls.Add(P_LifePic(a))
            MainPic(a).Controls.Add(P_LifeCountPic(a))
            MainPic(a).Controls.Add(C_LifePic0(a))
            MainPic(a).Controls.Add(C_LifePic1(a))
            MainPic(a).Controls.Add(C_LifePic2(a))
            MainPic(a).Controls.Add(C_LifePic3(a))
            MainPic(a).Controls.Add(C_LifePic4(a))
            MainPic(a).Controls.Add(C_LifePic5(a))
            MainPic(a).Controls.Add(C_LifePic(a))
            MainPic(a).Controls.Add(C_LifeCountPic(a))
            MainPic(a).Controls.Add(RockPic(a))
            MainPic(a).Controls.Add(ScissorsPic(a))
            MainPic(a).Controls.Add(PaperPic(a))
            MainPic(a).Controls.Add(ComChoicePic(a))
            MainPic(a).Controls.Add(MsgWndPic(a))
            MainPic(a).Controls.Add(FacePic(a))
        Next
    End Sub

End Class
