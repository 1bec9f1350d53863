Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '注: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        CType(Me.MC1_TempCLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempCLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempCLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempPLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempPLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempPLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempPLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempPLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempPLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_ComChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PaperPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_ScissorsPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_CLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_RockPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_CLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_CLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_CLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_CLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_CLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_PLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC1_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_PropertyField.SuspendLayout()
        Me.MC1_PropertyPanel.SuspendLayout()
        Me.MC1_DrawImgField.SuspendLayout()
        Me.MC1_PrevField.SuspendLayout()
        Me.MC1_CWImgField.SuspendLayout()
        Me.MC1_MoreEventImgField.SuspendLayout()
        Me.MC1_MoreNoField.SuspendLayout()
        Me.MC1_MoreYesField.SuspendLayout()
        Me.MC1_MoreQuestionField.SuspendLayout()
        Me.MC1_PWImgField.SuspendLayout()
        Me.MC1_BGMField.SuspendLayout()
        Me.MC1_EventSettingField.SuspendLayout()
        Me.MC1_EventField.SuspendLayout()
        Me.MC1_LoseEventField.SuspendLayout()
        Me.MC1_WinEventField.SuspendLayout()
        Me.MC1_MoreEventField.SuspendLayout()
        Me.MC1_TurnsImgField.SuspendLayout()
        Me.MC1_COMSettingField.SuspendLayout()
        Me.MC1_WaitTimeField.SuspendLayout()
        CType(Me.MC1_WaitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC1_PlayerSettingField.SuspendLayout()
        Me.MC1_BasicSettingField.SuspendLayout()
        Me.MC1_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char2Page.SuspendLayout()
        Me.MC2_SplitContainer.Panel1.SuspendLayout()
        Me.MC2_SplitContainer.Panel2.SuspendLayout()
        Me.MC2_SplitContainer.SuspendLayout()
        Me.MC2_ImageField.SuspendLayout()
        Me.MC2_ImgFieldPanel.SuspendLayout()
        Me.MC2_ImagePanel.SuspendLayout()
        CType(Me.MC2_CLifePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempCLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempCLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempCLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempCLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempCLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempCLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempPLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempPLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempPLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempPLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempPLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempPLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_ComChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PaperPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_ScissorsPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_RockPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_CLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_PLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC2_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_PropertyField.SuspendLayout()
        Me.MC2_PropertyPanel.SuspendLayout()
        Me.MC2_DrawImgField.SuspendLayout()
        Me.MC2_CWImgField.SuspendLayout()
        Me.MC2_PWImgField.SuspendLayout()
        Me.MC2_PrevField.SuspendLayout()
        Me.MC2_MoreEventImgField.SuspendLayout()
        Me.MC2_MoreNoField.SuspendLayout()
        Me.MC2_MoreYesField.SuspendLayout()
        Me.MC2_MoreQuestionField.SuspendLayout()
        Me.MC2_BGMField.SuspendLayout()
        Me.MC2_EventSettingField.SuspendLayout()
        Me.MC2_EventField.SuspendLayout()
        Me.MC2_LoseEventField.SuspendLayout()
        Me.MC2_WinEventField.SuspendLayout()
        Me.MC2_MoreEventField.SuspendLayout()
        Me.MC2_TurnsImgField.SuspendLayout()
        Me.MC2_COMSettingField.SuspendLayout()
        Me.MC2_WaitTimeField.SuspendLayout()
        CType(Me.MC2_WaitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC2_PlayerSettingField.SuspendLayout()
        Me.MC2_BasicSettingField.SuspendLayout()
        Me.MC2_DefaultGraphicsField.SuspendLayout()
        Me.MF_Char3Page.SuspendLayout()
        Me.MC3_SplitContainer.Panel1.SuspendLayout()
        Me.MC3_SplitContainer.Panel2.SuspendLayout()
        Me.MC3_SplitContainer.SuspendLayout()
        Me.MC3_ImageField.SuspendLayout()
        Me.MC3_ImgFieldPanel.SuspendLayout()
        Me.MC3_ImagePanel.SuspendLayout()
        CType(Me.MC3_CLifePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempCLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempCLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempCLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempCLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempCLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempCLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempPLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempPLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempPLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempPLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempPLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempPLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_ComChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PaperPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_ScissorsPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_RockPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_CLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_PLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MC3_MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_PropertyField.SuspendLayout()
        Me.MC3_PropertyPanel.SuspendLayout()
        Me.MC3_DrawImgField.SuspendLayout()
        Me.MC3_CWImgField.SuspendLayout()
        Me.MC3_PWImgField.SuspendLayout()
        Me.MC3_PrevField.SuspendLayout()
        Me.MC3_MoreEventImgField.SuspendLayout()
        Me.MC3_MoreNoField.SuspendLayout()
        Me.MC3_MoreYesField.SuspendLayout()
        Me.MC3_MoreQuestionField.SuspendLayout()
        Me.MC3_BGMField.SuspendLayout()
        Me.MC3_EventSettingField.SuspendLayout()
        Me.MC3_EventField.SuspendLayout()
        Me.MC3_LoseEventField.SuspendLayout()
        Me.MC3_WinEventField.SuspendLayout()
        Me.MC3_MoreEventField.SuspendLayout()
        Me.MC3_TurnsImgField.SuspendLayout()
        Me.MC3_COMSettingField.SuspendLayout()
        Me.MC3_WaitTimeField.SuspendLayout()
        CType(Me.MC3_WaitTimeTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MC3_PlayerSettingField.SuspendLayout()
        Me.MC3_BasicSettingField.SuspendLayout()
        Me.MC3_DefaultGraphicsField.SuspendLayout()
        Me.WordEditPage.SuspendLayout()
        Me.WordEditTab.SuspendLayout()
        Me.WE_Char1Page.SuspendLayout()
        Me.WC1_MoreEventField.SuspendLayout()
        Me.WC1_MoreNoMsgField.SuspendLayout()
        Me.WC1_MoreYesMsgField.SuspendLayout()
        Me.WC1_MoreEventMsgField.SuspendLayout()
        Me.WC1_PageEditField2.SuspendLayout()
        Me.WC1_PageMoveField2.SuspendLayout()
        Me.WC1_NextJankenField.SuspendLayout()
        Me.WC1_CWNextMsgField.SuspendLayout()
        Me.WC1_PWNextMsgField.SuspendLayout()
        Me.WC1_JudgmentField.SuspendLayout()
        Me.WC1_TimeOverMsgField.SuspendLayout()
        Me.WC1_DrawMsgField.SuspendLayout()
        Me.WC1_CWMsgField.SuspendLayout()
        Me.WC1_PWMsgField.SuspendLayout()
        Me.WC1_LaterField.SuspendLayout()
        Me.WC1_LaterMsgField2.SuspendLayout()
        Me.WC1_LaterMsgField1.SuspendLayout()
        Me.WC1_TurnsField.SuspendLayout()
        Me.WC1_TurnsMsg1Field.SuspendLayout()
        Me.WC1_TurnsMsg2Field.SuspendLayout()
        Me.WC1_JankenField.SuspendLayout()
        Me.WC1_JankenMsg3Field.SuspendLayout()
        Me.WC1_JankenMsg2Field.SuspendLayout()
        Me.WC1_JankenMsg1Field.SuspendLayout()
        Me.WC1_PageEditField1.SuspendLayout()
        Me.WC1_PageMoveField1.SuspendLayout()
        Me.WC1_StartingMsgField.SuspendLayout()
        Me.WE_Char2Page.SuspendLayout()
        Me.WC2_MoreEventField.SuspendLayout()
        Me.WC2_MoreNoMsgField.SuspendLayout()
        Me.WC2_MoreYesMsgField.SuspendLayout()
        Me.WC2_MoreEventMsgField.SuspendLayout()
        Me.WC2_PageEditField2.SuspendLayout()
        Me.WC2_PageMoveField2.SuspendLayout()
        Me.WC2_NextJankenField.SuspendLayout()
        Me.WC2_CWNextMsgField.SuspendLayout()
        Me.WC2_PWNextMsgField.SuspendLayout()
        Me.WC2_JudgmentField.SuspendLayout()
        Me.WC2_TimeOverMsgField.SuspendLayout()
        Me.WC2_DrawMsgField.SuspendLayout()
        Me.WC2_CWMsgField.SuspendLayout()
        Me.WC2_PWMsgField.SuspendLayout()
        Me.WC2_LaterField.SuspendLayout()
        Me.WC2_LaterMsgField2.SuspendLayout()
        Me.WC2_LaterMsgField1.SuspendLayout()
        Me.WC2_TurnsField.SuspendLayout()
        Me.WC2_TurnsMsg2Field.SuspendLayout()
        Me.WC2_TurnsMsg1Field.SuspendLayout()
        Me.WC2_JankenField.SuspendLayout()
        Me.WC2_JankenMsg3Field.SuspendLayout()
        Me.WC2_JankenMsg2Field.SuspendLayout()
        Me.WC2_JankenMsg1Field.SuspendLayout()
        Me.WC2_PageEditField1.SuspendLayout()
        Me.WC2_PageMoveField1.SuspendLayout()
        Me.WC2_StartingMsgField.SuspendLayout()
        Me.WE_Char3Page.SuspendLayout()
        Me.WC3_MoreEventField.SuspendLayout()
        Me.WC3_MoreNoMsgField.SuspendLayout()
        Me.WC3_MoreYesMsgField.SuspendLayout()
        Me.WC3_MoreEventMsgField.SuspendLayout()
        Me.WC3_PageEditField2.SuspendLayout()
        Me.WC3_PageMoveField2.SuspendLayout()
        Me.WC3_NextJankenField.SuspendLayout()
        Me.WC3_CWNextMsgField.SuspendLayout()
        Me.WC3_PWNextMsgField.SuspendLayout()
        Me.WC3_JudgmentField.SuspendLayout()
        Me.WC3_TimeOverMsgField.SuspendLayout()
        Me.WC3_DrawMsgField.SuspendLayout()
        Me.WC3_CWMsgField.SuspendLayout()
        Me.WC3_PWMsgField.SuspendLayout()
        Me.WC3_LaterField.SuspendLayout()
        Me.WC3_LaterMsgField2.SuspendLayout()
        Me.WC3_LaterMsgField1.SuspendLayout()
        Me.WC3_TurnsField.SuspendLayout()
        Me.WC3_TurnsMsg2Field.SuspendLayout()
        Me.WC3_TurnsMsg1Field.SuspendLayout()
        Me.WC3_JankenField.SuspendLayout()
        Me.WC3_JankenMsg3Field.SuspendLayout()
        Me.WC3_JankenMsg2Field.SuspendLayout()
        Me.WC3_JankenMsg1Field.SuspendLayout()
        Me.WC3_PageEditField1.SuspendLayout()
        Me.WC3_PageMoveField1.SuspendLayout()
        Me.WC3_StartingMsgField.SuspendLayout()
        Me.VoiceEditPage.SuspendLayout()
        Me.VoiceEditTab.SuspendLayout()
        Me.VE_Char1Page.SuspendLayout()
        Me.VC1_MoreEventField.SuspendLayout()
        Me.VC1_MoreNoVoiceField.SuspendLayout()
        Me.VC1_MoreYesVoiceField.SuspendLayout()
        Me.VC1_MoreEventVoiceField.SuspendLayout()
        Me.VC1_NextJankenField.SuspendLayout()
        Me.VC1_CWNextVoiceField.SuspendLayout()
        Me.VC1_PWNextVoiceField.SuspendLayout()
        Me.VC1_JudgmentField.SuspendLayout()
        Me.VC1_TimeOverVoiceField.SuspendLayout()
        Me.VC1_DrawVoiceField.SuspendLayout()
        Me.VC1_CWVoiceField.SuspendLayout()
        Me.VC1_PWVoiceField.SuspendLayout()
        Me.VC1_TurnsField.SuspendLayout()
        Me.VC1_TurnsVoice1Field.SuspendLayout()
        Me.VC1_TurnsVoice2Field.SuspendLayout()
        Me.VC1_JankenField.SuspendLayout()
        Me.VC1_JankenVoice3Field.SuspendLayout()
        Me.VC1_JankenVoice2Field.SuspendLayout()
        Me.VC1_JankenVoice1Field.SuspendLayout()
        Me.VC1_StartingVoiceField.SuspendLayout()
        Me.VE_Char2Page.SuspendLayout()
        Me.VC2_MoreEventField.SuspendLayout()
        Me.VC2_MoreNoVoiceField.SuspendLayout()
        Me.VC2_MoreYesVoiceField.SuspendLayout()
        Me.VC2_MoreEventVoiceField.SuspendLayout()
        Me.VC2_NextJankenField.SuspendLayout()
        Me.VC2_CWNextVoiceField.SuspendLayout()
        Me.VC2_PWNextVoiceField.SuspendLayout()
        Me.VC2_JudgmentField.SuspendLayout()
        Me.VC2_TimeOverVoiceField.SuspendLayout()
        Me.VC2_DrawVoiceField.SuspendLayout()
        Me.VC2_CWVoiceField.SuspendLayout()
        Me.VC2_PWVoiceField.SuspendLayout()
        Me.VC2_TurnsField.SuspendLayout()
        Me.VC2_TurnsVoice2Field.SuspendLayout()
        Me.VC2_TurnsVoice1Field.SuspendLayout()
        Me.VC2_JankenField.SuspendLayout()
        Me.VC2_JankenVoice3Field.SuspendLayout()
        Me.VC2_JankenVoice2Field.SuspendLayout()
        Me.VC2_JankenVoice1Field.SuspendLayout()
        Me.VC2_StartingVoiceField.SuspendLayout()
        Me.VE_Char3Page.SuspendLayout()
        Me.VC3_MoreEventField.SuspendLayout()
        Me.VC3_MoreNoVoiceField.SuspendLayout()
        Me.VC3_MoreYesVoiceField.SuspendLayout()
        Me.VC3_MoreEventVoiceField.SuspendLayout()
        Me.VC3_NextJankenField.SuspendLayout()
        Me.VC3_CWNextVoiceField.SuspendLayout()
        Me.VC3_PWNextVoiceField.SuspendLayout()
        Me.VC3_JudgmentField.SuspendLayout()
        Me.VC3_TimeOverVoiceField.SuspendLayout()
        Me.VC3_DrawVoiceField.SuspendLayout()
        Me.VC3_CWVoiceField.SuspendLayout()
        Me.VC3_PWVoiceField.SuspendLayout()
        Me.VC3_TurnsField.SuspendLayout()
        Me.VC3_TurnsVoice2Field.SuspendLayout()
        Me.VC3_TurnsVoice1Field.SuspendLayout()
        Me.VC3_JankenField.SuspendLayout()
        Me.VC3_JankenVoice3Field.SuspendLayout()
        Me.VC3_JankenVoice2Field.SuspendLayout()
        Me.VC3_JankenVoice1Field.SuspendLayout()
        Me.VC3_StartingVoiceField.SuspendLayout()
        Me.EventEditPage.SuspendLayout()
        Me.EventEditTab.SuspendLayout()
        Me.EE_Char1Page.SuspendLayout()
        Me.EC1_LabelField.SuspendLayout()
        Me.EC1_ScriptField.SuspendLayout()
        Me.EC1_ScriptEditField.SuspendLayout()
        Me.EC1_ScriptMoveField.SuspendLayout()
        Me.EC1_ScriptAddField.SuspendLayout()
        Me.EC1_EventField.SuspendLayout()
        Me.EE_Char2Page.SuspendLayout()
        Me.EC2_LabelField.SuspendLayout()
        Me.EC2_ScriptField.SuspendLayout()
        Me.EC2_ScriptEditField.SuspendLayout()
        Me.EC2_ScriptMoveField.SuspendLayout()
        Me.EC2_ScriptAddField.SuspendLayout()
        Me.EC2_EventField.SuspendLayout()
        Me.EE_Char3Page.SuspendLayout()
        Me.EC3_LabelField.SuspendLayout()
        Me.EC3_ScriptField.SuspendLayout()
        Me.EC3_ScriptEditField.SuspendLayout()
        Me.EC3_ScriptMoveField.SuspendLayout()
        Me.EC3_ScriptAddField.SuspendLayout()
        Me.EC3_EventField.SuspendLayout()
        Me.GameOverFormPage.SuspendLayout()
        Me.GO_SplitContainer.Panel1.SuspendLayout()
        Me.GO_SplitContainer.Panel2.SuspendLayout()
        Me.GO_SplitContainer.SuspendLayout()
        Me.GO_ImageField.SuspendLayout()
        Me.GO_ImgFieldPanel.SuspendLayout()
        Me.GO_ImagePanel.SuspendLayout()
        CType(Me.TempGameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GO_PropertyField.SuspendLayout()
        Me.GO_PropertyPanel.SuspendLayout()
        Me.GO_BGMField.SuspendLayout()
        Me.GO_GraphicsField.SuspendLayout()
        Me.GO_OptionField.SuspendLayout()
        Me.GO_CharGraphicsField.SuspendLayout()
        Me.GO_CommonGraphicsField.SuspendLayout()
        Me.StaffrollPage.SuspendLayout()
        Me.SR_EditField.SuspendLayout()
        Me.SR_SettingField.SuspendLayout()
        Me.SR_PropertyField.SuspendLayout()
        Me.SR_PrevImgField.SuspendLayout()
        Me.SR_BGMField.SuspendLayout()
        Me.SR_ModeField.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ビルドBToolStripMenuItem, Me.デバッグDToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(804, 26)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くOToolStripMenuItem, Me.toolStripSeparator, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.toolStripSeparator1, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Image = CType(resources.GetObject("新規作成NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(198, 6)
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(198, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'ビルドBToolStripMenuItem
        '
        Me.ビルドBToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ビルド開始UToolStripMenuItem})
        Me.ビルドBToolStripMenuItem.Name = "ビルドBToolStripMenuItem"
        Me.ビルドBToolStripMenuItem.Size = New System.Drawing.Size(74, 22)
        Me.ビルドBToolStripMenuItem.Text = "ビルド(&B)"
        '
        'ビルド開始UToolStripMenuItem
        '
        Me.ビルド開始UToolStripMenuItem.Name = "ビルド開始UToolStripMenuItem"
        Me.ビルド開始UToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ビルド開始UToolStripMenuItem.Text = "ビルド開始(&U)"
        '
        'デバッグDToolStripMenuItem
        '
        Me.デバッグDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.デバッグ開始SToolStripMenuItem})
        Me.デバッグDToolStripMenuItem.Name = "デバッグDToolStripMenuItem"
        Me.デバッグDToolStripMenuItem.Size = New System.Drawing.Size(87, 22)
        Me.デバッグDToolStripMenuItem.Text = "デバッグ(&D)"
        '
        'デバッグ開始SToolStripMenuItem
        '
        Me.デバッグ開始SToolStripMenuItem.Name = "デバッグ開始SToolStripMenuItem"
        Me.デバッグ開始SToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.デバッグ開始SToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.デバッグ開始SToolStripMenuItem.Text = "デバッグ開始(&S)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オンラインヘルプHToolStripMenuItem, Me.WebページへWToolStripMenuItem, Me.toolStripSeparator2, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'オンラインヘルプHToolStripMenuItem
        '
        Me.オンラインヘルプHToolStripMenuItem.Name = "オンラインヘルプHToolStripMenuItem"
        Me.オンラインヘルプHToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.オンラインヘルプHToolStripMenuItem.Text = "オンラインヘルプ(&H)"
        '
        'WebページへWToolStripMenuItem
        '
        Me.WebページへWToolStripMenuItem.Name = "WebページへWToolStripMenuItem"
        Me.WebページへWToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WebページへWToolStripMenuItem.Text = "Webページへ(&W)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripButton, Me.開くOToolStripButton, Me.上書き保存SToolStripButton, Me.toolStripSeparator3, Me.ビルド開始UToolStripButton, Me.toolStripSeparator4, Me.デバッグ開始SToolStripButton, Me.ToolStripSeparator5, Me.オンラインヘルプHToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(804, 25)
        Me.ToolStrip.TabIndex = 1
        Me.ToolStrip.Text = "ToolStrip"
        '
        '新規作成NToolStripButton
        '
        Me.新規作成NToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.新規作成NToolStripButton.Image = CType(resources.GetObject("新規作成NToolStripButton.Image"), System.Drawing.Image)
        Me.新規作成NToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripButton.Name = "新規作成NToolStripButton"
        Me.新規作成NToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.新規作成NToolStripButton.Text = "新規作成(&N)"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.開くOToolStripButton.Image = CType(resources.GetObject("開くOToolStripButton.Image"), System.Drawing.Image)
        Me.開くOToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.開くOToolStripButton.Text = "開く(&O)"
        '
        '上書き保存SToolStripButton
        '
        Me.上書き保存SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.上書き保存SToolStripButton.Image = CType(resources.GetObject("上書き保存SToolStripButton.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripButton.Name = "上書き保存SToolStripButton"
        Me.上書き保存SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.上書き保存SToolStripButton.Text = "上書き保存(&S)"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ビルド開始UToolStripButton
        '
        Me.ビルド開始UToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ビルド開始UToolStripButton.Image = CType(resources.GetObject("ビルド開始UToolStripButton.Image"), System.Drawing.Image)
        Me.ビルド開始UToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ビルド開始UToolStripButton.Name = "ビルド開始UToolStripButton"
        Me.ビルド開始UToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ビルド開始UToolStripButton.Text = "ビルド開始(&U)"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'デバッグ開始SToolStripButton
        '
        Me.デバッグ開始SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.デバッグ開始SToolStripButton.Image = CType(resources.GetObject("デバッグ開始SToolStripButton.Image"), System.Drawing.Image)
        Me.デバッグ開始SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.デバッグ開始SToolStripButton.Name = "デバッグ開始SToolStripButton"
        Me.デバッグ開始SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.デバッグ開始SToolStripButton.Text = "デバッグ開始(&S)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'オンラインヘルプHToolStripButton
        '
        Me.オンラインヘルプHToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.オンラインヘルプHToolStripButton.Image = CType(resources.GetObject("オンラインヘルプHToolStripButton.Image"), System.Drawing.Image)
        Me.オンラインヘルプHToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.オンラインヘルプHToolStripButton.Name = "オンラインヘルプHToolStripButton"
        Me.オンラインヘルプHToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.オンラインヘルプHToolStripButton.Text = "オンラインヘルプ(&H)"
        '
        'DesignTab
        '
        Me.DesignTab.Controls.Add(Me.TittleFormPage)
        Me.DesignTab.Controls.Add(Me.CharSelectFormPage)
        Me.DesignTab.Controls.Add(Me.MainFormPage)
        Me.DesignTab.Controls.Add(Me.WordEditPage)
        Me.DesignTab.Controls.Add(Me.VoiceEditPage)
        Me.DesignTab.Controls.Add(Me.EventEditPage)
        Me.DesignTab.Controls.Add(Me.GameOverFormPage)
        Me.DesignTab.Controls.Add(Me.StaffrollPage)
        Me.DesignTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DesignTab.Location = New System.Drawing.Point(0, 51)
        Me.DesignTab.Name = "DesignTab"
        Me.DesignTab.SelectedIndex = 0
        Me.DesignTab.Size = New System.Drawing.Size(804, 562)
        Me.DesignTab.TabIndex = 2
        '
        'TittleFormPage
        '
        Me.TittleFormPage.Controls.Add(Me.T_SplitContainer)
        Me.TittleFormPage.Location = New System.Drawing.Point(4, 22)
        Me.TittleFormPage.Name = "TittleFormPage"
        Me.TittleFormPage.Size = New System.Drawing.Size(796, 536)
        Me.TittleFormPage.TabIndex = 5
        Me.TittleFormPage.Text = "タイトル画面"
        Me.TittleFormPage.UseVisualStyleBackColor = True
        '
        'T_SplitContainer
        '
        Me.T_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.T_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.T_SplitContainer.Name = "T_SplitContainer"
        '
        'T_SplitContainer.Panel1
        '
        Me.T_SplitContainer.Panel1.Controls.Add(Me.T_ImageField)
        '
        'T_SplitContainer.Panel2
        '
        Me.T_SplitContainer.Panel2.Controls.Add(Me.T_PropertyField)
        Me.T_SplitContainer.Size = New System.Drawing.Size(796, 536)
        Me.T_SplitContainer.SplitterDistance = 506
        Me.T_SplitContainer.TabIndex = 1
        '
        'T_ImageField
        '
        Me.T_ImageField.Controls.Add(Me.T_ImgFieldPanel)
        Me.T_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.T_ImageField.Name = "T_ImageField"
        Me.T_ImageField.Size = New System.Drawing.Size(506, 536)
        Me.T_ImageField.TabIndex = 0
        Me.T_ImageField.TabStop = False
        Me.T_ImageField.Text = "イメージ"
        '
        'T_ImgFieldPanel
        '
        Me.T_ImgFieldPanel.AutoScroll = True
        Me.T_ImgFieldPanel.Controls.Add(Me.T_ImagePanel)
        Me.T_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.T_ImgFieldPanel.Name = "T_ImgFieldPanel"
        Me.T_ImgFieldPanel.Size = New System.Drawing.Size(500, 518)
        Me.T_ImgFieldPanel.TabIndex = 0
        '
        'T_ImagePanel
        '
        Me.T_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.T_ImagePanel.Controls.Add(Me.TempTittlePic)
        Me.T_ImagePanel.Controls.Add(Me.ExtraPic)
        Me.T_ImagePanel.Controls.Add(Me.ExitPic)
        Me.T_ImagePanel.Controls.Add(Me.StartPic)
        Me.T_ImagePanel.Controls.Add(Me.ExtraBtnPic)
        Me.T_ImagePanel.Controls.Add(Me.ExitBtnPic)
        Me.T_ImagePanel.Controls.Add(Me.StartBtnPic)
        Me.T_ImagePanel.Controls.Add(Me.TittlePic)
        Me.T_ImagePanel.Controls.Add(Me.TempTittleBtnPic)
        Me.T_ImagePanel.Location = New System.Drawing.Point(10, 6)
        Me.T_ImagePanel.Name = "T_ImagePanel"
        Me.T_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.T_ImagePanel.TabIndex = 0
        '
        'TempTittlePic
        '
        Me.TempTittlePic.BackColor = System.Drawing.Color.Transparent
        Me.TempTittlePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempTittlePic.Location = New System.Drawing.Point(3, 3)
        Me.TempTittlePic.Name = "TempTittlePic"
        Me.TempTittlePic.Size = New System.Drawing.Size(30, 30)
        Me.TempTittlePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempTittlePic.TabIndex = 19
        Me.TempTittlePic.TabStop = False
        Me.TempTittlePic.Visible = False
        '
        'ExtraPic
        '
        Me.ExtraPic.BackColor = System.Drawing.Color.Transparent
        Me.ExtraPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExtraPic.Location = New System.Drawing.Point(349, 400)
        Me.ExtraPic.Name = "ExtraPic"
        Me.ExtraPic.Size = New System.Drawing.Size(100, 35)
        Me.ExtraPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtraPic.TabIndex = 18
        Me.ExtraPic.TabStop = False
        Me.ExtraPic.Tag = ""
        Me.ExtraPic.Visible = False
        '
        'ExitPic
        '
        Me.ExitPic.BackColor = System.Drawing.Color.Transparent
        Me.ExitPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitPic.Location = New System.Drawing.Point(349, 340)
        Me.ExitPic.Name = "ExitPic"
        Me.ExitPic.Size = New System.Drawing.Size(100, 35)
        Me.ExitPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExitPic.TabIndex = 17
        Me.ExitPic.TabStop = False
        Me.ExitPic.Tag = ""
        Me.ExitPic.Visible = False
        '
        'StartPic
        '
        Me.StartPic.BackColor = System.Drawing.Color.Transparent
        Me.StartPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartPic.Location = New System.Drawing.Point(349, 280)
        Me.StartPic.Name = "StartPic"
        Me.StartPic.Size = New System.Drawing.Size(100, 35)
        Me.StartPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartPic.TabIndex = 16
        Me.StartPic.TabStop = False
        Me.StartPic.Tag = ""
        Me.StartPic.Visible = False
        '
        'ExtraBtnPic
        '
        Me.ExtraBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ExtraBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.ExtraBtnPic.Location = New System.Drawing.Point(349, 400)
        Me.ExtraBtnPic.Name = "ExtraBtnPic"
        Me.ExtraBtnPic.Size = New System.Drawing.Size(100, 35)
        Me.ExtraBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtraBtnPic.TabIndex = 15
        Me.ExtraBtnPic.TabStop = False
        Me.ExtraBtnPic.Tag = ""
        Me.ExtraBtnPic.Visible = False
        '
        'ExitBtnPic
        '
        Me.ExitBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ExitBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExitBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.ExitBtnPic.Location = New System.Drawing.Point(349, 340)
        Me.ExitBtnPic.Name = "ExitBtnPic"
        Me.ExitBtnPic.Size = New System.Drawing.Size(100, 35)
        Me.ExitBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExitBtnPic.TabIndex = 12
        Me.ExitBtnPic.TabStop = False
        Me.ExitBtnPic.Tag = ""
        '
        'StartBtnPic
        '
        Me.StartBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.StartBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartBtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.StartBtnPic.Location = New System.Drawing.Point(349, 280)
        Me.StartBtnPic.Name = "StartBtnPic"
        Me.StartBtnPic.Size = New System.Drawing.Size(100, 35)
        Me.StartBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartBtnPic.TabIndex = 10
        Me.StartBtnPic.TabStop = False
        Me.StartBtnPic.Tag = ""
        '
        'TittlePic
        '
        Me.TittlePic.BackColor = System.Drawing.Color.Transparent
        Me.TittlePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TittlePic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TittlePic.Location = New System.Drawing.Point(0, 0)
        Me.TittlePic.Name = "TittlePic"
        Me.TittlePic.Size = New System.Drawing.Size(480, 480)
        Me.TittlePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TittlePic.TabIndex = 14
        Me.TittlePic.TabStop = False
        '
        'TempTittleBtnPic
        '
        Me.TempTittleBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempTittleBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempTittleBtnPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempTittleBtnPic.Location = New System.Drawing.Point(0, 0)
        Me.TempTittleBtnPic.Name = "TempTittleBtnPic"
        Me.TempTittleBtnPic.Size = New System.Drawing.Size(480, 480)
        Me.TempTittleBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempTittleBtnPic.TabIndex = 21
        Me.TempTittleBtnPic.TabStop = False
        Me.TempTittleBtnPic.Visible = False
        '
        'T_PropertyField
        '
        Me.T_PropertyField.Controls.Add(Me.T_PropertyPanel)
        Me.T_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.T_PropertyField.Name = "T_PropertyField"
        Me.T_PropertyField.Size = New System.Drawing.Size(286, 536)
        Me.T_PropertyField.TabIndex = 0
        Me.T_PropertyField.TabStop = False
        Me.T_PropertyField.Text = "プロパティ"
        '
        'T_PropertyPanel
        '
        Me.T_PropertyPanel.AutoScroll = True
        Me.T_PropertyPanel.Controls.Add(Me.MsgSpeedField)
        Me.T_PropertyPanel.Controls.Add(Me.ExtraBtnField)
        Me.T_PropertyPanel.Controls.Add(Me.ScreenSettingField)
        Me.T_PropertyPanel.Controls.Add(Me.SoundVolumeField)
        Me.T_PropertyPanel.Controls.Add(Me.ExitBtnField)
        Me.T_PropertyPanel.Controls.Add(Me.StartBtnField)
        Me.T_PropertyPanel.Controls.Add(Me.T_BasicInfoField)
        Me.T_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.T_PropertyPanel.Name = "T_PropertyPanel"
        Me.T_PropertyPanel.Size = New System.Drawing.Size(280, 518)
        Me.T_PropertyPanel.TabIndex = 0
        '
        'MsgSpeedField
        '
        Me.MsgSpeedField.Controls.Add(Me.T_DummyField3)
        Me.MsgSpeedField.Controls.Add(Me.LowLabel)
        Me.MsgSpeedField.Controls.Add(Me.HighLabel)
        Me.MsgSpeedField.Controls.Add(Me.MsgSpeedControl)
        Me.MsgSpeedField.Location = New System.Drawing.Point(9, 982)
        Me.MsgSpeedField.Name = "MsgSpeedField"
        Me.MsgSpeedField.Size = New System.Drawing.Size(244, 74)
        Me.MsgSpeedField.TabIndex = 5
        Me.MsgSpeedField.TabStop = False
        Me.MsgSpeedField.Text = "メッセージ表示速度 （初期値）"
        '
        'T_DummyField3
        '
        Me.T_DummyField3.Location = New System.Drawing.Point(151, 11)
        Me.T_DummyField3.Name = "T_DummyField3"
        Me.T_DummyField3.Size = New System.Drawing.Size(86, 56)
        Me.T_DummyField3.TabIndex = 3
        Me.T_DummyField3.TabStop = False
        '
        'LowLabel
        '
        Me.LowLabel.AutoSize = True
        Me.LowLabel.BackColor = System.Drawing.Color.Transparent
        Me.LowLabel.Location = New System.Drawing.Point(118, 40)
        Me.LowLabel.Name = "LowLabel"
        Me.LowLabel.Size = New System.Drawing.Size(27, 12)
        Me.LowLabel.TabIndex = 2
        Me.LowLabel.Text = "遅い"
        '
        'HighLabel
        '
        Me.HighLabel.AutoSize = True
        Me.HighLabel.BackColor = System.Drawing.Color.Transparent
        Me.HighLabel.Location = New System.Drawing.Point(7, 40)
        Me.HighLabel.Name = "HighLabel"
        Me.HighLabel.Size = New System.Drawing.Size(27, 12)
        Me.HighLabel.TabIndex = 1
        Me.HighLabel.Text = "速い"
        '
        'MsgSpeedControl
        '
        Me.MsgSpeedControl.BackColor = System.Drawing.Color.White
        Me.MsgSpeedControl.LargeChange = 1
        Me.MsgSpeedControl.Location = New System.Drawing.Point(16, 18)
        Me.MsgSpeedControl.Name = "MsgSpeedControl"
        Me.MsgSpeedControl.Size = New System.Drawing.Size(107, 45)
        Me.MsgSpeedControl.TabIndex = 0
        '
        'ExtraBtnField
        '
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnSizeField)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnPosField)
        Me.ExtraBtnField.Controls.Add(Me.ExtraRolloverSetBtn)
        Me.ExtraBtnField.Controls.Add(Me.ExtraRolloverTxt)
        Me.ExtraBtnField.Controls.Add(Me.ExtraRolloverLabel)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnImgSetBtn)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnImgTxt)
        Me.ExtraBtnField.Controls.Add(Me.ExtraBtnImgLabel)
        Me.ExtraBtnField.Enabled = False
        Me.ExtraBtnField.Location = New System.Drawing.Point(9, 675)
        Me.ExtraBtnField.Name = "ExtraBtnField"
        Me.ExtraBtnField.Size = New System.Drawing.Size(244, 139)
        Me.ExtraBtnField.TabIndex = 3
        Me.ExtraBtnField.TabStop = False
        Me.ExtraBtnField.Text = "おまけボタン"
        '
        'ExtraBtnSizeField
        '
        Me.ExtraBtnSizeField.Controls.Add(Me.T_InfoLabel2)
        Me.ExtraBtnSizeField.Location = New System.Drawing.Point(119, 64)
        Me.ExtraBtnSizeField.Name = "ExtraBtnSizeField"
        Me.ExtraBtnSizeField.Size = New System.Drawing.Size(119, 68)
        Me.ExtraBtnSizeField.TabIndex = 7
        Me.ExtraBtnSizeField.TabStop = False
        Me.ExtraBtnSizeField.Text = "表示サイズ"
        '
        'T_InfoLabel2
        '
        Me.T_InfoLabel2.BackColor = System.Drawing.Color.Transparent
        Me.T_InfoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T_InfoLabel2.Location = New System.Drawing.Point(8, 21)
        Me.T_InfoLabel2.Name = "T_InfoLabel2"
        Me.T_InfoLabel2.Padding = New System.Windows.Forms.Padding(3)
        Me.T_InfoLabel2.Size = New System.Drawing.Size(105, 34)
        Me.T_InfoLabel2.TabIndex = 0
        Me.T_InfoLabel2.Text = "ゲーム開始ボタンと共通"
        '
        'ExtraBtnPosField
        '
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnTopTxt)
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnLeftTxt)
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnTopLabel)
        Me.ExtraBtnPosField.Controls.Add(Me.ExtraBtnLeftLabel)
        Me.ExtraBtnPosField.Location = New System.Drawing.Point(8, 64)
        Me.ExtraBtnPosField.Name = "ExtraBtnPosField"
        Me.ExtraBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.ExtraBtnPosField.TabIndex = 6
        Me.ExtraBtnPosField.TabStop = False
        Me.ExtraBtnPosField.Text = "表示位置"
        '
        'ExtraBtnTopTxt
        '
        Me.ExtraBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.ExtraBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExtraBtnTopTxt.Name = "ExtraBtnTopTxt"
        Me.ExtraBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExtraBtnTopTxt.TabIndex = 3
        '
        'ExtraBtnLeftTxt
        '
        Me.ExtraBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.ExtraBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExtraBtnLeftTxt.Name = "ExtraBtnLeftTxt"
        Me.ExtraBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExtraBtnLeftTxt.TabIndex = 1
        '
        'ExtraBtnTopLabel
        '
        Me.ExtraBtnTopLabel.AutoSize = True
        Me.ExtraBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.ExtraBtnTopLabel.Name = "ExtraBtnTopLabel"
        Me.ExtraBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExtraBtnTopLabel.TabIndex = 2
        Me.ExtraBtnTopLabel.Text = "Y座標："
        '
        'ExtraBtnLeftLabel
        '
        Me.ExtraBtnLeftLabel.AutoSize = True
        Me.ExtraBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.ExtraBtnLeftLabel.Name = "ExtraBtnLeftLabel"
        Me.ExtraBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExtraBtnLeftLabel.TabIndex = 0
        Me.ExtraBtnLeftLabel.Text = "X座標："
        '
        'ExtraRolloverSetBtn
        '
        Me.ExtraRolloverSetBtn.Location = New System.Drawing.Point(191, 37)
        Me.ExtraRolloverSetBtn.Name = "ExtraRolloverSetBtn"
        Me.ExtraRolloverSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ExtraRolloverSetBtn.TabIndex = 5
        Me.ExtraRolloverSetBtn.Text = "設定..."
        Me.ExtraRolloverSetBtn.UseVisualStyleBackColor = True
        '
        'ExtraRolloverTxt
        '
        Me.ExtraRolloverTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ExtraRolloverTxt.Location = New System.Drawing.Point(91, 39)
        Me.ExtraRolloverTxt.Name = "ExtraRolloverTxt"
        Me.ExtraRolloverTxt.ReadOnly = True
        Me.ExtraRolloverTxt.Size = New System.Drawing.Size(94, 19)
        Me.ExtraRolloverTxt.TabIndex = 4
        '
        'ExtraRolloverLabel
        '
        Me.ExtraRolloverLabel.AutoSize = True
        Me.ExtraRolloverLabel.Location = New System.Drawing.Point(10, 42)
        Me.ExtraRolloverLabel.Name = "ExtraRolloverLabel"
        Me.ExtraRolloverLabel.Size = New System.Drawing.Size(79, 12)
        Me.ExtraRolloverLabel.TabIndex = 3
        Me.ExtraRolloverLabel.Text = "ロールオーバー："
        '
        'ExtraBtnImgSetBtn
        '
        Me.ExtraBtnImgSetBtn.Location = New System.Drawing.Point(191, 12)
        Me.ExtraBtnImgSetBtn.Name = "ExtraBtnImgSetBtn"
        Me.ExtraBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ExtraBtnImgSetBtn.TabIndex = 2
        Me.ExtraBtnImgSetBtn.Text = "設定..."
        Me.ExtraBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'ExtraBtnImgTxt
        '
        Me.ExtraBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ExtraBtnImgTxt.Location = New System.Drawing.Point(91, 16)
        Me.ExtraBtnImgTxt.Name = "ExtraBtnImgTxt"
        Me.ExtraBtnImgTxt.ReadOnly = True
        Me.ExtraBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.ExtraBtnImgTxt.TabIndex = 1
        '
        'ExtraBtnImgLabel
        '
        Me.ExtraBtnImgLabel.AutoSize = True

    End Sub

End Class
