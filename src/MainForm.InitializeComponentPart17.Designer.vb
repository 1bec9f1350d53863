Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'WC3_PWMsgTxt
        '
        Me.WC3_PWMsgTxt.TabIndex = 0
        Me.WC3_PWMsgTxt.Tag = "2"
        '
        'WC3_LaterField
        '
        Me.WC3_LaterField.Controls.Add(Me.WC3_LaterMsgField2)
        Me.WC3_LaterField.Controls.Add(Me.WC3_LaterMsgField1)
        Me.WC3_LaterField.Location = New System.Drawing.Point(398, 85)
        Me.WC3_LaterField.Name = "WC3_LaterField"
        Me.WC3_LaterField.Size = New System.Drawing.Size(384, 136)
        Me.WC3_LaterField.TabIndex = 5
        Me.WC3_LaterField.TabStop = False
        Me.WC3_LaterField.Text = "あと出しジャンケン"
        '
        'WC3_LaterMsgField2
        '
        Me.WC3_LaterMsgField2.Controls.Add(Me.WC3_LaterMsg4Txt)
        Me.WC3_LaterMsgField2.Controls.Add(Me.WC3_LaterMsg4Label)
        Me.WC3_LaterMsgField2.Controls.Add(Me.WC3_LaterMsg3Txt)
        Me.WC3_LaterMsgField2.Controls.Add(Me.WC3_LaterMsg3Label)
        Me.WC3_LaterMsgField2.Location = New System.Drawing.Point(195, 18)
        Me.WC3_LaterMsgField2.Name = "WC3_LaterMsgField2"
        Me.WC3_LaterMsgField2.Size = New System.Drawing.Size(182, 111)
        Me.WC3_LaterMsgField2.TabIndex = 1
        Me.WC3_LaterMsgField2.TabStop = False
        Me.WC3_LaterMsgField2.Text = "プレイヤーが負ける手を出す指示"
        '
        'WC3_LaterMsg4Txt
        '
        Me.WC3_LaterMsg4Txt.Location = New System.Drawing.Point(11, 83)
        Me.WC3_LaterMsg4Txt.Name = "WC3_LaterMsg4Txt"
        Me.WC3_LaterMsg4Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_LaterMsg4Txt.TabIndex = 3
        Me.WC3_LaterMsg4Txt.Tag = "2"
        '
        'WC3_LaterMsg4Label
        '
        Me.WC3_LaterMsg4Label.AutoSize = True
        Me.WC3_LaterMsg4Label.Location = New System.Drawing.Point(9, 65)
        Me.WC3_LaterMsg4Label.Name = "WC3_LaterMsg4Label"
        Me.WC3_LaterMsg4Label.Size = New System.Drawing.Size(62, 12)
        Me.WC3_LaterMsg4Label.TabIndex = 2
        Me.WC3_LaterMsg4Label.Text = "メッセージ4："
        '
        'WC3_LaterMsg3Txt
        '
        Me.WC3_LaterMsg3Txt.Location = New System.Drawing.Point(11, 38)
        Me.WC3_LaterMsg3Txt.Name = "WC3_LaterMsg3Txt"
        Me.WC3_LaterMsg3Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_LaterMsg3Txt.TabIndex = 1
        Me.WC3_LaterMsg3Txt.Tag = "2"
        '
        'WC3_LaterMsg3Label
        '
        Me.WC3_LaterMsg3Label.AutoSize = True
        Me.WC3_LaterMsg3Label.Location = New System.Drawing.Point(9, 20)
        Me.WC3_LaterMsg3Label.Name = "WC3_LaterMsg3Label"
        Me.WC3_LaterMsg3Label.Size = New System.Drawing.Size(62, 12)
        Me.WC3_LaterMsg3Label.TabIndex = 0
        Me.WC3_LaterMsg3Label.Text = "メッセージ3："
        '
        'WC3_LaterMsgField1
        '
        Me.WC3_LaterMsgField1.Controls.Add(Me.WC3_LaterMsg2Txt)
        Me.WC3_LaterMsgField1.Controls.Add(Me.WC3_LaterMsg2Label)
        Me.WC3_LaterMsgField1.Controls.Add(Me.WC3_LaterMsg1Txt)
        Me.WC3_LaterMsgField1.Controls.Add(Me.WC3_LaterMsg1Label)
        Me.WC3_LaterMsgField1.Location = New System.Drawing.Point(7, 18)
        Me.WC3_LaterMsgField1.Name = "WC3_LaterMsgField1"
        Me.WC3_LaterMsgField1.Size = New System.Drawing.Size(182, 111)
        Me.WC3_LaterMsgField1.TabIndex = 0
        Me.WC3_LaterMsgField1.TabStop = False
        Me.WC3_LaterMsgField1.Text = "プレイヤーが勝つ手を出す指示"
        '
        'WC3_LaterMsg2Txt
        '
        Me.WC3_LaterMsg2Txt.Location = New System.Drawing.Point(11, 83)
        Me.WC3_LaterMsg2Txt.Name = "WC3_LaterMsg2Txt"
        Me.WC3_LaterMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_LaterMsg2Txt.TabIndex = 3
        Me.WC3_LaterMsg2Txt.Tag = "2"
        '
        'WC3_LaterMsg2Label
        '
        Me.WC3_LaterMsg2Label.AutoSize = True
        Me.WC3_LaterMsg2Label.Location = New System.Drawing.Point(10, 65)
        Me.WC3_LaterMsg2Label.Name = "WC3_LaterMsg2Label"
        Me.WC3_LaterMsg2Label.Size = New System.Drawing.Size(62, 12)
        Me.WC3_LaterMsg2Label.TabIndex = 2
        Me.WC3_LaterMsg2Label.Text = "メッセージ2："
        '
        'WC3_LaterMsg1Txt
        '
        Me.WC3_LaterMsg1Txt.Location = New System.Drawing.Point(11, 38)
        Me.WC3_LaterMsg1Txt.Name = "WC3_LaterMsg1Txt"
        Me.WC3_LaterMsg1Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_LaterMsg1Txt.TabIndex = 1
        Me.WC3_LaterMsg1Txt.Tag = "2"
        '
        'WC3_LaterMsg1Label
        '
        Me.WC3_LaterMsg1Label.AutoSize = True
        Me.WC3_LaterMsg1Label.Location = New System.Drawing.Point(10, 20)
        Me.WC3_LaterMsg1Label.Name = "WC3_LaterMsg1Label"
        Me.WC3_LaterMsg1Label.Size = New System.Drawing.Size(62, 12)
        Me.WC3_LaterMsg1Label.TabIndex = 0
        Me.WC3_LaterMsg1Label.Text = "メッセージ1："
        '
        'WC3_TurnsField
        '
        Me.WC3_TurnsField.Controls.Add(Me.WC3_TurnsMsg2Field)
        Me.WC3_TurnsField.Controls.Add(Me.WC3_TurnsMsg1Field)
        Me.WC3_TurnsField.Location = New System.Drawing.Point(398, 6)
        Me.WC3_TurnsField.Name = "WC3_TurnsField"
        Me.WC3_TurnsField.Size = New System.Drawing.Size(384, 70)
        Me.WC3_TurnsField.TabIndex = 4
        Me.WC3_TurnsField.TabStop = False
        Me.WC3_TurnsField.Text = "あっち向いてホイ"
        '
        'WC3_TurnsMsg2Field
        '
        Me.WC3_TurnsMsg2Field.Controls.Add(Me.WC3_TurnsMsg2Txt)
        Me.WC3_TurnsMsg2Field.Location = New System.Drawing.Point(195, 18)
        Me.WC3_TurnsMsg2Field.Name = "WC3_TurnsMsg2Field"
        Me.WC3_TurnsMsg2Field.Size = New System.Drawing.Size(182, 46)
        Me.WC3_TurnsMsg2Field.TabIndex = 1
        Me.WC3_TurnsMsg2Field.TabStop = False
        Me.WC3_TurnsMsg2Field.Text = "掛け声2"
        '
        'WC3_TurnsMsg2Txt
        '
        Me.WC3_TurnsMsg2Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_TurnsMsg2Txt.Name = "WC3_TurnsMsg2Txt"
        Me.WC3_TurnsMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_TurnsMsg2Txt.TabIndex = 0
        Me.WC3_TurnsMsg2Txt.Tag = "2"
        '
        'WC3_TurnsMsg1Field
        '
        Me.WC3_TurnsMsg1Field.Controls.Add(Me.WC3_TurnsMsg1Txt)
        Me.WC3_TurnsMsg1Field.Location = New System.Drawing.Point(7, 18)
        Me.WC3_TurnsMsg1Field.Name = "WC3_TurnsMsg1Field"
        Me.WC3_TurnsMsg1Field.Size = New System.Drawing.Size(182, 46)
        Me.WC3_TurnsMsg1Field.TabIndex = 0
        Me.WC3_TurnsMsg1Field.TabStop = False
        Me.WC3_TurnsMsg1Field.Text = "掛け声1"
        '
        'WC3_TurnsMsg1Txt
        '
        Me.WC3_TurnsMsg1Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_TurnsMsg1Txt.Name = "WC3_TurnsMsg1Txt"
        Me.WC3_TurnsMsg1Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_TurnsMsg1Txt.TabIndex = 0
        Me.WC3_TurnsMsg1Txt.Tag = "2"
        '
        'WC3_JankenField
        '
        Me.WC3_JankenField.Controls.Add(Me.WC3_JankenMsg3Field)
        Me.WC3_JankenField.Controls.Add(Me.WC3_JankenMsg2Field)
        Me.WC3_JankenField.Controls.Add(Me.WC3_JankenMsg1Field)
        Me.WC3_JankenField.Location = New System.Drawing.Point(6, 63)
        Me.WC3_JankenField.Name = "WC3_JankenField"
        Me.WC3_JankenField.Size = New System.Drawing.Size(384, 208)
        Me.WC3_JankenField.TabIndex = 1
        Me.WC3_JankenField.TabStop = False
        Me.WC3_JankenField.Text = "ジャンケン"
        '
        'WC3_JankenMsg3Field
        '
        Me.WC3_JankenMsg3Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_JankenMsg3Field.Controls.Add(Me.WC3_JankenMsg3Txt)
        Me.WC3_JankenMsg3Field.Location = New System.Drawing.Point(194, 155)
        Me.WC3_JankenMsg3Field.Name = "WC3_JankenMsg3Field"
        Me.WC3_JankenMsg3Field.Size = New System.Drawing.Size(183, 46)
        Me.WC3_JankenMsg3Field.TabIndex = 2
        Me.WC3_JankenMsg3Field.TabStop = False
        Me.WC3_JankenMsg3Field.Text = "ジャンケン掛け声2"
        '
        'WC3_JankenMsg3Txt
        '
        Me.WC3_JankenMsg3Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_JankenMsg3Txt.Name = "WC3_JankenMsg3Txt"
        Me.WC3_JankenMsg3Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_JankenMsg3Txt.TabIndex = 0
        Me.WC3_JankenMsg3Txt.Tag = "2"
        '
        'WC3_JankenMsg2Field
        '
        Me.WC3_JankenMsg2Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_JankenMsg2Field.Controls.Add(Me.WC3_JankenMsg2Txt)
        Me.WC3_JankenMsg2Field.Location = New System.Drawing.Point(6, 155)
        Me.WC3_JankenMsg2Field.Name = "WC3_JankenMsg2Field"
        Me.WC3_JankenMsg2Field.Size = New System.Drawing.Size(182, 46)
        Me.WC3_JankenMsg2Field.TabIndex = 1
        Me.WC3_JankenMsg2Field.TabStop = False
        Me.WC3_JankenMsg2Field.Text = "ジャンケン掛け声1（二回戦～）"
        '
        'WC3_JankenMsg2Txt
        '
        Me.WC3_JankenMsg2Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_JankenMsg2Txt.Name = "WC3_JankenMsg2Txt"
        Me.WC3_JankenMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_JankenMsg2Txt.TabIndex = 0
        Me.WC3_JankenMsg2Txt.Tag = "2"
        '
        'WC3_JankenMsg1Field
        '
        Me.WC3_JankenMsg1Field.Controls.Add(Me.WC3_PageEditField1)
        Me.WC3_JankenMsg1Field.Controls.Add(Me.WC3_JankenMsg1List)
        Me.WC3_JankenMsg1Field.Location = New System.Drawing.Point(6, 18)
        Me.WC3_JankenMsg1Field.Name = "WC3_JankenMsg1Field"
        Me.WC3_JankenMsg1Field.Size = New System.Drawing.Size(371, 129)
        Me.WC3_JankenMsg1Field.TabIndex = 0
        Me.WC3_JankenMsg1Field.TabStop = False
        Me.WC3_JankenMsg1Field.Text = "ゲーム開始直後メッセージ＆ジャンケン掛け声1（一回戦）"
        '
        'WC3_PageEditField1
        '
        Me.WC3_PageEditField1.Controls.Add(Me.WC3_PageDelBtn1)
        Me.WC3_PageEditField1.Controls.Add(Me.WC3_PageEditBtn1)
        Me.WC3_PageEditField1.Controls.Add(Me.WC3_PageInsBtn1)
        Me.WC3_PageEditField1.Controls.Add(Me.WC3_PageMoveField1)
        Me.WC3_PageEditField1.Location = New System.Drawing.Point(242, 18)
        Me.WC3_PageEditField1.Name = "WC3_PageEditField1"
        Me.WC3_PageEditField1.Size = New System.Drawing.Size(122, 101)
        Me.WC3_PageEditField1.TabIndex = 1
        Me.WC3_PageEditField1.TabStop = False
        Me.WC3_PageEditField1.Text = "ページ編集"
        '
        'WC3_PageDelBtn1
        '
        Me.WC3_PageDelBtn1.Location = New System.Drawing.Point(11, 70)
        Me.WC3_PageDelBtn1.Name = "WC3_PageDelBtn1"
        Me.WC3_PageDelBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC3_PageDelBtn1.TabIndex = 2
        Me.WC3_PageDelBtn1.Tag = "2"
        Me.WC3_PageDelBtn1.Text = "削除"
        Me.WC3_PageDelBtn1.UseVisualStyleBackColor = True
        '
        'WC3_PageEditBtn1
        '
        Me.WC3_PageEditBtn1.Location = New System.Drawing.Point(11, 44)
        Me.WC3_PageEditBtn1.Name = "WC3_PageEditBtn1"
        Me.WC3_PageEditBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC3_PageEditBtn1.TabIndex = 1
        Me.WC3_PageEditBtn1.Tag = "2"
        Me.WC3_PageEditBtn1.Text = "編集"
        Me.WC3_PageEditBtn1.UseVisualStyleBackColor = True
        '
        'WC3_PageInsBtn1
        '
        Me.WC3_PageInsBtn1.Location = New System.Drawing.Point(11, 17)
        Me.WC3_PageInsBtn1.Name = "WC3_PageInsBtn1"
        Me.WC3_PageInsBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC3_PageInsBtn1.TabIndex = 0
        Me.WC3_PageInsBtn1.Tag = "2"
        Me.WC3_PageInsBtn1.Text = "挿入"
        Me.WC3_PageInsBtn1.UseVisualStyleBackColor = True
        '
        'WC3_PageMoveField1
        '
        Me.WC3_PageMoveField1.Controls.Add(Me.WC3_PageDownBtn1)
        Me.WC3_PageMoveField1.Controls.Add(Me.WC3_PageUpBtn1)
        Me.WC3_PageMoveField1.Location = New System.Drawing.Point(65, 13)
        Me.WC3_PageMoveField1.Name = "WC3_PageMoveField1"
        Me.WC3_PageMoveField1.Size = New System.Drawing.Size(50, 81)
        Me.WC3_PageMoveField1.TabIndex = 3
        Me.WC3_PageMoveField1.TabStop = False
        Me.WC3_PageMoveField1.Text = "移動"
        '
        'WC3_PageDownBtn1
        '
        Me.WC3_PageDownBtn1.Location = New System.Drawing.Point(8, 45)
        Me.WC3_PageDownBtn1.Name = "WC3_PageDownBtn1"
        Me.WC3_PageDownBtn1.Size = New System.Drawing.Size(35, 23)
        Me.WC3_PageDownBtn1.TabIndex = 1
        Me.WC3_PageDownBtn1.Tag = "2"
        Me.WC3_PageDownBtn1.Text = "▼"
        Me.WC3_PageDownBtn1.UseVisualStyleBackColor = True
        '
        'WC3_PageUpBtn1
        '
        Me.WC3_PageUpBtn1.Location = New System.Drawing.Point(8, 18)
        Me.WC3_PageUpBtn1.Name = "WC3_PageUpBtn1"
        Me.WC3_PageUpBtn1.Size = New System.Drawing.Size(35, 23)
        Me.WC3_PageUpBtn1.TabIndex = 0
        Me.WC3_PageUpBtn1.Tag = "2"
        Me.WC3_PageUpBtn1.Text = "▲"
        Me.WC3_PageUpBtn1.UseVisualStyleBackColor = True
        '
        'WC3_JankenMsg1List
        '
        Me.WC3_JankenMsg1List.FormattingEnabled = True
        Me.WC3_JankenMsg1List.HorizontalScrollbar = True
        Me.WC3_JankenMsg1List.ItemHeight = 12
        Me.WC3_JankenMsg1List.Location = New System.Drawing.Point(11, 18)
        Me.WC3_JankenMsg1List.Name = "WC3_JankenMsg1List"
        Me.WC3_JankenMsg1List.Size = New System.Drawing.Size(225, 100)
        Me.WC3_JankenMsg1List.TabIndex = 0
        Me.WC3_JankenMsg1List.Tag = "2"
        '
        'WC3_StartingMsgField
        '
        Me.WC3_StartingMsgField.Controls.Add(Me.WC3_StartingMsgTxt)
        Me.WC3_StartingMsgField.Location = New System.Drawing.Point(6, 6)
        Me.WC3_StartingMsgField.Name = "WC3_StartingMsgField"
        Me.WC3_StartingMsgField.Size = New System.Drawing.Size(384, 49)
        Me.WC3_StartingMsgField.TabIndex = 0
        Me.WC3_StartingMsgField.TabStop = False
        Me.WC3_StartingMsgField.Text = "ゲーム開始"
        '
        'WC3_StartingMsgTxt
        '
        Me.WC3_StartingMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_StartingMsgTxt.Multiline = True
        Me.WC3_StartingMsgTxt.Name = "WC3_StartingMsgTxt"
        Me.WC3_StartingMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC3_StartingMsgTxt.Size = New System.Drawing.Size(362, 23)
        Me.WC3_StartingMsgTxt.TabIndex = 0
        Me.WC3_StartingMsgTxt.Tag = "2"
        '
        'VoiceEditPage
        '
        Me.VoiceEditPage.Controls.Add(Me.VoiceEditTab)
        Me.VoiceEditPage.Location = New System.Drawing.Point(4, 22)
        Me.VoiceEditPage.Name = "VoiceEditPage"
        Me.VoiceEditPage.Size = New System.Drawing.Size(796, 536)
        Me.VoiceEditPage.TabIndex = 9
        Me.VoiceEditPage.Text = "音声"
        Me.VoiceEditPage.UseVisualStyleBackColor = True
        '
        'VoiceEditTab
        '
        Me.VoiceEditTab.Controls.Add(Me.VE_Char1Page)
        Me.VoiceEditTab.Controls.Add(Me.VE_Char2Page)
        Me.VoiceEditTab.Controls.Add(Me.VE_Char3Page)
        Me.VoiceEditTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VoiceEditTab.Location = New System.Drawing.Point(0, 0)
        Me.VoiceEditTab.Name = "VoiceEditTab"
        Me.VoiceEditTab.SelectedIndex = 0
        Me.VoiceEditTab.Size = New System.Drawing.Size(796, 536)
        Me.VoiceEditTab.TabIndex = 0
        '
        'VE_Char1Page
        '
        Me.VE_Char1Page.Controls.Add(Me.VC1_DummyField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_MoreEventField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_NextJankenField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_JudgmentField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_LaterField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_TurnsField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_JankenField)
        Me.VE_Char1Page.Controls.Add(Me.VC1_StartingVoiceField)
        Me.VE_Char1Page.Location = New System.Drawing.Point(4, 22)
        Me.VE_Char1Page.Name = "VE_Char1Page"
        Me.VE_Char1Page.Padding = New System.Windows.Forms.Padding(3)
        Me.VE_Char1Page.Size = New System.Drawing.Size(788, 510)
        Me.VE_Char1Page.TabIndex = 0
        Me.VE_Char1Page.Text = "キャラクター1"
        Me.VE_Char1Page.UseVisualStyleBackColor = True
        '
        'VC1_DummyField
        '
        Me.VC1_DummyField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_DummyField.Location = New System.Drawing.Point(398, 438)
        Me.VC1_DummyField.Name = "VC1_DummyField"
        Me.VC1_DummyField.Size = New System.Drawing.Size(384, 49)
        Me.VC1_DummyField.TabIndex = 7
        Me.VC1_DummyField.TabStop = False
        '
        'VC1_MoreEventField
        '
        Me.VC1_MoreEventField.Controls.Add(Me.VC1_MoreNoVoiceField)
        Me.VC1_MoreEventField.Controls.Add(Me.VC1_MoreYesVoiceField)
        Me.VC1_MoreEventField.Controls.Add(Me.VC1_MoreEventVoiceField)
        Me.VC1_MoreEventField.Location = New System.Drawing.Point(398, 229)
        Me.VC1_MoreEventField.Name = "VC1_MoreEventField"
        Me.VC1_MoreEventField.Size = New System.Drawing.Size(384, 210)
        Me.VC1_MoreEventField.TabIndex = 6
        Me.VC1_MoreEventField.TabStop = False
        Me.VC1_MoreEventField.Text = "泣きの一回勝負"
        '
        'VC1_MoreNoVoiceField
        '
        Me.VC1_MoreNoVoiceField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_MoreNoVoiceField.Controls.Add(Me.VC1_MoreNoVoiceSetBtn)
        Me.VC1_MoreNoVoiceField.Controls.Add(Me.VC1_MoreNoVoiceTxt)
        Me.VC1_MoreNoVoiceField.Location = New System.Drawing.Point(195, 154)
        Me.VC1_MoreNoVoiceField.Name = "VC1_MoreNoVoiceField"
        Me.VC1_MoreNoVoiceField.Size = New System.Drawing.Size(182, 49)
        Me.VC1_MoreNoVoiceField.TabIndex = 2
        Me.VC1_MoreNoVoiceField.TabStop = False
        Me.VC1_MoreNoVoiceField.Text = "勝負を受けない"
        '
        'VC1_MoreNoVoiceSetBtn
        '
        Me.VC1_MoreNoVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_MoreNoVoiceSetBtn.Name = "VC1_MoreNoVoiceSetBtn"
        Me.VC1_MoreNoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_MoreNoVoiceSetBtn.TabIndex = 1
        Me.VC1_MoreNoVoiceSetBtn.Tag = "0"
        Me.VC1_MoreNoVoiceSetBtn.Text = "設定..."
        Me.VC1_MoreNoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_MoreNoVoiceTxt
        '
        Me.VC1_MoreNoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_MoreNoVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_MoreNoVoiceTxt.Name = "VC1_MoreNoVoiceTxt"
        Me.VC1_MoreNoVoiceTxt.ReadOnly = True
        Me.VC1_MoreNoVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_MoreNoVoiceTxt.TabIndex = 0
        Me.VC1_MoreNoVoiceTxt.Tag = "0"
        '
        'VC1_MoreYesVoiceField
        '
        Me.VC1_MoreYesVoiceField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_MoreYesVoiceField.Controls.Add(Me.VC1_MoreYesVoiceSetBtn)
        Me.VC1_MoreYesVoiceField.Controls.Add(Me.VC1_MoreYesVoiceTxt)
        Me.VC1_MoreYesVoiceField.Location = New System.Drawing.Point(7, 154)
        Me.VC1_MoreYesVoiceField.Name = "VC1_MoreYesVoiceField"
        Me.VC1_MoreYesVoiceField.Size = New System.Drawing.Size(182, 49)
        Me.VC1_MoreYesVoiceField.TabIndex = 1
        Me.VC1_MoreYesVoiceField.TabStop = False
        Me.VC1_MoreYesVoiceField.Text = "勝負を受ける"
        '
        'VC1_MoreYesVoiceSetBtn
        '
        Me.VC1_MoreYesVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_MoreYesVoiceSetBtn.Name = "VC1_MoreYesVoiceSetBtn"
        Me.VC1_MoreYesVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_MoreYesVoiceSetBtn.TabIndex = 1
        Me.VC1_MoreYesVoiceSetBtn.Tag = "0"
        Me.VC1_MoreYesVoiceSetBtn.Text = "設定..."
        Me.VC1_MoreYesVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_MoreYesVoiceTxt
        '
        Me.VC1_MoreYesVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_MoreYesVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_MoreYesVoiceTxt.Name = "VC1_MoreYesVoiceTxt"
        Me.VC1_MoreYesVoiceTxt.ReadOnly = True
        Me.VC1_MoreYesVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_MoreYesVoiceTxt.TabIndex = 0
        Me.VC1_MoreYesVoiceTxt.Tag = "0"
        '
        'VC1_MoreEventVoiceField
        '
        Me.VC1_MoreEventVoiceField.Controls.Add(Me.VC1_MoreEventVoiceSubList)
        Me.VC1_MoreEventVoiceField.Controls.Add(Me.VC1_MoreEventVoiceSetBtn)
        Me.VC1_MoreEventVoiceField.Controls.Add(Me.VC1_MoreEventVoiceList)
        Me.VC1_MoreEventVoiceField.Location = New System.Drawing.Point(7, 18)
        Me.VC1_MoreEventVoiceField.Name = "VC1_MoreEventVoiceField"
        Me.VC1_MoreEventVoiceField.Size = New System.Drawing.Size(370, 129)
        Me.VC1_MoreEventVoiceField.TabIndex = 0
        Me.VC1_MoreEventVoiceField.TabStop = False
        Me.VC1_MoreEventVoiceField.Text = "イベントメッセージ"
        '
        'VC1_MoreEventVoiceSubList
        '
        Me.VC1_MoreEventVoiceSubList.FormattingEnabled = True
        Me.VC1_MoreEventVoiceSubList.ItemHeight = 12
        Me.VC1_MoreEventVoiceSubList.Location = New System.Drawing.Point(11, 18)
        Me.VC1_MoreEventVoiceSubList.Name = "VC1_MoreEventVoiceSubList"
        Me.VC1_MoreEventVoiceSubList.Size = New System.Drawing.Size(110, 100)
        Me.VC1_MoreEventVoiceSubList.TabIndex = 0
        Me.VC1_MoreEventVoiceSubList.Tag = "0"
        Me.VC1_MoreEventVoiceSubList.Visible = False
        '
        'VC1_MoreEventVoiceSetBtn
        '
        Me.VC1_MoreEventVoiceSetBtn.Location = New System.Drawing.Point(241, 18)
        Me.VC1_MoreEventVoiceSetBtn.Name = "VC1_MoreEventVoiceSetBtn"
        Me.VC1_MoreEventVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_MoreEventVoiceSetBtn.TabIndex = 2
        Me.VC1_MoreEventVoiceSetBtn.Tag = "0"
        Me.VC1_MoreEventVoiceSetBtn.Text = "設定..."
        Me.VC1_MoreEventVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_MoreEventVoiceList
        '
        Me.VC1_MoreEventVoiceList.FormattingEnabled = True
        Me.VC1_MoreEventVoiceList.HorizontalScrollbar = True
        Me.VC1_MoreEventVoiceList.ItemHeight = 12
        Me.VC1_MoreEventVoiceList.Location = New System.Drawing.Point(10, 18)
        Me.VC1_MoreEventVoiceList.Name = "VC1_MoreEventVoiceList"
        Me.VC1_MoreEventVoiceList.Size = New System.Drawing.Size(225, 100)
        Me.VC1_MoreEventVoiceList.TabIndex = 1
        Me.VC1_MoreEventVoiceList.Tag = "0"
        '
        'VC1_NextJankenField
        '
        Me.VC1_NextJankenField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_NextJankenField.Controls.Add(Me.VC1_CWNextVoiceField)
        Me.VC1_NextJankenField.Controls.Add(Me.VC1_PWNextVoiceField)
        Me.VC1_NextJankenField.Location = New System.Drawing.Point(6, 412)
        Me.VC1_NextJankenField.Name = "VC1_NextJankenField"
        Me.VC1_NextJankenField.Size = New System.Drawing.Size(384, 75)
        Me.VC1_NextJankenField.TabIndex = 3
        Me.VC1_NextJankenField.TabStop = False
        Me.VC1_NextJankenField.Text = "次の勝負へ"
        '
        'VC1_CWNextVoiceField
        '
        Me.VC1_CWNextVoiceField.Controls.Add(Me.VC1_CWNextVoiceSetBtn)
        Me.VC1_CWNextVoiceField.Controls.Add(Me.VC1_CWNextVoiceTxt)
        Me.VC1_CWNextVoiceField.Location = New System.Drawing.Point(194, 18)
        Me.VC1_CWNextVoiceField.Name = "VC1_CWNextVoiceField"
        Me.VC1_CWNextVoiceField.Size = New System.Drawing.Size(183, 50)
        Me.VC1_CWNextVoiceField.TabIndex = 1
        Me.VC1_CWNextVoiceField.TabStop = False
        Me.VC1_CWNextVoiceField.Text = "プレイヤー負け＆引き分け時"
        '
        'VC1_CWNextVoiceSetBtn
        '
        Me.VC1_CWNextVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_CWNextVoiceSetBtn.Name = "VC1_CWNextVoiceSetBtn"
        Me.VC1_CWNextVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_CWNextVoiceSetBtn.TabIndex = 1
        Me.VC1_CWNextVoiceSetBtn.Tag = "0"
        Me.VC1_CWNextVoiceSetBtn.Text = "設定..."
        Me.VC1_CWNextVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_CWNextVoiceTxt
        '
        Me.VC1_CWNextVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_CWNextVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_CWNextVoiceTxt.Name = "VC1_CWNextVoiceTxt"
        Me.VC1_CWNextVoiceTxt.ReadOnly = True
        Me.VC1_CWNextVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_CWNextVoiceTxt.TabIndex = 0
        Me.VC1_CWNextVoiceTxt.Tag = "0"
        '
        'VC1_PWNextVoiceField
        '
        Me.VC1_PWNextVoiceField.Controls.Add(Me.VC1_PWNextVoiceSetBtn)
        Me.VC1_PWNextVoiceField.Controls.Add(Me.VC1_PWNextVoiceTxt)
        Me.VC1_PWNextVoiceField.Location = New System.Drawing.Point(6, 18)
        Me.VC1_PWNextVoiceField.Name = "VC1_PWNextVoiceField"
        Me.VC1_PWNextVoiceField.Size = New System.Drawing.Size(182, 50)
        Me.VC1_PWNextVoiceField.TabIndex = 0
        Me.VC1_PWNextVoiceField.TabStop = False
        Me.VC1_PWNextVoiceField.Text = "プレイヤー勝ち時"
        '
        'VC1_PWNextVoiceSetBtn
        '
        Me.VC1_PWNextVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_PWNextVoiceSetBtn.Name = "VC1_PWNextVoiceSetBtn"
        Me.VC1_PWNextVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_PWNextVoiceSetBtn.TabIndex = 1
        Me.VC1_PWNextVoiceSetBtn.Tag = "0"
        Me.VC1_PWNextVoiceSetBtn.Text = "設定..."
        Me.VC1_PWNextVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_PWNextVoiceTxt
        '
        Me.VC1_PWNextVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_PWNextVoiceTxt.Location = New System.Drawing.Point(10, 18)
        Me.VC1_PWNextVoiceTxt.Name = "VC1_PWNextVoiceTxt"
        Me.VC1_PWNextVoiceTxt.ReadOnly = True
        Me.VC1_PWNextVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_PWNextVoiceTxt.TabIndex = 0
        Me.VC1_PWNextVoiceTxt.Tag = "0"
        '
        'VC1_JudgmentField
        '
        Me.VC1_JudgmentField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_JudgmentField.Controls.Add(Me.VC1_TimeOverVoiceField)
        Me.VC1_JudgmentField.Controls.Add(Me.VC1_DrawVoiceField)
        Me.VC1_JudgmentField.Controls.Add(Me.VC1_CWVoiceField)
        Me.VC1_JudgmentField.Controls.Add(Me.VC1_PWVoiceField)
        Me.VC1_JudgmentField.Location = New System.Drawing.Point(6, 279)
        Me.VC1_JudgmentField.Name = "VC1_JudgmentField"
        Me.VC1_JudgmentField.Size = New System.Drawing.Size(384, 123)
        Me.VC1_JudgmentField.TabIndex = 2
        Me.VC1_JudgmentField.TabStop = False
        Me.VC1_JudgmentField.Text = "勝敗"
        '
        'VC1_TimeOverVoiceField
        '
        Me.VC1_TimeOverVoiceField.Controls.Add(Me.VC1_TimeOverVoiceSetBtn)
        Me.VC1_TimeOverVoiceField.Controls.Add(Me.VC1_TimeOverVoiceTxt)
        Me.VC1_TimeOverVoiceField.Location = New System.Drawing.Point(194, 70)
        Me.VC1_TimeOverVoiceField.Name = "VC1_TimeOverVoiceField"
        Me.VC1_TimeOverVoiceField.Size = New System.Drawing.Size(183, 46)
        Me.VC1_TimeOverVoiceField.TabIndex = 3
        Me.VC1_TimeOverVoiceField.TabStop = False
        Me.VC1_TimeOverVoiceField.Text = "時間切れ"
        '
        'VC1_TimeOverVoiceSetBtn
        '
        Me.VC1_TimeOverVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_TimeOverVoiceSetBtn.Name = "VC1_TimeOverVoiceSetBtn"
        Me.VC1_TimeOverVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_TimeOverVoiceSetBtn.TabIndex = 1
        Me.VC1_TimeOverVoiceSetBtn.Tag = "0"
        Me.VC1_TimeOverVoiceSetBtn.Text = "設定..."
        Me.VC1_TimeOverVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_TimeOverVoiceTxt
        '
        Me.VC1_TimeOverVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_TimeOverVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_TimeOverVoiceTxt.Name = "VC1_TimeOverVoiceTxt"
        Me.VC1_TimeOverVoiceTxt.ReadOnly = True
        Me.VC1_TimeOverVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_TimeOverVoiceTxt.TabIndex = 0
        Me.VC1_TimeOverVoiceTxt.Tag = "0"
        '
        'VC1_DrawVoiceField
        '
        Me.VC1_DrawVoiceField.Controls.Add(Me.VC1_DrawVoiceSetBtn)
        Me.VC1_DrawVoiceField.Controls.Add(Me.VC1_DrawVoiceTxt)
        Me.VC1_DrawVoiceField.Location = New System.Drawing.Point(6, 70)
        Me.VC1_DrawVoiceField.Name = "VC1_DrawVoiceField"
        Me.VC1_DrawVoiceField.Size = New System.Drawing.Size(182, 46)
        Me.VC1_DrawVoiceField.TabIndex = 2
        Me.VC1_DrawVoiceField.TabStop = False
        Me.VC1_DrawVoiceField.Text = "引き分け"
        '
        'VC1_DrawVoiceSetBtn
        '
        Me.VC1_DrawVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_DrawVoiceSetBtn.Name = "VC1_DrawVoiceSetBtn"
        Me.VC1_DrawVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_DrawVoiceSetBtn.TabIndex = 1
        Me.VC1_DrawVoiceSetBtn.Tag = "0"
        Me.VC1_DrawVoiceSetBtn.Text = "設定..."
        Me.VC1_DrawVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_DrawVoiceTxt
        '
        Me.VC1_DrawVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_DrawVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_DrawVoiceTxt.Name = "VC1_DrawVoiceTxt"
        Me.VC1_DrawVoiceTxt.ReadOnly = True
        Me.VC1_DrawVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_DrawVoiceTxt.TabIndex = 0
        Me.VC1_DrawVoiceTxt.Tag = "0"
        '
        'VC1_CWVoiceField
        '
        Me.VC1_CWVoiceField.Controls.Add(Me.VC1_CWVoiceSetBtn)
        Me.VC1_CWVoiceField.Controls.Add(Me.VC1_CWVoiceTxt)
        Me.VC1_CWVoiceField.Location = New System.Drawing.Point(194, 18)
        Me.VC1_CWVoiceField.Name = "VC1_CWVoiceField"
        Me.VC1_CWVoiceField.Size = New System.Drawing.Size(183, 46)
        Me.VC1_CWVoiceField.TabIndex = 1
        Me.VC1_CWVoiceField.TabStop = False
        Me.VC1_CWVoiceField.Text = "プレイヤー負け"
        '
        'VC1_CWVoiceSetBtn
        '
        Me.VC1_CWVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_CWVoiceSetBtn.Name = "VC1_CWVoiceSetBtn"
        Me.VC1_CWVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_CWVoiceSetBtn.TabIndex = 1
        Me.VC1_CWVoiceSetBtn.Tag = "0"
        Me.VC1_CWVoiceSetBtn.Text = "設定..."
        Me.VC1_CWVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_CWVoiceTxt
        '
        Me.VC1_CWVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_CWVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_CWVoiceTxt.Name = "VC1_CWVoiceTxt"
        Me.VC1_CWVoiceTxt.ReadOnly = True
        Me.VC1_CWVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_CWVoiceTxt.TabIndex = 0
        Me.VC1_CWVoiceTxt.Tag = "0"
        '
        'VC1_PWVoiceField
        '
        Me.VC1_PWVoiceField.Controls.Add(Me.VC1_PWVoiceSetBtn)
        Me.VC1_PWVoiceField.Controls.Add(Me.VC1_PWVoiceTxt)
        Me.VC1_PWVoiceField.Location = New System.Drawing.Point(6, 18)
        Me.VC1_PWVoiceField.Name = "VC1_PWVoiceField"
        Me.VC1_PWVoiceField.Size = New System.Drawing.Size(182, 46)
        Me.VC1_PWVoiceField.TabIndex = 0
        Me.VC1_PWVoiceField.TabStop = False
        Me.VC1_PWVoiceField.Text = "プレイヤー勝ち"
        '
        'VC1_PWVoiceSetBtn
        '
        Me.VC1_PWVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_PWVoiceSetBtn.Name = "VC1_PWVoiceSetBtn"
        Me.VC1_PWVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_PWVoiceSetBtn.TabIndex = 1
        Me.VC1_PWVoiceSetBtn.Tag = "0"
        Me.VC1_PWVoiceSetBtn.Text = "設定..."
        Me.VC1_PWVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_PWVoiceTxt
        '
        Me.VC1_PWVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_PWVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_PWVoiceTxt.Name = "VC1_PWVoiceTxt"
        Me.VC1_PWVoiceTxt.ReadOnly = True
        Me.VC1_PWVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_PWVoiceTxt.TabIndex = 0
        Me.VC1_PWVoiceTxt.Tag = "0"
        '
        'VC1_LaterField
        '
        Me.VC1_LaterField.Location = New System.Drawing.Point(398, 85)
        Me.VC1_LaterField.Name = "VC1_LaterField"
        Me.VC1_LaterField.Size = New System.Drawing.Size(384, 136)
        Me.VC1_LaterField.TabIndex = 5
        Me.VC1_LaterField.TabStop = False
        '
        'VC1_TurnsField
        '
        Me.VC1_TurnsField.Controls.Add(Me.VC1_TurnsVoice1Field)
        Me.VC1_TurnsField.Controls.Add(Me.VC1_TurnsVoice2Field)
        Me.VC1_TurnsField.Location = New System.Drawing.Point(398, 6)
        Me.VC1_TurnsField.Name = "VC1_TurnsField"
        Me.VC1_TurnsField.Size = New System.Drawing.Size(384, 70)
        Me.VC1_TurnsField.TabIndex = 4
        Me.VC1_TurnsField.TabStop = False
        Me.VC1_TurnsField.Text = "あっち向いてホイ"
        '
        'VC1_TurnsVoice1Field
        '
        Me.VC1_TurnsVoice1Field.Controls.Add(Me.VC1_TurnsVoice1SetBtn)
        Me.VC1_TurnsVoice1Field.Controls.Add(Me.VC1_TurnsVoice1Txt)
        Me.VC1_TurnsVoice1Field.Location = New System.Drawing.Point(7, 18)
        Me.VC1_TurnsVoice1Field.Name = "VC1_TurnsVoice1Field"
        Me.VC1_TurnsVoice1Field.Size = New System.Drawing.Size(182, 46)
        Me.VC1_TurnsVoice1Field.TabIndex = 0
        Me.VC1_TurnsVoice1Field.TabStop = False
        Me.VC1_TurnsVoice1Field.Text = "掛け声1"
        '
        'VC1_TurnsVoice1SetBtn
        '
        Me.VC1_TurnsVoice1SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_TurnsVoice1SetBtn.Name = "VC1_TurnsVoice1SetBtn"
        Me.VC1_TurnsVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_TurnsVoice1SetBtn.TabIndex = 1
        Me.VC1_TurnsVoice1SetBtn.Tag = "0"
        Me.VC1_TurnsVoice1SetBtn.Text = "設定..."
        Me.VC1_TurnsVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'VC1_TurnsVoice1Txt
        '
        Me.VC1_TurnsVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_TurnsVoice1Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_TurnsVoice1Txt.Name = "VC1_TurnsVoice1Txt"
        Me.VC1_TurnsVoice1Txt.ReadOnly = True
        Me.VC1_TurnsVoice1Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_TurnsVoice1Txt.TabIndex = 0
        Me.VC1_TurnsVoice1Txt.Tag = "0"
        '
        'VC1_TurnsVoice2Field
        '
        Me.VC1_TurnsVoice2Field.Controls.Add(Me.VC1_TurnsVoice2SetBtn)
        Me.VC1_TurnsVoice2Field.Controls.Add(Me.VC1_TurnsVoice2Txt)
        Me.VC1_TurnsVoice2Field.Location = New System.Drawing.Point(195, 18)
        Me.VC1_TurnsVoice2Field.Name = "VC1_TurnsVoice2Field"
        Me.VC1_TurnsVoice2Field.Size = New System.Drawing.Size(182, 46)
        Me.VC1_TurnsVoice2Field.TabIndex = 1
        Me.VC1_TurnsVoice2Field.TabStop = False
        Me.VC1_TurnsVoice2Field.Text = "掛け声2"
        '
        'VC1_TurnsVoice2SetBtn
        '
        Me.VC1_TurnsVoice2SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_TurnsVoice2SetBtn.Name = "VC1_TurnsVoice2SetBtn"
        Me.VC1_TurnsVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_TurnsVoice2SetBtn.TabIndex = 1
        Me.VC1_TurnsVoice2SetBtn.Tag = "0"
        Me.VC1_TurnsVoice2SetBtn.Text = "設定..."
        Me.VC1_TurnsVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'VC1_TurnsVoice2Txt
        '
        Me.VC1_TurnsVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_TurnsVoice2Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_TurnsVoice2Txt.Name = "VC1_TurnsVoice2Txt"
        Me.VC1_TurnsVoice2Txt.ReadOnly = True
        Me.VC1_TurnsVoice2Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_TurnsVoice2Txt.TabIndex = 0
        Me.VC1_TurnsVoice2Txt.Tag = "0"
        '
        'VC1_JankenField
        '
        Me.VC1_JankenField.Controls.Add(Me.VC1_JankenVoice3Field)
        Me.VC1_JankenField.Controls.Add(Me.VC1_JankenVoice2Field)
        Me.VC1_JankenField.Controls.Add(Me.VC1_JankenVoice1Field)
        Me.VC1_JankenField.Location = New System.Drawing.Point(6, 63)
        Me.VC1_JankenField.Name = "VC1_JankenField"
        Me.VC1_JankenField.Size = New System.Drawing.Size(384, 208)
        Me.VC1_JankenField.TabIndex = 1
        Me.VC1_JankenField.TabStop = False
        Me.VC1_JankenField.Text = "ジャンケン"
        '
        'VC1_JankenVoice3Field
        '
        Me.VC1_JankenVoice3Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_JankenVoice3Field.Controls.Add(Me.VC1_JankenVoice3SetBtn)
        Me.VC1_JankenVoice3Field.Controls.Add(Me.VC1_JankenVoice3Txt)
        Me.VC1_JankenVoice3Field.Location = New System.Drawing.Point(194, 155)
        Me.VC1_JankenVoice3Field.Name = "VC1_JankenVoice3Field"
        Me.VC1_JankenVoice3Field.Size = New System.Drawing.Size(183, 46)
        Me.VC1_JankenVoice3Field.TabIndex = 2
        Me.VC1_JankenVoice3Field.TabStop = False
        Me.VC1_JankenVoice3Field.Text = "ジャンケン掛け声2"
        '
        'VC1_JankenVoice3SetBtn
        '
        Me.VC1_JankenVoice3SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_JankenVoice3SetBtn.Name = "VC1_JankenVoice3SetBtn"
        Me.VC1_JankenVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_JankenVoice3SetBtn.TabIndex = 1
        Me.VC1_JankenVoice3SetBtn.Tag = "0"
        Me.VC1_JankenVoice3SetBtn.Text = "設定..."
        Me.VC1_JankenVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'VC1_JankenVoice3Txt
        '
        Me.VC1_JankenVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_JankenVoice3Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_JankenVoice3Txt.Name = "VC1_JankenVoice3Txt"
        Me.VC1_JankenVoice3Txt.ReadOnly = True
        Me.VC1_JankenVoice3Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_JankenVoice3Txt.TabIndex = 0
        Me.VC1_JankenVoice3Txt.Tag = "0"
        '
        'VC1_JankenVoice2Field
        '
        Me.VC1_JankenVoice2Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC1_JankenVoice2Field.Controls.Add(Me.VC1_JankenVoice2SetBtn)
        Me.VC1_JankenVoice2Field.Controls.Add(Me.VC1_JankenVoice2Txt)
        Me.VC1_JankenVoice2Field.Location = New System.Drawing.Point(6, 155)
        Me.VC1_JankenVoice2Field.Name = "VC1_JankenVoice2Field"
        Me.VC1_JankenVoice2Field.Size = New System.Drawing.Size(182, 46)
        Me.VC1_JankenVoice2Field.TabIndex = 1
        Me.VC1_JankenVoice2Field.TabStop = False
        Me.VC1_JankenVoice2Field.Text = "ジャンケン掛け声1（二回戦～）"
        '
        'VC1_JankenVoice2SetBtn
        '
        Me.VC1_JankenVoice2SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC1_JankenVoice2SetBtn.Name = "VC1_JankenVoice2SetBtn"
        Me.VC1_JankenVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_JankenVoice2SetBtn.TabIndex = 1
        Me.VC1_JankenVoice2SetBtn.Tag = "0"
        Me.VC1_JankenVoice2SetBtn.Text = "設定..."
        Me.VC1_JankenVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'VC1_JankenVoice2Txt
        '
        Me.VC1_JankenVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_JankenVoice2Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_JankenVoice2Txt.Name = "VC1_JankenVoice2Txt"
        Me.VC1_JankenVoice2Txt.ReadOnly = True
        Me.VC1_JankenVoice2Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC1_JankenVoice2Txt.TabIndex = 0
        Me.VC1_JankenVoice2Txt.Tag = "0"
        '
        'VC1_JankenVoice1Field
        '
        Me.VC1_JankenVoice1Field.Controls.Add(Me.VC1_JankenVoice1SubList)
        Me.VC1_JankenVoice1Field.Controls.Add(Me.VC1_JankenVoice1SetBtn)
        Me.VC1_JankenVoice1Field.Controls.Add(Me.VC1_JankenVoice1List)
        Me.VC1_JankenVoice1Field.Location = New System.Drawing.Point(6, 18)
        Me.VC1_JankenVoice1Field.Name = "VC1_JankenVoice1Field"
        Me.VC1_JankenVoice1Field.Size = New System.Drawing.Size(371, 129)
        Me.VC1_JankenVoice1Field.TabIndex = 0
        Me.VC1_JankenVoice1Field.TabStop = False
        Me.VC1_JankenVoice1Field.Text = "ゲーム開始直後メッセージ＆ジャンケン掛け声1（一回戦）"
        '
        'VC1_JankenVoice1SubList
        '
        Me.VC1_JankenVoice1SubList.FormattingEnabled = True
        Me.VC1_JankenVoice1SubList.ItemHeight = 12
        Me.VC1_JankenVoice1SubList.Location = New System.Drawing.Point(11, 18)
        Me.VC1_JankenVoice1SubList.Name = "VC1_JankenVoice1SubList"
        Me.VC1_JankenVoice1SubList.Size = New System.Drawing.Size(110, 100)
        Me.VC1_JankenVoice1SubList.TabIndex = 0
        Me.VC1_JankenVoice1SubList.Tag = "0"
        Me.VC1_JankenVoice1SubList.Visible = False
        '
        'VC1_JankenVoice1SetBtn
        '
        Me.VC1_JankenVoice1SetBtn.Location = New System.Drawing.Point(242, 18)
        Me.VC1_JankenVoice1SetBtn.Name = "VC1_JankenVoice1SetBtn"
        Me.VC1_JankenVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_JankenVoice1SetBtn.TabIndex = 2
        Me.VC1_JankenVoice1SetBtn.Tag = "0"
        Me.VC1_JankenVoice1SetBtn.Text = "設定..."
        Me.VC1_JankenVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'VC1_JankenVoice1List
        '
        Me.VC1_JankenVoice1List.FormattingEnabled = True
        Me.VC1_JankenVoice1List.HorizontalScrollbar = True
        Me.VC1_JankenVoice1List.ItemHeight = 12
        Me.VC1_JankenVoice1List.Location = New System.Drawing.Point(11, 18)
        Me.VC1_JankenVoice1List.Name = "VC1_JankenVoice1List"
        Me.VC1_JankenVoice1List.Size = New System.Drawing.Size(225, 100)
        Me.VC1_JankenVoice1List.TabIndex = 1
        Me.VC1_JankenVoice1List.Tag = "0"
        '
        'VC1_StartingVoiceField
        '
        Me.VC1_StartingVoiceField.Controls.Add(Me.VC1_StartingVoiceSetBtn)
        Me.VC1_StartingVoiceField.Controls.Add(Me.VC1_StartingVoiceTxt)
        Me.VC1_StartingVoiceField.Location = New System.Drawing.Point(6, 6)
        Me.VC1_StartingVoiceField.Name = "VC1_StartingVoiceField"
        Me.VC1_StartingVoiceField.Size = New System.Drawing.Size(384, 49)
        Me.VC1_StartingVoiceField.TabIndex = 0
        Me.VC1_StartingVoiceField.TabStop = False
        Me.VC1_StartingVoiceField.Text = "ゲーム開始"
        '
        'VC1_StartingVoiceSetBtn
        '
        Me.VC1_StartingVoiceSetBtn.Location = New System.Drawing.Point(320, 16)
        Me.VC1_StartingVoiceSetBtn.Name = "VC1_StartingVoiceSetBtn"
        Me.VC1_StartingVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC1_StartingVoiceSetBtn.TabIndex = 1
        Me.VC1_StartingVoiceSetBtn.Tag = "0"
        Me.VC1_StartingVoiceSetBtn.Text = "設定..."
        Me.VC1_StartingVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC1_StartingVoiceTxt
        '
        Me.VC1_StartingVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC1_StartingVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC1_StartingVoiceTxt.Name = "VC1_StartingVoiceTxt"
        Me.VC1_StartingVoiceTxt.ReadOnly = True
        Me.VC1_StartingVoiceTxt.Size = New System.Drawing.Size(303, 19)
        Me.VC1_StartingVoiceTxt.TabIndex = 0
        Me.VC1_StartingVoiceTxt.Tag = "0"
        '
        'VE_Char2Page
        '
        Me.VE_Char2Page.Controls.Add(Me.VC2_DummyField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_MoreEventField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_NextJankenField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_JudgmentField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_LaterField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_TurnsField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_JankenField)
        Me.VE_Char2Page.Controls.Add(Me.VC2_StartingVoiceField)
        Me.VE_Char2Page.Location = New System.Drawing.Point(4, 22)
        Me.VE_Char2Page.Name = "VE_Char2Page"
        Me.VE_Char2Page.Padding = New System.Windows.Forms.Padding(3)
        Me.VE_Char2Page.Size = New System.Drawing.Size(788, 510)
        Me.VE_Char2Page.TabIndex = 1
        Me.VE_Char2Page.Text = "キャラクター2"
        Me.VE_Char2Page.UseVisualStyleBackColor = True
        '
        'VC2_DummyField
        '
        Me.VC2_DummyField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_DummyField.Location = New System.Drawing.Point(398, 438)
        Me.VC2_DummyField.Name = "VC2_DummyField"
        Me.VC2_DummyField.Size = New System.Drawing.Size(384, 49)
        Me.VC2_DummyField.TabIndex = 7
        Me.VC2_DummyField.TabStop = False
        '
        'VC2_MoreEventField
        '
        Me.VC2_MoreEventField.Controls.Add(Me.VC2_MoreNoVoiceField)
        Me.VC2_MoreEventField.Controls.Add(Me.VC2_MoreYesVoiceField)
        Me.VC2_MoreEventField.Controls.Add(Me.VC2_MoreEventVoiceField)
        Me.VC2_MoreEventField.Location = New System.Drawing.Point(398, 229)
        Me.VC2_MoreEventField.Name = "VC2_MoreEventField"
        Me.VC2_MoreEventField.Size = New System.Drawing.Size(384, 210)
        Me.VC2_MoreEventField.TabIndex = 6
        Me.VC2_MoreEventField.TabStop = False
        Me.VC2_MoreEventField.Text = "泣きの一回勝負"
        '
        'VC2_MoreNoVoiceField
        '
        Me.VC2_MoreNoVoiceField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_MoreNoVoiceField.Controls.Add(Me.VC2_MoreNoVoiceSetBtn)
        Me.VC2_MoreNoVoiceField.Controls.Add(Me.VC2_MoreNoVoiceTxt)
    End Sub

End Class
