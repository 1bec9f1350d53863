Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public aps As AppSetting
    Public ActivationFlag As Boolean
    Private CharCount_MaxValue As Integer
    Private MeStartingFlag As Boolean
    Private DefaultData As String
    Public CopyErrorFlag As Boolean
    Private IOExceptionFlag As Boolean
    Private CryptoKey As String

    Private md_CS_MsgWnd As MsgDraw, md_MC_MsgWnd As MsgDraw

    '表示用PictureBox配列[CharBtnPic] ※単一の場合は[1]を対象とする
    Public CharBtnPic() As PictureBox
    '表示用PictureBox配列[MainPic]
    Public MainPic() As PictureBox
    '表示用PictureBox配列[P_LifePic] プレイヤーキャラライフ格納
    Public P_LifePic0() As PictureBox
    Public P_LifePic1() As PictureBox
    Public P_LifePic2() As PictureBox
    Public P_LifePic3() As PictureBox
    Public P_LifePic4() As PictureBox
    Public P_LifePic5() As PictureBox
    Public P_LifePic() As PictureBox
    Public P_LifeCountPic() As PictureBox
    '表示用PictureBox配列[C_LifePic] コマンドキャラライフ格納
    Public C_LifePic0() As PictureBox
    Public C_LifePic1() As PictureBox
    Public C_LifePic2() As PictureBox
    Public C_LifePic3() As PictureBox
    Public C_LifePic4() As PictureBox
    Public C_LifePic5() As PictureBox
    Public C_LifePic() As PictureBox
    Public C_LifeCountPic() As PictureBox
    'グーチョキパー選択時のイメージを表示する為のPictureBox配列
    Public RockPic() As PictureBox
    Public ScissorsPic() As PictureBox
    Public PaperPic() As PictureBox
    Public ComChoicePic() As PictureBox
    'メッセージウィンドウ表示用のPictureBox配列
    Public MsgWndPic() As PictureBox
    'おかお表示用のPictureBox配列
    Public FacePic() As PictureBox


    ''' <summary>
    ''' ShowDialog blocks until the activation form closes, so its flag and key are read only after
    ''' the user has finished. Either branch ends in exactly one AppStarting call.
    ''' </summary>
    Private Sub Activation()
        ActivationForm.ShowDialog()

        If ActivationForm.ActivationFlag = True Then
            ' The stored user info is the Windows user name with the license key appended
            ' directly, with no separator.
            aps.UserInfo = My.User.Name & ActivationForm.LicenseKey
            ' GetTempPath already ends in a separator, so this path has a doubled backslash, which
            ' Windows path handling accepts.
            Dim tempPath As String = Path.GetTempPath & "\Mjlite_dt_Temp"
            My.Computer.FileSystem.CreateDirectory(tempPath)
            CopyErrorFlag = False
            ' Settings are written right after activation, not only at close, so the activated
            ' state is persisted even if the window never closes normally.
            XmlSerialize.A_Serialize(tempPath & "\AppSetting.dat", aps)
            Dim destPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Mjlite_dt"
            Crypto.Encryption(tempPath & "\AppSetting.dat", destPath, "AppSetting.dat", CryptoKey, False)
            ' The plain serialized file is removed once the encrypted copy exists, so the
            ' unencrypted settings do not stay in the temp folder. DeleteAllContents removes
            ' anything else left in that folder too.
            My.Computer.FileSystem.DeleteFile(tempPath & "\AppSetting.dat")
            My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            ActivationFlag = True
            AppStarting()
        Else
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
        GO_CommonImgSetBtn.Top = 17
        GO_BGMField.Top = 55

        ActivationFlag = False
        AppStarting()

    End Sub

    ''' <summary>
    ''' Controls are disabled rather than hidden, so trial users still see the options. The
    ''' character count list is cut to the single entry "1".
    ''' </summary>
    Private Sub Restriction()
        CharCountCmb.Items.Clear()
        CharCountCmb.Items.Add("1")
        PlayMode2.Enabled = False
        T_OptCheck1.Enabled = False
        VC_OptCheck.Enabled = False
        CharSelectFormPage.Enabled = False
        GO_OptCheck.Enabled = False
    End Sub

    Private Sub AppStarting()

        ' ParentControlSetting indexes MainPic and the life, choice, message and face arrays at 0
        ' to 2 and adds every element of CharBtnPic, so those arrays must be filled before it
        ' runs.
        MakeControlArray()
        EventConnectSetting()
        ParentControlSetting()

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
        VoiceCtrlEnabledSetting(False)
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
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If MeStartingFlag = True Then
            IOExceptionFlag = False
            CheckFileUpdating()
            If IOExceptionFlag = True Then
                Dim dr As DialogResult = MessageBox.Show("作業中のプロジェクトは保存されていません" & vbCrLf & "終了しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If dr = Windows.Forms.DialogResult.Yes Then
                    SaveAppSetting()
                Else
                    e.Cancel = True
                End If
            Else
                SaveAppSetting()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same temp-serialize, encrypt and delete sequence as in Activation. Keep the two identical so
    ''' both write the same file name, location and key.
    ''' </summary>
    Private Sub SaveAppSetting()
        Dim tempPath As String = Path.GetTempPath & "\Mjlite_dt_Temp"
        My.Computer.FileSystem.CreateDirectory(tempPath)
        CopyErrorFlag = False
        XmlSerialize.A_Serialize(tempPath & "\AppSetting.dat", aps)
        Dim destPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Mjlite_dt"
        Crypto.Encryption(tempPath & "\AppSetting.dat", destPath, "AppSetting.dat", CryptoKey, False)
        My.Computer.FileSystem.DeleteFile(tempPath & "\AppSetting.dat")
        My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    ''' <summary>
    ''' After reparenting, each child's Location is measured from its new parent's client area, not
    ''' from the form.
    ''' </summary>
    Private Sub ParentControlSetting()
        '複数選択紐付け PictureBox Control
        TittlePic.Controls.Add(StartBtnPic)
        TittlePic.Controls.Add(ExitBtnPic)
        TittlePic.Controls.Add(ExtraBtnPic)
        '複数選択紐付け メッセージウィンドウ用 Picture Box Control
        CS_BgPic.Controls.Add(CS_MsgWndBgPic)
        CS_MsgWndBgPic.Controls.Add(CS_MsgWndPic)
        CS_BgPic.Controls.Add(CharDecidPic)
        CS_BgPic.Controls.Add(CharIntroPic)
        CS_BgPic.Controls.AddRange(CharBtnPic)
        'ライフゲージ関連PictureBoxの紐付け(MC_MainPicへ)[PlayerLife]
        MC_MainPic.Controls.Add(MC_PLifePic0)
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
        MC_MainPic.Controls.Add(MC_ScissorsPic)
        MC_MainPic.Controls.Add(MC_PaperPic)
        MC_MainPic.Controls.Add(MC_ComChoicePic)
        'メッセージウィンドウの紐付け
        MC_MainPic.Controls.Add(MC_MsgWndPic)
        'おかおの紐付け
        MC_MainPic.Controls.Add(MC_FacePic)
        'Create_MainPic_ChildControlAdd
        For a As Integer = 0 To 2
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
