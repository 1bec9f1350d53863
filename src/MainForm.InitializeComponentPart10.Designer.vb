Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'MC1_CLifeImg1SetBtn
        '
        Me.MC1_CLifeImg1SetBtn.Location = New System.Drawing.Point(183, 42)
        Me.MC1_CLifeImg1SetBtn.Name = "MC1_CLifeImg1SetBtn"
        Me.MC1_CLifeImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLifeImg1SetBtn.TabIndex = 5
        Me.MC1_CLifeImg1SetBtn.Tag = "0"
        Me.MC1_CLifeImg1SetBtn.Text = "設定..."
        Me.MC1_CLifeImg1SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLifeImg1Txt
        '
        Me.MC1_CLifeImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLifeImg1Txt.Location = New System.Drawing.Point(97, 44)
        Me.MC1_CLifeImg1Txt.Name = "MC1_CLifeImg1Txt"
        Me.MC1_CLifeImg1Txt.ReadOnly = True
        Me.MC1_CLifeImg1Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_CLifeImg1Txt.TabIndex = 4
        Me.MC1_CLifeImg1Txt.Tag = "0"
        '
        'MC1_CLifeImg1Label
        '
        Me.MC1_CLifeImg1Label.AutoSize = True
        Me.MC1_CLifeImg1Label.Location = New System.Drawing.Point(12, 47)
        Me.MC1_CLifeImg1Label.Name = "MC1_CLifeImg1Label"
        Me.MC1_CLifeImg1Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_CLifeImg1Label.TabIndex = 3
        Me.MC1_CLifeImg1Label.Text = "ライフイメージ1："
        '
        'MC1_COMOptCheck
        '
        Me.MC1_COMOptCheck.AutoSize = True
        Me.MC1_COMOptCheck.Location = New System.Drawing.Point(109, 18)
        Me.MC1_COMOptCheck.Name = "MC1_COMOptCheck"
        Me.MC1_COMOptCheck.Size = New System.Drawing.Size(127, 16)
        Me.MC1_COMOptCheck.TabIndex = 2
        Me.MC1_COMOptCheck.Tag = "0"
        Me.MC1_COMOptCheck.Text = "イメージを個別に設定"
        Me.MC1_COMOptCheck.UseVisualStyleBackColor = True
        '
        'MC1_CLifeCountCmb
        '
        Me.MC1_CLifeCountCmb.FormattingEnabled = True
        Me.MC1_CLifeCountCmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MC1_CLifeCountCmb.Location = New System.Drawing.Point(65, 16)
        Me.MC1_CLifeCountCmb.Name = "MC1_CLifeCountCmb"
        Me.MC1_CLifeCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.MC1_CLifeCountCmb.TabIndex = 1
        Me.MC1_CLifeCountCmb.Tag = "0"
        '
        'MC1_CLifeCountLabel
        '
        Me.MC1_CLifeCountLabel.AutoSize = True
        Me.MC1_CLifeCountLabel.Location = New System.Drawing.Point(12, 19)
        Me.MC1_CLifeCountLabel.Name = "MC1_CLifeCountLabel"
        Me.MC1_CLifeCountLabel.Size = New System.Drawing.Size(48, 12)
        Me.MC1_CLifeCountLabel.TabIndex = 0
        Me.MC1_CLifeCountLabel.Text = "ライフ数："
        '
        'MC1_PlayerSettingField
        '
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg6SetBtn)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg6Txt)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg6Label)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg5SetBtn)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg5Txt)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg5Label)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg4SetBtn)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg4Txt)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg4Label)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg3SetBtn)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg3Txt)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg3Label)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg2SetBtn)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg2Txt)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg2Label)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg1SetBtn)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg1Txt)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeImg1Label)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PlayerOptCheck)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeCountCmb)
        Me.MC1_PlayerSettingField.Controls.Add(Me.MC1_PLifeCountLabel)
        Me.MC1_PlayerSettingField.Location = New System.Drawing.Point(6, 135)
        Me.MC1_PlayerSettingField.Name = "MC1_PlayerSettingField"
        Me.MC1_PlayerSettingField.Size = New System.Drawing.Size(244, 196)
        Me.MC1_PlayerSettingField.TabIndex = 1
        Me.MC1_PlayerSettingField.TabStop = False
        Me.MC1_PlayerSettingField.Text = "プレイヤー設定"
        '
        'MC1_PLifeImg6SetBtn
        '
        Me.MC1_PLifeImg6SetBtn.Enabled = False
        Me.MC1_PLifeImg6SetBtn.Location = New System.Drawing.Point(183, 166)
        Me.MC1_PLifeImg6SetBtn.Name = "MC1_PLifeImg6SetBtn"
        Me.MC1_PLifeImg6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLifeImg6SetBtn.TabIndex = 20
        Me.MC1_PLifeImg6SetBtn.Tag = "0"
        Me.MC1_PLifeImg6SetBtn.Text = "設定..."
        Me.MC1_PLifeImg6SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLifeImg6Txt
        '
        Me.MC1_PLifeImg6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLifeImg6Txt.Enabled = False
        Me.MC1_PLifeImg6Txt.Location = New System.Drawing.Point(97, 168)
        Me.MC1_PLifeImg6Txt.Name = "MC1_PLifeImg6Txt"
        Me.MC1_PLifeImg6Txt.ReadOnly = True
        Me.MC1_PLifeImg6Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_PLifeImg6Txt.TabIndex = 19
        Me.MC1_PLifeImg6Txt.Tag = "0"
        '
        'MC1_PLifeImg6Label
        '
        Me.MC1_PLifeImg6Label.AutoSize = True
        Me.MC1_PLifeImg6Label.Enabled = False
        Me.MC1_PLifeImg6Label.Location = New System.Drawing.Point(12, 171)
        Me.MC1_PLifeImg6Label.Name = "MC1_PLifeImg6Label"
        Me.MC1_PLifeImg6Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_PLifeImg6Label.TabIndex = 18
        Me.MC1_PLifeImg6Label.Text = "ライフイメージ6："
        '
        'MC1_PLifeImg5SetBtn
        '
        Me.MC1_PLifeImg5SetBtn.Enabled = False
        Me.MC1_PLifeImg5SetBtn.Location = New System.Drawing.Point(183, 141)
        Me.MC1_PLifeImg5SetBtn.Name = "MC1_PLifeImg5SetBtn"
        Me.MC1_PLifeImg5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLifeImg5SetBtn.TabIndex = 17
        Me.MC1_PLifeImg5SetBtn.Tag = "0"
        Me.MC1_PLifeImg5SetBtn.Text = "設定..."
        Me.MC1_PLifeImg5SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLifeImg5Txt
        '
        Me.MC1_PLifeImg5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLifeImg5Txt.Enabled = False
        Me.MC1_PLifeImg5Txt.Location = New System.Drawing.Point(97, 143)
        Me.MC1_PLifeImg5Txt.Name = "MC1_PLifeImg5Txt"
        Me.MC1_PLifeImg5Txt.ReadOnly = True
        Me.MC1_PLifeImg5Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_PLifeImg5Txt.TabIndex = 16
        Me.MC1_PLifeImg5Txt.Tag = "0"
        '
        'MC1_PLifeImg5Label
        '
        Me.MC1_PLifeImg5Label.AutoSize = True
        Me.MC1_PLifeImg5Label.Enabled = False
        Me.MC1_PLifeImg5Label.Location = New System.Drawing.Point(12, 146)
        Me.MC1_PLifeImg5Label.Name = "MC1_PLifeImg5Label"
        Me.MC1_PLifeImg5Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_PLifeImg5Label.TabIndex = 15
        Me.MC1_PLifeImg5Label.Text = "ライフイメージ5："
        '
        'MC1_PLifeImg4SetBtn
        '
        Me.MC1_PLifeImg4SetBtn.Enabled = False
        Me.MC1_PLifeImg4SetBtn.Location = New System.Drawing.Point(183, 116)
        Me.MC1_PLifeImg4SetBtn.Name = "MC1_PLifeImg4SetBtn"
        Me.MC1_PLifeImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLifeImg4SetBtn.TabIndex = 14
        Me.MC1_PLifeImg4SetBtn.Tag = "0"
        Me.MC1_PLifeImg4SetBtn.Text = "設定..."
        Me.MC1_PLifeImg4SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLifeImg4Txt
        '
        Me.MC1_PLifeImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLifeImg4Txt.Enabled = False
        Me.MC1_PLifeImg4Txt.Location = New System.Drawing.Point(97, 118)
        Me.MC1_PLifeImg4Txt.Name = "MC1_PLifeImg4Txt"
        Me.MC1_PLifeImg4Txt.ReadOnly = True
        Me.MC1_PLifeImg4Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_PLifeImg4Txt.TabIndex = 13
        Me.MC1_PLifeImg4Txt.Tag = "0"
        '
        'MC1_PLifeImg4Label
        '
        Me.MC1_PLifeImg4Label.AutoSize = True
        Me.MC1_PLifeImg4Label.Enabled = False
        Me.MC1_PLifeImg4Label.Location = New System.Drawing.Point(12, 121)
        Me.MC1_PLifeImg4Label.Name = "MC1_PLifeImg4Label"
        Me.MC1_PLifeImg4Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_PLifeImg4Label.TabIndex = 12
        Me.MC1_PLifeImg4Label.Text = "ライフイメージ4："
        '
        'MC1_PLifeImg3SetBtn
        '
        Me.MC1_PLifeImg3SetBtn.Enabled = False
        Me.MC1_PLifeImg3SetBtn.Location = New System.Drawing.Point(183, 91)
        Me.MC1_PLifeImg3SetBtn.Name = "MC1_PLifeImg3SetBtn"
        Me.MC1_PLifeImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLifeImg3SetBtn.TabIndex = 11
        Me.MC1_PLifeImg3SetBtn.Tag = "0"
        Me.MC1_PLifeImg3SetBtn.Text = "設定..."
        Me.MC1_PLifeImg3SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLifeImg3Txt
        '
        Me.MC1_PLifeImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLifeImg3Txt.Enabled = False
        Me.MC1_PLifeImg3Txt.Location = New System.Drawing.Point(97, 93)
        Me.MC1_PLifeImg3Txt.Name = "MC1_PLifeImg3Txt"
        Me.MC1_PLifeImg3Txt.ReadOnly = True
        Me.MC1_PLifeImg3Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_PLifeImg3Txt.TabIndex = 10
        Me.MC1_PLifeImg3Txt.Tag = "0"
        '
        'MC1_PLifeImg3Label
        '
        Me.MC1_PLifeImg3Label.AutoSize = True
        Me.MC1_PLifeImg3Label.Enabled = False
        Me.MC1_PLifeImg3Label.Location = New System.Drawing.Point(12, 96)
        Me.MC1_PLifeImg3Label.Name = "MC1_PLifeImg3Label"
        Me.MC1_PLifeImg3Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_PLifeImg3Label.TabIndex = 9
        Me.MC1_PLifeImg3Label.Text = "ライフイメージ3："
        '
        'MC1_PLifeImg2SetBtn
        '
        Me.MC1_PLifeImg2SetBtn.Enabled = False
        Me.MC1_PLifeImg2SetBtn.Location = New System.Drawing.Point(183, 66)
        Me.MC1_PLifeImg2SetBtn.Name = "MC1_PLifeImg2SetBtn"
        Me.MC1_PLifeImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLifeImg2SetBtn.TabIndex = 8
        Me.MC1_PLifeImg2SetBtn.Tag = "0"
        Me.MC1_PLifeImg2SetBtn.Text = "設定..."
        Me.MC1_PLifeImg2SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLifeImg2Txt
        '
        Me.MC1_PLifeImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLifeImg2Txt.Enabled = False
        Me.MC1_PLifeImg2Txt.Location = New System.Drawing.Point(97, 68)
        Me.MC1_PLifeImg2Txt.Name = "MC1_PLifeImg2Txt"
        Me.MC1_PLifeImg2Txt.ReadOnly = True
        Me.MC1_PLifeImg2Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_PLifeImg2Txt.TabIndex = 7
        Me.MC1_PLifeImg2Txt.Tag = "0"
        '
        'MC1_PLifeImg2Label
        '
        Me.MC1_PLifeImg2Label.AutoSize = True
        Me.MC1_PLifeImg2Label.Enabled = False
        Me.MC1_PLifeImg2Label.Location = New System.Drawing.Point(12, 71)
        Me.MC1_PLifeImg2Label.Name = "MC1_PLifeImg2Label"
        Me.MC1_PLifeImg2Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_PLifeImg2Label.TabIndex = 6
        Me.MC1_PLifeImg2Label.Text = "ライフイメージ2："
        '
        'MC1_PLifeImg1SetBtn
        '
        Me.MC1_PLifeImg1SetBtn.Location = New System.Drawing.Point(183, 42)
        Me.MC1_PLifeImg1SetBtn.Name = "MC1_PLifeImg1SetBtn"
        Me.MC1_PLifeImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLifeImg1SetBtn.TabIndex = 5
        Me.MC1_PLifeImg1SetBtn.Tag = "0"
        Me.MC1_PLifeImg1SetBtn.Text = "設定..."
        Me.MC1_PLifeImg1SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLifeImg1Txt
        '
        Me.MC1_PLifeImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLifeImg1Txt.Location = New System.Drawing.Point(97, 44)
        Me.MC1_PLifeImg1Txt.Name = "MC1_PLifeImg1Txt"
        Me.MC1_PLifeImg1Txt.ReadOnly = True
        Me.MC1_PLifeImg1Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_PLifeImg1Txt.TabIndex = 4
        Me.MC1_PLifeImg1Txt.Tag = "0"
        '
        'MC1_PLifeImg1Label
        '
        Me.MC1_PLifeImg1Label.AutoSize = True
        Me.MC1_PLifeImg1Label.Location = New System.Drawing.Point(12, 47)
        Me.MC1_PLifeImg1Label.Name = "MC1_PLifeImg1Label"
        Me.MC1_PLifeImg1Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_PLifeImg1Label.TabIndex = 3
        Me.MC1_PLifeImg1Label.Text = "ライフイメージ1："
        '
        'MC1_PlayerOptCheck
        '
        Me.MC1_PlayerOptCheck.AutoSize = True
        Me.MC1_PlayerOptCheck.Location = New System.Drawing.Point(109, 18)
        Me.MC1_PlayerOptCheck.Name = "MC1_PlayerOptCheck"
        Me.MC1_PlayerOptCheck.Size = New System.Drawing.Size(127, 16)
        Me.MC1_PlayerOptCheck.TabIndex = 2
        Me.MC1_PlayerOptCheck.Tag = "0"
        Me.MC1_PlayerOptCheck.Text = "イメージを個別に設定"
        Me.MC1_PlayerOptCheck.UseVisualStyleBackColor = True
        '
        'MC1_PLifeCountCmb
        '
        Me.MC1_PLifeCountCmb.FormattingEnabled = True
        Me.MC1_PLifeCountCmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MC1_PLifeCountCmb.Location = New System.Drawing.Point(65, 16)
        Me.MC1_PLifeCountCmb.Name = "MC1_PLifeCountCmb"
        Me.MC1_PLifeCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.MC1_PLifeCountCmb.TabIndex = 1
        Me.MC1_PLifeCountCmb.Tag = "0"
        '
        'MC1_PLifeCountLabel
        '
        Me.MC1_PLifeCountLabel.AutoSize = True
        Me.MC1_PLifeCountLabel.Location = New System.Drawing.Point(12, 19)
        Me.MC1_PLifeCountLabel.Name = "MC1_PLifeCountLabel"
        Me.MC1_PLifeCountLabel.Size = New System.Drawing.Size(48, 12)
        Me.MC1_PLifeCountLabel.TabIndex = 0
        Me.MC1_PLifeCountLabel.Text = "ライフ数："
        '
        'MC1_BasicSettingField
        '
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_DefaultGraphicsField)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_JankenModeCmb)
        Me.MC1_BasicSettingField.Controls.Add(Me.MC1_JankenModeLabel)
        Me.MC1_BasicSettingField.Location = New System.Drawing.Point(6, 3)
        Me.MC1_BasicSettingField.Name = "MC1_BasicSettingField"
        Me.MC1_BasicSettingField.Size = New System.Drawing.Size(244, 126)
        Me.MC1_BasicSettingField.TabIndex = 0
        Me.MC1_BasicSettingField.TabStop = False
        Me.MC1_BasicSettingField.Text = "基本設定"
        '
        'MC1_DefaultGraphicsField
        '
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_FaceImgSetBtn)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_FaceImgTxt)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_FaceImgLabel)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_MainImgSetBtn)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_MainImgTxt)
        Me.MC1_DefaultGraphicsField.Controls.Add(Me.MC1_MainImgLabel)
        Me.MC1_DefaultGraphicsField.Location = New System.Drawing.Point(9, 45)
        Me.MC1_DefaultGraphicsField.Name = "MC1_DefaultGraphicsField"
        Me.MC1_DefaultGraphicsField.Size = New System.Drawing.Size(227, 75)
        Me.MC1_DefaultGraphicsField.TabIndex = 2
        Me.MC1_DefaultGraphicsField.TabStop = False
        Me.MC1_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
        'MC1_FaceImgSetBtn
        '
        Me.MC1_FaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC1_FaceImgSetBtn.Name = "MC1_FaceImgSetBtn"
        Me.MC1_FaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_FaceImgSetBtn.TabIndex = 6
        Me.MC1_FaceImgSetBtn.Tag = "0"
        Me.MC1_FaceImgSetBtn.Text = "設定..."
        Me.MC1_FaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_FaceImgTxt
        '
        Me.MC1_FaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_FaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_FaceImgTxt.Name = "MC1_FaceImgTxt"
        Me.MC1_FaceImgTxt.ReadOnly = True
        Me.MC1_FaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_FaceImgTxt.TabIndex = 5
        Me.MC1_FaceImgTxt.Tag = "0"
        '
        'MC1_FaceImgLabel
        '
        Me.MC1_FaceImgLabel.AutoSize = True
        Me.MC1_FaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_FaceImgLabel.Name = "MC1_FaceImgLabel"
        Me.MC1_FaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_FaceImgLabel.TabIndex = 3
        Me.MC1_FaceImgLabel.Text = "フェイス："
        '
        'MC1_MainImgSetBtn
        '
        Me.MC1_MainImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC1_MainImgSetBtn.Name = "MC1_MainImgSetBtn"
        Me.MC1_MainImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MainImgSetBtn.TabIndex = 2
        Me.MC1_MainImgSetBtn.Tag = "0"
        Me.MC1_MainImgSetBtn.Text = "設定..."
        Me.MC1_MainImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MainImgTxt
        '
        Me.MC1_MainImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MainImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_MainImgTxt.Name = "MC1_MainImgTxt"
        Me.MC1_MainImgTxt.ReadOnly = True
        Me.MC1_MainImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MainImgTxt.TabIndex = 1
        Me.MC1_MainImgTxt.Tag = "0"
        '
        'MC1_MainImgLabel
        '
        Me.MC1_MainImgLabel.AutoSize = True
        Me.MC1_MainImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_MainImgLabel.Name = "MC1_MainImgLabel"
        Me.MC1_MainImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_MainImgLabel.TabIndex = 0
        Me.MC1_MainImgLabel.Text = "メイン："
        '
        'MC1_JankenModeCmb
        '
        Me.MC1_JankenModeCmb.FormattingEnabled = True
        Me.MC1_JankenModeCmb.Items.AddRange(New Object() {"ジャンケン", "あっちむいてホイ", "あと出しジャンケン"})
        Me.MC1_JankenModeCmb.Location = New System.Drawing.Point(99, 17)
        Me.MC1_JankenModeCmb.Name = "MC1_JankenModeCmb"
        Me.MC1_JankenModeCmb.Size = New System.Drawing.Size(109, 20)
        Me.MC1_JankenModeCmb.TabIndex = 1
        Me.MC1_JankenModeCmb.Tag = "0"
        '
        'MC1_JankenModeLabel
        '
        Me.MC1_JankenModeLabel.AutoSize = True
        Me.MC1_JankenModeLabel.Location = New System.Drawing.Point(9, 20)
        Me.MC1_JankenModeLabel.Name = "MC1_JankenModeLabel"
        Me.MC1_JankenModeLabel.Size = New System.Drawing.Size(84, 12)
        Me.MC1_JankenModeLabel.TabIndex = 0
        Me.MC1_JankenModeLabel.Text = "ジャンケンモード："
        '
        'MF_Char2Page
        '
        Me.MF_Char2Page.Controls.Add(Me.MC2_SplitContainer)
        Me.MF_Char2Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char2Page.Name = "MF_Char2Page"
        Me.MF_Char2Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char2Page.TabIndex = 2
        Me.MF_Char2Page.Text = "キャラクター2"
        Me.MF_Char2Page.UseVisualStyleBackColor = True
        '
        'MC2_SplitContainer
        '
        Me.MC2_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC2_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC2_SplitContainer.Name = "MC2_SplitContainer"
        '
        'MC2_SplitContainer.Panel1
        '
        Me.MC2_SplitContainer.Panel1.Controls.Add(Me.MC2_ImageField)
        '
        'MC2_SplitContainer.Panel2
        '
        Me.MC2_SplitContainer.Panel2.Controls.Add(Me.MC2_PropertyField)
        Me.MC2_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC2_SplitContainer.SplitterDistance = 505
        Me.MC2_SplitContainer.TabIndex = 5
        '
        'MC2_ImageField
        '
        Me.MC2_ImageField.Controls.Add(Me.MC2_ImgFieldPanel)
        Me.MC2_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC2_ImageField.Name = "MC2_ImageField"
        Me.MC2_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC2_ImageField.TabIndex = 0
        Me.MC2_ImageField.TabStop = False
        Me.MC2_ImageField.Text = "イメージ"
        '
        'MC2_ImgFieldPanel
        '
        Me.MC2_ImgFieldPanel.AutoScroll = True
        Me.MC2_ImgFieldPanel.Controls.Add(Me.MC2_ImagePanel)
        Me.MC2_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC2_ImgFieldPanel.Name = "MC2_ImgFieldPanel"
        Me.MC2_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC2_ImgFieldPanel.TabIndex = 0
        '
        'MC2_ImagePanel
        '
        Me.MC2_ImagePanel.AutoScroll = True
        Me.MC2_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifeCountPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifeCountPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempFacePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempCLifePic5)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempCLifePic4)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempCLifePic3)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempCLifePic2)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempCLifePic1)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempCLifePic0)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempPLifePic5)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempPLifePic4)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempPLifePic3)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempPLifePic2)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempPLifePic1)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempPLifePic0)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_TempMainPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_ComChoicePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PaperPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_ScissorsPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic5)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_RockPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic4)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic3)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic2)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic1)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_CLifePic0)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic5)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic4)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic3)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic2)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic1)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_PLifePic0)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_FacePic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_MsgWndPic)
        Me.MC2_ImagePanel.Controls.Add(Me.MC2_MainPic)
        Me.MC2_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC2_ImagePanel.Name = "MC2_ImagePanel"
        Me.MC2_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC2_ImagePanel.TabIndex = 0
        '
        'MC2_CLifePic
        '
        Me.MC2_CLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic.Location = New System.Drawing.Point(450, 9)
        Me.MC2_CLifePic.Name = "MC2_CLifePic"
        Me.MC2_CLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC2_CLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic.TabIndex = 177
        Me.MC2_CLifePic.TabStop = False
        Me.MC2_CLifePic.Visible = False
        '
        'MC2_PLifePic
        '
        Me.MC2_PLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic.Location = New System.Drawing.Point(12, 9)
        Me.MC2_PLifePic.Name = "MC2_PLifePic"
        Me.MC2_PLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC2_PLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic.TabIndex = 176
        Me.MC2_PLifePic.TabStop = False
        Me.MC2_PLifePic.Visible = False
        '
        'MC2_CLifeCountPic
        '
        Me.MC2_CLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifeCountPic.Location = New System.Drawing.Point(414, 9)
        Me.MC2_CLifeCountPic.Name = "MC2_CLifeCountPic"
        Me.MC2_CLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC2_CLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifeCountPic.TabIndex = 175
        Me.MC2_CLifeCountPic.TabStop = False
        Me.MC2_CLifeCountPic.Visible = False
        '
        'MC2_PLifeCountPic
        '
        Me.MC2_PLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifeCountPic.Location = New System.Drawing.Point(30, 9)
        Me.MC2_PLifeCountPic.Name = "MC2_PLifeCountPic"
        Me.MC2_PLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC2_PLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifeCountPic.TabIndex = 174
        Me.MC2_PLifeCountPic.TabStop = False
        Me.MC2_PLifeCountPic.Visible = False
        '
        'MC2_TempFacePic
        '
        Me.MC2_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempFacePic.Location = New System.Drawing.Point(392, 374)
        Me.MC2_TempFacePic.Name = "MC2_TempFacePic"
        Me.MC2_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC2_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempFacePic.TabIndex = 145
        Me.MC2_TempFacePic.TabStop = False
        Me.MC2_TempFacePic.Tag = "0"
        Me.MC2_TempFacePic.Visible = False
        '
        'MC2_TempCLifePic5
        '
        Me.MC2_TempCLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempCLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempCLifePic5.Location = New System.Drawing.Point(441, 248)
        Me.MC2_TempCLifePic5.Name = "MC2_TempCLifePic5"
        Me.MC2_TempCLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempCLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempCLifePic5.TabIndex = 144
        Me.MC2_TempCLifePic5.TabStop = False
        Me.MC2_TempCLifePic5.Tag = "0"
        Me.MC2_TempCLifePic5.Visible = False
        '
        'MC2_TempCLifePic4
        '
        Me.MC2_TempCLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempCLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempCLifePic4.Location = New System.Drawing.Point(441, 200)
        Me.MC2_TempCLifePic4.Name = "MC2_TempCLifePic4"
        Me.MC2_TempCLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempCLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempCLifePic4.TabIndex = 143
        Me.MC2_TempCLifePic4.TabStop = False
        Me.MC2_TempCLifePic4.Tag = "0"
        Me.MC2_TempCLifePic4.Visible = False
        '
        'MC2_TempCLifePic3
        '
        Me.MC2_TempCLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempCLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempCLifePic3.Location = New System.Drawing.Point(441, 151)
        Me.MC2_TempCLifePic3.Name = "MC2_TempCLifePic3"
        Me.MC2_TempCLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempCLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempCLifePic3.TabIndex = 142
        Me.MC2_TempCLifePic3.TabStop = False
        Me.MC2_TempCLifePic3.Tag = "0"
        Me.MC2_TempCLifePic3.Visible = False
        '
        'MC2_TempCLifePic2
        '
        Me.MC2_TempCLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempCLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempCLifePic2.Location = New System.Drawing.Point(441, 101)
        Me.MC2_TempCLifePic2.Name = "MC2_TempCLifePic2"
        Me.MC2_TempCLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempCLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempCLifePic2.TabIndex = 141
        Me.MC2_TempCLifePic2.TabStop = False
        Me.MC2_TempCLifePic2.Tag = "0"
        Me.MC2_TempCLifePic2.Visible = False
        '
        'MC2_TempCLifePic1
        '
        Me.MC2_TempCLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempCLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempCLifePic1.Location = New System.Drawing.Point(441, 52)
        Me.MC2_TempCLifePic1.Name = "MC2_TempCLifePic1"
        Me.MC2_TempCLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempCLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempCLifePic1.TabIndex = 140
        Me.MC2_TempCLifePic1.TabStop = False
        Me.MC2_TempCLifePic1.Tag = "0"
        Me.MC2_TempCLifePic1.Visible = False
        '
        'MC2_TempCLifePic0
        '
        Me.MC2_TempCLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempCLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempCLifePic0.Location = New System.Drawing.Point(441, 4)
        Me.MC2_TempCLifePic0.Name = "MC2_TempCLifePic0"
        Me.MC2_TempCLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempCLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempCLifePic0.TabIndex = 139
        Me.MC2_TempCLifePic0.TabStop = False
        Me.MC2_TempCLifePic0.Tag = "0"
        Me.MC2_TempCLifePic0.Visible = False
        '
        'MC2_TempPLifePic5
        '
        Me.MC2_TempPLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempPLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempPLifePic5.Location = New System.Drawing.Point(23, 248)
        Me.MC2_TempPLifePic5.Name = "MC2_TempPLifePic5"
        Me.MC2_TempPLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempPLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempPLifePic5.TabIndex = 138
        Me.MC2_TempPLifePic5.TabStop = False
        Me.MC2_TempPLifePic5.Tag = "0"
        Me.MC2_TempPLifePic5.Visible = False
        '
        'MC2_TempPLifePic4
        '
        Me.MC2_TempPLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempPLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempPLifePic4.Location = New System.Drawing.Point(23, 200)
        Me.MC2_TempPLifePic4.Name = "MC2_TempPLifePic4"
        Me.MC2_TempPLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempPLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempPLifePic4.TabIndex = 137
        Me.MC2_TempPLifePic4.TabStop = False
        Me.MC2_TempPLifePic4.Tag = "0"
        Me.MC2_TempPLifePic4.Visible = False
        '
        'MC2_TempPLifePic3
        '
        Me.MC2_TempPLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempPLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempPLifePic3.Location = New System.Drawing.Point(23, 151)
        Me.MC2_TempPLifePic3.Name = "MC2_TempPLifePic3"
        Me.MC2_TempPLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempPLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempPLifePic3.TabIndex = 136
        Me.MC2_TempPLifePic3.TabStop = False
        Me.MC2_TempPLifePic3.Tag = "0"
        Me.MC2_TempPLifePic3.Visible = False
        '
        'MC2_TempPLifePic2
        '
        Me.MC2_TempPLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempPLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempPLifePic2.Location = New System.Drawing.Point(23, 101)
        Me.MC2_TempPLifePic2.Name = "MC2_TempPLifePic2"
        Me.MC2_TempPLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempPLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempPLifePic2.TabIndex = 135
        Me.MC2_TempPLifePic2.TabStop = False
        Me.MC2_TempPLifePic2.Tag = "0"
        Me.MC2_TempPLifePic2.Visible = False
        '
        'MC2_TempPLifePic1
        '
        Me.MC2_TempPLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempPLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempPLifePic1.Location = New System.Drawing.Point(23, 52)
        Me.MC2_TempPLifePic1.Name = "MC2_TempPLifePic1"
        Me.MC2_TempPLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempPLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempPLifePic1.TabIndex = 134
        Me.MC2_TempPLifePic1.TabStop = False
        Me.MC2_TempPLifePic1.Tag = "0"
        Me.MC2_TempPLifePic1.Visible = False
        '
        'MC2_TempPLifePic0
        '
        Me.MC2_TempPLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempPLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempPLifePic0.Location = New System.Drawing.Point(23, 4)
        Me.MC2_TempPLifePic0.Name = "MC2_TempPLifePic0"
        Me.MC2_TempPLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC2_TempPLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempPLifePic0.TabIndex = 133
        Me.MC2_TempPLifePic0.TabStop = False
        Me.MC2_TempPLifePic0.Tag = "0"
        Me.MC2_TempPLifePic0.Visible = False
        '
        'MC2_TempMainPic
        '
        Me.MC2_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_TempMainPic.Location = New System.Drawing.Point(3, 3)
        Me.MC2_TempMainPic.Name = "MC2_TempMainPic"
        Me.MC2_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC2_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_TempMainPic.TabIndex = 119
        Me.MC2_TempMainPic.TabStop = False
        Me.MC2_TempMainPic.Visible = False
        '
        'MC2_ComChoicePic
        '
        Me.MC2_ComChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_ComChoicePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_ComChoicePic.Location = New System.Drawing.Point(383, 301)
        Me.MC2_ComChoicePic.Name = "MC2_ComChoicePic"
        Me.MC2_ComChoicePic.Size = New System.Drawing.Size(70, 70)
        Me.MC2_ComChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_ComChoicePic.TabIndex = 105
        Me.MC2_ComChoicePic.TabStop = False
        Me.MC2_ComChoicePic.Tag = "1"
        '
        'MC2_PaperPic
        '
        Me.MC2_PaperPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PaperPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PaperPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC2_PaperPic.Location = New System.Drawing.Point(152, 316)
        Me.MC2_PaperPic.Name = "MC2_PaperPic"
        Me.MC2_PaperPic.Size = New System.Drawing.Size(55, 55)
        Me.MC2_PaperPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PaperPic.TabIndex = 101
        Me.MC2_PaperPic.TabStop = False
        Me.MC2_PaperPic.Tag = "1"
        '
        'MC2_ScissorsPic
        '
        Me.MC2_ScissorsPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_ScissorsPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_ScissorsPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC2_ScissorsPic.Location = New System.Drawing.Point(90, 316)
        Me.MC2_ScissorsPic.Name = "MC2_ScissorsPic"
        Me.MC2_ScissorsPic.Size = New System.Drawing.Size(55, 55)
        Me.MC2_ScissorsPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_ScissorsPic.TabIndex = 100
        Me.MC2_ScissorsPic.TabStop = False
        Me.MC2_ScissorsPic.Tag = "1"
        '
        'MC2_CLifePic5
        '
        Me.MC2_CLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic5.Location = New System.Drawing.Point(432, 254)
        Me.MC2_CLifePic5.Name = "MC2_CLifePic5"
        Me.MC2_CLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC2_CLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic5.TabIndex = 99
        Me.MC2_CLifePic5.TabStop = False
        Me.MC2_CLifePic5.Tag = "1"
        '
        'MC2_RockPic
        '
        Me.MC2_RockPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_RockPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_RockPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC2_RockPic.Location = New System.Drawing.Point(28, 316)
        Me.MC2_RockPic.Name = "MC2_RockPic"
        Me.MC2_RockPic.Size = New System.Drawing.Size(55, 55)
        Me.MC2_RockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_RockPic.TabIndex = 98
        Me.MC2_RockPic.TabStop = False
        Me.MC2_RockPic.Tag = "1"
        '
        'MC2_CLifePic4
        '
        Me.MC2_CLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic4.Location = New System.Drawing.Point(432, 205)
        Me.MC2_CLifePic4.Name = "MC2_CLifePic4"
        Me.MC2_CLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC2_CLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic4.TabIndex = 97
        Me.MC2_CLifePic4.TabStop = False
        Me.MC2_CLifePic4.Tag = "1"
        '
        'MC2_CLifePic3
        '
        Me.MC2_CLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic3.Location = New System.Drawing.Point(432, 156)
        Me.MC2_CLifePic3.Name = "MC2_CLifePic3"
        Me.MC2_CLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC2_CLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic3.TabIndex = 96
        Me.MC2_CLifePic3.TabStop = False
        Me.MC2_CLifePic3.Tag = "1"
        '
        'MC2_CLifePic2
        '
        Me.MC2_CLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic2.Location = New System.Drawing.Point(432, 107)
        Me.MC2_CLifePic2.Name = "MC2_CLifePic2"
        Me.MC2_CLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC2_CLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic2.TabIndex = 95
        Me.MC2_CLifePic2.TabStop = False
        Me.MC2_CLifePic2.Tag = "1"
        '
        'MC2_CLifePic1
        '
        Me.MC2_CLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic1.Location = New System.Drawing.Point(432, 58)
        Me.MC2_CLifePic1.Name = "MC2_CLifePic1"
        Me.MC2_CLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC2_CLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic1.TabIndex = 94
        Me.MC2_CLifePic1.TabStop = False
        Me.MC2_CLifePic1.Tag = "1"
        '
        'MC2_CLifePic0
        '
        Me.MC2_CLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC2_CLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_CLifePic0.Location = New System.Drawing.Point(432, 9)
        Me.MC2_CLifePic0.Name = "MC2_CLifePic0"
        Me.MC2_CLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC2_CLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_CLifePic0.TabIndex = 93
        Me.MC2_CLifePic0.TabStop = False
        Me.MC2_CLifePic0.Tag = "1"
        '
        'MC2_PLifePic5
        '
        Me.MC2_PLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic5.Location = New System.Drawing.Point(12, 254)
        Me.MC2_PLifePic5.Name = "MC2_PLifePic5"
        Me.MC2_PLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC2_PLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic5.TabIndex = 92
        Me.MC2_PLifePic5.TabStop = False
        Me.MC2_PLifePic5.Tag = "1"
        '
        'MC2_PLifePic4
        '
        Me.MC2_PLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic4.Location = New System.Drawing.Point(12, 205)
        Me.MC2_PLifePic4.Name = "MC2_PLifePic4"
        Me.MC2_PLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC2_PLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic4.TabIndex = 91
        Me.MC2_PLifePic4.TabStop = False
        Me.MC2_PLifePic4.Tag = "1"
        '
        'MC2_PLifePic3
        '
        Me.MC2_PLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic3.Location = New System.Drawing.Point(12, 156)
        Me.MC2_PLifePic3.Name = "MC2_PLifePic3"
        Me.MC2_PLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC2_PLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic3.TabIndex = 90
        Me.MC2_PLifePic3.TabStop = False
        Me.MC2_PLifePic3.Tag = "1"
        '
        'MC2_PLifePic2
        '
        Me.MC2_PLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic2.Location = New System.Drawing.Point(12, 107)
        Me.MC2_PLifePic2.Name = "MC2_PLifePic2"
        Me.MC2_PLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC2_PLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic2.TabIndex = 89
        Me.MC2_PLifePic2.TabStop = False
        Me.MC2_PLifePic2.Tag = "1"
        '
        'MC2_PLifePic1
        '
        Me.MC2_PLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic1.Location = New System.Drawing.Point(12, 58)
        Me.MC2_PLifePic1.Name = "MC2_PLifePic1"
        Me.MC2_PLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC2_PLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic1.TabIndex = 88
        Me.MC2_PLifePic1.TabStop = False
        Me.MC2_PLifePic1.Tag = "1"
        '
        'MC2_PLifePic0
        '
        Me.MC2_PLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC2_PLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_PLifePic0.Location = New System.Drawing.Point(12, 9)
        Me.MC2_PLifePic0.Name = "MC2_PLifePic0"
        Me.MC2_PLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC2_PLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_PLifePic0.TabIndex = 87
        Me.MC2_PLifePic0.TabStop = False
        Me.MC2_PLifePic0.Tag = "1"
        '
        'MC2_FacePic
        '
        Me.MC2_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC2_FacePic.Name = "MC2_FacePic"
        Me.MC2_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC2_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_FacePic.TabIndex = 83
        Me.MC2_FacePic.TabStop = False
        Me.MC2_FacePic.Tag = "1"
        '
        'MC2_MsgWndPic
        '
        Me.MC2_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC2_MsgWndPic.Name = "MC2_MsgWndPic"
        Me.MC2_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC2_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_MsgWndPic.TabIndex = 82
        Me.MC2_MsgWndPic.TabStop = False
        Me.MC2_MsgWndPic.Tag = "1"
        '
        'MC2_MainPic
        '
        Me.MC2_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC2_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC2_MainPic.Name = "MC2_MainPic"
        Me.MC2_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC2_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC2_MainPic.TabIndex = 118
        Me.MC2_MainPic.TabStop = False
        Me.MC2_MainPic.Tag = "1"
        '
        'MC2_PropertyField
        '
        Me.MC2_PropertyField.Controls.Add(Me.MC2_PropertyPanel)
        Me.MC2_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC2_PropertyField.Name = "MC2_PropertyField"
        Me.MC2_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC2_PropertyField.TabIndex = 0
        Me.MC2_PropertyField.TabStop = False

    End Sub

End Class
