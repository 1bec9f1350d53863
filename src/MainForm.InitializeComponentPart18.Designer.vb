Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'VC2_MoreNoVoiceField
        '
        Me.VC2_MoreNoVoiceField.Location = New System.Drawing.Point(195, 154)
        Me.VC2_MoreNoVoiceField.Name = "VC2_MoreNoVoiceField"
        Me.VC2_MoreNoVoiceField.Size = New System.Drawing.Size(182, 49)
        Me.VC2_MoreNoVoiceField.TabIndex = 2
        Me.VC2_MoreNoVoiceField.TabStop = False
        Me.VC2_MoreNoVoiceField.Text = "勝負を受けない"
        '
        'VC2_MoreNoVoiceSetBtn
        '
        Me.VC2_MoreNoVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_MoreNoVoiceSetBtn.Name = "VC2_MoreNoVoiceSetBtn"
        Me.VC2_MoreNoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_MoreNoVoiceSetBtn.TabIndex = 1
        Me.VC2_MoreNoVoiceSetBtn.Tag = "1"
        Me.VC2_MoreNoVoiceSetBtn.Text = "設定..."
        Me.VC2_MoreNoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_MoreNoVoiceTxt
        '
        Me.VC2_MoreNoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_MoreNoVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_MoreNoVoiceTxt.Name = "VC2_MoreNoVoiceTxt"
        Me.VC2_MoreNoVoiceTxt.ReadOnly = True
        Me.VC2_MoreNoVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_MoreNoVoiceTxt.TabIndex = 0
        Me.VC2_MoreNoVoiceTxt.Tag = "1"
        '
        'VC2_MoreYesVoiceField
        '
        Me.VC2_MoreYesVoiceField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_MoreYesVoiceField.Controls.Add(Me.VC2_MoreYesVoiceSetBtn)
        Me.VC2_MoreYesVoiceField.Controls.Add(Me.VC2_MoreYesVoiceTxt)
        Me.VC2_MoreYesVoiceField.Location = New System.Drawing.Point(7, 154)
        Me.VC2_MoreYesVoiceField.Name = "VC2_MoreYesVoiceField"
        Me.VC2_MoreYesVoiceField.Size = New System.Drawing.Size(182, 49)
        Me.VC2_MoreYesVoiceField.TabIndex = 1
        Me.VC2_MoreYesVoiceField.TabStop = False
        Me.VC2_MoreYesVoiceField.Text = "勝負を受ける"
        '
        'VC2_MoreYesVoiceSetBtn
        '
        Me.VC2_MoreYesVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_MoreYesVoiceSetBtn.Name = "VC2_MoreYesVoiceSetBtn"
        Me.VC2_MoreYesVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_MoreYesVoiceSetBtn.TabIndex = 1
        Me.VC2_MoreYesVoiceSetBtn.Tag = "1"
        Me.VC2_MoreYesVoiceSetBtn.Text = "設定..."
        Me.VC2_MoreYesVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_MoreYesVoiceTxt
        '
        Me.VC2_MoreYesVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_MoreYesVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_MoreYesVoiceTxt.Name = "VC2_MoreYesVoiceTxt"
        Me.VC2_MoreYesVoiceTxt.ReadOnly = True
        Me.VC2_MoreYesVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_MoreYesVoiceTxt.TabIndex = 0
        Me.VC2_MoreYesVoiceTxt.Tag = "1"
        '
        'VC2_MoreEventVoiceField
        '
        Me.VC2_MoreEventVoiceField.Controls.Add(Me.VC2_MoreEventVoiceSubList)
        Me.VC2_MoreEventVoiceField.Controls.Add(Me.VC2_MoreEventVoiceSetBtn)
        Me.VC2_MoreEventVoiceField.Controls.Add(Me.VC2_MoreEventVoiceList)
        Me.VC2_MoreEventVoiceField.Location = New System.Drawing.Point(7, 18)
        Me.VC2_MoreEventVoiceField.Name = "VC2_MoreEventVoiceField"
        Me.VC2_MoreEventVoiceField.Size = New System.Drawing.Size(370, 129)
        Me.VC2_MoreEventVoiceField.TabIndex = 0
        Me.VC2_MoreEventVoiceField.TabStop = False
        Me.VC2_MoreEventVoiceField.Text = "イベントメッセージ"
        '
        'VC2_MoreEventVoiceSubList
        '
        Me.VC2_MoreEventVoiceSubList.FormattingEnabled = True
        Me.VC2_MoreEventVoiceSubList.ItemHeight = 12
        Me.VC2_MoreEventVoiceSubList.Location = New System.Drawing.Point(11, 18)
        Me.VC2_MoreEventVoiceSubList.Name = "VC2_MoreEventVoiceSubList"
        Me.VC2_MoreEventVoiceSubList.Size = New System.Drawing.Size(110, 100)
        Me.VC2_MoreEventVoiceSubList.TabIndex = 0
        Me.VC2_MoreEventVoiceSubList.Tag = "1"
        Me.VC2_MoreEventVoiceSubList.Visible = False
        '
        'VC2_MoreEventVoiceSetBtn
        '
        Me.VC2_MoreEventVoiceSetBtn.Location = New System.Drawing.Point(241, 18)
        Me.VC2_MoreEventVoiceSetBtn.Name = "VC2_MoreEventVoiceSetBtn"
        Me.VC2_MoreEventVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_MoreEventVoiceSetBtn.TabIndex = 2
        Me.VC2_MoreEventVoiceSetBtn.Tag = "1"
        Me.VC2_MoreEventVoiceSetBtn.Text = "設定..."
        Me.VC2_MoreEventVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_MoreEventVoiceList
        '
        Me.VC2_MoreEventVoiceList.FormattingEnabled = True
        Me.VC2_MoreEventVoiceList.HorizontalScrollbar = True
        Me.VC2_MoreEventVoiceList.ItemHeight = 12
        Me.VC2_MoreEventVoiceList.Location = New System.Drawing.Point(10, 18)
        Me.VC2_MoreEventVoiceList.Name = "VC2_MoreEventVoiceList"
        Me.VC2_MoreEventVoiceList.Size = New System.Drawing.Size(225, 100)
        Me.VC2_MoreEventVoiceList.TabIndex = 1
        Me.VC2_MoreEventVoiceList.Tag = "1"
        '
        'VC2_NextJankenField
        '
        Me.VC2_NextJankenField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_NextJankenField.Controls.Add(Me.VC2_CWNextVoiceField)
        Me.VC2_NextJankenField.Controls.Add(Me.VC2_PWNextVoiceField)
        Me.VC2_NextJankenField.Location = New System.Drawing.Point(6, 412)
        Me.VC2_NextJankenField.Name = "VC2_NextJankenField"
        Me.VC2_NextJankenField.Size = New System.Drawing.Size(384, 75)
        Me.VC2_NextJankenField.TabIndex = 3
        Me.VC2_NextJankenField.TabStop = False
        Me.VC2_NextJankenField.Text = "次の勝負へ"
        '
        'VC2_CWNextVoiceField
        '
        Me.VC2_CWNextVoiceField.Controls.Add(Me.VC2_CWNextVoiceSetBtn)
        Me.VC2_CWNextVoiceField.Controls.Add(Me.VC2_CWNextVoiceTxt)
        Me.VC2_CWNextVoiceField.Location = New System.Drawing.Point(194, 18)
        Me.VC2_CWNextVoiceField.Name = "VC2_CWNextVoiceField"
        Me.VC2_CWNextVoiceField.Size = New System.Drawing.Size(183, 50)
        Me.VC2_CWNextVoiceField.TabIndex = 1
        Me.VC2_CWNextVoiceField.TabStop = False
        Me.VC2_CWNextVoiceField.Text = "プレイヤー負け＆引き分け時"
        '
        'VC2_CWNextVoiceSetBtn
        '
        Me.VC2_CWNextVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_CWNextVoiceSetBtn.Name = "VC2_CWNextVoiceSetBtn"
        Me.VC2_CWNextVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_CWNextVoiceSetBtn.TabIndex = 1
        Me.VC2_CWNextVoiceSetBtn.Tag = "1"
        Me.VC2_CWNextVoiceSetBtn.Text = "設定..."
        Me.VC2_CWNextVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_CWNextVoiceTxt
        '
        Me.VC2_CWNextVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_CWNextVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_CWNextVoiceTxt.Name = "VC2_CWNextVoiceTxt"
        Me.VC2_CWNextVoiceTxt.ReadOnly = True
        Me.VC2_CWNextVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_CWNextVoiceTxt.TabIndex = 0
        Me.VC2_CWNextVoiceTxt.Tag = "1"
        '
        'VC2_PWNextVoiceField
        '
        Me.VC2_PWNextVoiceField.Controls.Add(Me.VC2_PWNextVoiceSetBtn)
        Me.VC2_PWNextVoiceField.Controls.Add(Me.VC2_PWNextVoiceTxt)
        Me.VC2_PWNextVoiceField.Location = New System.Drawing.Point(6, 18)
        Me.VC2_PWNextVoiceField.Name = "VC2_PWNextVoiceField"
        Me.VC2_PWNextVoiceField.Size = New System.Drawing.Size(182, 50)
        Me.VC2_PWNextVoiceField.TabIndex = 0
        Me.VC2_PWNextVoiceField.TabStop = False
        Me.VC2_PWNextVoiceField.Text = "プレイヤー勝ち時"
        '
        'VC2_PWNextVoiceSetBtn
        '
        Me.VC2_PWNextVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_PWNextVoiceSetBtn.Name = "VC2_PWNextVoiceSetBtn"
        Me.VC2_PWNextVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_PWNextVoiceSetBtn.TabIndex = 1
        Me.VC2_PWNextVoiceSetBtn.Tag = "1"
        Me.VC2_PWNextVoiceSetBtn.Text = "設定..."
        Me.VC2_PWNextVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_PWNextVoiceTxt
        '
        Me.VC2_PWNextVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_PWNextVoiceTxt.Location = New System.Drawing.Point(10, 18)
        Me.VC2_PWNextVoiceTxt.Name = "VC2_PWNextVoiceTxt"
        Me.VC2_PWNextVoiceTxt.ReadOnly = True
        Me.VC2_PWNextVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_PWNextVoiceTxt.TabIndex = 0
        Me.VC2_PWNextVoiceTxt.Tag = "1"
        '
        'VC2_JudgmentField
        '
        Me.VC2_JudgmentField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_JudgmentField.Controls.Add(Me.VC2_TimeOverVoiceField)
        Me.VC2_JudgmentField.Controls.Add(Me.VC2_DrawVoiceField)
        Me.VC2_JudgmentField.Controls.Add(Me.VC2_CWVoiceField)
        Me.VC2_JudgmentField.Controls.Add(Me.VC2_PWVoiceField)
        Me.VC2_JudgmentField.Location = New System.Drawing.Point(6, 279)
        Me.VC2_JudgmentField.Name = "VC2_JudgmentField"
        Me.VC2_JudgmentField.Size = New System.Drawing.Size(384, 123)
        Me.VC2_JudgmentField.TabIndex = 2
        Me.VC2_JudgmentField.TabStop = False
        Me.VC2_JudgmentField.Text = "勝敗"
        '
        'VC2_TimeOverVoiceField
        '
        Me.VC2_TimeOverVoiceField.Controls.Add(Me.VC2_TimeOverVoiceSetBtn)
        Me.VC2_TimeOverVoiceField.Controls.Add(Me.VC2_TimeOverVoiceTxt)
        Me.VC2_TimeOverVoiceField.Location = New System.Drawing.Point(194, 70)
        Me.VC2_TimeOverVoiceField.Name = "VC2_TimeOverVoiceField"
        Me.VC2_TimeOverVoiceField.Size = New System.Drawing.Size(183, 46)
        Me.VC2_TimeOverVoiceField.TabIndex = 3
        Me.VC2_TimeOverVoiceField.TabStop = False
        Me.VC2_TimeOverVoiceField.Text = "時間切れ"
        '
        'VC2_TimeOverVoiceSetBtn
        '
        Me.VC2_TimeOverVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_TimeOverVoiceSetBtn.Name = "VC2_TimeOverVoiceSetBtn"
        Me.VC2_TimeOverVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_TimeOverVoiceSetBtn.TabIndex = 1
        Me.VC2_TimeOverVoiceSetBtn.Tag = "1"
        Me.VC2_TimeOverVoiceSetBtn.Text = "設定..."
        Me.VC2_TimeOverVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_TimeOverVoiceTxt
        '
        Me.VC2_TimeOverVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_TimeOverVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_TimeOverVoiceTxt.Name = "VC2_TimeOverVoiceTxt"
        Me.VC2_TimeOverVoiceTxt.ReadOnly = True
        Me.VC2_TimeOverVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_TimeOverVoiceTxt.TabIndex = 0
        Me.VC2_TimeOverVoiceTxt.Tag = "1"
        '
        'VC2_DrawVoiceField
        '
        Me.VC2_DrawVoiceField.Controls.Add(Me.VC2_DrawVoiceSetBtn)
        Me.VC2_DrawVoiceField.Controls.Add(Me.VC2_DrawVoiceTxt)
        Me.VC2_DrawVoiceField.Location = New System.Drawing.Point(6, 70)
        Me.VC2_DrawVoiceField.Name = "VC2_DrawVoiceField"
        Me.VC2_DrawVoiceField.Size = New System.Drawing.Size(182, 46)
        Me.VC2_DrawVoiceField.TabIndex = 2
        Me.VC2_DrawVoiceField.TabStop = False
        Me.VC2_DrawVoiceField.Text = "引き分け"
        '
        'VC2_DrawVoiceSetBtn
        '
        Me.VC2_DrawVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_DrawVoiceSetBtn.Name = "VC2_DrawVoiceSetBtn"
        Me.VC2_DrawVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_DrawVoiceSetBtn.TabIndex = 1
        Me.VC2_DrawVoiceSetBtn.Tag = "1"
        Me.VC2_DrawVoiceSetBtn.Text = "設定..."
        Me.VC2_DrawVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_DrawVoiceTxt
        '
        Me.VC2_DrawVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_DrawVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_DrawVoiceTxt.Name = "VC2_DrawVoiceTxt"
        Me.VC2_DrawVoiceTxt.ReadOnly = True
        Me.VC2_DrawVoiceTxt.Size = New System.Drawing.Size(108, 19)
        Me.VC2_DrawVoiceTxt.TabIndex = 0
        Me.VC2_DrawVoiceTxt.Tag = "1"
        '
        'VC2_CWVoiceField
        '
        Me.VC2_CWVoiceField.Controls.Add(Me.VC2_CWVoiceSetBtn)
        Me.VC2_CWVoiceField.Controls.Add(Me.VC2_CWVoiceTxt)
        Me.VC2_CWVoiceField.Location = New System.Drawing.Point(194, 18)
        Me.VC2_CWVoiceField.Name = "VC2_CWVoiceField"
        Me.VC2_CWVoiceField.Size = New System.Drawing.Size(183, 46)
        Me.VC2_CWVoiceField.TabIndex = 1
        Me.VC2_CWVoiceField.TabStop = False
        Me.VC2_CWVoiceField.Text = "プレイヤー負け"
        '
        'VC2_CWVoiceSetBtn
        '
        Me.VC2_CWVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_CWVoiceSetBtn.Name = "VC2_CWVoiceSetBtn"
        Me.VC2_CWVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_CWVoiceSetBtn.TabIndex = 1
        Me.VC2_CWVoiceSetBtn.Tag = "1"
        Me.VC2_CWVoiceSetBtn.Text = "設定..."
        Me.VC2_CWVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_CWVoiceTxt
        '
        Me.VC2_CWVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_CWVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_CWVoiceTxt.Name = "VC2_CWVoiceTxt"
        Me.VC2_CWVoiceTxt.ReadOnly = True
        Me.VC2_CWVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_CWVoiceTxt.TabIndex = 0
        Me.VC2_CWVoiceTxt.Tag = "1"
        '
        'VC2_PWVoiceField
        '
        Me.VC2_PWVoiceField.Controls.Add(Me.VC2_PWVoiceSetBtn)
        Me.VC2_PWVoiceField.Controls.Add(Me.VC2_PWVoiceTxt)
        Me.VC2_PWVoiceField.Location = New System.Drawing.Point(6, 18)
        Me.VC2_PWVoiceField.Name = "VC2_PWVoiceField"
        Me.VC2_PWVoiceField.Size = New System.Drawing.Size(182, 46)
        Me.VC2_PWVoiceField.TabIndex = 0
        Me.VC2_PWVoiceField.TabStop = False
        Me.VC2_PWVoiceField.Text = "プレイヤー勝ち"
        '
        'VC2_PWVoiceSetBtn
        '
        Me.VC2_PWVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_PWVoiceSetBtn.Name = "VC2_PWVoiceSetBtn"
        Me.VC2_PWVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_PWVoiceSetBtn.TabIndex = 1
        Me.VC2_PWVoiceSetBtn.Tag = "1"
        Me.VC2_PWVoiceSetBtn.Text = "設定..."
        Me.VC2_PWVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_PWVoiceTxt
        '
        Me.VC2_PWVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_PWVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_PWVoiceTxt.Name = "VC2_PWVoiceTxt"
        Me.VC2_PWVoiceTxt.ReadOnly = True
        Me.VC2_PWVoiceTxt.Size = New System.Drawing.Size(108, 19)
        Me.VC2_PWVoiceTxt.TabIndex = 0
        Me.VC2_PWVoiceTxt.Tag = "1"
        '
        'VC2_LaterField
        '
        Me.VC2_LaterField.Location = New System.Drawing.Point(398, 85)
        Me.VC2_LaterField.Name = "VC2_LaterField"
        Me.VC2_LaterField.Size = New System.Drawing.Size(384, 136)
        Me.VC2_LaterField.TabIndex = 5
        Me.VC2_LaterField.TabStop = False
        '
        'VC2_TurnsField
        '
        Me.VC2_TurnsField.Controls.Add(Me.VC2_TurnsVoice2Field)
        Me.VC2_TurnsField.Controls.Add(Me.VC2_TurnsVoice1Field)
        Me.VC2_TurnsField.Location = New System.Drawing.Point(398, 6)
        Me.VC2_TurnsField.Name = "VC2_TurnsField"
        Me.VC2_TurnsField.Size = New System.Drawing.Size(384, 70)
        Me.VC2_TurnsField.TabIndex = 4
        Me.VC2_TurnsField.TabStop = False
        Me.VC2_TurnsField.Text = "あっち向いてホイ"
        '
        'VC2_TurnsVoice2Field
        '
        Me.VC2_TurnsVoice2Field.Controls.Add(Me.VC2_TurnsVoice2SetBtn)
        Me.VC2_TurnsVoice2Field.Controls.Add(Me.VC2_TurnsVoice2Txt)
        Me.VC2_TurnsVoice2Field.Location = New System.Drawing.Point(195, 18)
        Me.VC2_TurnsVoice2Field.Name = "VC2_TurnsVoice2Field"
        Me.VC2_TurnsVoice2Field.Size = New System.Drawing.Size(182, 46)
        Me.VC2_TurnsVoice2Field.TabIndex = 1
        Me.VC2_TurnsVoice2Field.TabStop = False
        Me.VC2_TurnsVoice2Field.Text = "掛け声2"
        '
        'VC2_TurnsVoice2SetBtn
        '
        Me.VC2_TurnsVoice2SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_TurnsVoice2SetBtn.Name = "VC2_TurnsVoice2SetBtn"
        Me.VC2_TurnsVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_TurnsVoice2SetBtn.TabIndex = 1
        Me.VC2_TurnsVoice2SetBtn.Tag = "1"
        Me.VC2_TurnsVoice2SetBtn.Text = "設定..."
        Me.VC2_TurnsVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'VC2_TurnsVoice2Txt
        '
        Me.VC2_TurnsVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_TurnsVoice2Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_TurnsVoice2Txt.Name = "VC2_TurnsVoice2Txt"
        Me.VC2_TurnsVoice2Txt.ReadOnly = True
        Me.VC2_TurnsVoice2Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_TurnsVoice2Txt.TabIndex = 0
        Me.VC2_TurnsVoice2Txt.Tag = "1"
        '
        'VC2_TurnsVoice1Field
        '
        Me.VC2_TurnsVoice1Field.Controls.Add(Me.VC2_TurnsVoice1SetBtn)
        Me.VC2_TurnsVoice1Field.Controls.Add(Me.VC2_TurnsVoice1Txt)
        Me.VC2_TurnsVoice1Field.Location = New System.Drawing.Point(7, 18)
        Me.VC2_TurnsVoice1Field.Name = "VC2_TurnsVoice1Field"
        Me.VC2_TurnsVoice1Field.Size = New System.Drawing.Size(182, 46)
        Me.VC2_TurnsVoice1Field.TabIndex = 0
        Me.VC2_TurnsVoice1Field.TabStop = False
        Me.VC2_TurnsVoice1Field.Text = "掛け声1"
        '
        'VC2_TurnsVoice1SetBtn
        '
        Me.VC2_TurnsVoice1SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_TurnsVoice1SetBtn.Name = "VC2_TurnsVoice1SetBtn"
        Me.VC2_TurnsVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_TurnsVoice1SetBtn.TabIndex = 1
        Me.VC2_TurnsVoice1SetBtn.Tag = "1"
        Me.VC2_TurnsVoice1SetBtn.Text = "設定..."
        Me.VC2_TurnsVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'VC2_TurnsVoice1Txt
        '
        Me.VC2_TurnsVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_TurnsVoice1Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_TurnsVoice1Txt.Name = "VC2_TurnsVoice1Txt"
        Me.VC2_TurnsVoice1Txt.ReadOnly = True
        Me.VC2_TurnsVoice1Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_TurnsVoice1Txt.TabIndex = 0
        Me.VC2_TurnsVoice1Txt.Tag = "1"
        '
        'VC2_JankenField
        '
        Me.VC2_JankenField.Controls.Add(Me.VC2_JankenVoice3Field)
        Me.VC2_JankenField.Controls.Add(Me.VC2_JankenVoice2Field)
        Me.VC2_JankenField.Controls.Add(Me.VC2_JankenVoice1Field)
        Me.VC2_JankenField.Location = New System.Drawing.Point(6, 63)
        Me.VC2_JankenField.Name = "VC2_JankenField"
        Me.VC2_JankenField.Size = New System.Drawing.Size(384, 208)
        Me.VC2_JankenField.TabIndex = 1
        Me.VC2_JankenField.TabStop = False
        Me.VC2_JankenField.Text = "ジャンケン"
        '
        'VC2_JankenVoice3Field
        '
        Me.VC2_JankenVoice3Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_JankenVoice3Field.Controls.Add(Me.VC2_JankenVoice3SetBtn)
        Me.VC2_JankenVoice3Field.Controls.Add(Me.VC2_JankenVoice3Txt)
        Me.VC2_JankenVoice3Field.Location = New System.Drawing.Point(194, 155)
        Me.VC2_JankenVoice3Field.Name = "VC2_JankenVoice3Field"
        Me.VC2_JankenVoice3Field.Size = New System.Drawing.Size(183, 46)
        Me.VC2_JankenVoice3Field.TabIndex = 2
        Me.VC2_JankenVoice3Field.TabStop = False
        Me.VC2_JankenVoice3Field.Text = "ジャンケン掛け声2"
        '
        'VC2_JankenVoice3SetBtn
        '
        Me.VC2_JankenVoice3SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_JankenVoice3SetBtn.Name = "VC2_JankenVoice3SetBtn"
        Me.VC2_JankenVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_JankenVoice3SetBtn.TabIndex = 1
        Me.VC2_JankenVoice3SetBtn.Tag = "1"
        Me.VC2_JankenVoice3SetBtn.Text = "設定..."
        Me.VC2_JankenVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'VC2_JankenVoice3Txt
        '
        Me.VC2_JankenVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_JankenVoice3Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_JankenVoice3Txt.Name = "VC2_JankenVoice3Txt"
        Me.VC2_JankenVoice3Txt.ReadOnly = True
        Me.VC2_JankenVoice3Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_JankenVoice3Txt.TabIndex = 0
        Me.VC2_JankenVoice3Txt.Tag = "1"
        '
        'VC2_JankenVoice2Field
        '
        Me.VC2_JankenVoice2Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC2_JankenVoice2Field.Controls.Add(Me.VC2_JankenVoice2SetBtn)
        Me.VC2_JankenVoice2Field.Controls.Add(Me.VC2_JankenVoice2Txt)
        Me.VC2_JankenVoice2Field.Location = New System.Drawing.Point(6, 155)
        Me.VC2_JankenVoice2Field.Name = "VC2_JankenVoice2Field"
        Me.VC2_JankenVoice2Field.Size = New System.Drawing.Size(182, 46)
        Me.VC2_JankenVoice2Field.TabIndex = 1
        Me.VC2_JankenVoice2Field.TabStop = False
        Me.VC2_JankenVoice2Field.Text = "ジャンケン掛け声1（二回戦～）"
        '
        'VC2_JankenVoice2SetBtn
        '
        Me.VC2_JankenVoice2SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC2_JankenVoice2SetBtn.Name = "VC2_JankenVoice2SetBtn"
        Me.VC2_JankenVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_JankenVoice2SetBtn.TabIndex = 1
        Me.VC2_JankenVoice2SetBtn.Tag = "1"
        Me.VC2_JankenVoice2SetBtn.Text = "設定..."
        Me.VC2_JankenVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'VC2_JankenVoice2Txt
        '
        Me.VC2_JankenVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_JankenVoice2Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_JankenVoice2Txt.Name = "VC2_JankenVoice2Txt"
        Me.VC2_JankenVoice2Txt.ReadOnly = True
        Me.VC2_JankenVoice2Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC2_JankenVoice2Txt.TabIndex = 0
        Me.VC2_JankenVoice2Txt.Tag = "1"
        '
        'VC2_JankenVoice1Field
        '
        Me.VC2_JankenVoice1Field.Controls.Add(Me.VC2_JankenVoice1SubList)
        Me.VC2_JankenVoice1Field.Controls.Add(Me.VC2_JankenVoice1SetBtn)
        Me.VC2_JankenVoice1Field.Controls.Add(Me.VC2_JankenVoice1List)
        Me.VC2_JankenVoice1Field.Location = New System.Drawing.Point(6, 18)
        Me.VC2_JankenVoice1Field.Name = "VC2_JankenVoice1Field"
        Me.VC2_JankenVoice1Field.Size = New System.Drawing.Size(371, 129)
        Me.VC2_JankenVoice1Field.TabIndex = 0
        Me.VC2_JankenVoice1Field.TabStop = False
        Me.VC2_JankenVoice1Field.Text = "ゲーム開始直後メッセージ＆ジャンケン掛け声1（一回戦）"
        '
        'VC2_JankenVoice1SubList
        '
        Me.VC2_JankenVoice1SubList.FormattingEnabled = True
        Me.VC2_JankenVoice1SubList.ItemHeight = 12
        Me.VC2_JankenVoice1SubList.Location = New System.Drawing.Point(11, 18)
        Me.VC2_JankenVoice1SubList.Name = "VC2_JankenVoice1SubList"
        Me.VC2_JankenVoice1SubList.Size = New System.Drawing.Size(110, 100)
        Me.VC2_JankenVoice1SubList.TabIndex = 0
        Me.VC2_JankenVoice1SubList.Tag = "1"
        Me.VC2_JankenVoice1SubList.Visible = False
        '
        'VC2_JankenVoice1SetBtn
        '
        Me.VC2_JankenVoice1SetBtn.Location = New System.Drawing.Point(242, 18)
        Me.VC2_JankenVoice1SetBtn.Name = "VC2_JankenVoice1SetBtn"
        Me.VC2_JankenVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_JankenVoice1SetBtn.TabIndex = 2
        Me.VC2_JankenVoice1SetBtn.Tag = "1"
        Me.VC2_JankenVoice1SetBtn.Text = "設定..."
        Me.VC2_JankenVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'VC2_JankenVoice1List
        '
        Me.VC2_JankenVoice1List.FormattingEnabled = True
        Me.VC2_JankenVoice1List.HorizontalScrollbar = True
        Me.VC2_JankenVoice1List.ItemHeight = 12
        Me.VC2_JankenVoice1List.Location = New System.Drawing.Point(11, 18)
        Me.VC2_JankenVoice1List.Name = "VC2_JankenVoice1List"
        Me.VC2_JankenVoice1List.Size = New System.Drawing.Size(225, 100)
        Me.VC2_JankenVoice1List.TabIndex = 1
        Me.VC2_JankenVoice1List.Tag = "1"
        '
        'VC2_StartingVoiceField
        '
        Me.VC2_StartingVoiceField.Controls.Add(Me.VC2_StartingVoiceSetBtn)
        Me.VC2_StartingVoiceField.Controls.Add(Me.VC2_StartingVoiceTxt)
        Me.VC2_StartingVoiceField.Location = New System.Drawing.Point(6, 6)
        Me.VC2_StartingVoiceField.Name = "VC2_StartingVoiceField"
        Me.VC2_StartingVoiceField.Size = New System.Drawing.Size(384, 49)
        Me.VC2_StartingVoiceField.TabIndex = 0
        Me.VC2_StartingVoiceField.TabStop = False
        Me.VC2_StartingVoiceField.Text = "ゲーム開始"
        '
        'VC2_StartingVoiceSetBtn
        '
        Me.VC2_StartingVoiceSetBtn.Location = New System.Drawing.Point(320, 16)
        Me.VC2_StartingVoiceSetBtn.Name = "VC2_StartingVoiceSetBtn"
        Me.VC2_StartingVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC2_StartingVoiceSetBtn.TabIndex = 1
        Me.VC2_StartingVoiceSetBtn.Tag = "1"
        Me.VC2_StartingVoiceSetBtn.Text = "設定..."
        Me.VC2_StartingVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC2_StartingVoiceTxt
        '
        Me.VC2_StartingVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC2_StartingVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC2_StartingVoiceTxt.Name = "VC2_StartingVoiceTxt"
        Me.VC2_StartingVoiceTxt.ReadOnly = True
        Me.VC2_StartingVoiceTxt.Size = New System.Drawing.Size(303, 19)
        Me.VC2_StartingVoiceTxt.TabIndex = 0
        Me.VC2_StartingVoiceTxt.Tag = "1"
        '
        'VE_Char3Page
        '
        Me.VE_Char3Page.Controls.Add(Me.VC3_DummyField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_MoreEventField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_NextJankenField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_JudgmentField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_LaterField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_TurnsField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_JankenField)
        Me.VE_Char3Page.Controls.Add(Me.VC3_StartingVoiceField)
        Me.VE_Char3Page.Location = New System.Drawing.Point(4, 22)
        Me.VE_Char3Page.Name = "VE_Char3Page"
        Me.VE_Char3Page.Size = New System.Drawing.Size(788, 510)
        Me.VE_Char3Page.TabIndex = 2
        Me.VE_Char3Page.Text = "キャラクター3"
        Me.VE_Char3Page.UseVisualStyleBackColor = True
        '
        'VC3_DummyField
        '
        Me.VC3_DummyField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_DummyField.Location = New System.Drawing.Point(398, 438)
        Me.VC3_DummyField.Name = "VC3_DummyField"
        Me.VC3_DummyField.Size = New System.Drawing.Size(384, 49)
        Me.VC3_DummyField.TabIndex = 7
        Me.VC3_DummyField.TabStop = False
        '
        'VC3_MoreEventField
        '
        Me.VC3_MoreEventField.Controls.Add(Me.VC3_MoreNoVoiceField)
        Me.VC3_MoreEventField.Controls.Add(Me.VC3_MoreYesVoiceField)
        Me.VC3_MoreEventField.Controls.Add(Me.VC3_MoreEventVoiceField)
        Me.VC3_MoreEventField.Location = New System.Drawing.Point(398, 229)
        Me.VC3_MoreEventField.Name = "VC3_MoreEventField"
        Me.VC3_MoreEventField.Size = New System.Drawing.Size(384, 210)
        Me.VC3_MoreEventField.TabIndex = 6
        Me.VC3_MoreEventField.TabStop = False
        Me.VC3_MoreEventField.Text = "泣きの一回勝負"
        '
        'VC3_MoreNoVoiceField
        '
        Me.VC3_MoreNoVoiceField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_MoreNoVoiceField.Controls.Add(Me.VC3_MoreNoVoiceSetBtn)
        Me.VC3_MoreNoVoiceField.Controls.Add(Me.VC3_MoreNoVoiceTxt)
        Me.VC3_MoreNoVoiceField.Location = New System.Drawing.Point(195, 154)
        Me.VC3_MoreNoVoiceField.Name = "VC3_MoreNoVoiceField"
        Me.VC3_MoreNoVoiceField.Size = New System.Drawing.Size(182, 49)
        Me.VC3_MoreNoVoiceField.TabIndex = 2
        Me.VC3_MoreNoVoiceField.TabStop = False
        Me.VC3_MoreNoVoiceField.Text = "勝負を受けない"
        '
        'VC3_MoreNoVoiceSetBtn
        '
        Me.VC3_MoreNoVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_MoreNoVoiceSetBtn.Name = "VC3_MoreNoVoiceSetBtn"
        Me.VC3_MoreNoVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_MoreNoVoiceSetBtn.TabIndex = 1
        Me.VC3_MoreNoVoiceSetBtn.Tag = "2"
        Me.VC3_MoreNoVoiceSetBtn.Text = "設定..."
        Me.VC3_MoreNoVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_MoreNoVoiceTxt
        '
        Me.VC3_MoreNoVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_MoreNoVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_MoreNoVoiceTxt.Name = "VC3_MoreNoVoiceTxt"
        Me.VC3_MoreNoVoiceTxt.ReadOnly = True
        Me.VC3_MoreNoVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_MoreNoVoiceTxt.TabIndex = 0
        Me.VC3_MoreNoVoiceTxt.Tag = "2"
        '
        'VC3_MoreYesVoiceField
        '
        Me.VC3_MoreYesVoiceField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_MoreYesVoiceField.Controls.Add(Me.VC3_MoreYesVoiceSetBtn)
        Me.VC3_MoreYesVoiceField.Controls.Add(Me.VC3_MoreYesVoiceTxt)
        Me.VC3_MoreYesVoiceField.Location = New System.Drawing.Point(7, 154)
        Me.VC3_MoreYesVoiceField.Name = "VC3_MoreYesVoiceField"
        Me.VC3_MoreYesVoiceField.Size = New System.Drawing.Size(182, 49)
        Me.VC3_MoreYesVoiceField.TabIndex = 1
        Me.VC3_MoreYesVoiceField.TabStop = False
        Me.VC3_MoreYesVoiceField.Text = "勝負を受ける"
        '
        'VC3_MoreYesVoiceSetBtn
        '
        Me.VC3_MoreYesVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_MoreYesVoiceSetBtn.Name = "VC3_MoreYesVoiceSetBtn"
        Me.VC3_MoreYesVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_MoreYesVoiceSetBtn.TabIndex = 1
        Me.VC3_MoreYesVoiceSetBtn.Tag = "2"
        Me.VC3_MoreYesVoiceSetBtn.Text = "設定..."
        Me.VC3_MoreYesVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_MoreYesVoiceTxt
        '
        Me.VC3_MoreYesVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_MoreYesVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_MoreYesVoiceTxt.Name = "VC3_MoreYesVoiceTxt"
        Me.VC3_MoreYesVoiceTxt.ReadOnly = True
        Me.VC3_MoreYesVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_MoreYesVoiceTxt.TabIndex = 0
        Me.VC3_MoreYesVoiceTxt.Tag = "2"
        '
        'VC3_MoreEventVoiceField
        '
        Me.VC3_MoreEventVoiceField.Controls.Add(Me.VC3_MoreEventVoiceSubList)
        Me.VC3_MoreEventVoiceField.Controls.Add(Me.VC3_MoreEventVoiceSetBtn)
        Me.VC3_MoreEventVoiceField.Controls.Add(Me.VC3_MoreEventVoiceList)
        Me.VC3_MoreEventVoiceField.Location = New System.Drawing.Point(7, 18)
        Me.VC3_MoreEventVoiceField.Name = "VC3_MoreEventVoiceField"
        Me.VC3_MoreEventVoiceField.Size = New System.Drawing.Size(370, 129)
        Me.VC3_MoreEventVoiceField.TabIndex = 0
        Me.VC3_MoreEventVoiceField.TabStop = False
        Me.VC3_MoreEventVoiceField.Text = "イベントメッセージ"
        '
        'VC3_MoreEventVoiceSubList
        '
        Me.VC3_MoreEventVoiceSubList.FormattingEnabled = True
        Me.VC3_MoreEventVoiceSubList.ItemHeight = 12
        Me.VC3_MoreEventVoiceSubList.Location = New System.Drawing.Point(11, 18)
        Me.VC3_MoreEventVoiceSubList.Name = "VC3_MoreEventVoiceSubList"
        Me.VC3_MoreEventVoiceSubList.Size = New System.Drawing.Size(110, 100)
        Me.VC3_MoreEventVoiceSubList.TabIndex = 0
        Me.VC3_MoreEventVoiceSubList.Tag = "2"
        Me.VC3_MoreEventVoiceSubList.Visible = False
        '
        'VC3_MoreEventVoiceSetBtn
        '
        Me.VC3_MoreEventVoiceSetBtn.Location = New System.Drawing.Point(241, 18)
        Me.VC3_MoreEventVoiceSetBtn.Name = "VC3_MoreEventVoiceSetBtn"
        Me.VC3_MoreEventVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_MoreEventVoiceSetBtn.TabIndex = 2
        Me.VC3_MoreEventVoiceSetBtn.Tag = "2"
        Me.VC3_MoreEventVoiceSetBtn.Text = "設定..."
        Me.VC3_MoreEventVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_MoreEventVoiceList
        '
        Me.VC3_MoreEventVoiceList.FormattingEnabled = True
        Me.VC3_MoreEventVoiceList.HorizontalScrollbar = True
        Me.VC3_MoreEventVoiceList.ItemHeight = 12
        Me.VC3_MoreEventVoiceList.Location = New System.Drawing.Point(10, 18)
        Me.VC3_MoreEventVoiceList.Name = "VC3_MoreEventVoiceList"
        Me.VC3_MoreEventVoiceList.Size = New System.Drawing.Size(225, 100)
        Me.VC3_MoreEventVoiceList.TabIndex = 1
        Me.VC3_MoreEventVoiceList.Tag = "2"
        '
        'VC3_NextJankenField
        '
        Me.VC3_NextJankenField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_NextJankenField.Controls.Add(Me.VC3_CWNextVoiceField)
        Me.VC3_NextJankenField.Controls.Add(Me.VC3_PWNextVoiceField)
        Me.VC3_NextJankenField.Location = New System.Drawing.Point(6, 412)
        Me.VC3_NextJankenField.Name = "VC3_NextJankenField"
        Me.VC3_NextJankenField.Size = New System.Drawing.Size(384, 75)
        Me.VC3_NextJankenField.TabIndex = 3
        Me.VC3_NextJankenField.TabStop = False
        Me.VC3_NextJankenField.Text = "次の勝負へ"
        '
        'VC3_CWNextVoiceField
        '
        Me.VC3_CWNextVoiceField.Controls.Add(Me.VC3_CWNextVoiceSetBtn)
        Me.VC3_CWNextVoiceField.Controls.Add(Me.VC3_CWNextVoiceTxt)
        Me.VC3_CWNextVoiceField.Location = New System.Drawing.Point(194, 18)
        Me.VC3_CWNextVoiceField.Name = "VC3_CWNextVoiceField"
        Me.VC3_CWNextVoiceField.Size = New System.Drawing.Size(183, 50)
        Me.VC3_CWNextVoiceField.TabIndex = 1
        Me.VC3_CWNextVoiceField.TabStop = False
        Me.VC3_CWNextVoiceField.Text = "プレイヤー負け＆引き分け時"
        '
        'VC3_CWNextVoiceSetBtn
        '
        Me.VC3_CWNextVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_CWNextVoiceSetBtn.Name = "VC3_CWNextVoiceSetBtn"
        Me.VC3_CWNextVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_CWNextVoiceSetBtn.TabIndex = 1
        Me.VC3_CWNextVoiceSetBtn.Tag = "2"
        Me.VC3_CWNextVoiceSetBtn.Text = "設定..."
        Me.VC3_CWNextVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_CWNextVoiceTxt
        '
        Me.VC3_CWNextVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_CWNextVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_CWNextVoiceTxt.Name = "VC3_CWNextVoiceTxt"
        Me.VC3_CWNextVoiceTxt.ReadOnly = True
        Me.VC3_CWNextVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_CWNextVoiceTxt.TabIndex = 0
        Me.VC3_CWNextVoiceTxt.Tag = "2"
        '
        'VC3_PWNextVoiceField
        '
        Me.VC3_PWNextVoiceField.Controls.Add(Me.VC3_PWNextVoiceSetBtn)
        Me.VC3_PWNextVoiceField.Controls.Add(Me.VC3_PWNextVoiceTxt)
        Me.VC3_PWNextVoiceField.Location = New System.Drawing.Point(6, 18)
        Me.VC3_PWNextVoiceField.Name = "VC3_PWNextVoiceField"
        Me.VC3_PWNextVoiceField.Size = New System.Drawing.Size(182, 50)
        Me.VC3_PWNextVoiceField.TabIndex = 0
        Me.VC3_PWNextVoiceField.TabStop = False
        Me.VC3_PWNextVoiceField.Text = "プレイヤー勝ち時"
        '
        'VC3_PWNextVoiceSetBtn
        '
        Me.VC3_PWNextVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_PWNextVoiceSetBtn.Name = "VC3_PWNextVoiceSetBtn"
        Me.VC3_PWNextVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_PWNextVoiceSetBtn.TabIndex = 1
        Me.VC3_PWNextVoiceSetBtn.Tag = "2"
        Me.VC3_PWNextVoiceSetBtn.Text = "設定..."
        Me.VC3_PWNextVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_PWNextVoiceTxt
        '
        Me.VC3_PWNextVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_PWNextVoiceTxt.Location = New System.Drawing.Point(10, 18)
        Me.VC3_PWNextVoiceTxt.Name = "VC3_PWNextVoiceTxt"
        Me.VC3_PWNextVoiceTxt.ReadOnly = True
        Me.VC3_PWNextVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_PWNextVoiceTxt.TabIndex = 0
        Me.VC3_PWNextVoiceTxt.Tag = "2"
        '
        'VC3_JudgmentField
        '
        Me.VC3_JudgmentField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_JudgmentField.Controls.Add(Me.VC3_TimeOverVoiceField)
        Me.VC3_JudgmentField.Controls.Add(Me.VC3_DrawVoiceField)
        Me.VC3_JudgmentField.Controls.Add(Me.VC3_CWVoiceField)
        Me.VC3_JudgmentField.Controls.Add(Me.VC3_PWVoiceField)
        Me.VC3_JudgmentField.Location = New System.Drawing.Point(6, 279)
        Me.VC3_JudgmentField.Name = "VC3_JudgmentField"
        Me.VC3_JudgmentField.Size = New System.Drawing.Size(384, 123)
        Me.VC3_JudgmentField.TabIndex = 2
        Me.VC3_JudgmentField.TabStop = False
        Me.VC3_JudgmentField.Text = "勝敗"
        '
        'VC3_TimeOverVoiceField
        '
        Me.VC3_TimeOverVoiceField.Controls.Add(Me.VC3_TimeOverVoiceSetBtn)
        Me.VC3_TimeOverVoiceField.Controls.Add(Me.VC3_TimeOverVoiceTxt)
        Me.VC3_TimeOverVoiceField.Location = New System.Drawing.Point(194, 70)
        Me.VC3_TimeOverVoiceField.Name = "VC3_TimeOverVoiceField"
        Me.VC3_TimeOverVoiceField.Size = New System.Drawing.Size(183, 46)
        Me.VC3_TimeOverVoiceField.TabIndex = 3
        Me.VC3_TimeOverVoiceField.TabStop = False
        Me.VC3_TimeOverVoiceField.Text = "時間切れ"
        '
        'VC3_TimeOverVoiceSetBtn
        '
        Me.VC3_TimeOverVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_TimeOverVoiceSetBtn.Name = "VC3_TimeOverVoiceSetBtn"
        Me.VC3_TimeOverVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_TimeOverVoiceSetBtn.TabIndex = 1
        Me.VC3_TimeOverVoiceSetBtn.Tag = "2"
        Me.VC3_TimeOverVoiceSetBtn.Text = "設定..."
        Me.VC3_TimeOverVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_TimeOverVoiceTxt
        '
        Me.VC3_TimeOverVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_TimeOverVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_TimeOverVoiceTxt.Name = "VC3_TimeOverVoiceTxt"
        Me.VC3_TimeOverVoiceTxt.ReadOnly = True
        Me.VC3_TimeOverVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_TimeOverVoiceTxt.TabIndex = 0
        Me.VC3_TimeOverVoiceTxt.Tag = "2"
        '
        'VC3_DrawVoiceField
        '
        Me.VC3_DrawVoiceField.Controls.Add(Me.VC3_DrawVoiceSetBtn)
        Me.VC3_DrawVoiceField.Controls.Add(Me.VC3_DrawVoiceTxt)
        Me.VC3_DrawVoiceField.Location = New System.Drawing.Point(6, 70)
        Me.VC3_DrawVoiceField.Name = "VC3_DrawVoiceField"
        Me.VC3_DrawVoiceField.Size = New System.Drawing.Size(182, 46)
        Me.VC3_DrawVoiceField.TabIndex = 2
        Me.VC3_DrawVoiceField.TabStop = False
        Me.VC3_DrawVoiceField.Text = "引き分け"
        '
        'VC3_DrawVoiceSetBtn
        '
        Me.VC3_DrawVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_DrawVoiceSetBtn.Name = "VC3_DrawVoiceSetBtn"
        Me.VC3_DrawVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_DrawVoiceSetBtn.TabIndex = 1
        Me.VC3_DrawVoiceSetBtn.Tag = "2"
        Me.VC3_DrawVoiceSetBtn.Text = "設定..."
        Me.VC3_DrawVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_DrawVoiceTxt
        '
        Me.VC3_DrawVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_DrawVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_DrawVoiceTxt.Name = "VC3_DrawVoiceTxt"
        Me.VC3_DrawVoiceTxt.ReadOnly = True
        Me.VC3_DrawVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_DrawVoiceTxt.TabIndex = 0
        Me.VC3_DrawVoiceTxt.Tag = "2"
        '
        'VC3_CWVoiceField
        '
        Me.VC3_CWVoiceField.Controls.Add(Me.VC3_CWVoiceSetBtn)
        Me.VC3_CWVoiceField.Controls.Add(Me.VC3_CWVoiceTxt)
        Me.VC3_CWVoiceField.Location = New System.Drawing.Point(194, 18)
        Me.VC3_CWVoiceField.Name = "VC3_CWVoiceField"
        Me.VC3_CWVoiceField.Size = New System.Drawing.Size(183, 46)
        Me.VC3_CWVoiceField.TabIndex = 1
        Me.VC3_CWVoiceField.TabStop = False
        Me.VC3_CWVoiceField.Text = "プレイヤー負け"
        '
        'VC3_CWVoiceSetBtn
        '
        Me.VC3_CWVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_CWVoiceSetBtn.Name = "VC3_CWVoiceSetBtn"
        Me.VC3_CWVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_CWVoiceSetBtn.TabIndex = 1
        Me.VC3_CWVoiceSetBtn.Tag = "2"
        Me.VC3_CWVoiceSetBtn.Text = "設定..."
        Me.VC3_CWVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_CWVoiceTxt
        '
        Me.VC3_CWVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_CWVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_CWVoiceTxt.Name = "VC3_CWVoiceTxt"
        Me.VC3_CWVoiceTxt.ReadOnly = True
        Me.VC3_CWVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_CWVoiceTxt.TabIndex = 0
        Me.VC3_CWVoiceTxt.Tag = "2"
        '
        'VC3_PWVoiceField
        '
        Me.VC3_PWVoiceField.Controls.Add(Me.VC3_PWVoiceSetBtn)
        Me.VC3_PWVoiceField.Controls.Add(Me.VC3_PWVoiceTxt)
        Me.VC3_PWVoiceField.Location = New System.Drawing.Point(6, 18)
        Me.VC3_PWVoiceField.Name = "VC3_PWVoiceField"
        Me.VC3_PWVoiceField.Size = New System.Drawing.Size(182, 46)
        Me.VC3_PWVoiceField.TabIndex = 0
        Me.VC3_PWVoiceField.TabStop = False
        Me.VC3_PWVoiceField.Text = "プレイヤー勝ち"
        '
        'VC3_PWVoiceSetBtn
        '
        Me.VC3_PWVoiceSetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_PWVoiceSetBtn.Name = "VC3_PWVoiceSetBtn"
        Me.VC3_PWVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_PWVoiceSetBtn.TabIndex = 1
        Me.VC3_PWVoiceSetBtn.Tag = "2"
        Me.VC3_PWVoiceSetBtn.Text = "設定..."
        Me.VC3_PWVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_PWVoiceTxt
        '
        Me.VC3_PWVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_PWVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_PWVoiceTxt.Name = "VC3_PWVoiceTxt"
        Me.VC3_PWVoiceTxt.ReadOnly = True
        Me.VC3_PWVoiceTxt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_PWVoiceTxt.TabIndex = 0
        Me.VC3_PWVoiceTxt.Tag = "2"
        '
        'VC3_LaterField
        '
        Me.VC3_LaterField.Location = New System.Drawing.Point(398, 85)
        Me.VC3_LaterField.Name = "VC3_LaterField"
        Me.VC3_LaterField.Size = New System.Drawing.Size(384, 136)
        Me.VC3_LaterField.TabIndex = 5
        Me.VC3_LaterField.TabStop = False
        '
        'VC3_TurnsField
        '
        Me.VC3_TurnsField.Controls.Add(Me.VC3_TurnsVoice2Field)
        Me.VC3_TurnsField.Controls.Add(Me.VC3_TurnsVoice1Field)
        Me.VC3_TurnsField.Location = New System.Drawing.Point(398, 6)
        Me.VC3_TurnsField.Name = "VC3_TurnsField"
        Me.VC3_TurnsField.Size = New System.Drawing.Size(384, 70)
        Me.VC3_TurnsField.TabIndex = 4
        Me.VC3_TurnsField.TabStop = False
        Me.VC3_TurnsField.Text = "あっち向いてホイ"
        '
        'VC3_TurnsVoice2Field
        '
        Me.VC3_TurnsVoice2Field.Controls.Add(Me.VC3_TurnsVoice2SetBtn)
        Me.VC3_TurnsVoice2Field.Controls.Add(Me.VC3_TurnsVoice2Txt)
        Me.VC3_TurnsVoice2Field.Location = New System.Drawing.Point(195, 18)
        Me.VC3_TurnsVoice2Field.Name = "VC3_TurnsVoice2Field"
        Me.VC3_TurnsVoice2Field.Size = New System.Drawing.Size(182, 46)
        Me.VC3_TurnsVoice2Field.TabIndex = 1
        Me.VC3_TurnsVoice2Field.TabStop = False
        Me.VC3_TurnsVoice2Field.Text = "掛け声2"
        '
        'VC3_TurnsVoice2SetBtn
        '
        Me.VC3_TurnsVoice2SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_TurnsVoice2SetBtn.Name = "VC3_TurnsVoice2SetBtn"
        Me.VC3_TurnsVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_TurnsVoice2SetBtn.TabIndex = 1
        Me.VC3_TurnsVoice2SetBtn.Tag = "2"
        Me.VC3_TurnsVoice2SetBtn.Text = "設定..."
        Me.VC3_TurnsVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'VC3_TurnsVoice2Txt
        '
        Me.VC3_TurnsVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_TurnsVoice2Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_TurnsVoice2Txt.Name = "VC3_TurnsVoice2Txt"
        Me.VC3_TurnsVoice2Txt.ReadOnly = True
        Me.VC3_TurnsVoice2Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_TurnsVoice2Txt.TabIndex = 0
        Me.VC3_TurnsVoice2Txt.Tag = "2"
        '
        'VC3_TurnsVoice1Field
        '
        Me.VC3_TurnsVoice1Field.Controls.Add(Me.VC3_TurnsVoice1SetBtn)
        Me.VC3_TurnsVoice1Field.Controls.Add(Me.VC3_TurnsVoice1Txt)
        Me.VC3_TurnsVoice1Field.Location = New System.Drawing.Point(7, 18)
        Me.VC3_TurnsVoice1Field.Name = "VC3_TurnsVoice1Field"
        Me.VC3_TurnsVoice1Field.Size = New System.Drawing.Size(182, 46)
        Me.VC3_TurnsVoice1Field.TabIndex = 0
        Me.VC3_TurnsVoice1Field.TabStop = False
        Me.VC3_TurnsVoice1Field.Text = "掛け声1"
        '
        'VC3_TurnsVoice1SetBtn
        '
        Me.VC3_TurnsVoice1SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_TurnsVoice1SetBtn.Name = "VC3_TurnsVoice1SetBtn"
    End Sub

End Class
