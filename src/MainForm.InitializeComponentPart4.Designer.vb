Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ExtraBtnImgLabel
        '
        Me.ExtraBtnImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.ExtraBtnImgLabel.Name = "ExtraBtnImgLabel"
        Me.ExtraBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.ExtraBtnImgLabel.TabIndex = 0
        Me.ExtraBtnImgLabel.Text = "ボタンイメージ："
        '
        'ScreenSettingField
        '
        Me.ScreenSettingField.Controls.Add(Me.ScreenSizeField)
        Me.ScreenSettingField.Controls.Add(Me.ScreenRatioField)
        Me.ScreenSettingField.Location = New System.Drawing.Point(9, 1062)
        Me.ScreenSettingField.Name = "ScreenSettingField"
        Me.ScreenSettingField.Size = New System.Drawing.Size(244, 112)
        Me.ScreenSettingField.TabIndex = 6
        Me.ScreenSettingField.TabStop = False
        Me.ScreenSettingField.Text = "画面設定"
        '
        'ScreenSizeField
        '
        Me.ScreenSizeField.Controls.Add(Me.ScreenSize3)
        Me.ScreenSizeField.Controls.Add(Me.ScreenSize2)
        Me.ScreenSizeField.Controls.Add(Me.ScreenSize1)
        Me.ScreenSizeField.Location = New System.Drawing.Point(91, 18)
        Me.ScreenSizeField.Name = "ScreenSizeField"
        Me.ScreenSizeField.Size = New System.Drawing.Size(147, 89)
        Me.ScreenSizeField.TabIndex = 1
        Me.ScreenSizeField.TabStop = False
        Me.ScreenSizeField.Text = "画面サイズ"
        '
        'ScreenSize3
        '
        Me.ScreenSize3.AutoSize = True
        Me.ScreenSize3.Location = New System.Drawing.Point(15, 62)
        Me.ScreenSize3.Name = "ScreenSize3"
        Me.ScreenSize3.Size = New System.Drawing.Size(71, 16)
        Me.ScreenSize3.TabIndex = 2
        Me.ScreenSize3.TabStop = True
        Me.ScreenSize3.Text = "768×768"
        Me.ScreenSize3.UseVisualStyleBackColor = True
        '
        'ScreenSize2
        '
        Me.ScreenSize2.AutoSize = True
        Me.ScreenSize2.Location = New System.Drawing.Point(15, 40)
        Me.ScreenSize2.Name = "ScreenSize2"
        Me.ScreenSize2.Size = New System.Drawing.Size(71, 16)
        Me.ScreenSize2.TabIndex = 1
        Me.ScreenSize2.TabStop = True
        Me.ScreenSize2.Text = "600×600"
        Me.ScreenSize2.UseVisualStyleBackColor = True
        '
        'ScreenSize1
        '
        Me.ScreenSize1.AutoSize = True
        Me.ScreenSize1.Location = New System.Drawing.Point(15, 18)
        Me.ScreenSize1.Name = "ScreenSize1"
        Me.ScreenSize1.Size = New System.Drawing.Size(71, 16)
        Me.ScreenSize1.TabIndex = 0
        Me.ScreenSize1.TabStop = True
        Me.ScreenSize1.Text = "480×480"
        Me.ScreenSize1.UseVisualStyleBackColor = True
        '
        'ScreenRatioField
        '
        Me.ScreenRatioField.Controls.Add(Me.ScreenRatio2)
        Me.ScreenRatioField.Controls.Add(Me.ScreenRatio1)
        Me.ScreenRatioField.Location = New System.Drawing.Point(7, 18)
        Me.ScreenRatioField.Name = "ScreenRatioField"
        Me.ScreenRatioField.Size = New System.Drawing.Size(78, 89)
        Me.ScreenRatioField.TabIndex = 0
        Me.ScreenRatioField.TabStop = False
        Me.ScreenRatioField.Text = "縦横比"
        '
        'ScreenRatio2
        '
        Me.ScreenRatio2.AutoSize = True
        Me.ScreenRatio2.Location = New System.Drawing.Point(18, 40)
        Me.ScreenRatio2.Name = "ScreenRatio2"
        Me.ScreenRatio2.Size = New System.Drawing.Size(41, 16)
        Me.ScreenRatio2.TabIndex = 1
        Me.ScreenRatio2.TabStop = True
        Me.ScreenRatio2.Text = "4：3"
        Me.ScreenRatio2.UseVisualStyleBackColor = True
        '
        'ScreenRatio1
        '
        Me.ScreenRatio1.AutoSize = True
        Me.ScreenRatio1.Location = New System.Drawing.Point(18, 18)
        Me.ScreenRatio1.Name = "ScreenRatio1"
        Me.ScreenRatio1.Size = New System.Drawing.Size(41, 16)
        Me.ScreenRatio1.TabIndex = 0
        Me.ScreenRatio1.TabStop = True
        Me.ScreenRatio1.Text = "1：1"
        Me.ScreenRatio1.UseVisualStyleBackColor = True
        '
        'SoundVolumeField
        '
        Me.SoundVolumeField.Controls.Add(Me.VC_OptCheck)
        Me.SoundVolumeField.Controls.Add(Me.T_DummyField2)
        Me.SoundVolumeField.Controls.Add(Me.Voice_VolControlField)
        Me.SoundVolumeField.Controls.Add(Me.SE_VolControlField)
        Me.SoundVolumeField.Controls.Add(Me.BGM_VolControlField)
        Me.SoundVolumeField.Location = New System.Drawing.Point(9, 820)
        Me.SoundVolumeField.Name = "SoundVolumeField"
        Me.SoundVolumeField.Size = New System.Drawing.Size(244, 156)
        Me.SoundVolumeField.TabIndex = 4
        Me.SoundVolumeField.TabStop = False
        Me.SoundVolumeField.Text = "サウンドボリューム （初期値）"
        '
        'VC_OptCheck
        '
        Me.VC_OptCheck.AutoSize = True
        Me.VC_OptCheck.Location = New System.Drawing.Point(132, 94)
        Me.VC_OptCheck.Name = "VC_OptCheck"
        Me.VC_OptCheck.Size = New System.Drawing.Size(100, 16)
        Me.VC_OptCheck.TabIndex = 3
        Me.VC_OptCheck.Text = "音声を使用する"
        Me.VC_OptCheck.UseVisualStyleBackColor = True
        '
        'T_DummyField2
        '
        Me.T_DummyField2.Location = New System.Drawing.Point(127, 111)
        Me.T_DummyField2.Name = "T_DummyField2"
        Me.T_DummyField2.Size = New System.Drawing.Size(111, 38)
        Me.T_DummyField2.TabIndex = 4
        Me.T_DummyField2.TabStop = False
        '
        'Voice_VolControlField
        '
        Me.Voice_VolControlField.Controls.Add(Me.T_PlusLabel3)
        Me.Voice_VolControlField.Controls.Add(Me.T_MinusLabel3)
        Me.Voice_VolControlField.Controls.Add(Me.Voice_VolControl)
        Me.Voice_VolControlField.Enabled = False
        Me.Voice_VolControlField.Location = New System.Drawing.Point(7, 85)
        Me.Voice_VolControlField.Name = "Voice_VolControlField"
        Me.Voice_VolControlField.Size = New System.Drawing.Size(114, 64)
        Me.Voice_VolControlField.TabIndex = 2
        Me.Voice_VolControlField.TabStop = False
        Me.Voice_VolControlField.Text = "音声"
        '
        'T_PlusLabel3
        '
        Me.T_PlusLabel3.AutoSize = True
        Me.T_PlusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.T_PlusLabel3.Location = New System.Drawing.Point(90, 34)
        Me.T_PlusLabel3.Name = "T_PlusLabel3"
        Me.T_PlusLabel3.Size = New System.Drawing.Size(17, 12)
        Me.T_PlusLabel3.TabIndex = 2
        Me.T_PlusLabel3.Text = "＋"
        '
        'T_MinusLabel3
        '
        Me.T_MinusLabel3.AutoSize = True
        Me.T_MinusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.T_MinusLabel3.Location = New System.Drawing.Point(5, 34)
        Me.T_MinusLabel3.Name = "T_MinusLabel3"
        Me.T_MinusLabel3.Size = New System.Drawing.Size(17, 12)
        Me.T_MinusLabel3.TabIndex = 1
        Me.T_MinusLabel3.Text = "－"
        '
        'Voice_VolControl
        '
        Me.Voice_VolControl.BackColor = System.Drawing.Color.White
        Me.Voice_VolControl.LargeChange = 1
        Me.Voice_VolControl.Location = New System.Drawing.Point(13, 13)
        Me.Voice_VolControl.Name = "Voice_VolControl"
        Me.Voice_VolControl.Size = New System.Drawing.Size(83, 45)
        Me.Voice_VolControl.TabIndex = 0
        Me.Voice_VolControl.Value = 10
        '
        'SE_VolControlField
        '
        Me.SE_VolControlField.Controls.Add(Me.T_PlusLabel2)
        Me.SE_VolControlField.Controls.Add(Me.T_MinusLabel2)
        Me.SE_VolControlField.Controls.Add(Me.SE_VolControl)
        Me.SE_VolControlField.Location = New System.Drawing.Point(127, 18)
        Me.SE_VolControlField.Name = "SE_VolControlField"
        Me.SE_VolControlField.Size = New System.Drawing.Size(111, 64)
        Me.SE_VolControlField.TabIndex = 1
        Me.SE_VolControlField.TabStop = False
        Me.SE_VolControlField.Text = "効果音"
        '
        'T_PlusLabel2
        '
        Me.T_PlusLabel2.AutoSize = True
        Me.T_PlusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.T_PlusLabel2.Location = New System.Drawing.Point(90, 34)
        Me.T_PlusLabel2.Name = "T_PlusLabel2"
        Me.T_PlusLabel2.Size = New System.Drawing.Size(17, 12)
        Me.T_PlusLabel2.TabIndex = 2
        Me.T_PlusLabel2.Text = "＋"
        '
        'T_MinusLabel2
        '
        Me.T_MinusLabel2.AutoSize = True
        Me.T_MinusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.T_MinusLabel2.Location = New System.Drawing.Point(5, 34)
        Me.T_MinusLabel2.Name = "T_MinusLabel2"
        Me.T_MinusLabel2.Size = New System.Drawing.Size(17, 12)
        Me.T_MinusLabel2.TabIndex = 1
        Me.T_MinusLabel2.Text = "－"
        '
        'SE_VolControl
        '
        Me.SE_VolControl.BackColor = System.Drawing.Color.White
        Me.SE_VolControl.LargeChange = 1
        Me.SE_VolControl.Location = New System.Drawing.Point(13, 13)
        Me.SE_VolControl.Name = "SE_VolControl"
        Me.SE_VolControl.Size = New System.Drawing.Size(84, 45)
        Me.SE_VolControl.TabIndex = 0
        Me.SE_VolControl.Value = 10
        '
        'BGM_VolControlField
        '
        Me.BGM_VolControlField.Controls.Add(Me.T_PlusLabel1)
        Me.BGM_VolControlField.Controls.Add(Me.T_MinusLabel1)
        Me.BGM_VolControlField.Controls.Add(Me.BGM_VolControl)
        Me.BGM_VolControlField.Location = New System.Drawing.Point(7, 18)
        Me.BGM_VolControlField.Name = "BGM_VolControlField"
        Me.BGM_VolControlField.Size = New System.Drawing.Size(114, 64)
        Me.BGM_VolControlField.TabIndex = 0
        Me.BGM_VolControlField.TabStop = False
        Me.BGM_VolControlField.Text = "BGM"
        '
        'T_PlusLabel1
        '
        Me.T_PlusLabel1.AutoSize = True
        Me.T_PlusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.T_PlusLabel1.Location = New System.Drawing.Point(90, 34)
        Me.T_PlusLabel1.Name = "T_PlusLabel1"
        Me.T_PlusLabel1.Size = New System.Drawing.Size(17, 12)
        Me.T_PlusLabel1.TabIndex = 2
        Me.T_PlusLabel1.Text = "＋"
        '
        'T_MinusLabel1
        '
        Me.T_MinusLabel1.AutoSize = True
        Me.T_MinusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.T_MinusLabel1.Location = New System.Drawing.Point(5, 34)
        Me.T_MinusLabel1.Name = "T_MinusLabel1"
        Me.T_MinusLabel1.Size = New System.Drawing.Size(17, 12)
        Me.T_MinusLabel1.TabIndex = 1
        Me.T_MinusLabel1.Text = "－"
        '
        'BGM_VolControl
        '
        Me.BGM_VolControl.BackColor = System.Drawing.Color.White
        Me.BGM_VolControl.LargeChange = 1
        Me.BGM_VolControl.Location = New System.Drawing.Point(13, 13)
        Me.BGM_VolControl.Name = "BGM_VolControl"
        Me.BGM_VolControl.Size = New System.Drawing.Size(83, 45)
        Me.BGM_VolControl.TabIndex = 0
        Me.BGM_VolControl.Value = 10
        '
        'ExitBtnField
        '
        Me.ExitBtnField.Controls.Add(Me.ExitBtnSizeField)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnPosField)
        Me.ExitBtnField.Controls.Add(Me.ExitRolloverSetBtn)
        Me.ExitBtnField.Controls.Add(Me.ExitRolloverTxt)
        Me.ExitBtnField.Controls.Add(Me.ExitRolloverLabel)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnImgSetBtn)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnImgTxt)
        Me.ExitBtnField.Controls.Add(Me.ExitBtnImgLabel)
        Me.ExitBtnField.Location = New System.Drawing.Point(9, 530)
        Me.ExitBtnField.Name = "ExitBtnField"
        Me.ExitBtnField.Size = New System.Drawing.Size(244, 139)
        Me.ExitBtnField.TabIndex = 2
        Me.ExitBtnField.TabStop = False
        Me.ExitBtnField.Text = "ゲーム終了ボタン"
        '
        'ExitBtnSizeField
        '
        Me.ExitBtnSizeField.Controls.Add(Me.T_InfoLabel1)
        Me.ExitBtnSizeField.Location = New System.Drawing.Point(119, 64)
        Me.ExitBtnSizeField.Name = "ExitBtnSizeField"
        Me.ExitBtnSizeField.Size = New System.Drawing.Size(119, 68)
        Me.ExitBtnSizeField.TabIndex = 7
        Me.ExitBtnSizeField.TabStop = False
        Me.ExitBtnSizeField.Text = "表示サイズ"
        '
        'T_InfoLabel1
        '
        Me.T_InfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.T_InfoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T_InfoLabel1.Location = New System.Drawing.Point(8, 21)
        Me.T_InfoLabel1.Name = "T_InfoLabel1"
        Me.T_InfoLabel1.Padding = New System.Windows.Forms.Padding(3)
        Me.T_InfoLabel1.Size = New System.Drawing.Size(105, 34)
        Me.T_InfoLabel1.TabIndex = 0
        Me.T_InfoLabel1.Text = "ゲーム開始ボタンと共通"
        '
        'ExitBtnPosField
        '
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnTopTxt)
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnLeftTxt)
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnTopLabel)
        Me.ExitBtnPosField.Controls.Add(Me.ExitBtnLeftLabel)
        Me.ExitBtnPosField.Location = New System.Drawing.Point(8, 64)
        Me.ExitBtnPosField.Name = "ExitBtnPosField"
        Me.ExitBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.ExitBtnPosField.TabIndex = 6
        Me.ExitBtnPosField.TabStop = False
        Me.ExitBtnPosField.Text = "表示位置"
        '
        'ExitBtnTopTxt
        '
        Me.ExitBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.ExitBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExitBtnTopTxt.Name = "ExitBtnTopTxt"
        Me.ExitBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExitBtnTopTxt.TabIndex = 3
        '
        'ExitBtnLeftTxt
        '
        Me.ExitBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.ExitBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.ExitBtnLeftTxt.Name = "ExitBtnLeftTxt"
        Me.ExitBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.ExitBtnLeftTxt.TabIndex = 1
        '
        'ExitBtnTopLabel
        '
        Me.ExitBtnTopLabel.AutoSize = True
        Me.ExitBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.ExitBtnTopLabel.Name = "ExitBtnTopLabel"
        Me.ExitBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExitBtnTopLabel.TabIndex = 2
        Me.ExitBtnTopLabel.Text = "Y座標："
        '
        'ExitBtnLeftLabel
        '
        Me.ExitBtnLeftLabel.AutoSize = True
        Me.ExitBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.ExitBtnLeftLabel.Name = "ExitBtnLeftLabel"
        Me.ExitBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.ExitBtnLeftLabel.TabIndex = 0
        Me.ExitBtnLeftLabel.Text = "X座標："
        '
        'ExitRolloverSetBtn
        '
        Me.ExitRolloverSetBtn.Location = New System.Drawing.Point(191, 37)
        Me.ExitRolloverSetBtn.Name = "ExitRolloverSetBtn"
        Me.ExitRolloverSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ExitRolloverSetBtn.TabIndex = 5
        Me.ExitRolloverSetBtn.Text = "設定..."
        Me.ExitRolloverSetBtn.UseVisualStyleBackColor = True
        '
        'ExitRolloverTxt
        '
        Me.ExitRolloverTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ExitRolloverTxt.Location = New System.Drawing.Point(91, 39)
        Me.ExitRolloverTxt.Name = "ExitRolloverTxt"
        Me.ExitRolloverTxt.ReadOnly = True
        Me.ExitRolloverTxt.Size = New System.Drawing.Size(94, 19)
        Me.ExitRolloverTxt.TabIndex = 4
        '
        'ExitRolloverLabel
        '
        Me.ExitRolloverLabel.AutoSize = True
        Me.ExitRolloverLabel.Location = New System.Drawing.Point(10, 42)
        Me.ExitRolloverLabel.Name = "ExitRolloverLabel"
        Me.ExitRolloverLabel.Size = New System.Drawing.Size(79, 12)
        Me.ExitRolloverLabel.TabIndex = 3
        Me.ExitRolloverLabel.Text = "ロールオーバー："
        '
        'ExitBtnImgSetBtn
        '
        Me.ExitBtnImgSetBtn.Location = New System.Drawing.Point(191, 12)
        Me.ExitBtnImgSetBtn.Name = "ExitBtnImgSetBtn"
        Me.ExitBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.ExitBtnImgSetBtn.TabIndex = 2
        Me.ExitBtnImgSetBtn.Text = "設定..."
        Me.ExitBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'ExitBtnImgTxt
        '
        Me.ExitBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ExitBtnImgTxt.Location = New System.Drawing.Point(91, 16)
        Me.ExitBtnImgTxt.Name = "ExitBtnImgTxt"
        Me.ExitBtnImgTxt.ReadOnly = True
        Me.ExitBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.ExitBtnImgTxt.TabIndex = 1
        '
        'ExitBtnImgLabel
        '
        Me.ExitBtnImgLabel.AutoSize = True
        Me.ExitBtnImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.ExitBtnImgLabel.Name = "ExitBtnImgLabel"
        Me.ExitBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.ExitBtnImgLabel.TabIndex = 0
        Me.ExitBtnImgLabel.Text = "ボタンイメージ："
        '
        'StartBtnField
        '
        Me.StartBtnField.Controls.Add(Me.StartBtnSizeField)
        Me.StartBtnField.Controls.Add(Me.StartBtnPosField)
        Me.StartBtnField.Controls.Add(Me.StartRolloverSetBtn)
        Me.StartBtnField.Controls.Add(Me.StartRolloverTxt)
        Me.StartBtnField.Controls.Add(Me.StartRolloverLabel)
        Me.StartBtnField.Controls.Add(Me.StartBtnImgSetBtn)
        Me.StartBtnField.Controls.Add(Me.StartBtnImgTxt)
        Me.StartBtnField.Controls.Add(Me.StartBtnImgLabel)
        Me.StartBtnField.Location = New System.Drawing.Point(9, 385)
        Me.StartBtnField.Name = "StartBtnField"
        Me.StartBtnField.Size = New System.Drawing.Size(244, 139)
        Me.StartBtnField.TabIndex = 1
        Me.StartBtnField.TabStop = False
        Me.StartBtnField.Text = "ゲーム開始ボタン"
        '
        'StartBtnSizeField
        '
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnHeightTxt)
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnWidthTxt)
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnHeightLabel)
        Me.StartBtnSizeField.Controls.Add(Me.T_BtnWidthLabel)
        Me.StartBtnSizeField.Location = New System.Drawing.Point(119, 64)
        Me.StartBtnSizeField.Name = "StartBtnSizeField"
        Me.StartBtnSizeField.Size = New System.Drawing.Size(119, 68)
        Me.StartBtnSizeField.TabIndex = 7
        Me.StartBtnSizeField.TabStop = False
        Me.StartBtnSizeField.Text = "表示サイズ"
        '
        'T_BtnHeightTxt
        '
        Me.T_BtnHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.T_BtnHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.T_BtnHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_BtnHeightTxt.Name = "T_BtnHeightTxt"
        Me.T_BtnHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.T_BtnHeightTxt.TabIndex = 3
        Me.T_BtnHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'T_BtnWidthTxt
        '
        Me.T_BtnWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.T_BtnWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.T_BtnWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.T_BtnWidthTxt.Name = "T_BtnWidthTxt"
        Me.T_BtnWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.T_BtnWidthTxt.TabIndex = 1
        Me.T_BtnWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'T_BtnHeightLabel
        '
        Me.T_BtnHeightLabel.AutoSize = True
        Me.T_BtnHeightLabel.Location = New System.Drawing.Point(11, 43)
        Me.T_BtnHeightLabel.Name = "T_BtnHeightLabel"
        Me.T_BtnHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.T_BtnHeightLabel.TabIndex = 2
        Me.T_BtnHeightLabel.Text = "高さ："
        '
        'T_BtnWidthLabel
        '
        Me.T_BtnWidthLabel.AutoSize = True
        Me.T_BtnWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.T_BtnWidthLabel.Name = "T_BtnWidthLabel"
        Me.T_BtnWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.T_BtnWidthLabel.TabIndex = 0
        Me.T_BtnWidthLabel.Text = "横幅："
        '
        'StartBtnPosField
        '
        Me.StartBtnPosField.Controls.Add(Me.StartBtnLeftTxt)
        Me.StartBtnPosField.Controls.Add(Me.StartBtnTopTxt)
        Me.StartBtnPosField.Controls.Add(Me.StartBtnTopLabel)
        Me.StartBtnPosField.Controls.Add(Me.StartBtnLeftLabel)
        Me.StartBtnPosField.Location = New System.Drawing.Point(8, 64)
        Me.StartBtnPosField.Name = "StartBtnPosField"
        Me.StartBtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.StartBtnPosField.TabIndex = 6
        Me.StartBtnPosField.TabStop = False
        Me.StartBtnPosField.Text = "表示位置"
        '
        'StartBtnLeftTxt
        '
        Me.StartBtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.StartBtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.StartBtnLeftTxt.Name = "StartBtnLeftTxt"
        Me.StartBtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.StartBtnLeftTxt.TabIndex = 1
        '
        'StartBtnTopTxt
        '
        Me.StartBtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.StartBtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.StartBtnTopTxt.Name = "StartBtnTopTxt"
        Me.StartBtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.StartBtnTopTxt.TabIndex = 3
        '
        'StartBtnTopLabel
        '
        Me.StartBtnTopLabel.AutoSize = True
        Me.StartBtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.StartBtnTopLabel.Name = "StartBtnTopLabel"
        Me.StartBtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.StartBtnTopLabel.TabIndex = 2
        Me.StartBtnTopLabel.Text = "Y座標："
        '
        'StartBtnLeftLabel
        '
        Me.StartBtnLeftLabel.AutoSize = True
        Me.StartBtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.StartBtnLeftLabel.Name = "StartBtnLeftLabel"
        Me.StartBtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.StartBtnLeftLabel.TabIndex = 0
        Me.StartBtnLeftLabel.Text = "X座標："
        '
        'StartRolloverSetBtn
        '
        Me.StartRolloverSetBtn.Location = New System.Drawing.Point(191, 37)
        Me.StartRolloverSetBtn.Name = "StartRolloverSetBtn"
        Me.StartRolloverSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.StartRolloverSetBtn.TabIndex = 5
        Me.StartRolloverSetBtn.Text = "設定..."
        Me.StartRolloverSetBtn.UseVisualStyleBackColor = True
        '
        'StartRolloverTxt
        '
        Me.StartRolloverTxt.BackColor = System.Drawing.SystemColors.Window
        Me.StartRolloverTxt.Location = New System.Drawing.Point(91, 39)
        Me.StartRolloverTxt.Name = "StartRolloverTxt"
        Me.StartRolloverTxt.ReadOnly = True
        Me.StartRolloverTxt.Size = New System.Drawing.Size(94, 19)
        Me.StartRolloverTxt.TabIndex = 4
        '
        'StartRolloverLabel
        '
        Me.StartRolloverLabel.AutoSize = True
        Me.StartRolloverLabel.Location = New System.Drawing.Point(10, 42)
        Me.StartRolloverLabel.Name = "StartRolloverLabel"
        Me.StartRolloverLabel.Size = New System.Drawing.Size(79, 12)
        Me.StartRolloverLabel.TabIndex = 3
        Me.StartRolloverLabel.Text = "ロールオーバー："
        '
        'StartBtnImgSetBtn
        '
        Me.StartBtnImgSetBtn.Location = New System.Drawing.Point(191, 14)
        Me.StartBtnImgSetBtn.Name = "StartBtnImgSetBtn"
        Me.StartBtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.StartBtnImgSetBtn.TabIndex = 2
        Me.StartBtnImgSetBtn.Text = "設定..."
        Me.StartBtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'StartBtnImgTxt
        '
        Me.StartBtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.StartBtnImgTxt.Location = New System.Drawing.Point(91, 16)
        Me.StartBtnImgTxt.Name = "StartBtnImgTxt"
        Me.StartBtnImgTxt.ReadOnly = True
        Me.StartBtnImgTxt.Size = New System.Drawing.Size(94, 19)
        Me.StartBtnImgTxt.TabIndex = 1
        '
        'StartBtnImgLabel
        '
        Me.StartBtnImgLabel.AutoSize = True
        Me.StartBtnImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.StartBtnImgLabel.Name = "StartBtnImgLabel"
        Me.StartBtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.StartBtnImgLabel.TabIndex = 0
        Me.StartBtnImgLabel.Text = "ボタンイメージ："
        '
        'T_BasicInfoField
        '
        Me.T_BasicInfoField.Controls.Add(Me.PRImgSetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.PRImgTxt)
        Me.T_BasicInfoField.Controls.Add(Me.PRImgLabel)
        Me.T_BasicInfoField.Controls.Add(Me.T_OptionField)
        Me.T_BasicInfoField.Controls.Add(Me.TittleSESetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.TittleSETxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleSELabel)
        Me.T_BasicInfoField.Controls.Add(Me.TittleBGMSetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.TittleBGMTxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleBGMLabel)
        Me.T_BasicInfoField.Controls.Add(Me.TittleImgSetBtn)
        Me.T_BasicInfoField.Controls.Add(Me.TittleImgTxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleImgLabel)
        Me.T_BasicInfoField.Controls.Add(Me.T_DummyField1)
        Me.T_BasicInfoField.Controls.Add(Me.IconField)
        Me.T_BasicInfoField.Controls.Add(Me.TittleTxt)
        Me.T_BasicInfoField.Controls.Add(Me.TittleLabel)
        Me.T_BasicInfoField.Location = New System.Drawing.Point(9, 3)
        Me.T_BasicInfoField.Name = "T_BasicInfoField"
        Me.T_BasicInfoField.Size = New System.Drawing.Size(244, 376)
        Me.T_BasicInfoField.TabIndex = 0
        Me.T_BasicInfoField.TabStop = False
        Me.T_BasicInfoField.Text = "ゲーム基本情報"
        '
        'PRImgSetBtn
        '
        Me.PRImgSetBtn.Location = New System.Drawing.Point(191, 144)
        Me.PRImgSetBtn.Name = "PRImgSetBtn"
        Me.PRImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.PRImgSetBtn.TabIndex = 9
        Me.PRImgSetBtn.Text = "設定..."
        Me.PRImgSetBtn.UseVisualStyleBackColor = True
        '
        'PRImgTxt
        '
        Me.PRImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PRImgTxt.Location = New System.Drawing.Point(109, 147)
        Me.PRImgTxt.Name = "PRImgTxt"
        Me.PRImgTxt.ReadOnly = True
        Me.PRImgTxt.Size = New System.Drawing.Size(76, 19)
        Me.PRImgTxt.TabIndex = 8
        '
        'PRImgLabel
        '
        Me.PRImgLabel.AutoSize = True
        Me.PRImgLabel.Location = New System.Drawing.Point(10, 150)
        Me.PRImgLabel.Name = "PRImgLabel"
        Me.PRImgLabel.Size = New System.Drawing.Size(97, 12)
        Me.PRImgLabel.TabIndex = 7
        Me.PRImgLabel.Text = "タイトル表示前PR："
        '
        'T_OptionField
        '
        Me.T_OptionField.Controls.Add(Me.CharCountLabel2)
        Me.T_OptionField.Controls.Add(Me.CharCountCmb)
        Me.T_OptionField.Controls.Add(Me.CharCountLabel1)
        Me.T_OptionField.Controls.Add(Me.PlayModeField)
        Me.T_OptionField.Controls.Add(Me.T_OptCheck1)
        Me.T_OptionField.Location = New System.Drawing.Point(7, 226)
        Me.T_OptionField.Name = "T_OptionField"
        Me.T_OptionField.Size = New System.Drawing.Size(230, 143)
        Me.T_OptionField.TabIndex = 16
        Me.T_OptionField.TabStop = False
        Me.T_OptionField.Text = "オプション"
        '
        'CharCountLabel2
        '
        Me.CharCountLabel2.AutoSize = True
        Me.CharCountLabel2.Location = New System.Drawing.Point(121, 23)
        Me.CharCountLabel2.Name = "CharCountLabel2"
        Me.CharCountLabel2.Size = New System.Drawing.Size(17, 12)
        Me.CharCountLabel2.TabIndex = 2
        Me.CharCountLabel2.Text = "人"
        '
        'CharCountCmb
        '
        Me.CharCountCmb.FormattingEnabled = True
        Me.CharCountCmb.Items.AddRange(New Object() {"1", "2", "3"})
        Me.CharCountCmb.Location = New System.Drawing.Point(88, 20)
        Me.CharCountCmb.Name = "CharCountCmb"
        Me.CharCountCmb.Size = New System.Drawing.Size(28, 20)
        Me.CharCountCmb.TabIndex = 1
        '
        'CharCountLabel1
        '
        Me.CharCountLabel1.AutoSize = True
        Me.CharCountLabel1.Location = New System.Drawing.Point(11, 23)
        Me.CharCountLabel1.Name = "CharCountLabel1"
        Me.CharCountLabel1.Size = New System.Drawing.Size(75, 12)
        Me.CharCountLabel1.TabIndex = 0
        Me.CharCountLabel1.Text = "キャラクター数："
        '
        'PlayModeField
        '
        Me.PlayModeField.Controls.Add(Me.PlayMode2)
        Me.PlayModeField.Controls.Add(Me.PlayMode1)
        Me.PlayModeField.Location = New System.Drawing.Point(7, 46)
        Me.PlayModeField.Name = "PlayModeField"
        Me.PlayModeField.Size = New System.Drawing.Size(216, 66)
        Me.PlayModeField.TabIndex = 3
        Me.PlayModeField.TabStop = False
        Me.PlayModeField.Text = "プレイモード"
        '
        'PlayMode2
        '
        Me.PlayMode2.AutoSize = True
        Me.PlayMode2.Location = New System.Drawing.Point(11, 40)
        Me.PlayMode2.Name = "PlayMode2"
        Me.PlayMode2.Size = New System.Drawing.Size(93, 16)
        Me.PlayMode2.TabIndex = 1
        Me.PlayMode2.TabStop = True
        Me.PlayMode2.Text = "勝ち抜きモード"
        Me.PlayMode2.UseVisualStyleBackColor = True
        '
        'PlayMode1
        '
        Me.PlayMode1.AutoSize = True
        Me.PlayMode1.Location = New System.Drawing.Point(11, 18)
        Me.PlayMode1.Name = "PlayMode1"
        Me.PlayMode1.Size = New System.Drawing.Size(127, 16)
        Me.PlayMode1.TabIndex = 0
        Me.PlayMode1.TabStop = True
        Me.PlayMode1.Text = "キャラクター選択モード"
        Me.PlayMode1.UseVisualStyleBackColor = True
        '
        'T_OptCheck1
        '
        Me.T_OptCheck1.AutoSize = True
        Me.T_OptCheck1.Location = New System.Drawing.Point(13, 118)
        Me.T_OptCheck1.Name = "T_OptCheck1"
        Me.T_OptCheck1.Size = New System.Drawing.Size(214, 16)
        Me.T_OptCheck1.TabIndex = 4
        Me.T_OptCheck1.Text = "クリア後に無敵モード（おまけ）を設定する"
        Me.T_OptCheck1.UseVisualStyleBackColor = True
        '
        'TittleSESetBtn
        '
        Me.TittleSESetBtn.Location = New System.Drawing.Point(191, 195)
        Me.TittleSESetBtn.Name = "TittleSESetBtn"
        Me.TittleSESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TittleSESetBtn.TabIndex = 15
        Me.TittleSESetBtn.Text = "設定..."
        Me.TittleSESetBtn.UseVisualStyleBackColor = True
        '
        'TittleSETxt
        '
        Me.TittleSETxt.BackColor = System.Drawing.SystemColors.Window
        Me.TittleSETxt.Location = New System.Drawing.Point(109, 197)
        Me.TittleSETxt.Name = "TittleSETxt"
        Me.TittleSETxt.ReadOnly = True
        Me.TittleSETxt.Size = New System.Drawing.Size(76, 19)
        Me.TittleSETxt.TabIndex = 14
        '
        'TittleSELabel
        '
        Me.TittleSELabel.AutoSize = True
        Me.TittleSELabel.Location = New System.Drawing.Point(10, 200)
        Me.TittleSELabel.Name = "TittleSELabel"
        Me.TittleSELabel.Size = New System.Drawing.Size(89, 12)
        Me.TittleSELabel.TabIndex = 13
        Me.TittleSELabel.Text = "効果音（クリック）："
        '
        'TittleBGMSetBtn
        '
        Me.TittleBGMSetBtn.Location = New System.Drawing.Point(191, 170)
        Me.TittleBGMSetBtn.Name = "TittleBGMSetBtn"
        Me.TittleBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TittleBGMSetBtn.TabIndex = 12
        Me.TittleBGMSetBtn.Text = "設定..."
        Me.TittleBGMSetBtn.UseVisualStyleBackColor = True
        '
        'TittleBGMTxt
        '
        Me.TittleBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TittleBGMTxt.Location = New System.Drawing.Point(109, 172)
        Me.TittleBGMTxt.Name = "TittleBGMTxt"
        Me.TittleBGMTxt.ReadOnly = True
        Me.TittleBGMTxt.Size = New System.Drawing.Size(76, 19)
        Me.TittleBGMTxt.TabIndex = 11
        '
        'TittleBGMLabel
        '
        Me.TittleBGMLabel.AutoSize = True
        Me.TittleBGMLabel.Location = New System.Drawing.Point(10, 175)
        Me.TittleBGMLabel.Name = "TittleBGMLabel"
        Me.TittleBGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.TittleBGMLabel.TabIndex = 10
        Me.TittleBGMLabel.Text = "BGM："
        '
        'TittleImgSetBtn
        '
        Me.TittleImgSetBtn.Location = New System.Drawing.Point(191, 119)
        Me.TittleImgSetBtn.Name = "TittleImgSetBtn"
        Me.TittleImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.TittleImgSetBtn.TabIndex = 6
        Me.TittleImgSetBtn.Text = "設定..."
        Me.TittleImgSetBtn.UseVisualStyleBackColor = True
        '
        'TittleImgTxt
        '
        Me.TittleImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TittleImgTxt.Location = New System.Drawing.Point(109, 122)
        Me.TittleImgTxt.Name = "TittleImgTxt"
        Me.TittleImgTxt.ReadOnly = True
        Me.TittleImgTxt.Size = New System.Drawing.Size(76, 19)
        Me.TittleImgTxt.TabIndex = 5
        '
        'TittleImgLabel
        '
        Me.TittleImgLabel.AutoSize = True
        Me.TittleImgLabel.Location = New System.Drawing.Point(10, 125)
        Me.TittleImgLabel.Name = "TittleImgLabel"
        Me.TittleImgLabel.Size = New System.Drawing.Size(93, 12)
        Me.TittleImgLabel.TabIndex = 4
        Me.TittleImgLabel.Text = "タイトルグラフィック："
        '
        'T_DummyField1
        '
        Me.T_DummyField1.Location = New System.Drawing.Point(129, 56)
        Me.T_DummyField1.Name = "T_DummyField1"
        Me.T_DummyField1.Size = New System.Drawing.Size(109, 57)
        Me.T_DummyField1.TabIndex = 3
        Me.T_DummyField1.TabStop = False
        '
        'IconField
        '
        Me.IconField.Controls.Add(Me.IconPic)
        Me.IconField.Controls.Add(Me.IconSetBtn)
        Me.IconField.Location = New System.Drawing.Point(7, 56)
        Me.IconField.Name = "IconField"
        Me.IconField.Size = New System.Drawing.Size(116, 57)
        Me.IconField.TabIndex = 2
        Me.IconField.TabStop = False
        Me.IconField.Text = "アイコン"
        '
        'IconPic
        '
        Me.IconPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IconPic.Location = New System.Drawing.Point(21, 18)
        Me.IconPic.Name = "IconPic"
        Me.IconPic.Size = New System.Drawing.Size(32, 32)
        Me.IconPic.TabIndex = 9
        Me.IconPic.TabStop = False
        '
        'IconSetBtn
        '
        Me.IconSetBtn.Location = New System.Drawing.Point(59, 27)
        Me.IconSetBtn.Name = "IconSetBtn"
        Me.IconSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.IconSetBtn.TabIndex = 0
        Me.IconSetBtn.Text = "設定..."
        Me.IconSetBtn.UseVisualStyleBackColor = True
        '
        'TittleTxt
        '
        Me.TittleTxt.Location = New System.Drawing.Point(7, 31)
        Me.TittleTxt.Name = "TittleTxt"
        Me.TittleTxt.Size = New System.Drawing.Size(231, 19)
        Me.TittleTxt.TabIndex = 1
        '
        'TittleLabel
        '
        Me.TittleLabel.AutoSize = True
        Me.TittleLabel.Location = New System.Drawing.Point(14, 16)
        Me.TittleLabel.Name = "TittleLabel"
        Me.TittleLabel.Size = New System.Drawing.Size(58, 12)
        Me.TittleLabel.TabIndex = 0
        Me.TittleLabel.Text = "タイトル名："
        '
        'CharSelectFormPage
        '
        Me.CharSelectFormPage.Controls.Add(Me.CS_SplitContainer)
        Me.CharSelectFormPage.Location = New System.Drawing.Point(4, 22)
        Me.CharSelectFormPage.Name = "CharSelectFormPage"
        Me.CharSelectFormPage.Size = New System.Drawing.Size(796, 536)
        Me.CharSelectFormPage.TabIndex = 6
        Me.CharSelectFormPage.Text = "キャラクター選択画面"
        Me.CharSelectFormPage.UseVisualStyleBackColor = True
        '
        'CS_SplitContainer
        '
        Me.CS_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.CS_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.CS_SplitContainer.Name = "CS_SplitContainer"
        '
        'CS_SplitContainer.Panel1
        '
        Me.CS_SplitContainer.Panel1.Controls.Add(Me.CS_ImageField)
        '
        'CS_SplitContainer.Panel2
        '
        Me.CS_SplitContainer.Panel2.Controls.Add(Me.CS_PropertyField)
        Me.CS_SplitContainer.Size = New System.Drawing.Size(796, 536)
        Me.CS_SplitContainer.SplitterDistance = 506
        Me.CS_SplitContainer.TabIndex = 2
        '
        'CS_ImageField
        '
        Me.CS_ImageField.Controls.Add(Me.CS_ImgFieldPanel)
        Me.CS_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.CS_ImageField.Name = "CS_ImageField"
        Me.CS_ImageField.Size = New System.Drawing.Size(506, 536)
        Me.CS_ImageField.TabIndex = 0
        Me.CS_ImageField.TabStop = False
        Me.CS_ImageField.Text = "イメージ"
        '
        'CS_ImgFieldPanel
        '
        Me.CS_ImgFieldPanel.AutoScroll = True
        Me.CS_ImgFieldPanel.Controls.Add(Me.CS_ImagePanel)
        Me.CS_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.CS_ImgFieldPanel.Name = "CS_ImgFieldPanel"
        Me.CS_ImgFieldPanel.Size = New System.Drawing.Size(500, 518)
        Me.CS_ImgFieldPanel.TabIndex = 0
        '
        'CS_ImagePanel
        '
        Me.CS_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.CS_ImagePanel.Controls.Add(Me.CS_TempBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.CS_MsgWndPic)
        Me.CS_ImagePanel.Controls.Add(Me.CS_MsgWndBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.CS_FramePic)
        Me.CS_ImagePanel.Controls.Add(Me.DecidPic)
        Me.CS_ImagePanel.Controls.Add(Me.IntroPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char3Pic)
        Me.CS_ImagePanel.Controls.Add(Me.Char2Pic)
        Me.CS_ImagePanel.Controls.Add(Me.Char1Pic)
        Me.CS_ImagePanel.Controls.Add(Me.CharDecidPic)
        Me.CS_ImagePanel.Controls.Add(Me.CharIntroPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char3BtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char2BtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.Char1BtnPic)
        Me.CS_ImagePanel.Controls.Add(Me.CS_BgPic)
        Me.CS_ImagePanel.Controls.Add(Me.TempMsgWndBgPic)
        Me.CS_ImagePanel.Controls.Add(Me.TempCharBtnPic)
        Me.CS_ImagePanel.Location = New System.Drawing.Point(10, 6)
        Me.CS_ImagePanel.Name = "CS_ImagePanel"
        Me.CS_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.CS_ImagePanel.TabIndex = 0
        '
        'CS_TempBgPic
        '
        Me.CS_TempBgPic.BackColor = System.Drawing.Color.Transparent
        Me.CS_TempBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CS_TempBgPic.Location = New System.Drawing.Point(3, 3)
        Me.CS_TempBgPic.Name = "CS_TempBgPic"
        Me.CS_TempBgPic.Size = New System.Drawing.Size(30, 30)
        Me.CS_TempBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CS_TempBgPic.TabIndex = 142
        Me.CS_TempBgPic.TabStop = False
        Me.CS_TempBgPic.Visible = False
        '
        'CS_MsgWndPic
        '
        Me.CS_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.CS_MsgWndPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.CS_MsgWndPic.Location = New System.Drawing.Point(221, 368)
        Me.CS_MsgWndPic.Name = "CS_MsgWndPic"
        Me.CS_MsgWndPic.Size = New System.Drawing.Size(230, 100)
        Me.CS_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CS_MsgWndPic.TabIndex = 20
        Me.CS_MsgWndPic.TabStop = False
        '
        'CS_MsgWndBgPic
        '
        Me.CS_MsgWndBgPic.BackColor = System.Drawing.Color.Transparent
        Me.CS_MsgWndBgPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.CS_MsgWndBgPic.Location = New System.Drawing.Point(221, 368)
        Me.CS_MsgWndBgPic.Name = "CS_MsgWndBgPic"
        Me.CS_MsgWndBgPic.Size = New System.Drawing.Size(230, 100)
        Me.CS_MsgWndBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CS_MsgWndBgPic.TabIndex = 26
        Me.CS_MsgWndBgPic.TabStop = False
        '
        'CS_FramePic
        '
        Me.CS_FramePic.BackColor = System.Drawing.Color.Transparent
        Me.CS_FramePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CS_FramePic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.CS_FramePic.Location = New System.Drawing.Point(221, 368)
        Me.CS_FramePic.Name = "CS_FramePic"
        Me.CS_FramePic.Size = New System.Drawing.Size(230, 100)
        Me.CS_FramePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CS_FramePic.TabIndex = 27
        Me.CS_FramePic.TabStop = False
        Me.CS_FramePic.Visible = False
        '
        'DecidPic
        '
        Me.DecidPic.BackColor = System.Drawing.Color.Transparent
        Me.DecidPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DecidPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DecidPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.DecidPic.Location = New System.Drawing.Point(221, 45)
        Me.DecidPic.Name = "DecidPic"
        Me.DecidPic.Size = New System.Drawing.Size(230, 317)
        Me.DecidPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DecidPic.TabIndex = 141
        Me.DecidPic.TabStop = False
        Me.DecidPic.Visible = False
        '
        'IntroPic
        '
        Me.IntroPic.BackColor = System.Drawing.Color.Transparent
        Me.IntroPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IntroPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntroPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntroPic.Location = New System.Drawing.Point(221, 45)
        Me.IntroPic.Name = "IntroPic"
        Me.IntroPic.Size = New System.Drawing.Size(230, 317)
        Me.IntroPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IntroPic.TabIndex = 140
        Me.IntroPic.TabStop = False
        Me.IntroPic.Visible = False
        '
        'Char3Pic
        '
        Me.Char3Pic.BackColor = System.Drawing.Color.Transparent
        Me.Char3Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char3Pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char3Pic.Location = New System.Drawing.Point(35, 339)
        Me.Char3Pic.Name = "Char3Pic"
        Me.Char3Pic.Size = New System.Drawing.Size(160, 80)
        Me.Char3Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char3Pic.TabIndex = 139
        Me.Char3Pic.TabStop = False
        Me.Char3Pic.Tag = "2"
        Me.Char3Pic.Visible = False
        '
        'Char2Pic
        '
        Me.Char2Pic.BackColor = System.Drawing.Color.Transparent
        Me.Char2Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char2Pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char2Pic.Location = New System.Drawing.Point(35, 206)
        Me.Char2Pic.Name = "Char2Pic"
        Me.Char2Pic.Size = New System.Drawing.Size(160, 80)
        Me.Char2Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char2Pic.TabIndex = 138
        Me.Char2Pic.TabStop = False
        Me.Char2Pic.Tag = "1"
        Me.Char2Pic.Visible = False
        '
        'Char1Pic
        '
        Me.Char1Pic.BackColor = System.Drawing.Color.Transparent
        Me.Char1Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char1Pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char1Pic.Location = New System.Drawing.Point(35, 72)
        Me.Char1Pic.Name = "Char1Pic"
        Me.Char1Pic.Size = New System.Drawing.Size(160, 80)
    End Sub

End Class
