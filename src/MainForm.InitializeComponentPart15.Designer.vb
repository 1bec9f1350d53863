Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'MC3_CLifeImg1Txt
        '
        Me.MC3_CLifeImg1Txt.Name = "MC3_CLifeImg1Txt"
        Me.MC3_CLifeImg1Txt.ReadOnly = True
        Me.MC3_CLifeImg1Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_CLifeImg1Txt.TabIndex = 4
        Me.MC3_CLifeImg1Txt.Tag = "2"
        '
        'MC3_CLifeImg1Label
        '
        Me.MC3_CLifeImg1Label.AutoSize = True
        Me.MC3_CLifeImg1Label.Location = New System.Drawing.Point(12, 47)
        Me.MC3_CLifeImg1Label.Name = "MC3_CLifeImg1Label"
        Me.MC3_CLifeImg1Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_CLifeImg1Label.TabIndex = 3
        Me.MC3_CLifeImg1Label.Text = "ライフイメージ1："
        '
        'MC3_COMOptCheck
        '
        Me.MC3_COMOptCheck.AutoSize = True
        Me.MC3_COMOptCheck.Location = New System.Drawing.Point(109, 18)
        Me.MC3_COMOptCheck.Name = "MC3_COMOptCheck"
        Me.MC3_COMOptCheck.Size = New System.Drawing.Size(127, 16)
        Me.MC3_COMOptCheck.TabIndex = 2
        Me.MC3_COMOptCheck.Tag = "2"
        Me.MC3_COMOptCheck.Text = "イメージを個別に設定"
        Me.MC3_COMOptCheck.UseVisualStyleBackColor = True
        '
        'MC3_CLifeCountCmb
        '
        Me.MC3_CLifeCountCmb.FormattingEnabled = True
        Me.MC3_CLifeCountCmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MC3_CLifeCountCmb.Location = New System.Drawing.Point(65, 16)
        Me.MC3_CLifeCountCmb.Name = "MC3_CLifeCountCmb"
        Me.MC3_CLifeCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.MC3_CLifeCountCmb.TabIndex = 1
        Me.MC3_CLifeCountCmb.Tag = "2"
        '
        'MC3_CLifeCountLabel
        '
        Me.MC3_CLifeCountLabel.AutoSize = True
        Me.MC3_CLifeCountLabel.Location = New System.Drawing.Point(12, 19)
        Me.MC3_CLifeCountLabel.Name = "MC3_CLifeCountLabel"
        Me.MC3_CLifeCountLabel.Size = New System.Drawing.Size(48, 12)
        Me.MC3_CLifeCountLabel.TabIndex = 0
        Me.MC3_CLifeCountLabel.Text = "ライフ数："
        '
        'MC3_PlayerSettingField
        '
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg6SetBtn)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg6Txt)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg6Label)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg5SetBtn)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg5Txt)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg5Label)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg4SetBtn)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg4Txt)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg4Label)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg3SetBtn)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg3Txt)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg3Label)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg2SetBtn)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg2Txt)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg2Label)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg1SetBtn)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg1Txt)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeImg1Label)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PlayerOptCheck)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeCountCmb)
        Me.MC3_PlayerSettingField.Controls.Add(Me.MC3_PLifeCountLabel)
        Me.MC3_PlayerSettingField.Location = New System.Drawing.Point(6, 135)
        Me.MC3_PlayerSettingField.Name = "MC3_PlayerSettingField"
        Me.MC3_PlayerSettingField.Size = New System.Drawing.Size(244, 196)
        Me.MC3_PlayerSettingField.TabIndex = 1
        Me.MC3_PlayerSettingField.TabStop = False
        Me.MC3_PlayerSettingField.Text = "プレイヤー設定"
        '
        'MC3_PLifeImg6SetBtn
        '
        Me.MC3_PLifeImg6SetBtn.Enabled = False
        Me.MC3_PLifeImg6SetBtn.Location = New System.Drawing.Point(183, 166)
        Me.MC3_PLifeImg6SetBtn.Name = "MC3_PLifeImg6SetBtn"
        Me.MC3_PLifeImg6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLifeImg6SetBtn.TabIndex = 20
        Me.MC3_PLifeImg6SetBtn.Tag = "2"
        Me.MC3_PLifeImg6SetBtn.Text = "設定..."
        Me.MC3_PLifeImg6SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLifeImg6Txt
        '
        Me.MC3_PLifeImg6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLifeImg6Txt.Enabled = False
        Me.MC3_PLifeImg6Txt.Location = New System.Drawing.Point(97, 168)
        Me.MC3_PLifeImg6Txt.Name = "MC3_PLifeImg6Txt"
        Me.MC3_PLifeImg6Txt.ReadOnly = True
        Me.MC3_PLifeImg6Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_PLifeImg6Txt.TabIndex = 19
        Me.MC3_PLifeImg6Txt.Tag = "2"
        '
        'MC3_PLifeImg6Label
        '
        Me.MC3_PLifeImg6Label.AutoSize = True
        Me.MC3_PLifeImg6Label.Enabled = False
        Me.MC3_PLifeImg6Label.Location = New System.Drawing.Point(12, 171)
        Me.MC3_PLifeImg6Label.Name = "MC3_PLifeImg6Label"
        Me.MC3_PLifeImg6Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_PLifeImg6Label.TabIndex = 18
        Me.MC3_PLifeImg6Label.Text = "ライフイメージ6："
        '
        'MC3_PLifeImg5SetBtn
        '
        Me.MC3_PLifeImg5SetBtn.Enabled = False
        Me.MC3_PLifeImg5SetBtn.Location = New System.Drawing.Point(183, 141)
        Me.MC3_PLifeImg5SetBtn.Name = "MC3_PLifeImg5SetBtn"
        Me.MC3_PLifeImg5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLifeImg5SetBtn.TabIndex = 17
        Me.MC3_PLifeImg5SetBtn.Tag = "2"
        Me.MC3_PLifeImg5SetBtn.Text = "設定..."
        Me.MC3_PLifeImg5SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLifeImg5Txt
        '
        Me.MC3_PLifeImg5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLifeImg5Txt.Enabled = False
        Me.MC3_PLifeImg5Txt.Location = New System.Drawing.Point(97, 143)
        Me.MC3_PLifeImg5Txt.Name = "MC3_PLifeImg5Txt"
        Me.MC3_PLifeImg5Txt.ReadOnly = True
        Me.MC3_PLifeImg5Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_PLifeImg5Txt.TabIndex = 16
        Me.MC3_PLifeImg5Txt.Tag = "2"
        '
        'MC3_PLifeImg5Label
        '
        Me.MC3_PLifeImg5Label.AutoSize = True
        Me.MC3_PLifeImg5Label.Enabled = False
        Me.MC3_PLifeImg5Label.Location = New System.Drawing.Point(12, 146)
        Me.MC3_PLifeImg5Label.Name = "MC3_PLifeImg5Label"
        Me.MC3_PLifeImg5Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_PLifeImg5Label.TabIndex = 15
        Me.MC3_PLifeImg5Label.Text = "ライフイメージ5："
        '
        'MC3_PLifeImg4SetBtn
        '
        Me.MC3_PLifeImg4SetBtn.Enabled = False
        Me.MC3_PLifeImg4SetBtn.Location = New System.Drawing.Point(183, 116)
        Me.MC3_PLifeImg4SetBtn.Name = "MC3_PLifeImg4SetBtn"
        Me.MC3_PLifeImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLifeImg4SetBtn.TabIndex = 14
        Me.MC3_PLifeImg4SetBtn.Tag = "2"
        Me.MC3_PLifeImg4SetBtn.Text = "設定..."
        Me.MC3_PLifeImg4SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLifeImg4Txt
        '
        Me.MC3_PLifeImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLifeImg4Txt.Enabled = False
        Me.MC3_PLifeImg4Txt.Location = New System.Drawing.Point(97, 118)
        Me.MC3_PLifeImg4Txt.Name = "MC3_PLifeImg4Txt"
        Me.MC3_PLifeImg4Txt.ReadOnly = True
        Me.MC3_PLifeImg4Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_PLifeImg4Txt.TabIndex = 13
        Me.MC3_PLifeImg4Txt.Tag = "2"
        '
        'MC3_PLifeImg4Label
        '
        Me.MC3_PLifeImg4Label.AutoSize = True
        Me.MC3_PLifeImg4Label.Enabled = False
        Me.MC3_PLifeImg4Label.Location = New System.Drawing.Point(12, 121)
        Me.MC3_PLifeImg4Label.Name = "MC3_PLifeImg4Label"
        Me.MC3_PLifeImg4Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_PLifeImg4Label.TabIndex = 12
        Me.MC3_PLifeImg4Label.Text = "ライフイメージ4："
        '
        'MC3_PLifeImg3SetBtn
        '
        Me.MC3_PLifeImg3SetBtn.Enabled = False
        Me.MC3_PLifeImg3SetBtn.Location = New System.Drawing.Point(183, 91)
        Me.MC3_PLifeImg3SetBtn.Name = "MC3_PLifeImg3SetBtn"
        Me.MC3_PLifeImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLifeImg3SetBtn.TabIndex = 11
        Me.MC3_PLifeImg3SetBtn.Tag = "2"
        Me.MC3_PLifeImg3SetBtn.Text = "設定..."
        Me.MC3_PLifeImg3SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLifeImg3Txt
        '
        Me.MC3_PLifeImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLifeImg3Txt.Enabled = False
        Me.MC3_PLifeImg3Txt.Location = New System.Drawing.Point(97, 93)
        Me.MC3_PLifeImg3Txt.Name = "MC3_PLifeImg3Txt"
        Me.MC3_PLifeImg3Txt.ReadOnly = True
        Me.MC3_PLifeImg3Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_PLifeImg3Txt.TabIndex = 10
        Me.MC3_PLifeImg3Txt.Tag = "2"
        '
        'MC3_PLifeImg3Label
        '
        Me.MC3_PLifeImg3Label.AutoSize = True
        Me.MC3_PLifeImg3Label.Enabled = False
        Me.MC3_PLifeImg3Label.Location = New System.Drawing.Point(12, 96)
        Me.MC3_PLifeImg3Label.Name = "MC3_PLifeImg3Label"
        Me.MC3_PLifeImg3Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_PLifeImg3Label.TabIndex = 9
        Me.MC3_PLifeImg3Label.Text = "ライフイメージ3："
        '
        'MC3_PLifeImg2SetBtn
        '
        Me.MC3_PLifeImg2SetBtn.Enabled = False
        Me.MC3_PLifeImg2SetBtn.Location = New System.Drawing.Point(183, 66)
        Me.MC3_PLifeImg2SetBtn.Name = "MC3_PLifeImg2SetBtn"
        Me.MC3_PLifeImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLifeImg2SetBtn.TabIndex = 8
        Me.MC3_PLifeImg2SetBtn.Tag = "2"
        Me.MC3_PLifeImg2SetBtn.Text = "設定..."
        Me.MC3_PLifeImg2SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLifeImg2Txt
        '
        Me.MC3_PLifeImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLifeImg2Txt.Enabled = False
        Me.MC3_PLifeImg2Txt.Location = New System.Drawing.Point(97, 68)
        Me.MC3_PLifeImg2Txt.Name = "MC3_PLifeImg2Txt"
        Me.MC3_PLifeImg2Txt.ReadOnly = True
        Me.MC3_PLifeImg2Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_PLifeImg2Txt.TabIndex = 7
        Me.MC3_PLifeImg2Txt.Tag = "2"
        '
        'MC3_PLifeImg2Label
        '
        Me.MC3_PLifeImg2Label.AutoSize = True
        Me.MC3_PLifeImg2Label.Enabled = False
        Me.MC3_PLifeImg2Label.Location = New System.Drawing.Point(12, 71)
        Me.MC3_PLifeImg2Label.Name = "MC3_PLifeImg2Label"
        Me.MC3_PLifeImg2Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_PLifeImg2Label.TabIndex = 6
        Me.MC3_PLifeImg2Label.Text = "ライフイメージ2："
        '
        'MC3_PLifeImg1SetBtn
        '
        Me.MC3_PLifeImg1SetBtn.Location = New System.Drawing.Point(183, 42)
        Me.MC3_PLifeImg1SetBtn.Name = "MC3_PLifeImg1SetBtn"
        Me.MC3_PLifeImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLifeImg1SetBtn.TabIndex = 5
        Me.MC3_PLifeImg1SetBtn.Tag = "2"
        Me.MC3_PLifeImg1SetBtn.Text = "設定..."
        Me.MC3_PLifeImg1SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLifeImg1Txt
        '
        Me.MC3_PLifeImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLifeImg1Txt.Location = New System.Drawing.Point(97, 44)
        Me.MC3_PLifeImg1Txt.Name = "MC3_PLifeImg1Txt"
        Me.MC3_PLifeImg1Txt.ReadOnly = True
        Me.MC3_PLifeImg1Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_PLifeImg1Txt.TabIndex = 4
        Me.MC3_PLifeImg1Txt.Tag = "2"
        '
        'MC3_PLifeImg1Label
        '
        Me.MC3_PLifeImg1Label.AutoSize = True
        Me.MC3_PLifeImg1Label.Location = New System.Drawing.Point(12, 47)
        Me.MC3_PLifeImg1Label.Name = "MC3_PLifeImg1Label"
        Me.MC3_PLifeImg1Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_PLifeImg1Label.TabIndex = 3
        Me.MC3_PLifeImg1Label.Text = "ライフイメージ1："
        '
        'MC3_PlayerOptCheck
        '
        Me.MC3_PlayerOptCheck.AutoSize = True
        Me.MC3_PlayerOptCheck.Location = New System.Drawing.Point(109, 18)
        Me.MC3_PlayerOptCheck.Name = "MC3_PlayerOptCheck"
        Me.MC3_PlayerOptCheck.Size = New System.Drawing.Size(127, 16)
        Me.MC3_PlayerOptCheck.TabIndex = 2
        Me.MC3_PlayerOptCheck.Tag = "2"
        Me.MC3_PlayerOptCheck.Text = "イメージを個別に設定"
        Me.MC3_PlayerOptCheck.UseVisualStyleBackColor = True
        '
        'MC3_PLifeCountCmb
        '
        Me.MC3_PLifeCountCmb.FormattingEnabled = True
        Me.MC3_PLifeCountCmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MC3_PLifeCountCmb.Location = New System.Drawing.Point(65, 16)
        Me.MC3_PLifeCountCmb.Name = "MC3_PLifeCountCmb"
        Me.MC3_PLifeCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.MC3_PLifeCountCmb.TabIndex = 1
        Me.MC3_PLifeCountCmb.Tag = "2"
        '
        'MC3_PLifeCountLabel
        '
        Me.MC3_PLifeCountLabel.AutoSize = True
        Me.MC3_PLifeCountLabel.Location = New System.Drawing.Point(12, 19)
        Me.MC3_PLifeCountLabel.Name = "MC3_PLifeCountLabel"
        Me.MC3_PLifeCountLabel.Size = New System.Drawing.Size(48, 12)
        Me.MC3_PLifeCountLabel.TabIndex = 0
        Me.MC3_PLifeCountLabel.Text = "ライフ数："
        '
        'MC3_BasicSettingField
        '
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_DefaultGraphicsField)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_JankenModeCmb)
        Me.MC3_BasicSettingField.Controls.Add(Me.MC3_JankenModeLabel)
        Me.MC3_BasicSettingField.Location = New System.Drawing.Point(6, 3)
        Me.MC3_BasicSettingField.Name = "MC3_BasicSettingField"
        Me.MC3_BasicSettingField.Size = New System.Drawing.Size(244, 126)
        Me.MC3_BasicSettingField.TabIndex = 0
        Me.MC3_BasicSettingField.TabStop = False
        Me.MC3_BasicSettingField.Text = "基本設定"
        '
        'MC3_DefaultGraphicsField
        '
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_FaceImgSetBtn)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_FaceImgTxt)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_FaceImgLabel)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_MainImgSetBtn)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_MainImgTxt)
        Me.MC3_DefaultGraphicsField.Controls.Add(Me.MC3_MainImgLabel)
        Me.MC3_DefaultGraphicsField.Location = New System.Drawing.Point(9, 45)
        Me.MC3_DefaultGraphicsField.Name = "MC3_DefaultGraphicsField"
        Me.MC3_DefaultGraphicsField.Size = New System.Drawing.Size(227, 75)
        Me.MC3_DefaultGraphicsField.TabIndex = 2
        Me.MC3_DefaultGraphicsField.TabStop = False
        Me.MC3_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
        'MC3_FaceImgSetBtn
        '
        Me.MC3_FaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC3_FaceImgSetBtn.Name = "MC3_FaceImgSetBtn"
        Me.MC3_FaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_FaceImgSetBtn.TabIndex = 6
        Me.MC3_FaceImgSetBtn.Tag = "2"
        Me.MC3_FaceImgSetBtn.Text = "設定..."
        Me.MC3_FaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_FaceImgTxt
        '
        Me.MC3_FaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_FaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_FaceImgTxt.Name = "MC3_FaceImgTxt"
        Me.MC3_FaceImgTxt.ReadOnly = True
        Me.MC3_FaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_FaceImgTxt.TabIndex = 5
        Me.MC3_FaceImgTxt.Tag = "2"
        '
        'MC3_FaceImgLabel
        '
        Me.MC3_FaceImgLabel.AutoSize = True
        Me.MC3_FaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_FaceImgLabel.Name = "MC3_FaceImgLabel"
        Me.MC3_FaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_FaceImgLabel.TabIndex = 3
        Me.MC3_FaceImgLabel.Text = "フェイス："
        '
        'MC3_MainImgSetBtn
        '
        Me.MC3_MainImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC3_MainImgSetBtn.Name = "MC3_MainImgSetBtn"
        Me.MC3_MainImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MainImgSetBtn.TabIndex = 2
        Me.MC3_MainImgSetBtn.Tag = "2"
        Me.MC3_MainImgSetBtn.Text = "設定..."
        Me.MC3_MainImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MainImgTxt
        '
        Me.MC3_MainImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MainImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_MainImgTxt.Name = "MC3_MainImgTxt"
        Me.MC3_MainImgTxt.ReadOnly = True
        Me.MC3_MainImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MainImgTxt.TabIndex = 1
        Me.MC3_MainImgTxt.Tag = "2"
        '
        'MC3_MainImgLabel
        '
        Me.MC3_MainImgLabel.AutoSize = True
        Me.MC3_MainImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_MainImgLabel.Name = "MC3_MainImgLabel"
        Me.MC3_MainImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_MainImgLabel.TabIndex = 0
        Me.MC3_MainImgLabel.Text = "メイン："
        '
        'MC3_JankenModeCmb
        '
        Me.MC3_JankenModeCmb.FormattingEnabled = True
        Me.MC3_JankenModeCmb.Items.AddRange(New Object() {"ジャンケン", "あっちむいてホイ", "あと出しジャンケン"})
        Me.MC3_JankenModeCmb.Location = New System.Drawing.Point(99, 17)
        Me.MC3_JankenModeCmb.Name = "MC3_JankenModeCmb"
        Me.MC3_JankenModeCmb.Size = New System.Drawing.Size(109, 20)
        Me.MC3_JankenModeCmb.TabIndex = 1
        Me.MC3_JankenModeCmb.Tag = "2"
        '
        'MC3_JankenModeLabel
        '
        Me.MC3_JankenModeLabel.AutoSize = True
        Me.MC3_JankenModeLabel.Location = New System.Drawing.Point(9, 20)
        Me.MC3_JankenModeLabel.Name = "MC3_JankenModeLabel"
        Me.MC3_JankenModeLabel.Size = New System.Drawing.Size(84, 12)
        Me.MC3_JankenModeLabel.TabIndex = 0
        Me.MC3_JankenModeLabel.Text = "ジャンケンモード："
        '
        'WordEditPage
        '
        Me.WordEditPage.Controls.Add(Me.WordEditTab)
        Me.WordEditPage.Location = New System.Drawing.Point(4, 22)
        Me.WordEditPage.Name = "WordEditPage"
        Me.WordEditPage.Size = New System.Drawing.Size(796, 536)
        Me.WordEditPage.TabIndex = 3
        Me.WordEditPage.Text = "固定台詞"
        Me.WordEditPage.UseVisualStyleBackColor = True
        '
        'WordEditTab
        '
        Me.WordEditTab.Controls.Add(Me.WE_Char1Page)
        Me.WordEditTab.Controls.Add(Me.WE_Char2Page)
        Me.WordEditTab.Controls.Add(Me.WE_Char3Page)
        Me.WordEditTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WordEditTab.Location = New System.Drawing.Point(0, 0)
        Me.WordEditTab.Name = "WordEditTab"
        Me.WordEditTab.SelectedIndex = 0
        Me.WordEditTab.Size = New System.Drawing.Size(796, 536)
        Me.WordEditTab.TabIndex = 0
        '
        'WE_Char1Page
        '
        Me.WE_Char1Page.Controls.Add(Me.WC1_DummyField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_MoreEventField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_NextJankenField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_JudgmentField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_LaterField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_TurnsField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_JankenField)
        Me.WE_Char1Page.Controls.Add(Me.WC1_StartingMsgField)
        Me.WE_Char1Page.Location = New System.Drawing.Point(4, 22)
        Me.WE_Char1Page.Name = "WE_Char1Page"
        Me.WE_Char1Page.Padding = New System.Windows.Forms.Padding(3)
        Me.WE_Char1Page.Size = New System.Drawing.Size(788, 510)
        Me.WE_Char1Page.TabIndex = 0
        Me.WE_Char1Page.Text = "キャラクター1"
        Me.WE_Char1Page.UseVisualStyleBackColor = True
        '
        'WC1_DummyField
        '
        Me.WC1_DummyField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_DummyField.Location = New System.Drawing.Point(398, 438)
        Me.WC1_DummyField.Name = "WC1_DummyField"
        Me.WC1_DummyField.Size = New System.Drawing.Size(384, 49)
        Me.WC1_DummyField.TabIndex = 7
        Me.WC1_DummyField.TabStop = False
        '
        'WC1_MoreEventField
        '
        Me.WC1_MoreEventField.Controls.Add(Me.WC1_MoreNoMsgField)
        Me.WC1_MoreEventField.Controls.Add(Me.WC1_MoreYesMsgField)
        Me.WC1_MoreEventField.Controls.Add(Me.WC1_MoreEventMsgField)
        Me.WC1_MoreEventField.Location = New System.Drawing.Point(398, 229)
        Me.WC1_MoreEventField.Name = "WC1_MoreEventField"
        Me.WC1_MoreEventField.Size = New System.Drawing.Size(384, 210)
        Me.WC1_MoreEventField.TabIndex = 6
        Me.WC1_MoreEventField.TabStop = False
        Me.WC1_MoreEventField.Text = "泣きの一回勝負"
        '
        'WC1_MoreNoMsgField
        '
        Me.WC1_MoreNoMsgField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_MoreNoMsgField.Controls.Add(Me.WC1_MoreNoMsgTxt)
        Me.WC1_MoreNoMsgField.Location = New System.Drawing.Point(195, 154)
        Me.WC1_MoreNoMsgField.Name = "WC1_MoreNoMsgField"
        Me.WC1_MoreNoMsgField.Size = New System.Drawing.Size(182, 49)
        Me.WC1_MoreNoMsgField.TabIndex = 2
        Me.WC1_MoreNoMsgField.TabStop = False
        Me.WC1_MoreNoMsgField.Text = "勝負を受けない"
        '
        'WC1_MoreNoMsgTxt
        '
        Me.WC1_MoreNoMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_MoreNoMsgTxt.Multiline = True
        Me.WC1_MoreNoMsgTxt.Name = "WC1_MoreNoMsgTxt"
        Me.WC1_MoreNoMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC1_MoreNoMsgTxt.Size = New System.Drawing.Size(160, 23)
        Me.WC1_MoreNoMsgTxt.TabIndex = 0
        Me.WC1_MoreNoMsgTxt.Tag = "0"
        '
        'WC1_MoreYesMsgField
        '
        Me.WC1_MoreYesMsgField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_MoreYesMsgField.Controls.Add(Me.WC1_MoreYesMsgTxt)
        Me.WC1_MoreYesMsgField.Location = New System.Drawing.Point(7, 154)
        Me.WC1_MoreYesMsgField.Name = "WC1_MoreYesMsgField"
        Me.WC1_MoreYesMsgField.Size = New System.Drawing.Size(182, 49)
        Me.WC1_MoreYesMsgField.TabIndex = 1
        Me.WC1_MoreYesMsgField.TabStop = False
        Me.WC1_MoreYesMsgField.Text = "勝負を受ける"
        '
        'WC1_MoreYesMsgTxt
        '
        Me.WC1_MoreYesMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_MoreYesMsgTxt.Multiline = True
        Me.WC1_MoreYesMsgTxt.Name = "WC1_MoreYesMsgTxt"
        Me.WC1_MoreYesMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC1_MoreYesMsgTxt.Size = New System.Drawing.Size(160, 23)
        Me.WC1_MoreYesMsgTxt.TabIndex = 0
        Me.WC1_MoreYesMsgTxt.Tag = "0"
        '
        'WC1_MoreEventMsgField
        '
        Me.WC1_MoreEventMsgField.Controls.Add(Me.WC1_PageEditField2)
        Me.WC1_MoreEventMsgField.Controls.Add(Me.WC1_MoreEventMsgList)
        Me.WC1_MoreEventMsgField.Location = New System.Drawing.Point(7, 18)
        Me.WC1_MoreEventMsgField.Name = "WC1_MoreEventMsgField"
        Me.WC1_MoreEventMsgField.Size = New System.Drawing.Size(370, 129)
        Me.WC1_MoreEventMsgField.TabIndex = 0
        Me.WC1_MoreEventMsgField.TabStop = False
        Me.WC1_MoreEventMsgField.Text = "イベントメッセージ"
        '
        'WC1_PageEditField2
        '
        Me.WC1_PageEditField2.Controls.Add(Me.WC1_PageDelBtn2)
        Me.WC1_PageEditField2.Controls.Add(Me.WC1_PageEditBtn2)
        Me.WC1_PageEditField2.Controls.Add(Me.WC1_PageInsBtn2)
        Me.WC1_PageEditField2.Controls.Add(Me.WC1_PageMoveField2)
        Me.WC1_PageEditField2.Location = New System.Drawing.Point(241, 18)
        Me.WC1_PageEditField2.Name = "WC1_PageEditField2"
        Me.WC1_PageEditField2.Size = New System.Drawing.Size(122, 101)
        Me.WC1_PageEditField2.TabIndex = 1
        Me.WC1_PageEditField2.TabStop = False
        Me.WC1_PageEditField2.Text = "ページ編集"
        '
        'WC1_PageDelBtn2
        '
        Me.WC1_PageDelBtn2.Location = New System.Drawing.Point(11, 70)
        Me.WC1_PageDelBtn2.Name = "WC1_PageDelBtn2"
        Me.WC1_PageDelBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC1_PageDelBtn2.TabIndex = 2
        Me.WC1_PageDelBtn2.Tag = "0"
        Me.WC1_PageDelBtn2.Text = "削除"
        Me.WC1_PageDelBtn2.UseVisualStyleBackColor = True
        '
        'WC1_PageEditBtn2
        '
        Me.WC1_PageEditBtn2.Location = New System.Drawing.Point(11, 44)
        Me.WC1_PageEditBtn2.Name = "WC1_PageEditBtn2"
        Me.WC1_PageEditBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC1_PageEditBtn2.TabIndex = 1
        Me.WC1_PageEditBtn2.Tag = "0"
        Me.WC1_PageEditBtn2.Text = "編集"
        Me.WC1_PageEditBtn2.UseVisualStyleBackColor = True
        '
        'WC1_PageInsBtn2
        '
        Me.WC1_PageInsBtn2.Location = New System.Drawing.Point(11, 17)
        Me.WC1_PageInsBtn2.Name = "WC1_PageInsBtn2"
        Me.WC1_PageInsBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC1_PageInsBtn2.TabIndex = 0
        Me.WC1_PageInsBtn2.Tag = "0"
        Me.WC1_PageInsBtn2.Text = "挿入"
        Me.WC1_PageInsBtn2.UseVisualStyleBackColor = True
        '
        'WC1_PageMoveField2
        '
        Me.WC1_PageMoveField2.Controls.Add(Me.WC1_PageDownBtn2)
        Me.WC1_PageMoveField2.Controls.Add(Me.WC1_PageUpBtn2)
        Me.WC1_PageMoveField2.Location = New System.Drawing.Point(65, 13)
        Me.WC1_PageMoveField2.Name = "WC1_PageMoveField2"
        Me.WC1_PageMoveField2.Size = New System.Drawing.Size(50, 81)
        Me.WC1_PageMoveField2.TabIndex = 3
        Me.WC1_PageMoveField2.TabStop = False
        Me.WC1_PageMoveField2.Text = "移動"
        '
        'WC1_PageDownBtn2
        '
        Me.WC1_PageDownBtn2.Location = New System.Drawing.Point(8, 45)
        Me.WC1_PageDownBtn2.Name = "WC1_PageDownBtn2"
        Me.WC1_PageDownBtn2.Size = New System.Drawing.Size(35, 23)
        Me.WC1_PageDownBtn2.TabIndex = 1
        Me.WC1_PageDownBtn2.Tag = "0"
        Me.WC1_PageDownBtn2.Text = "▼"
        Me.WC1_PageDownBtn2.UseVisualStyleBackColor = True
        '
        'WC1_PageUpBtn2
        '
        Me.WC1_PageUpBtn2.Location = New System.Drawing.Point(8, 18)
        Me.WC1_PageUpBtn2.Name = "WC1_PageUpBtn2"
        Me.WC1_PageUpBtn2.Size = New System.Drawing.Size(35, 23)
        Me.WC1_PageUpBtn2.TabIndex = 0
        Me.WC1_PageUpBtn2.Tag = "0"
        Me.WC1_PageUpBtn2.Text = "▲"
        Me.WC1_PageUpBtn2.UseVisualStyleBackColor = True
        '
        'WC1_MoreEventMsgList
        '
        Me.WC1_MoreEventMsgList.FormattingEnabled = True
        Me.WC1_MoreEventMsgList.HorizontalScrollbar = True
        Me.WC1_MoreEventMsgList.ItemHeight = 12
        Me.WC1_MoreEventMsgList.Location = New System.Drawing.Point(10, 18)
        Me.WC1_MoreEventMsgList.Name = "WC1_MoreEventMsgList"
        Me.WC1_MoreEventMsgList.Size = New System.Drawing.Size(225, 100)
        Me.WC1_MoreEventMsgList.TabIndex = 0
        Me.WC1_MoreEventMsgList.Tag = "0"
        '
        'WC1_NextJankenField
        '
        Me.WC1_NextJankenField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_NextJankenField.Controls.Add(Me.WC1_CWNextMsgField)
        Me.WC1_NextJankenField.Controls.Add(Me.WC1_PWNextMsgField)
        Me.WC1_NextJankenField.Location = New System.Drawing.Point(6, 412)
        Me.WC1_NextJankenField.Name = "WC1_NextJankenField"
        Me.WC1_NextJankenField.Size = New System.Drawing.Size(384, 75)
        Me.WC1_NextJankenField.TabIndex = 3
        Me.WC1_NextJankenField.TabStop = False
        Me.WC1_NextJankenField.Text = "次の勝負へ"
        '
        'WC1_CWNextMsgField
        '
        Me.WC1_CWNextMsgField.Controls.Add(Me.WC1_CWNextMsgTxt)
        Me.WC1_CWNextMsgField.Location = New System.Drawing.Point(194, 18)
        Me.WC1_CWNextMsgField.Name = "WC1_CWNextMsgField"
        Me.WC1_CWNextMsgField.Size = New System.Drawing.Size(183, 50)
        Me.WC1_CWNextMsgField.TabIndex = 1
        Me.WC1_CWNextMsgField.TabStop = False
        Me.WC1_CWNextMsgField.Text = "プレイヤー負け＆引き分け時"
        '
        'WC1_CWNextMsgTxt
        '
        Me.WC1_CWNextMsgTxt.Location = New System.Drawing.Point(10, 18)
        Me.WC1_CWNextMsgTxt.Multiline = True
        Me.WC1_CWNextMsgTxt.Name = "WC1_CWNextMsgTxt"
        Me.WC1_CWNextMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC1_CWNextMsgTxt.Size = New System.Drawing.Size(163, 23)
        Me.WC1_CWNextMsgTxt.TabIndex = 0
        Me.WC1_CWNextMsgTxt.Tag = "0"
        '
        'WC1_PWNextMsgField
        '
        Me.WC1_PWNextMsgField.Controls.Add(Me.WC1_PWNextMsgTxt)
        Me.WC1_PWNextMsgField.Location = New System.Drawing.Point(6, 18)
        Me.WC1_PWNextMsgField.Name = "WC1_PWNextMsgField"
        Me.WC1_PWNextMsgField.Size = New System.Drawing.Size(182, 50)
        Me.WC1_PWNextMsgField.TabIndex = 0
        Me.WC1_PWNextMsgField.TabStop = False
        Me.WC1_PWNextMsgField.Text = "プレイヤー勝ち時"
        '
        'WC1_PWNextMsgTxt
        '
        Me.WC1_PWNextMsgTxt.Location = New System.Drawing.Point(10, 18)
        Me.WC1_PWNextMsgTxt.Multiline = True
        Me.WC1_PWNextMsgTxt.Name = "WC1_PWNextMsgTxt"
        Me.WC1_PWNextMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC1_PWNextMsgTxt.Size = New System.Drawing.Size(163, 23)
        Me.WC1_PWNextMsgTxt.TabIndex = 0
        Me.WC1_PWNextMsgTxt.Tag = "0"
        '
        'WC1_JudgmentField
        '
        Me.WC1_JudgmentField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_JudgmentField.Controls.Add(Me.WC1_TimeOverMsgField)
        Me.WC1_JudgmentField.Controls.Add(Me.WC1_DrawMsgField)
        Me.WC1_JudgmentField.Controls.Add(Me.WC1_CWMsgField)
        Me.WC1_JudgmentField.Controls.Add(Me.WC1_PWMsgField)
        Me.WC1_JudgmentField.Location = New System.Drawing.Point(6, 279)
        Me.WC1_JudgmentField.Name = "WC1_JudgmentField"
        Me.WC1_JudgmentField.Size = New System.Drawing.Size(384, 123)
        Me.WC1_JudgmentField.TabIndex = 2
        Me.WC1_JudgmentField.TabStop = False
        Me.WC1_JudgmentField.Text = "勝敗"
        '
        'WC1_TimeOverMsgField
        '
        Me.WC1_TimeOverMsgField.Controls.Add(Me.WC1_TimeOverMsgTxt)
        Me.WC1_TimeOverMsgField.Location = New System.Drawing.Point(194, 70)
        Me.WC1_TimeOverMsgField.Name = "WC1_TimeOverMsgField"
        Me.WC1_TimeOverMsgField.Size = New System.Drawing.Size(183, 46)
        Me.WC1_TimeOverMsgField.TabIndex = 3
        Me.WC1_TimeOverMsgField.TabStop = False
        Me.WC1_TimeOverMsgField.Text = "時間切れ"
        '
        'WC1_TimeOverMsgTxt
        '
        Me.WC1_TimeOverMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_TimeOverMsgTxt.Name = "WC1_TimeOverMsgTxt"
        Me.WC1_TimeOverMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_TimeOverMsgTxt.TabIndex = 0
        Me.WC1_TimeOverMsgTxt.Tag = "0"
        '
        'WC1_DrawMsgField
        '
        Me.WC1_DrawMsgField.Controls.Add(Me.WC1_DrawMsgTxt)
        Me.WC1_DrawMsgField.Location = New System.Drawing.Point(6, 70)
        Me.WC1_DrawMsgField.Name = "WC1_DrawMsgField"
        Me.WC1_DrawMsgField.Size = New System.Drawing.Size(182, 46)
        Me.WC1_DrawMsgField.TabIndex = 2
        Me.WC1_DrawMsgField.TabStop = False
        Me.WC1_DrawMsgField.Text = "引き分け"
        '
        'WC1_DrawMsgTxt
        '
        Me.WC1_DrawMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_DrawMsgTxt.Name = "WC1_DrawMsgTxt"
        Me.WC1_DrawMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_DrawMsgTxt.TabIndex = 0
        Me.WC1_DrawMsgTxt.Tag = "0"
        '
        'WC1_CWMsgField
        '
        Me.WC1_CWMsgField.Controls.Add(Me.WC1_CWMsgTxt)
        Me.WC1_CWMsgField.Location = New System.Drawing.Point(194, 18)
        Me.WC1_CWMsgField.Name = "WC1_CWMsgField"
        Me.WC1_CWMsgField.Size = New System.Drawing.Size(183, 46)
        Me.WC1_CWMsgField.TabIndex = 1
        Me.WC1_CWMsgField.TabStop = False
        Me.WC1_CWMsgField.Text = "プレイヤー負け"
        '
        'WC1_CWMsgTxt
        '
        Me.WC1_CWMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_CWMsgTxt.Name = "WC1_CWMsgTxt"
        Me.WC1_CWMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_CWMsgTxt.TabIndex = 0
        Me.WC1_CWMsgTxt.Tag = "0"
        '
        'WC1_PWMsgField
        '
        Me.WC1_PWMsgField.Controls.Add(Me.WC1_PWMsgTxt)
        Me.WC1_PWMsgField.Location = New System.Drawing.Point(6, 18)
        Me.WC1_PWMsgField.Name = "WC1_PWMsgField"
        Me.WC1_PWMsgField.Size = New System.Drawing.Size(182, 46)
        Me.WC1_PWMsgField.TabIndex = 0
        Me.WC1_PWMsgField.TabStop = False
        Me.WC1_PWMsgField.Text = "プレイヤー勝ち"
        '
        'WC1_PWMsgTxt
        '
        Me.WC1_PWMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_PWMsgTxt.Name = "WC1_PWMsgTxt"
        Me.WC1_PWMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_PWMsgTxt.TabIndex = 0
        Me.WC1_PWMsgTxt.Tag = "0"
        '
        'WC1_LaterField
        '
        Me.WC1_LaterField.Controls.Add(Me.WC1_LaterMsgField2)
        Me.WC1_LaterField.Controls.Add(Me.WC1_LaterMsgField1)
        Me.WC1_LaterField.Location = New System.Drawing.Point(398, 85)
        Me.WC1_LaterField.Name = "WC1_LaterField"
        Me.WC1_LaterField.Size = New System.Drawing.Size(384, 136)
        Me.WC1_LaterField.TabIndex = 5
        Me.WC1_LaterField.TabStop = False
        Me.WC1_LaterField.Text = "あと出しジャンケン"
        '
        'WC1_LaterMsgField2
        '
        Me.WC1_LaterMsgField2.Controls.Add(Me.WC1_LaterMsg4Txt)
        Me.WC1_LaterMsgField2.Controls.Add(Me.WC1_LaterMsg4Label)
        Me.WC1_LaterMsgField2.Controls.Add(Me.WC1_LaterMsg3Txt)
        Me.WC1_LaterMsgField2.Controls.Add(Me.WC1_LaterMsg3Label)
        Me.WC1_LaterMsgField2.Location = New System.Drawing.Point(195, 18)
        Me.WC1_LaterMsgField2.Name = "WC1_LaterMsgField2"
        Me.WC1_LaterMsgField2.Size = New System.Drawing.Size(182, 111)
        Me.WC1_LaterMsgField2.TabIndex = 1
        Me.WC1_LaterMsgField2.TabStop = False
        Me.WC1_LaterMsgField2.Text = "プレイヤーが負ける手を出す指示"
        '
        'WC1_LaterMsg4Txt
        '
        Me.WC1_LaterMsg4Txt.Location = New System.Drawing.Point(10, 83)
        Me.WC1_LaterMsg4Txt.Name = "WC1_LaterMsg4Txt"
        Me.WC1_LaterMsg4Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_LaterMsg4Txt.TabIndex = 3
        Me.WC1_LaterMsg4Txt.Tag = "0"
        '
        'WC1_LaterMsg4Label
        '
        Me.WC1_LaterMsg4Label.AutoSize = True
        Me.WC1_LaterMsg4Label.Location = New System.Drawing.Point(9, 65)
        Me.WC1_LaterMsg4Label.Name = "WC1_LaterMsg4Label"
        Me.WC1_LaterMsg4Label.Size = New System.Drawing.Size(62, 12)
        Me.WC1_LaterMsg4Label.TabIndex = 2
        Me.WC1_LaterMsg4Label.Text = "メッセージ4："
        '
        'WC1_LaterMsg3Txt
        '
        Me.WC1_LaterMsg3Txt.Location = New System.Drawing.Point(11, 38)
        Me.WC1_LaterMsg3Txt.Name = "WC1_LaterMsg3Txt"
        Me.WC1_LaterMsg3Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_LaterMsg3Txt.TabIndex = 1
        Me.WC1_LaterMsg3Txt.Tag = "0"
        '
        'WC1_LaterMsg3Label
        '
        Me.WC1_LaterMsg3Label.AutoSize = True
        Me.WC1_LaterMsg3Label.Location = New System.Drawing.Point(9, 20)
        Me.WC1_LaterMsg3Label.Name = "WC1_LaterMsg3Label"
        Me.WC1_LaterMsg3Label.Size = New System.Drawing.Size(62, 12)
        Me.WC1_LaterMsg3Label.TabIndex = 0
        Me.WC1_LaterMsg3Label.Text = "メッセージ3："
        '
        'WC1_LaterMsgField1
        '
        Me.WC1_LaterMsgField1.Controls.Add(Me.WC1_LaterMsg2Txt)
        Me.WC1_LaterMsgField1.Controls.Add(Me.WC1_LaterMsg2Label)
        Me.WC1_LaterMsgField1.Controls.Add(Me.WC1_LaterMsg1Txt)
        Me.WC1_LaterMsgField1.Controls.Add(Me.WC1_LaterMsg1Label)
        Me.WC1_LaterMsgField1.Location = New System.Drawing.Point(7, 18)
        Me.WC1_LaterMsgField1.Name = "WC1_LaterMsgField1"
        Me.WC1_LaterMsgField1.Size = New System.Drawing.Size(182, 111)
        Me.WC1_LaterMsgField1.TabIndex = 0
        Me.WC1_LaterMsgField1.TabStop = False
        Me.WC1_LaterMsgField1.Text = "プレイヤーが勝つ手を出す指示"
        '
        'WC1_LaterMsg2Txt
        '
        Me.WC1_LaterMsg2Txt.Location = New System.Drawing.Point(11, 83)
        Me.WC1_LaterMsg2Txt.Name = "WC1_LaterMsg2Txt"
        Me.WC1_LaterMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_LaterMsg2Txt.TabIndex = 3
        Me.WC1_LaterMsg2Txt.Tag = "0"
        '
        'WC1_LaterMsg2Label
        '
        Me.WC1_LaterMsg2Label.AutoSize = True
        Me.WC1_LaterMsg2Label.Location = New System.Drawing.Point(10, 65)
        Me.WC1_LaterMsg2Label.Name = "WC1_LaterMsg2Label"
        Me.WC1_LaterMsg2Label.Size = New System.Drawing.Size(62, 12)
        Me.WC1_LaterMsg2Label.TabIndex = 2
        Me.WC1_LaterMsg2Label.Text = "メッセージ2："
        '
        'WC1_LaterMsg1Txt
        '
        Me.WC1_LaterMsg1Txt.Location = New System.Drawing.Point(11, 38)
        Me.WC1_LaterMsg1Txt.Name = "WC1_LaterMsg1Txt"
        Me.WC1_LaterMsg1Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_LaterMsg1Txt.TabIndex = 1
        Me.WC1_LaterMsg1Txt.Tag = "0"
        '
        'WC1_LaterMsg1Label
        '
        Me.WC1_LaterMsg1Label.AutoSize = True
        Me.WC1_LaterMsg1Label.Location = New System.Drawing.Point(10, 20)
        Me.WC1_LaterMsg1Label.Name = "WC1_LaterMsg1Label"
        Me.WC1_LaterMsg1Label.Size = New System.Drawing.Size(62, 12)
        Me.WC1_LaterMsg1Label.TabIndex = 0
        Me.WC1_LaterMsg1Label.Text = "メッセージ1："
        '
        'WC1_TurnsField
        '
        Me.WC1_TurnsField.Controls.Add(Me.WC1_TurnsMsg1Field)
        Me.WC1_TurnsField.Controls.Add(Me.WC1_TurnsMsg2Field)
        Me.WC1_TurnsField.Location = New System.Drawing.Point(398, 6)
        Me.WC1_TurnsField.Name = "WC1_TurnsField"
        Me.WC1_TurnsField.Size = New System.Drawing.Size(384, 70)
        Me.WC1_TurnsField.TabIndex = 4
        Me.WC1_TurnsField.TabStop = False
        Me.WC1_TurnsField.Text = "あっち向いてホイ"
        '
        'WC1_TurnsMsg1Field
        '
        Me.WC1_TurnsMsg1Field.Controls.Add(Me.WC1_TurnsMsg1Txt)
        Me.WC1_TurnsMsg1Field.Location = New System.Drawing.Point(7, 18)
        Me.WC1_TurnsMsg1Field.Name = "WC1_TurnsMsg1Field"
        Me.WC1_TurnsMsg1Field.Size = New System.Drawing.Size(182, 46)
        Me.WC1_TurnsMsg1Field.TabIndex = 0
        Me.WC1_TurnsMsg1Field.TabStop = False
        Me.WC1_TurnsMsg1Field.Text = "掛け声1"
        '
        'WC1_TurnsMsg1Txt
        '
        Me.WC1_TurnsMsg1Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_TurnsMsg1Txt.Name = "WC1_TurnsMsg1Txt"
        Me.WC1_TurnsMsg1Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_TurnsMsg1Txt.TabIndex = 0
        Me.WC1_TurnsMsg1Txt.Tag = "0"
        '
        'WC1_TurnsMsg2Field
        '
        Me.WC1_TurnsMsg2Field.Controls.Add(Me.WC1_TurnsMsg2Txt)
        Me.WC1_TurnsMsg2Field.Location = New System.Drawing.Point(195, 18)
        Me.WC1_TurnsMsg2Field.Name = "WC1_TurnsMsg2Field"
        Me.WC1_TurnsMsg2Field.Size = New System.Drawing.Size(182, 46)
        Me.WC1_TurnsMsg2Field.TabIndex = 1
        Me.WC1_TurnsMsg2Field.TabStop = False
        Me.WC1_TurnsMsg2Field.Text = "掛け声2"
        '
        'WC1_TurnsMsg2Txt
        '
        Me.WC1_TurnsMsg2Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_TurnsMsg2Txt.Name = "WC1_TurnsMsg2Txt"
        Me.WC1_TurnsMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_TurnsMsg2Txt.TabIndex = 0
        Me.WC1_TurnsMsg2Txt.Tag = "0"
        '
        'WC1_JankenField
        '
        Me.WC1_JankenField.Controls.Add(Me.WC1_JankenMsg3Field)
        Me.WC1_JankenField.Controls.Add(Me.WC1_JankenMsg2Field)
        Me.WC1_JankenField.Controls.Add(Me.WC1_JankenMsg1Field)
        Me.WC1_JankenField.Location = New System.Drawing.Point(6, 63)
        Me.WC1_JankenField.Name = "WC1_JankenField"
        Me.WC1_JankenField.Size = New System.Drawing.Size(384, 208)
        Me.WC1_JankenField.TabIndex = 1
        Me.WC1_JankenField.TabStop = False
        Me.WC1_JankenField.Text = "ジャンケン"
        '
        'WC1_JankenMsg3Field
        '
        Me.WC1_JankenMsg3Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_JankenMsg3Field.Controls.Add(Me.WC1_JankenMsg3Txt)
        Me.WC1_JankenMsg3Field.Location = New System.Drawing.Point(194, 155)
        Me.WC1_JankenMsg3Field.Name = "WC1_JankenMsg3Field"
        Me.WC1_JankenMsg3Field.Size = New System.Drawing.Size(183, 46)
        Me.WC1_JankenMsg3Field.TabIndex = 2
        Me.WC1_JankenMsg3Field.TabStop = False
        Me.WC1_JankenMsg3Field.Text = "ジャンケン掛け声2"
        '
        'WC1_JankenMsg3Txt
        '
        Me.WC1_JankenMsg3Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_JankenMsg3Txt.Name = "WC1_JankenMsg3Txt"
        Me.WC1_JankenMsg3Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_JankenMsg3Txt.TabIndex = 0
        Me.WC1_JankenMsg3Txt.Tag = "0"
        '
        'WC1_JankenMsg2Field
        '
        Me.WC1_JankenMsg2Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC1_JankenMsg2Field.Controls.Add(Me.WC1_JankenMsg2Txt)
        Me.WC1_JankenMsg2Field.Location = New System.Drawing.Point(6, 155)
        Me.WC1_JankenMsg2Field.Name = "WC1_JankenMsg2Field"
        Me.WC1_JankenMsg2Field.Size = New System.Drawing.Size(182, 46)
        Me.WC1_JankenMsg2Field.TabIndex = 1
        Me.WC1_JankenMsg2Field.TabStop = False
        Me.WC1_JankenMsg2Field.Text = "ジャンケン掛け声1（二回戦～）"
        '
        'WC1_JankenMsg2Txt
        '
        Me.WC1_JankenMsg2Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_JankenMsg2Txt.Name = "WC1_JankenMsg2Txt"
        Me.WC1_JankenMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC1_JankenMsg2Txt.TabIndex = 0
        Me.WC1_JankenMsg2Txt.Tag = "0"
        '
        'WC1_JankenMsg1Field
        '
        Me.WC1_JankenMsg1Field.Controls.Add(Me.WC1_PageEditField1)
        Me.WC1_JankenMsg1Field.Controls.Add(Me.WC1_JankenMsg1List)
        Me.WC1_JankenMsg1Field.Location = New System.Drawing.Point(6, 18)
        Me.WC1_JankenMsg1Field.Name = "WC1_JankenMsg1Field"
        Me.WC1_JankenMsg1Field.Size = New System.Drawing.Size(371, 129)
        Me.WC1_JankenMsg1Field.TabIndex = 0
        Me.WC1_JankenMsg1Field.TabStop = False
        Me.WC1_JankenMsg1Field.Text = "ゲーム開始直後メッセージ＆ジャンケン掛け声1（一回戦）"
        '
        'WC1_PageEditField1
        '
        Me.WC1_PageEditField1.Controls.Add(Me.WC1_PageDelBtn1)
        Me.WC1_PageEditField1.Controls.Add(Me.WC1_PageEditBtn1)
        Me.WC1_PageEditField1.Controls.Add(Me.WC1_PageInsBtn1)
        Me.WC1_PageEditField1.Controls.Add(Me.WC1_PageMoveField1)
        Me.WC1_PageEditField1.Location = New System.Drawing.Point(242, 18)
        Me.WC1_PageEditField1.Name = "WC1_PageEditField1"
        Me.WC1_PageEditField1.Size = New System.Drawing.Size(122, 101)
        Me.WC1_PageEditField1.TabIndex = 1
        Me.WC1_PageEditField1.TabStop = False
        Me.WC1_PageEditField1.Text = "ページ編集"
        '
        'WC1_PageDelBtn1
        '
        Me.WC1_PageDelBtn1.Location = New System.Drawing.Point(11, 70)
        Me.WC1_PageDelBtn1.Name = "WC1_PageDelBtn1"
        Me.WC1_PageDelBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC1_PageDelBtn1.TabIndex = 2
        Me.WC1_PageDelBtn1.Tag = "0"
        Me.WC1_PageDelBtn1.Text = "削除"
        Me.WC1_PageDelBtn1.UseVisualStyleBackColor = True
        '
        'WC1_PageEditBtn1
        '
        Me.WC1_PageEditBtn1.Location = New System.Drawing.Point(11, 44)
        Me.WC1_PageEditBtn1.Name = "WC1_PageEditBtn1"
        Me.WC1_PageEditBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC1_PageEditBtn1.TabIndex = 1
        Me.WC1_PageEditBtn1.Tag = "0"
        Me.WC1_PageEditBtn1.Text = "編集"
        Me.WC1_PageEditBtn1.UseVisualStyleBackColor = True
        '
        'WC1_PageInsBtn1
        '
        Me.WC1_PageInsBtn1.Location = New System.Drawing.Point(11, 17)
        Me.WC1_PageInsBtn1.Name = "WC1_PageInsBtn1"
        Me.WC1_PageInsBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC1_PageInsBtn1.TabIndex = 0
        Me.WC1_PageInsBtn1.Tag = "0"
        Me.WC1_PageInsBtn1.Text = "挿入"
        Me.WC1_PageInsBtn1.UseVisualStyleBackColor = True
        '
        'WC1_PageMoveField1
        '
        Me.WC1_PageMoveField1.Controls.Add(Me.WC1_PageDownBtn1)
        Me.WC1_PageMoveField1.Controls.Add(Me.WC1_PageUpBtn1)
    End Sub
End Class
