Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'MC2_OpeningCmb
        '
        Me.MC2_OpeningCmb.Items.AddRange(New Object() {"ON", "OFF"})
        Me.MC2_OpeningCmb.Location = New System.Drawing.Point(83, 19)
        Me.MC2_OpeningCmb.Name = "MC2_OpeningCmb"
        Me.MC2_OpeningCmb.Size = New System.Drawing.Size(45, 20)
        Me.MC2_OpeningCmb.TabIndex = 1
        Me.MC2_OpeningCmb.Tag = "1"
        '
        'MC2_OpeningLabel
        '
        Me.MC2_OpeningLabel.AutoSize = True
        Me.MC2_OpeningLabel.Location = New System.Drawing.Point(11, 22)
        Me.MC2_OpeningLabel.Name = "MC2_OpeningLabel"
        Me.MC2_OpeningLabel.Size = New System.Drawing.Size(66, 12)
        Me.MC2_OpeningLabel.TabIndex = 0
        Me.MC2_OpeningLabel.Text = "オープニング："
        '
        'MC2_TurnsImgField
        '
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CCenterFaceImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CCenterFaceImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CCenterFaceImgLabel)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CRightFaceImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CRightFaceImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CRightFaceImgLabel)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CLeftFaceImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CLeftFaceImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_CLeftFaceImgLabel)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_PRightFaceImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_PRightFaceImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_PRightFaceImgLabel)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_PLeftFaceImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_PLeftFaceImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_PLeftFaceImgLabel)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_TurnsRightImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_TurnsRightImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_TurnsRightImgLabel)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_TurnsLeftImgSetBtn)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_TurnsLeftImgTxt)
        Me.MC2_TurnsImgField.Controls.Add(Me.MC2_TurnsLeftImgLabel)
        Me.MC2_TurnsImgField.Location = New System.Drawing.Point(6, 830)
        Me.MC2_TurnsImgField.Name = "MC2_TurnsImgField"
        Me.MC2_TurnsImgField.Size = New System.Drawing.Size(244, 196)
        Me.MC2_TurnsImgField.TabIndex = 6
        Me.MC2_TurnsImgField.TabStop = False
        Me.MC2_TurnsImgField.Text = "あっち向いてホイ用イメージ"
        '
        'MC2_CCenterFaceImgSetBtn
        '
        Me.MC2_CCenterFaceImgSetBtn.Location = New System.Drawing.Point(182, 166)
        Me.MC2_CCenterFaceImgSetBtn.Name = "MC2_CCenterFaceImgSetBtn"
        Me.MC2_CCenterFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CCenterFaceImgSetBtn.TabIndex = 20
        Me.MC2_CCenterFaceImgSetBtn.Tag = "1"
        Me.MC2_CCenterFaceImgSetBtn.Text = "設定..."
        Me.MC2_CCenterFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CCenterFaceImgTxt
        '
        Me.MC2_CCenterFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CCenterFaceImgTxt.Location = New System.Drawing.Point(107, 168)
        Me.MC2_CCenterFaceImgTxt.Name = "MC2_CCenterFaceImgTxt"
        Me.MC2_CCenterFaceImgTxt.ReadOnly = True
        Me.MC2_CCenterFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_CCenterFaceImgTxt.TabIndex = 19
        Me.MC2_CCenterFaceImgTxt.Tag = "1"
        '
        'MC2_CCenterFaceImgLabel
        '
        Me.MC2_CCenterFaceImgLabel.AutoSize = True
        Me.MC2_CCenterFaceImgLabel.Location = New System.Drawing.Point(11, 171)
        Me.MC2_CCenterFaceImgLabel.Name = "MC2_CCenterFaceImgLabel"
        Me.MC2_CCenterFaceImgLabel.Size = New System.Drawing.Size(60, 12)
        Me.MC2_CCenterFaceImgLabel.TabIndex = 18
        Me.MC2_CCenterFaceImgLabel.Text = "COM正面："
        '
        'MC2_CRightFaceImgSetBtn
        '
        Me.MC2_CRightFaceImgSetBtn.Location = New System.Drawing.Point(182, 141)
        Me.MC2_CRightFaceImgSetBtn.Name = "MC2_CRightFaceImgSetBtn"
        Me.MC2_CRightFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CRightFaceImgSetBtn.TabIndex = 17
        Me.MC2_CRightFaceImgSetBtn.Tag = "1"
        Me.MC2_CRightFaceImgSetBtn.Text = "設定..."
        Me.MC2_CRightFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CRightFaceImgTxt
        '
        Me.MC2_CRightFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CRightFaceImgTxt.Location = New System.Drawing.Point(107, 143)
        Me.MC2_CRightFaceImgTxt.Name = "MC2_CRightFaceImgTxt"
        Me.MC2_CRightFaceImgTxt.ReadOnly = True
        Me.MC2_CRightFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_CRightFaceImgTxt.TabIndex = 16
        Me.MC2_CRightFaceImgTxt.Tag = "1"
        '
        'MC2_CRightFaceImgLabel
        '
        Me.MC2_CRightFaceImgLabel.AutoSize = True
        Me.MC2_CRightFaceImgLabel.Location = New System.Drawing.Point(11, 146)
        Me.MC2_CRightFaceImgLabel.Name = "MC2_CRightFaceImgLabel"
        Me.MC2_CRightFaceImgLabel.Size = New System.Drawing.Size(69, 12)
        Me.MC2_CRightFaceImgLabel.TabIndex = 15
        Me.MC2_CRightFaceImgLabel.Text = "COM右向き："
        '
        'MC2_CLeftFaceImgSetBtn
        '
        Me.MC2_CLeftFaceImgSetBtn.Location = New System.Drawing.Point(182, 116)
        Me.MC2_CLeftFaceImgSetBtn.Name = "MC2_CLeftFaceImgSetBtn"
        Me.MC2_CLeftFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLeftFaceImgSetBtn.TabIndex = 14
        Me.MC2_CLeftFaceImgSetBtn.Tag = "1"
        Me.MC2_CLeftFaceImgSetBtn.Text = "設定..."
        Me.MC2_CLeftFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLeftFaceImgTxt
        '
        Me.MC2_CLeftFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLeftFaceImgTxt.Location = New System.Drawing.Point(107, 118)
        Me.MC2_CLeftFaceImgTxt.Name = "MC2_CLeftFaceImgTxt"
        Me.MC2_CLeftFaceImgTxt.ReadOnly = True
        Me.MC2_CLeftFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_CLeftFaceImgTxt.TabIndex = 13
        Me.MC2_CLeftFaceImgTxt.Tag = "1"
        '
        'MC2_CLeftFaceImgLabel
        '
        Me.MC2_CLeftFaceImgLabel.AutoSize = True
        Me.MC2_CLeftFaceImgLabel.Location = New System.Drawing.Point(11, 121)
        Me.MC2_CLeftFaceImgLabel.Name = "MC2_CLeftFaceImgLabel"
        Me.MC2_CLeftFaceImgLabel.Size = New System.Drawing.Size(69, 12)
        Me.MC2_CLeftFaceImgLabel.TabIndex = 12
        Me.MC2_CLeftFaceImgLabel.Text = "COM左向き："
        '
        'MC2_PRightFaceImgSetBtn
        '
        Me.MC2_PRightFaceImgSetBtn.Location = New System.Drawing.Point(182, 91)
        Me.MC2_PRightFaceImgSetBtn.Name = "MC2_PRightFaceImgSetBtn"
        Me.MC2_PRightFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PRightFaceImgSetBtn.TabIndex = 11
        Me.MC2_PRightFaceImgSetBtn.Tag = "1"
        Me.MC2_PRightFaceImgSetBtn.Text = "設定..."
        Me.MC2_PRightFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PRightFaceImgTxt
        '
        Me.MC2_PRightFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PRightFaceImgTxt.Location = New System.Drawing.Point(107, 93)
        Me.MC2_PRightFaceImgTxt.Name = "MC2_PRightFaceImgTxt"
        Me.MC2_PRightFaceImgTxt.ReadOnly = True
        Me.MC2_PRightFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_PRightFaceImgTxt.TabIndex = 10
        Me.MC2_PRightFaceImgTxt.Tag = "1"
        '
        'MC2_PRightFaceImgLabel
        '
        Me.MC2_PRightFaceImgLabel.AutoSize = True
        Me.MC2_PRightFaceImgLabel.Location = New System.Drawing.Point(10, 96)
        Me.MC2_PRightFaceImgLabel.Name = "MC2_PRightFaceImgLabel"
        Me.MC2_PRightFaceImgLabel.Size = New System.Drawing.Size(91, 12)
        Me.MC2_PRightFaceImgLabel.TabIndex = 9
        Me.MC2_PRightFaceImgLabel.Text = "プレイヤー右向き："
        '
        'MC2_PLeftFaceImgSetBtn
        '
        Me.MC2_PLeftFaceImgSetBtn.Location = New System.Drawing.Point(182, 66)
        Me.MC2_PLeftFaceImgSetBtn.Name = "MC2_PLeftFaceImgSetBtn"
        Me.MC2_PLeftFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLeftFaceImgSetBtn.TabIndex = 8
        Me.MC2_PLeftFaceImgSetBtn.Tag = "1"
        Me.MC2_PLeftFaceImgSetBtn.Text = "設定..."
        Me.MC2_PLeftFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLeftFaceImgTxt
        '
        Me.MC2_PLeftFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLeftFaceImgTxt.Location = New System.Drawing.Point(107, 68)
        Me.MC2_PLeftFaceImgTxt.Name = "MC2_PLeftFaceImgTxt"
        Me.MC2_PLeftFaceImgTxt.ReadOnly = True
        Me.MC2_PLeftFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_PLeftFaceImgTxt.TabIndex = 7
        Me.MC2_PLeftFaceImgTxt.Tag = "1"
        '
        'MC2_PLeftFaceImgLabel
        '
        Me.MC2_PLeftFaceImgLabel.AutoSize = True
        Me.MC2_PLeftFaceImgLabel.Location = New System.Drawing.Point(10, 71)
        Me.MC2_PLeftFaceImgLabel.Name = "MC2_PLeftFaceImgLabel"
        Me.MC2_PLeftFaceImgLabel.Size = New System.Drawing.Size(91, 12)
        Me.MC2_PLeftFaceImgLabel.TabIndex = 6
        Me.MC2_PLeftFaceImgLabel.Text = "プレイヤー左向き："
        '
        'MC2_TurnsRightImgSetBtn
        '
        Me.MC2_TurnsRightImgSetBtn.Location = New System.Drawing.Point(182, 41)
        Me.MC2_TurnsRightImgSetBtn.Name = "MC2_TurnsRightImgSetBtn"
        Me.MC2_TurnsRightImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_TurnsRightImgSetBtn.TabIndex = 5
        Me.MC2_TurnsRightImgSetBtn.Tag = "1"
        Me.MC2_TurnsRightImgSetBtn.Text = "設定..."
        Me.MC2_TurnsRightImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_TurnsRightImgTxt
        '
        Me.MC2_TurnsRightImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_TurnsRightImgTxt.Location = New System.Drawing.Point(107, 43)
        Me.MC2_TurnsRightImgTxt.Name = "MC2_TurnsRightImgTxt"
        Me.MC2_TurnsRightImgTxt.ReadOnly = True
        Me.MC2_TurnsRightImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_TurnsRightImgTxt.TabIndex = 4
        Me.MC2_TurnsRightImgTxt.Tag = "1"
        '
        'MC2_TurnsRightImgLabel
        '
        Me.MC2_TurnsRightImgLabel.AutoSize = True
        Me.MC2_TurnsRightImgLabel.Location = New System.Drawing.Point(11, 46)
        Me.MC2_TurnsRightImgLabel.Name = "MC2_TurnsRightImgLabel"
        Me.MC2_TurnsRightImgLabel.Size = New System.Drawing.Size(56, 12)
        Me.MC2_TurnsRightImgLabel.TabIndex = 3
        Me.MC2_TurnsRightImgLabel.Text = "右指差し："
        '
        'MC2_TurnsLeftImgSetBtn
        '
        Me.MC2_TurnsLeftImgSetBtn.Location = New System.Drawing.Point(182, 17)
        Me.MC2_TurnsLeftImgSetBtn.Name = "MC2_TurnsLeftImgSetBtn"
        Me.MC2_TurnsLeftImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_TurnsLeftImgSetBtn.TabIndex = 2
        Me.MC2_TurnsLeftImgSetBtn.Tag = "1"
        Me.MC2_TurnsLeftImgSetBtn.Text = "設定..."
        Me.MC2_TurnsLeftImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_TurnsLeftImgTxt
        '
        Me.MC2_TurnsLeftImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_TurnsLeftImgTxt.Location = New System.Drawing.Point(107, 19)
        Me.MC2_TurnsLeftImgTxt.Name = "MC2_TurnsLeftImgTxt"
        Me.MC2_TurnsLeftImgTxt.ReadOnly = True
        Me.MC2_TurnsLeftImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC2_TurnsLeftImgTxt.TabIndex = 1
        Me.MC2_TurnsLeftImgTxt.Tag = "1"
        '
        'MC2_TurnsLeftImgLabel
        '
        Me.MC2_TurnsLeftImgLabel.AutoSize = True
        Me.MC2_TurnsLeftImgLabel.Location = New System.Drawing.Point(11, 22)
        Me.MC2_TurnsLeftImgLabel.Name = "MC2_TurnsLeftImgLabel"
        Me.MC2_TurnsLeftImgLabel.Size = New System.Drawing.Size(56, 12)
        Me.MC2_TurnsLeftImgLabel.TabIndex = 0
        Me.MC2_TurnsLeftImgLabel.Text = "左指差し："
        '
        'MC2_COMSettingField
        '
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_DummyField)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_WaitTimeField)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg6SetBtn)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg6Txt)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg6Label)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg5SetBtn)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg5Txt)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg5Label)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg4SetBtn)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg4Txt)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg4Label)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg3SetBtn)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg3Txt)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg3Label)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg2SetBtn)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg2Txt)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg2Label)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg1SetBtn)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg1Txt)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeImg1Label)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_COMOptCheck)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeCountCmb)
        Me.MC2_COMSettingField.Controls.Add(Me.MC2_CLifeCountLabel)
        Me.MC2_COMSettingField.Location = New System.Drawing.Point(6, 338)
        Me.MC2_COMSettingField.Name = "MC2_COMSettingField"
        Me.MC2_COMSettingField.Size = New System.Drawing.Size(244, 246)
        Me.MC2_COMSettingField.TabIndex = 2
        Me.MC2_COMSettingField.TabStop = False
        Me.MC2_COMSettingField.Text = "COM設定"
        '
        'MC2_DummyField
        '
        Me.MC2_DummyField.Location = New System.Drawing.Point(167, 195)
        Me.MC2_DummyField.Name = "MC2_DummyField"
        Me.MC2_DummyField.Size = New System.Drawing.Size(69, 45)
        Me.MC2_DummyField.TabIndex = 22
        Me.MC2_DummyField.TabStop = False
        '
        'MC2_WaitTimeField
        '
        Me.MC2_WaitTimeField.Controls.Add(Me.MC2_WaitTimeTxt)
        Me.MC2_WaitTimeField.Controls.Add(Me.MC2_WaitTimeLabel)
        Me.MC2_WaitTimeField.Location = New System.Drawing.Point(9, 195)
        Me.MC2_WaitTimeField.Name = "MC2_WaitTimeField"
        Me.MC2_WaitTimeField.Size = New System.Drawing.Size(152, 45)
        Me.MC2_WaitTimeField.TabIndex = 21
        Me.MC2_WaitTimeField.TabStop = False
        Me.MC2_WaitTimeField.Text = "あと出しジャンケン待ち時間"
        '
        'MC2_WaitTimeTxt
        '
        Me.MC2_WaitTimeTxt.Location = New System.Drawing.Point(30, 18)
        Me.MC2_WaitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC2_WaitTimeTxt.Name = "MC2_WaitTimeTxt"
        Me.MC2_WaitTimeTxt.Size = New System.Drawing.Size(52, 19)
        Me.MC2_WaitTimeTxt.TabIndex = 0
        Me.MC2_WaitTimeTxt.Tag = "1"
        '
        'MC2_WaitTimeLabel
        '
        Me.MC2_WaitTimeLabel.AutoSize = True
        Me.MC2_WaitTimeLabel.Location = New System.Drawing.Point(88, 20)
        Me.MC2_WaitTimeLabel.Name = "MC2_WaitTimeLabel"
        Me.MC2_WaitTimeLabel.Size = New System.Drawing.Size(31, 12)
        Me.MC2_WaitTimeLabel.TabIndex = 1
        Me.MC2_WaitTimeLabel.Text = "ミリ秒"
        '
        'MC2_CLifeImg6SetBtn
        '
        Me.MC2_CLifeImg6SetBtn.Enabled = False
        Me.MC2_CLifeImg6SetBtn.Location = New System.Drawing.Point(183, 166)
        Me.MC2_CLifeImg6SetBtn.Name = "MC2_CLifeImg6SetBtn"
        Me.MC2_CLifeImg6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLifeImg6SetBtn.TabIndex = 20
        Me.MC2_CLifeImg6SetBtn.Tag = "1"
        Me.MC2_CLifeImg6SetBtn.Text = "設定..."
        Me.MC2_CLifeImg6SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLifeImg6Txt
        '
        Me.MC2_CLifeImg6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLifeImg6Txt.Enabled = False
        Me.MC2_CLifeImg6Txt.Location = New System.Drawing.Point(97, 168)
        Me.MC2_CLifeImg6Txt.Name = "MC2_CLifeImg6Txt"
        Me.MC2_CLifeImg6Txt.ReadOnly = True
        Me.MC2_CLifeImg6Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_CLifeImg6Txt.TabIndex = 19
        Me.MC2_CLifeImg6Txt.Tag = "1"
        '
        'MC2_CLifeImg6Label
        '
        Me.MC2_CLifeImg6Label.AutoSize = True
        Me.MC2_CLifeImg6Label.Enabled = False
        Me.MC2_CLifeImg6Label.Location = New System.Drawing.Point(12, 171)
        Me.MC2_CLifeImg6Label.Name = "MC2_CLifeImg6Label"
        Me.MC2_CLifeImg6Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_CLifeImg6Label.TabIndex = 18
        Me.MC2_CLifeImg6Label.Text = "ライフイメージ6："
        '
        'MC2_CLifeImg5SetBtn
        '
        Me.MC2_CLifeImg5SetBtn.Enabled = False
        Me.MC2_CLifeImg5SetBtn.Location = New System.Drawing.Point(183, 141)
        Me.MC2_CLifeImg5SetBtn.Name = "MC2_CLifeImg5SetBtn"
        Me.MC2_CLifeImg5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLifeImg5SetBtn.TabIndex = 17
        Me.MC2_CLifeImg5SetBtn.Tag = "1"
        Me.MC2_CLifeImg5SetBtn.Text = "設定..."
        Me.MC2_CLifeImg5SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLifeImg5Txt
        '
        Me.MC2_CLifeImg5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLifeImg5Txt.Enabled = False
        Me.MC2_CLifeImg5Txt.Location = New System.Drawing.Point(97, 143)
        Me.MC2_CLifeImg5Txt.Name = "MC2_CLifeImg5Txt"
        Me.MC2_CLifeImg5Txt.ReadOnly = True
        Me.MC2_CLifeImg5Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_CLifeImg5Txt.TabIndex = 16
        Me.MC2_CLifeImg5Txt.Tag = "1"
        '
        'MC2_CLifeImg5Label
        '
        Me.MC2_CLifeImg5Label.AutoSize = True
        Me.MC2_CLifeImg5Label.Enabled = False
        Me.MC2_CLifeImg5Label.Location = New System.Drawing.Point(12, 146)
        Me.MC2_CLifeImg5Label.Name = "MC2_CLifeImg5Label"
        Me.MC2_CLifeImg5Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_CLifeImg5Label.TabIndex = 15
        Me.MC2_CLifeImg5Label.Text = "ライフイメージ5："
        '
        'MC2_CLifeImg4SetBtn
        '
        Me.MC2_CLifeImg4SetBtn.Enabled = False
        Me.MC2_CLifeImg4SetBtn.Location = New System.Drawing.Point(183, 116)
        Me.MC2_CLifeImg4SetBtn.Name = "MC2_CLifeImg4SetBtn"
        Me.MC2_CLifeImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLifeImg4SetBtn.TabIndex = 14
        Me.MC2_CLifeImg4SetBtn.Tag = "1"
        Me.MC2_CLifeImg4SetBtn.Text = "設定..."
        Me.MC2_CLifeImg4SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLifeImg4Txt
        '
        Me.MC2_CLifeImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLifeImg4Txt.Enabled = False
        Me.MC2_CLifeImg4Txt.Location = New System.Drawing.Point(97, 118)
        Me.MC2_CLifeImg4Txt.Name = "MC2_CLifeImg4Txt"
        Me.MC2_CLifeImg4Txt.ReadOnly = True
        Me.MC2_CLifeImg4Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_CLifeImg4Txt.TabIndex = 13
        Me.MC2_CLifeImg4Txt.Tag = "1"
        '
        'MC2_CLifeImg4Label
        '
        Me.MC2_CLifeImg4Label.AutoSize = True
        Me.MC2_CLifeImg4Label.Enabled = False
        Me.MC2_CLifeImg4Label.Location = New System.Drawing.Point(12, 121)
        Me.MC2_CLifeImg4Label.Name = "MC2_CLifeImg4Label"
        Me.MC2_CLifeImg4Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_CLifeImg4Label.TabIndex = 12
        Me.MC2_CLifeImg4Label.Text = "ライフイメージ4："
        '
        'MC2_CLifeImg3SetBtn
        '
        Me.MC2_CLifeImg3SetBtn.Enabled = False
        Me.MC2_CLifeImg3SetBtn.Location = New System.Drawing.Point(183, 91)
        Me.MC2_CLifeImg3SetBtn.Name = "MC2_CLifeImg3SetBtn"
        Me.MC2_CLifeImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLifeImg3SetBtn.TabIndex = 11
        Me.MC2_CLifeImg3SetBtn.Tag = "1"
        Me.MC2_CLifeImg3SetBtn.Text = "設定..."
        Me.MC2_CLifeImg3SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLifeImg3Txt
        '
        Me.MC2_CLifeImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLifeImg3Txt.Enabled = False
        Me.MC2_CLifeImg3Txt.Location = New System.Drawing.Point(97, 93)
        Me.MC2_CLifeImg3Txt.Name = "MC2_CLifeImg3Txt"
        Me.MC2_CLifeImg3Txt.ReadOnly = True
        Me.MC2_CLifeImg3Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_CLifeImg3Txt.TabIndex = 10
        Me.MC2_CLifeImg3Txt.Tag = "1"
        '
        'MC2_CLifeImg3Label
        '
        Me.MC2_CLifeImg3Label.AutoSize = True
        Me.MC2_CLifeImg3Label.Enabled = False
        Me.MC2_CLifeImg3Label.Location = New System.Drawing.Point(12, 96)
        Me.MC2_CLifeImg3Label.Name = "MC2_CLifeImg3Label"
        Me.MC2_CLifeImg3Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_CLifeImg3Label.TabIndex = 9
        Me.MC2_CLifeImg3Label.Text = "ライフイメージ3："
        '
        'MC2_CLifeImg2SetBtn
        '
        Me.MC2_CLifeImg2SetBtn.Enabled = False
        Me.MC2_CLifeImg2SetBtn.Location = New System.Drawing.Point(183, 66)
        Me.MC2_CLifeImg2SetBtn.Name = "MC2_CLifeImg2SetBtn"
        Me.MC2_CLifeImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLifeImg2SetBtn.TabIndex = 8
        Me.MC2_CLifeImg2SetBtn.Tag = "1"
        Me.MC2_CLifeImg2SetBtn.Text = "設定..."
        Me.MC2_CLifeImg2SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLifeImg2Txt
        '
        Me.MC2_CLifeImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLifeImg2Txt.Enabled = False
        Me.MC2_CLifeImg2Txt.Location = New System.Drawing.Point(97, 68)
        Me.MC2_CLifeImg2Txt.Name = "MC2_CLifeImg2Txt"
        Me.MC2_CLifeImg2Txt.ReadOnly = True
        Me.MC2_CLifeImg2Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_CLifeImg2Txt.TabIndex = 7
        Me.MC2_CLifeImg2Txt.Tag = "1"
        '
        'MC2_CLifeImg2Label
        '
        Me.MC2_CLifeImg2Label.AutoSize = True
        Me.MC2_CLifeImg2Label.Enabled = False
        Me.MC2_CLifeImg2Label.Location = New System.Drawing.Point(12, 71)
        Me.MC2_CLifeImg2Label.Name = "MC2_CLifeImg2Label"
        Me.MC2_CLifeImg2Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_CLifeImg2Label.TabIndex = 6
        Me.MC2_CLifeImg2Label.Text = "ライフイメージ2："
        '
        'MC2_CLifeImg1SetBtn
        '
        Me.MC2_CLifeImg1SetBtn.Location = New System.Drawing.Point(183, 42)
        Me.MC2_CLifeImg1SetBtn.Name = "MC2_CLifeImg1SetBtn"
        Me.MC2_CLifeImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CLifeImg1SetBtn.TabIndex = 5
        Me.MC2_CLifeImg1SetBtn.Tag = "1"
        Me.MC2_CLifeImg1SetBtn.Text = "設定..."
        Me.MC2_CLifeImg1SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CLifeImg1Txt
        '
        Me.MC2_CLifeImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CLifeImg1Txt.Location = New System.Drawing.Point(97, 44)
        Me.MC2_CLifeImg1Txt.Name = "MC2_CLifeImg1Txt"
        Me.MC2_CLifeImg1Txt.ReadOnly = True
        Me.MC2_CLifeImg1Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_CLifeImg1Txt.TabIndex = 4
        Me.MC2_CLifeImg1Txt.Tag = "1"
        '
        'MC2_CLifeImg1Label
        '
        Me.MC2_CLifeImg1Label.AutoSize = True
        Me.MC2_CLifeImg1Label.Location = New System.Drawing.Point(12, 47)
        Me.MC2_CLifeImg1Label.Name = "MC2_CLifeImg1Label"
        Me.MC2_CLifeImg1Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_CLifeImg1Label.TabIndex = 3
        Me.MC2_CLifeImg1Label.Text = "ライフイメージ1："
        '
        'MC2_COMOptCheck
        '
        Me.MC2_COMOptCheck.AutoSize = True
        Me.MC2_COMOptCheck.Location = New System.Drawing.Point(109, 18)
        Me.MC2_COMOptCheck.Name = "MC2_COMOptCheck"
        Me.MC2_COMOptCheck.Size = New System.Drawing.Size(127, 16)
        Me.MC2_COMOptCheck.TabIndex = 2
        Me.MC2_COMOptCheck.Tag = "1"
        Me.MC2_COMOptCheck.Text = "イメージを個別に設定"
        Me.MC2_COMOptCheck.UseVisualStyleBackColor = True
        '
        'MC2_CLifeCountCmb
        '
        Me.MC2_CLifeCountCmb.FormattingEnabled = True
        Me.MC2_CLifeCountCmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MC2_CLifeCountCmb.Location = New System.Drawing.Point(65, 16)
        Me.MC2_CLifeCountCmb.Name = "MC2_CLifeCountCmb"
        Me.MC2_CLifeCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.MC2_CLifeCountCmb.TabIndex = 1
        Me.MC2_CLifeCountCmb.Tag = "1"
        '
        'MC2_CLifeCountLabel
        '
        Me.MC2_CLifeCountLabel.AutoSize = True
        Me.MC2_CLifeCountLabel.Location = New System.Drawing.Point(12, 19)
        Me.MC2_CLifeCountLabel.Name = "MC2_CLifeCountLabel"
        Me.MC2_CLifeCountLabel.Size = New System.Drawing.Size(48, 12)
        Me.MC2_CLifeCountLabel.TabIndex = 0
        Me.MC2_CLifeCountLabel.Text = "ライフ数："
        '
        'MC2_PlayerSettingField
        '
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg6SetBtn)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg6Txt)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg6Label)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg5SetBtn)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg5Txt)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg5Label)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg4SetBtn)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg4Txt)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg4Label)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg3SetBtn)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg3Txt)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg3Label)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg2SetBtn)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg2Txt)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg2Label)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg1SetBtn)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg1Txt)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeImg1Label)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PlayerOptCheck)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeCountCmb)
        Me.MC2_PlayerSettingField.Controls.Add(Me.MC2_PLifeCountLabel)
        Me.MC2_PlayerSettingField.Location = New System.Drawing.Point(6, 135)
        Me.MC2_PlayerSettingField.Name = "MC2_PlayerSettingField"
        Me.MC2_PlayerSettingField.Size = New System.Drawing.Size(244, 196)
        Me.MC2_PlayerSettingField.TabIndex = 1
        Me.MC2_PlayerSettingField.TabStop = False
        Me.MC2_PlayerSettingField.Text = "プレイヤー設定"
        '
        'MC2_PLifeImg6SetBtn
        '
        Me.MC2_PLifeImg6SetBtn.Enabled = False
        Me.MC2_PLifeImg6SetBtn.Location = New System.Drawing.Point(183, 166)
        Me.MC2_PLifeImg6SetBtn.Name = "MC2_PLifeImg6SetBtn"
        Me.MC2_PLifeImg6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLifeImg6SetBtn.TabIndex = 20
        Me.MC2_PLifeImg6SetBtn.Tag = "1"
        Me.MC2_PLifeImg6SetBtn.Text = "設定..."
        Me.MC2_PLifeImg6SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLifeImg6Txt
        '
        Me.MC2_PLifeImg6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLifeImg6Txt.Enabled = False
        Me.MC2_PLifeImg6Txt.Location = New System.Drawing.Point(97, 168)
        Me.MC2_PLifeImg6Txt.Name = "MC2_PLifeImg6Txt"
        Me.MC2_PLifeImg6Txt.ReadOnly = True
        Me.MC2_PLifeImg6Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_PLifeImg6Txt.TabIndex = 19
        Me.MC2_PLifeImg6Txt.Tag = "1"
        '
        'MC2_PLifeImg6Label
        '
        Me.MC2_PLifeImg6Label.AutoSize = True
        Me.MC2_PLifeImg6Label.Enabled = False
        Me.MC2_PLifeImg6Label.Location = New System.Drawing.Point(12, 171)
        Me.MC2_PLifeImg6Label.Name = "MC2_PLifeImg6Label"
        Me.MC2_PLifeImg6Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_PLifeImg6Label.TabIndex = 18
        Me.MC2_PLifeImg6Label.Text = "ライフイメージ6："
        '
        'MC2_PLifeImg5SetBtn
        '
        Me.MC2_PLifeImg5SetBtn.Enabled = False
        Me.MC2_PLifeImg5SetBtn.Location = New System.Drawing.Point(183, 141)
        Me.MC2_PLifeImg5SetBtn.Name = "MC2_PLifeImg5SetBtn"
        Me.MC2_PLifeImg5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLifeImg5SetBtn.TabIndex = 17
        Me.MC2_PLifeImg5SetBtn.Tag = "1"
        Me.MC2_PLifeImg5SetBtn.Text = "設定..."
        Me.MC2_PLifeImg5SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLifeImg5Txt
        '
        Me.MC2_PLifeImg5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLifeImg5Txt.Enabled = False
        Me.MC2_PLifeImg5Txt.Location = New System.Drawing.Point(97, 143)
        Me.MC2_PLifeImg5Txt.Name = "MC2_PLifeImg5Txt"
        Me.MC2_PLifeImg5Txt.ReadOnly = True
        Me.MC2_PLifeImg5Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_PLifeImg5Txt.TabIndex = 16
        Me.MC2_PLifeImg5Txt.Tag = "1"
        '
        'MC2_PLifeImg5Label
        '
        Me.MC2_PLifeImg5Label.AutoSize = True
        Me.MC2_PLifeImg5Label.Enabled = False
        Me.MC2_PLifeImg5Label.Location = New System.Drawing.Point(12, 146)
        Me.MC2_PLifeImg5Label.Name = "MC2_PLifeImg5Label"
        Me.MC2_PLifeImg5Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_PLifeImg5Label.TabIndex = 15
        Me.MC2_PLifeImg5Label.Text = "ライフイメージ5："
        '
        'MC2_PLifeImg4SetBtn
        '
        Me.MC2_PLifeImg4SetBtn.Enabled = False
        Me.MC2_PLifeImg4SetBtn.Location = New System.Drawing.Point(183, 116)
        Me.MC2_PLifeImg4SetBtn.Name = "MC2_PLifeImg4SetBtn"
        Me.MC2_PLifeImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLifeImg4SetBtn.TabIndex = 14
        Me.MC2_PLifeImg4SetBtn.Tag = "1"
        Me.MC2_PLifeImg4SetBtn.Text = "設定..."
        Me.MC2_PLifeImg4SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLifeImg4Txt
        '
        Me.MC2_PLifeImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLifeImg4Txt.Enabled = False
        Me.MC2_PLifeImg4Txt.Location = New System.Drawing.Point(97, 118)
        Me.MC2_PLifeImg4Txt.Name = "MC2_PLifeImg4Txt"
        Me.MC2_PLifeImg4Txt.ReadOnly = True
        Me.MC2_PLifeImg4Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_PLifeImg4Txt.TabIndex = 13
        Me.MC2_PLifeImg4Txt.Tag = "1"
        '
        'MC2_PLifeImg4Label
        '
        Me.MC2_PLifeImg4Label.AutoSize = True
        Me.MC2_PLifeImg4Label.Enabled = False
        Me.MC2_PLifeImg4Label.Location = New System.Drawing.Point(12, 121)
        Me.MC2_PLifeImg4Label.Name = "MC2_PLifeImg4Label"
        Me.MC2_PLifeImg4Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_PLifeImg4Label.TabIndex = 12
        Me.MC2_PLifeImg4Label.Text = "ライフイメージ4："
        '
        'MC2_PLifeImg3SetBtn
        '
        Me.MC2_PLifeImg3SetBtn.Enabled = False
        Me.MC2_PLifeImg3SetBtn.Location = New System.Drawing.Point(183, 91)
        Me.MC2_PLifeImg3SetBtn.Name = "MC2_PLifeImg3SetBtn"
        Me.MC2_PLifeImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLifeImg3SetBtn.TabIndex = 11
        Me.MC2_PLifeImg3SetBtn.Tag = "1"
        Me.MC2_PLifeImg3SetBtn.Text = "設定..."
        Me.MC2_PLifeImg3SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLifeImg3Txt
        '
        Me.MC2_PLifeImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLifeImg3Txt.Enabled = False
        Me.MC2_PLifeImg3Txt.Location = New System.Drawing.Point(97, 93)
        Me.MC2_PLifeImg3Txt.Name = "MC2_PLifeImg3Txt"
        Me.MC2_PLifeImg3Txt.ReadOnly = True
        Me.MC2_PLifeImg3Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_PLifeImg3Txt.TabIndex = 10
        Me.MC2_PLifeImg3Txt.Tag = "1"
        '
        'MC2_PLifeImg3Label
        '
        Me.MC2_PLifeImg3Label.AutoSize = True
        Me.MC2_PLifeImg3Label.Enabled = False
        Me.MC2_PLifeImg3Label.Location = New System.Drawing.Point(12, 96)
        Me.MC2_PLifeImg3Label.Name = "MC2_PLifeImg3Label"
        Me.MC2_PLifeImg3Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_PLifeImg3Label.TabIndex = 9
        Me.MC2_PLifeImg3Label.Text = "ライフイメージ3："
        '
        'MC2_PLifeImg2SetBtn
        '
        Me.MC2_PLifeImg2SetBtn.Enabled = False
        Me.MC2_PLifeImg2SetBtn.Location = New System.Drawing.Point(183, 66)
        Me.MC2_PLifeImg2SetBtn.Name = "MC2_PLifeImg2SetBtn"
        Me.MC2_PLifeImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLifeImg2SetBtn.TabIndex = 8
        Me.MC2_PLifeImg2SetBtn.Tag = "1"
        Me.MC2_PLifeImg2SetBtn.Text = "設定..."
        Me.MC2_PLifeImg2SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLifeImg2Txt
        '
        Me.MC2_PLifeImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLifeImg2Txt.Enabled = False
        Me.MC2_PLifeImg2Txt.Location = New System.Drawing.Point(97, 68)
        Me.MC2_PLifeImg2Txt.Name = "MC2_PLifeImg2Txt"
        Me.MC2_PLifeImg2Txt.ReadOnly = True
        Me.MC2_PLifeImg2Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_PLifeImg2Txt.TabIndex = 7
        Me.MC2_PLifeImg2Txt.Tag = "1"
        '
        'MC2_PLifeImg2Label
        '
        Me.MC2_PLifeImg2Label.AutoSize = True
        Me.MC2_PLifeImg2Label.Enabled = False
        Me.MC2_PLifeImg2Label.Location = New System.Drawing.Point(12, 71)
        Me.MC2_PLifeImg2Label.Name = "MC2_PLifeImg2Label"
        Me.MC2_PLifeImg2Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_PLifeImg2Label.TabIndex = 6
        Me.MC2_PLifeImg2Label.Text = "ライフイメージ2："
        '
        'MC2_PLifeImg1SetBtn
        '
        Me.MC2_PLifeImg1SetBtn.Location = New System.Drawing.Point(183, 42)
        Me.MC2_PLifeImg1SetBtn.Name = "MC2_PLifeImg1SetBtn"
        Me.MC2_PLifeImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PLifeImg1SetBtn.TabIndex = 5
        Me.MC2_PLifeImg1SetBtn.Tag = "1"
        Me.MC2_PLifeImg1SetBtn.Text = "設定..."
        Me.MC2_PLifeImg1SetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PLifeImg1Txt
        '
        Me.MC2_PLifeImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PLifeImg1Txt.Location = New System.Drawing.Point(97, 44)
        Me.MC2_PLifeImg1Txt.Name = "MC2_PLifeImg1Txt"
        Me.MC2_PLifeImg1Txt.ReadOnly = True
        Me.MC2_PLifeImg1Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC2_PLifeImg1Txt.TabIndex = 4
        Me.MC2_PLifeImg1Txt.Tag = "1"
        '
        'MC2_PLifeImg1Label
        '
        Me.MC2_PLifeImg1Label.AutoSize = True
        Me.MC2_PLifeImg1Label.Location = New System.Drawing.Point(12, 47)
        Me.MC2_PLifeImg1Label.Name = "MC2_PLifeImg1Label"
        Me.MC2_PLifeImg1Label.Size = New System.Drawing.Size(79, 12)
        Me.MC2_PLifeImg1Label.TabIndex = 3
        Me.MC2_PLifeImg1Label.Text = "ライフイメージ1："
        '
        'MC2_PlayerOptCheck
        '
        Me.MC2_PlayerOptCheck.AutoSize = True
        Me.MC2_PlayerOptCheck.Location = New System.Drawing.Point(109, 18)
        Me.MC2_PlayerOptCheck.Name = "MC2_PlayerOptCheck"
        Me.MC2_PlayerOptCheck.Size = New System.Drawing.Size(127, 16)
        Me.MC2_PlayerOptCheck.TabIndex = 2
        Me.MC2_PlayerOptCheck.Tag = "1"
        Me.MC2_PlayerOptCheck.Text = "イメージを個別に設定"
        Me.MC2_PlayerOptCheck.UseVisualStyleBackColor = True
        '
        'MC2_PLifeCountCmb
        '
        Me.MC2_PLifeCountCmb.FormattingEnabled = True
        Me.MC2_PLifeCountCmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.MC2_PLifeCountCmb.Location = New System.Drawing.Point(65, 16)
        Me.MC2_PLifeCountCmb.Name = "MC2_PLifeCountCmb"
        Me.MC2_PLifeCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.MC2_PLifeCountCmb.TabIndex = 1
        Me.MC2_PLifeCountCmb.Tag = "1"
        '
        'MC2_PLifeCountLabel
        '
        Me.MC2_PLifeCountLabel.AutoSize = True
        Me.MC2_PLifeCountLabel.Location = New System.Drawing.Point(12, 19)
        Me.MC2_PLifeCountLabel.Name = "MC2_PLifeCountLabel"
        Me.MC2_PLifeCountLabel.Size = New System.Drawing.Size(48, 12)
        Me.MC2_PLifeCountLabel.TabIndex = 0
        Me.MC2_PLifeCountLabel.Text = "ライフ数："
        '
        'MC2_BasicSettingField
        '
        Me.MC2_BasicSettingField.Controls.Add(Me.MC2_DefaultGraphicsField)
        Me.MC2_BasicSettingField.Controls.Add(Me.MC2_JankenModeCmb)
        Me.MC2_BasicSettingField.Controls.Add(Me.MC2_JankenModeLabel)
        Me.MC2_BasicSettingField.Location = New System.Drawing.Point(6, 3)
        Me.MC2_BasicSettingField.Name = "MC2_BasicSettingField"
        Me.MC2_BasicSettingField.Size = New System.Drawing.Size(244, 126)
        Me.MC2_BasicSettingField.TabIndex = 0
        Me.MC2_BasicSettingField.TabStop = False
        Me.MC2_BasicSettingField.Text = "基本設定"
        '
        'MC2_DefaultGraphicsField
        '
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_FaceImgSetBtn)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_FaceImgTxt)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_FaceImgLabel)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_MainImgSetBtn)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_MainImgTxt)
        Me.MC2_DefaultGraphicsField.Controls.Add(Me.MC2_MainImgLabel)
        Me.MC2_DefaultGraphicsField.Location = New System.Drawing.Point(9, 45)
        Me.MC2_DefaultGraphicsField.Name = "MC2_DefaultGraphicsField"
        Me.MC2_DefaultGraphicsField.Size = New System.Drawing.Size(227, 75)
        Me.MC2_DefaultGraphicsField.TabIndex = 2
        Me.MC2_DefaultGraphicsField.TabStop = False
        Me.MC2_DefaultGraphicsField.Text = "初期（標準）グラフィック"
        '
        'MC2_FaceImgSetBtn
        '
        Me.MC2_FaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC2_FaceImgSetBtn.Name = "MC2_FaceImgSetBtn"
        Me.MC2_FaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_FaceImgSetBtn.TabIndex = 6
        Me.MC2_FaceImgSetBtn.Tag = "1"
        Me.MC2_FaceImgSetBtn.Text = "設定..."
        Me.MC2_FaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_FaceImgTxt
        '
        Me.MC2_FaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_FaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC2_FaceImgTxt.Name = "MC2_FaceImgTxt"
        Me.MC2_FaceImgTxt.ReadOnly = True
        Me.MC2_FaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_FaceImgTxt.TabIndex = 5
        Me.MC2_FaceImgTxt.Tag = "1"
        '
        'MC2_FaceImgLabel
        '
        Me.MC2_FaceImgLabel.AutoSize = True
        Me.MC2_FaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_FaceImgLabel.Name = "MC2_FaceImgLabel"
        Me.MC2_FaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_FaceImgLabel.TabIndex = 3
        Me.MC2_FaceImgLabel.Text = "フェイス："
        '
        'MC2_MainImgSetBtn
        '
        Me.MC2_MainImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC2_MainImgSetBtn.Name = "MC2_MainImgSetBtn"
        Me.MC2_MainImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MainImgSetBtn.TabIndex = 2
        Me.MC2_MainImgSetBtn.Tag = "1"
        Me.MC2_MainImgSetBtn.Text = "設定..."
        Me.MC2_MainImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MainImgTxt
        '
        Me.MC2_MainImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MainImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC2_MainImgTxt.Name = "MC2_MainImgTxt"
        Me.MC2_MainImgTxt.ReadOnly = True
        Me.MC2_MainImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MainImgTxt.TabIndex = 1
        Me.MC2_MainImgTxt.Tag = "1"
        '
        'MC2_MainImgLabel
        '
        Me.MC2_MainImgLabel.AutoSize = True
        Me.MC2_MainImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_MainImgLabel.Name = "MC2_MainImgLabel"
        Me.MC2_MainImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_MainImgLabel.TabIndex = 0
        Me.MC2_MainImgLabel.Text = "メイン："
        '
        'MC2_JankenModeCmb
        '
        Me.MC2_JankenModeCmb.FormattingEnabled = True
        Me.MC2_JankenModeCmb.Items.AddRange(New Object() {"ジャンケン", "あっちむいてホイ", "あと出しジャンケン"})
        Me.MC2_JankenModeCmb.Location = New System.Drawing.Point(99, 17)
        Me.MC2_JankenModeCmb.Name = "MC2_JankenModeCmb"
        Me.MC2_JankenModeCmb.Size = New System.Drawing.Size(109, 20)
        Me.MC2_JankenModeCmb.TabIndex = 1
        Me.MC2_JankenModeCmb.Tag = "1"
        '
        'MC2_JankenModeLabel
        '
        Me.MC2_JankenModeLabel.AutoSize = True
        Me.MC2_JankenModeLabel.Location = New System.Drawing.Point(9, 20)
        Me.MC2_JankenModeLabel.Name = "MC2_JankenModeLabel"
        Me.MC2_JankenModeLabel.Size = New System.Drawing.Size(84, 12)
        Me.MC2_JankenModeLabel.TabIndex = 0
        Me.MC2_JankenModeLabel.Text = "ジャンケンモード："
        '
        'MF_Char3Page
        '
        Me.MF_Char3Page.Controls.Add(Me.MC3_SplitContainer)
        Me.MF_Char3Page.Location = New System.Drawing.Point(4, 22)
        Me.MF_Char3Page.Name = "MF_Char3Page"
        Me.MF_Char3Page.Size = New System.Drawing.Size(788, 510)
        Me.MF_Char3Page.TabIndex = 5
        Me.MF_Char3Page.Text = "キャラクター3"
        Me.MF_Char3Page.UseVisualStyleBackColor = True
        '
        'MC3_SplitContainer
        '
        Me.MC3_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC3_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC3_SplitContainer.Name = "MC3_SplitContainer"
        '
        'MC3_SplitContainer.Panel1
        '
        Me.MC3_SplitContainer.Panel1.Controls.Add(Me.MC3_ImageField)
        '
        'MC3_SplitContainer.Panel2
        '
        Me.MC3_SplitContainer.Panel2.Controls.Add(Me.MC3_PropertyField)
        Me.MC3_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC3_SplitContainer.SplitterDistance = 505
        Me.MC3_SplitContainer.TabIndex = 7
        '
        'MC3_ImageField
        '
        Me.MC3_ImageField.Controls.Add(Me.MC3_ImgFieldPanel)
        Me.MC3_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC3_ImageField.Name = "MC3_ImageField"
        Me.MC3_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC3_ImageField.TabIndex = 0
        Me.MC3_ImageField.TabStop = False
        Me.MC3_ImageField.Text = "イメージ"
        '
        'MC3_ImgFieldPanel
        '
        Me.MC3_ImgFieldPanel.AutoScroll = True
        Me.MC3_ImgFieldPanel.Controls.Add(Me.MC3_ImagePanel)
        Me.MC3_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC3_ImgFieldPanel.Name = "MC3_ImgFieldPanel"
        Me.MC3_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC3_ImgFieldPanel.TabIndex = 0
        '
        'MC3_ImagePanel
        '
        Me.MC3_ImagePanel.AutoScroll = True
        Me.MC3_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifeCountPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifeCountPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempFacePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempCLifePic5)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempCLifePic4)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempCLifePic3)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempCLifePic2)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempCLifePic1)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempCLifePic0)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempPLifePic5)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempPLifePic4)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempPLifePic3)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempPLifePic2)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempPLifePic1)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempPLifePic0)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_TempMainPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_ComChoicePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PaperPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_ScissorsPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic5)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_RockPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic4)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic3)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic2)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic1)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_CLifePic0)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic5)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic4)
    End Sub
End Class
