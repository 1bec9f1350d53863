Partial Class MainForm
	Inherits System.Windows.Forms.Form
	
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
		Me.MC_TempScissorsPic.TabStop = false
		Me.MC_TempScissorsPic.Tag = ""
		Me.MC_TempScissorsPic.Visible = false
		Me.MC_TempRockPic.BackColor = System.Drawing.Color.Transparent
		Me.MC_TempRockPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_TempRockPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.MC_TempRockPic.Location = New System.Drawing.Point(38, 304)
		Me.MC_TempRockPic.Name = "MC_TempRockPic"
		Me.MC_TempRockPic.Size = New System.Drawing.Size(55, 55)
		Me.MC_TempRockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_TempRockPic.TabIndex = 120
		Me.MC_TempRockPic.TabStop = false
		Me.MC_TempRockPic.Tag = ""
		Me.MC_TempRockPic.Visible = false
		Me.MC_MsgWndPic.BackColor = System.Drawing.Color.Transparent
		Me.MC_MsgWndPic.Location = New System.Drawing.Point(12, 383)
		Me.MC_MsgWndPic.Name = "MC_MsgWndPic"
		Me.MC_MsgWndPic.Size = New System.Drawing.Size(363, 85)
		Me.MC_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_MsgWndPic.TabIndex = 82
		Me.MC_MsgWndPic.TabStop = false
		Me.MC_FramePic.BackColor = System.Drawing.Color.Transparent
		Me.MC_FramePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_FramePic.Location = New System.Drawing.Point(12, 383)
		Me.MC_FramePic.Name = "MC_FramePic"
		Me.MC_FramePic.Size = New System.Drawing.Size(363, 85)
		Me.MC_FramePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_FramePic.TabIndex = 119
		Me.MC_FramePic.TabStop = false
		Me.MC_FramePic.Visible = false
		Me.MC_ComChoicePic.BackColor = System.Drawing.Color.Transparent
		Me.MC_ComChoicePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_ComChoicePic.Location = New System.Drawing.Point(383, 301)
		Me.MC_ComChoicePic.Name = "MC_ComChoicePic"
		Me.MC_ComChoicePic.Size = New System.Drawing.Size(70, 70)
		Me.MC_ComChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_ComChoicePic.TabIndex = 105
		Me.MC_ComChoicePic.TabStop = false
		Me.MC_PaperPic.BackColor = System.Drawing.Color.Transparent
		Me.MC_PaperPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PaperPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.MC_PaperPic.Location = New System.Drawing.Point(152, 316)
		Me.MC_PaperPic.Name = "MC_PaperPic"
		Me.MC_PaperPic.Size = New System.Drawing.Size(55, 55)
		Me.MC_PaperPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PaperPic.TabIndex = 101
		Me.MC_PaperPic.TabStop = false
		Me.MC_PaperPic.Tag = ""
		Me.MC_ScissorsPic.BackColor = System.Drawing.Color.Transparent
		Me.MC_ScissorsPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_ScissorsPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.MC_ScissorsPic.Location = New System.Drawing.Point(90, 316)
		Me.MC_ScissorsPic.Name = "MC_ScissorsPic"
		Me.MC_ScissorsPic.Size = New System.Drawing.Size(55, 55)
		Me.MC_ScissorsPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_ScissorsPic.TabIndex = 100
		Me.MC_ScissorsPic.TabStop = false
		Me.MC_ScissorsPic.Tag = ""
		Me.MC_CLifePic5.BackColor = System.Drawing.Color.Transparent
		Me.MC_CLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_CLifePic5.Location = New System.Drawing.Point(432, 254)
		Me.MC_CLifePic5.Name = "MC_CLifePic5"
		Me.MC_CLifePic5.Size = New System.Drawing.Size(36, 36)
		Me.MC_CLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_CLifePic5.TabIndex = 99
		Me.MC_CLifePic5.TabStop = false
		Me.MC_CLifePic5.Visible = false
		Me.MC_RockPic.BackColor = System.Drawing.Color.Transparent
		Me.MC_RockPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_RockPic.Cursor = System.Windows.Forms.Cursors.Default
		Me.MC_RockPic.Location = New System.Drawing.Point(28, 316)
		Me.MC_RockPic.Name = "MC_RockPic"
		Me.MC_RockPic.Size = New System.Drawing.Size(55, 55)
		Me.MC_RockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_RockPic.TabIndex = 98
		Me.MC_RockPic.TabStop = false
		Me.MC_RockPic.Tag = ""
		Me.MC_CLifePic4.BackColor = System.Drawing.Color.Transparent
		Me.MC_CLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_CLifePic4.Location = New System.Drawing.Point(432, 205)
		Me.MC_CLifePic4.Name = "MC_CLifePic4"
		Me.MC_CLifePic4.Size = New System.Drawing.Size(36, 36)
		Me.MC_CLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_CLifePic4.TabIndex = 97
		Me.MC_CLifePic4.TabStop = false
		Me.MC_CLifePic4.Visible = false
		Me.MC_CLifePic3.BackColor = System.Drawing.Color.Transparent
		Me.MC_CLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_CLifePic3.Location = New System.Drawing.Point(432, 156)
		Me.MC_CLifePic3.Name = "MC_CLifePic3"
		Me.MC_CLifePic3.Size = New System.Drawing.Size(36, 36)
		Me.MC_CLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_CLifePic3.TabIndex = 96
		Me.MC_CLifePic3.TabStop = false
		Me.MC_CLifePic3.Visible = false
		Me.MC_CLifePic2.BackColor = System.Drawing.Color.Transparent
		Me.MC_CLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_CLifePic2.Location = New System.Drawing.Point(432, 107)
		Me.MC_CLifePic2.Name = "MC_CLifePic2"
		Me.MC_CLifePic2.Size = New System.Drawing.Size(36, 36)
		Me.MC_CLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_CLifePic2.TabIndex = 95
		Me.MC_CLifePic2.TabStop = false
		Me.MC_CLifePic2.Visible = false
		Me.MC_CLifePic1.BackColor = System.Drawing.Color.Transparent
		Me.MC_CLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_CLifePic1.Location = New System.Drawing.Point(432, 58)
		Me.MC_CLifePic1.Name = "MC_CLifePic1"
		Me.MC_CLifePic1.Size = New System.Drawing.Size(36, 36)
		Me.MC_CLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_CLifePic1.TabIndex = 94
		Me.MC_CLifePic1.TabStop = false
		Me.MC_CLifePic1.Visible = false
		Me.MC_CLifePic0.BackColor = System.Drawing.Color.Transparent
		Me.MC_CLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_CLifePic0.Location = New System.Drawing.Point(432, 9)
		Me.MC_CLifePic0.Name = "MC_CLifePic0"
		Me.MC_CLifePic0.Size = New System.Drawing.Size(36, 36)
		Me.MC_CLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_CLifePic0.TabIndex = 93
		Me.MC_CLifePic0.TabStop = false
		Me.MC_CLifePic0.Visible = false
		Me.MC_PLifePic5.BackColor = System.Drawing.Color.Transparent
		Me.MC_PLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PLifePic5.Location = New System.Drawing.Point(12, 254)
		Me.MC_PLifePic5.Name = "MC_PLifePic5"
		Me.MC_PLifePic5.Size = New System.Drawing.Size(36, 36)
		Me.MC_PLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PLifePic5.TabIndex = 92
		Me.MC_PLifePic5.TabStop = false
		Me.MC_PLifePic5.Visible = false
		Me.MC_PLifePic4.BackColor = System.Drawing.Color.Transparent
		Me.MC_PLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PLifePic4.Location = New System.Drawing.Point(12, 205)
		Me.MC_PLifePic4.Name = "MC_PLifePic4"
		Me.MC_PLifePic4.Size = New System.Drawing.Size(36, 36)
		Me.MC_PLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PLifePic4.TabIndex = 91
		Me.MC_PLifePic4.TabStop = false
		Me.MC_PLifePic4.Visible = false
		Me.MC_PLifePic3.BackColor = System.Drawing.Color.Transparent
		Me.MC_PLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PLifePic3.Location = New System.Drawing.Point(12, 156)
		Me.MC_PLifePic3.Name = "MC_PLifePic3"
		Me.MC_PLifePic3.Size = New System.Drawing.Size(36, 36)
		Me.MC_PLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PLifePic3.TabIndex = 90
		Me.MC_PLifePic3.TabStop = false
		Me.MC_PLifePic3.Visible = false
		Me.MC_PLifePic2.BackColor = System.Drawing.Color.Transparent
		Me.MC_PLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PLifePic2.Location = New System.Drawing.Point(12, 107)
		Me.MC_PLifePic2.Name = "MC_PLifePic2"
		Me.MC_PLifePic2.Size = New System.Drawing.Size(36, 36)
		Me.MC_PLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PLifePic2.TabIndex = 89
		Me.MC_PLifePic2.TabStop = false
		Me.MC_PLifePic2.Visible = false
		Me.MC_PLifePic1.BackColor = System.Drawing.Color.Transparent
		Me.MC_PLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PLifePic1.Location = New System.Drawing.Point(12, 58)
		Me.MC_PLifePic1.Name = "MC_PLifePic1"
		Me.MC_PLifePic1.Size = New System.Drawing.Size(36, 36)
		Me.MC_PLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PLifePic1.TabIndex = 88
		Me.MC_PLifePic1.TabStop = false
		Me.MC_PLifePic1.Visible = false
		Me.MC_PLifePic0.BackColor = System.Drawing.Color.Transparent
		Me.MC_PLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_PLifePic0.Location = New System.Drawing.Point(12, 9)
		Me.MC_PLifePic0.Name = "MC_PLifePic0"
		Me.MC_PLifePic0.Size = New System.Drawing.Size(36, 36)
		Me.MC_PLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_PLifePic0.TabIndex = 87
		Me.MC_PLifePic0.TabStop = false
		Me.MC_PLifePic0.Visible = false
		Me.MC_FacePic.BackColor = System.Drawing.Color.Transparent
		Me.MC_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_FacePic.Location = New System.Drawing.Point(383, 383)
		Me.MC_FacePic.Name = "MC_FacePic"
		Me.MC_FacePic.Size = New System.Drawing.Size(85, 85)
		Me.MC_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_FacePic.TabIndex = 83
		Me.MC_FacePic.TabStop = false
		Me.MC_MainPic.BackColor = System.Drawing.Color.Transparent
		Me.MC_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.MC_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC_MainPic.Location = New System.Drawing.Point(0, 0)
		Me.MC_MainPic.Name = "MC_MainPic"
		Me.MC_MainPic.Size = New System.Drawing.Size(480, 480)
		Me.MC_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.MC_MainPic.TabIndex = 118
		Me.MC_MainPic.TabStop = false
		Me.MC_PropertyField.Controls.Add(Me.MC_PropertyPanel)
		Me.MC_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC_PropertyField.Location = New System.Drawing.Point(0, 0)
		Me.MC_PropertyField.Name = "MC_PropertyField"
		Me.MC_PropertyField.Size = New System.Drawing.Size(279, 510)
		Me.MC_PropertyField.TabIndex = 0
		Me.MC_PropertyField.TabStop = false
		Me.MC_PropertyField.Text = "プロパティ"
		Me.MC_PropertyPanel.AutoScroll = true
		Me.MC_PropertyPanel.Controls.Add(Me.LifeSettingField)
		Me.MC_PropertyPanel.Controls.Add(Me.MC_DummyField3)
		Me.MC_PropertyPanel.Controls.Add(Me.StandImgSizeField)
		Me.MC_PropertyPanel.Controls.Add(Me.MC_SEField)
		Me.MC_PropertyPanel.Controls.Add(Me.JankenImgField)
		Me.MC_PropertyPanel.Controls.Add(Me.MC_OptionField)
		Me.MC_PropertyPanel.Controls.Add(Me.MC_MsgWindowField)
		Me.MC_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC_PropertyPanel.Location = New System.Drawing.Point(3, 15)
		Me.MC_PropertyPanel.Name = "MC_PropertyPanel"
		Me.MC_PropertyPanel.Size = New System.Drawing.Size(273, 492)
		Me.MC_PropertyPanel.TabIndex = 0
		Me.LifeSettingField.Controls.Add(Me.LifeFontField)
		Me.LifeSettingField.Controls.Add(Me.LifeImgSizeField)
		Me.LifeSettingField.Controls.Add(Me.LifeOptCmb)
		Me.LifeSettingField.Controls.Add(Me.LifeOptLabel)
		Me.LifeSettingField.Location = New System.Drawing.Point(6, 540)
		Me.LifeSettingField.Name = "LifeSettingField"
		Me.LifeSettingField.Size = New System.Drawing.Size(244, 125)
		Me.LifeSettingField.TabIndex = 3
		Me.LifeSettingField.TabStop = false
		Me.LifeSettingField.Text = "ライフ設定"
		Me.LifeFontField.Controls.Add(Me.LifeFontStyle)
		Me.LifeFontField.Location = New System.Drawing.Point(115, 46)
		Me.LifeFontField.Name = "LifeFontField"
		Me.LifeFontField.Size = New System.Drawing.Size(122, 73)
		Me.LifeFontField.TabIndex = 3
		Me.LifeFontField.TabStop = false
		Me.LifeFontField.Text = "フォント"
		Me.LifeFontStyle.Controls.Add(Me.LifeFontStyleCmb)
		Me.LifeFontStyle.Location = New System.Drawing.Point(7, 18)
		Me.LifeFontStyle.Name = "LifeFontStyle"
		Me.LifeFontStyle.Size = New System.Drawing.Size(108, 49)
		Me.LifeFontStyle.TabIndex = 0
		Me.LifeFontStyle.TabStop = false
		Me.LifeFontStyle.Text = "文字スタイル"
		Me.LifeFontStyleCmb.FormattingEnabled = true
		Me.LifeFontStyleCmb.Items.AddRange(New Object() {"太字", "太字＋斜体"})
		Me.LifeFontStyleCmb.Location = New System.Drawing.Point(9, 18)
		Me.LifeFontStyleCmb.Name = "LifeFontStyleCmb"
		Me.LifeFontStyleCmb.Size = New System.Drawing.Size(88, 20)
		Me.LifeFontStyleCmb.TabIndex = 0
		Me.LifeImgSizeField.Controls.Add(Me.LargeLabel)
		Me.LifeImgSizeField.Controls.Add(Me.SmallLabel)
		Me.LifeImgSizeField.Controls.Add(Me.LifeImgSizeControl)
		Me.LifeImgSizeField.Location = New System.Drawing.Point(7, 46)
		Me.LifeImgSizeField.Name = "LifeImgSizeField"
		Me.LifeImgSizeField.Size = New System.Drawing.Size(102, 74)
		Me.LifeImgSizeField.TabIndex = 2
		Me.LifeImgSizeField.TabStop = false
		Me.LifeImgSizeField.Text = "イメージサイズ"
		Me.LargeLabel.AutoSize = true
		Me.LargeLabel.BackColor = System.Drawing.Color.Transparent
		Me.LargeLabel.Location = New System.Drawing.Point(77, 40)
		Me.LargeLabel.Name = "LargeLabel"
		Me.LargeLabel.Size = New System.Drawing.Size(17, 12)
		Me.LargeLabel.TabIndex = 2
		Me.LargeLabel.Text = "大"
		Me.SmallLabel.AutoSize = true
		Me.SmallLabel.BackColor = System.Drawing.Color.Transparent
		Me.SmallLabel.Location = New System.Drawing.Point(12, 40)
		Me.SmallLabel.Name = "SmallLabel"
		Me.SmallLabel.Size = New System.Drawing.Size(17, 12)
		Me.SmallLabel.TabIndex = 1
		Me.SmallLabel.Text = "小"
		Me.LifeImgSizeControl.BackColor = System.Drawing.Color.White
		Me.LifeImgSizeControl.LargeChange = 1
		Me.LifeImgSizeControl.Location = New System.Drawing.Point(16, 18)
		Me.LifeImgSizeControl.Maximum = 3
		Me.LifeImgSizeControl.Name = "LifeImgSizeControl"
		Me.LifeImgSizeControl.Size = New System.Drawing.Size(71, 45)
		Me.LifeImgSizeControl.TabIndex = 0
		Me.LifeImgSizeControl.Value = 3
		Me.LifeOptCmb.FormattingEnabled = true
		Me.LifeOptCmb.Items.AddRange(New Object() {"ライフ数をテキスト表示", "ライフを画像で表示"})
		Me.LifeOptCmb.Location = New System.Drawing.Point(76, 18)
		Me.LifeOptCmb.Name = "LifeOptCmb"
		Me.LifeOptCmb.Size = New System.Drawing.Size(154, 20)
		Me.LifeOptCmb.TabIndex = 1
		Me.LifeOptLabel.AutoSize = true
		Me.LifeOptLabel.Location = New System.Drawing.Point(10, 21)
		Me.LifeOptLabel.Name = "LifeOptLabel"
		Me.LifeOptLabel.Size = New System.Drawing.Size(60, 12)
		Me.LifeOptLabel.TabIndex = 0
		Me.LifeOptLabel.Text = "ライフ表示："
		Me.MC_DummyField3.Location = New System.Drawing.Point(202, 671)
		Me.MC_DummyField3.Name = "MC_DummyField3"
		Me.MC_DummyField3.Size = New System.Drawing.Size(48, 47)
		Me.MC_DummyField3.TabIndex = 5
		Me.MC_DummyField3.TabStop = false
		Me.StandImgSizeField.Controls.Add(Me.StandImgHeightTxt)
		Me.StandImgSizeField.Controls.Add(Me.StandImgWidthTxt)
		Me.StandImgSizeField.Controls.Add(Me.StandImgHeightLabel)
		Me.StandImgSizeField.Controls.Add(Me.StandImgWidthLabel)
		Me.StandImgSizeField.Location = New System.Drawing.Point(6, 671)
		Me.StandImgSizeField.Name = "StandImgSizeField"
		Me.StandImgSizeField.Size = New System.Drawing.Size(190, 47)
		Me.StandImgSizeField.TabIndex = 4
		Me.StandImgSizeField.TabStop = false
		Me.StandImgSizeField.Text = "立ち絵サイズ"
		Me.StandImgHeightTxt.Location = New System.Drawing.Point(133, 19)
		Me.StandImgHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
		Me.StandImgHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.StandImgHeightTxt.Name = "StandImgHeightTxt"
		Me.StandImgHeightTxt.Size = New System.Drawing.Size(48, 19)
		Me.StandImgHeightTxt.TabIndex = 3
		Me.StandImgHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.StandImgWidthTxt.Location = New System.Drawing.Point(44, 18)
		Me.StandImgWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
		Me.StandImgWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.StandImgWidthTxt.Name = "StandImgWidthTxt"
		Me.StandImgWidthTxt.Size = New System.Drawing.Size(48, 19)
		Me.StandImgWidthTxt.TabIndex = 1
		Me.StandImgWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.StandImgHeightLabel.AutoSize = true
		Me.StandImgHeightLabel.Location = New System.Drawing.Point(100, 21)
		Me.StandImgHeightLabel.Name = "StandImgHeightLabel"
		Me.StandImgHeightLabel.Size = New System.Drawing.Size(31, 12)
		Me.StandImgHeightLabel.TabIndex = 2
		Me.StandImgHeightLabel.Text = "高さ："
		Me.StandImgWidthLabel.AutoSize = true
		Me.StandImgWidthLabel.Location = New System.Drawing.Point(8, 21)
		Me.StandImgWidthLabel.Name = "StandImgWidthLabel"
		Me.StandImgWidthLabel.Size = New System.Drawing.Size(35, 12)
		Me.StandImgWidthLabel.TabIndex = 0
		Me.StandImgWidthLabel.Text = "横幅："
		Me.MC_SEField.Controls.Add(Me.ClickSESetBtn)
		Me.MC_SEField.Controls.Add(Me.ClickSETxt)
		Me.MC_SEField.Controls.Add(Me.ClickSE2Label)
		Me.MC_SEField.Controls.Add(Me.ChoiceSESetBtn)
		Me.MC_SEField.Controls.Add(Me.ChoiceSETxt)
		Me.MC_SEField.Controls.Add(Me.ClickSE1Label)
		Me.MC_SEField.Location = New System.Drawing.Point(6, 724)
		Me.MC_SEField.Name = "MC_SEField"
		Me.MC_SEField.Size = New System.Drawing.Size(244, 70)
		Me.MC_SEField.TabIndex = 6
		Me.MC_SEField.TabStop = false
		Me.MC_SEField.Text = "効果音"
		Me.ClickSESetBtn.Location = New System.Drawing.Point(189, 39)
		Me.ClickSESetBtn.Name = "ClickSESetBtn"
		Me.ClickSESetBtn.Size = New System.Drawing.Size(47, 23)
		Me.ClickSESetBtn.TabIndex = 5
		Me.ClickSESetBtn.Text = "設定..."
		Me.ClickSESetBtn.UseVisualStyleBackColor = true
		Me.ClickSETxt.BackColor = System.Drawing.SystemColors.Window
		Me.ClickSETxt.Location = New System.Drawing.Point(113, 41)
		Me.ClickSETxt.Name = "ClickSETxt"
		Me.ClickSETxt.ReadOnly = true
		Me.ClickSETxt.Size = New System.Drawing.Size(70, 19)
		Me.ClickSETxt.TabIndex = 4
		Me.ClickSE2Label.AutoSize = true
		Me.ClickSE2Label.Location = New System.Drawing.Point(10, 44)
		Me.ClickSE2Label.Name = "ClickSE2Label"
		Me.ClickSE2Label.Size = New System.Drawing.Size(89, 12)
		Me.ClickSE2Label.TabIndex = 3
		Me.ClickSE2Label.Text = "選択肢クリック音："
		Me.ChoiceSESetBtn.Location = New System.Drawing.Point(189, 14)
		Me.ChoiceSESetBtn.Name = "ChoiceSESetBtn"
		Me.ChoiceSESetBtn.Size = New System.Drawing.Size(47, 23)
		Me.ChoiceSESetBtn.TabIndex = 2
		Me.ChoiceSESetBtn.Text = "設定..."
		Me.ChoiceSESetBtn.UseVisualStyleBackColor = true
		Me.ChoiceSETxt.BackColor = System.Drawing.SystemColors.Window
		Me.ChoiceSETxt.Location = New System.Drawing.Point(113, 16)
		Me.ChoiceSETxt.Name = "ChoiceSETxt"
		Me.ChoiceSETxt.ReadOnly = true
		Me.ChoiceSETxt.Size = New System.Drawing.Size(70, 19)
		Me.ChoiceSETxt.TabIndex = 1
		Me.ClickSE1Label.AutoSize = true
		Me.ClickSE1Label.Location = New System.Drawing.Point(10, 21)
		Me.ClickSE1Label.Name = "ClickSE1Label"
		Me.ClickSE1Label.Size = New System.Drawing.Size(92, 12)
		Me.ClickSE1Label.TabIndex = 0
		Me.ClickSE1Label.Text = "ジャンケン選択音："
		Me.JankenImgField.Controls.Add(Me.PaperImgSetBtn)
		Me.JankenImgField.Controls.Add(Me.PaperImgTxt)
		Me.JankenImgField.Controls.Add(Me.PaperLabel)
		Me.JankenImgField.Controls.Add(Me.ScissorsImgSetBtn)
		Me.JankenImgField.Controls.Add(Me.ScissorsImgTxt)
		Me.JankenImgField.Controls.Add(Me.ScissorsLabel)
		Me.JankenImgField.Controls.Add(Me.RockImgSetBtn)
		Me.JankenImgField.Controls.Add(Me.RockImgTxt)
		Me.JankenImgField.Controls.Add(Me.RockLabel)
		Me.JankenImgField.Location = New System.Drawing.Point(6, 137)
		Me.JankenImgField.Name = "JankenImgField"
		Me.JankenImgField.Size = New System.Drawing.Size(244, 92)
		Me.JankenImgField.TabIndex = 1
		Me.JankenImgField.TabStop = false
		Me.JankenImgField.Text = "ジャンケンイメージ"
		Me.PaperImgSetBtn.Location = New System.Drawing.Point(183, 64)
		Me.PaperImgSetBtn.Name = "PaperImgSetBtn"
		Me.PaperImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.PaperImgSetBtn.TabIndex = 8
		Me.PaperImgSetBtn.Text = "設定..."
		Me.PaperImgSetBtn.UseVisualStyleBackColor = true
		Me.PaperImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.PaperImgTxt.Location = New System.Drawing.Point(56, 65)
		Me.PaperImgTxt.Name = "PaperImgTxt"
		Me.PaperImgTxt.ReadOnly = true
		Me.PaperImgTxt.Size = New System.Drawing.Size(121, 19)
		Me.PaperImgTxt.TabIndex = 7
		Me.PaperLabel.AutoSize = true
		Me.PaperLabel.Location = New System.Drawing.Point(14, 68)
		Me.PaperLabel.Name = "PaperLabel"
		Me.PaperLabel.Size = New System.Drawing.Size(31, 12)
		Me.PaperLabel.TabIndex = 6
		Me.PaperLabel.Text = "パー："
		Me.ScissorsImgSetBtn.Location = New System.Drawing.Point(183, 38)
		Me.ScissorsImgSetBtn.Name = "ScissorsImgSetBtn"
		Me.ScissorsImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.ScissorsImgSetBtn.TabIndex = 5
		Me.ScissorsImgSetBtn.Text = "設定..."
		Me.ScissorsImgSetBtn.UseVisualStyleBackColor = true
		Me.ScissorsImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.ScissorsImgTxt.Location = New System.Drawing.Point(56, 40)
		Me.ScissorsImgTxt.Name = "ScissorsImgTxt"
		Me.ScissorsImgTxt.ReadOnly = true
		Me.ScissorsImgTxt.Size = New System.Drawing.Size(120, 19)
		Me.ScissorsImgTxt.TabIndex = 4
		Me.ScissorsLabel.AutoSize = true
		Me.ScissorsLabel.Location = New System.Drawing.Point(14, 43)
		Me.ScissorsLabel.Name = "ScissorsLabel"
		Me.ScissorsLabel.Size = New System.Drawing.Size(36, 12)
		Me.ScissorsLabel.TabIndex = 3
		Me.ScissorsLabel.Text = "チョキ："
		Me.RockImgSetBtn.Location = New System.Drawing.Point(183, 12)
		Me.RockImgSetBtn.Name = "RockImgSetBtn"
		Me.RockImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.RockImgSetBtn.TabIndex = 2
		Me.RockImgSetBtn.Text = "設定..."
		Me.RockImgSetBtn.UseVisualStyleBackColor = true
		Me.RockImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.RockImgTxt.Location = New System.Drawing.Point(56, 17)
		Me.RockImgTxt.Name = "RockImgTxt"
		Me.RockImgTxt.ReadOnly = true
		Me.RockImgTxt.Size = New System.Drawing.Size(120, 19)
		Me.RockImgTxt.TabIndex = 1
		Me.RockLabel.AutoSize = true
		Me.RockLabel.Location = New System.Drawing.Point(14, 19)
		Me.RockLabel.Name = "RockLabel"
		Me.RockLabel.Size = New System.Drawing.Size(30, 12)
		Me.RockLabel.TabIndex = 0
		Me.RockLabel.Text = "グー："
		Me.MC_OptionField.Controls.Add(Me.MC_OptLabel)
		Me.MC_OptionField.Controls.Add(Me.MC_OptCheck4)
		Me.MC_OptionField.Controls.Add(Me.MC_OptCheck3)
		Me.MC_OptionField.Controls.Add(Me.MC_OptCheck2)
		Me.MC_OptionField.Controls.Add(Me.MC_OptCheck1)
		Me.MC_OptionField.Location = New System.Drawing.Point(6, 3)
		Me.MC_OptionField.Name = "MC_OptionField"
		Me.MC_OptionField.Size = New System.Drawing.Size(244, 128)
		Me.MC_OptionField.TabIndex = 0
		Me.MC_OptionField.TabStop = false
		Me.MC_OptionField.Text = "オプション"
		Me.MC_OptLabel.AutoSize = true
		Me.MC_OptLabel.Location = New System.Drawing.Point(30, 105)
		Me.MC_OptLabel.Name = "MC_OptLabel"
		Me.MC_OptLabel.Size = New System.Drawing.Size(187, 12)
		Me.MC_OptLabel.TabIndex = 4
		Me.MC_OptLabel.Text = "（ゲーム間イベント（Event1～10）のみ）"
		Me.MC_OptCheck4.AutoSize = true
		Me.MC_OptCheck4.Location = New System.Drawing.Point(8, 84)
		Me.MC_OptCheck4.Name = "MC_OptCheck4"
		Me.MC_OptCheck4.Size = New System.Drawing.Size(217, 16)
		Me.MC_OptCheck4.TabIndex = 3
		Me.MC_OptCheck4.Text = "イベント終了時の画像をメインに設定する"
		Me.MC_OptCheck4.UseVisualStyleBackColor = true
		Me.MC_OptCheck3.AutoSize = true
		Me.MC_OptCheck3.Location = New System.Drawing.Point(8, 62)
		Me.MC_OptCheck3.Name = "MC_OptCheck3"
		Me.MC_OptCheck3.Size = New System.Drawing.Size(215, 16)
		Me.MC_OptCheck3.TabIndex = 2
		Me.MC_OptCheck3.Text = "イベント発生時にライフ等を非表示にする"
		Me.MC_OptCheck3.UseVisualStyleBackColor = true
		Me.MC_OptCheck2.AutoSize = true
		Me.MC_OptCheck2.Location = New System.Drawing.Point(8, 40)
		Me.MC_OptCheck2.Name = "MC_OptCheck2"
		Me.MC_OptCheck2.Size = New System.Drawing.Size(189, 16)
		Me.MC_OptCheck2.TabIndex = 1
		Me.MC_OptCheck2.Text = "イベント発生時にBGMを切り替える"
		Me.MC_OptCheck2.UseVisualStyleBackColor = true
		Me.MC_OptCheck1.AutoSize = true
		Me.MC_OptCheck1.Location = New System.Drawing.Point(8, 18)
		Me.MC_OptCheck1.Name = "MC_OptCheck1"
		Me.MC_OptCheck1.Size = New System.Drawing.Size(154, 16)
		Me.MC_OptCheck1.TabIndex = 0
		Me.MC_OptCheck1.Text = "フェイス画像を非表示にする"
		Me.MC_OptCheck1.UseVisualStyleBackColor = true
		Me.MC_MsgWindowField.Controls.Add(Me.MC_DummyField2)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_DummyField1)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_RectColorField)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_FontField)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_MsgWndBGColorField)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_FrameImgSetBtn)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_FrameImgTxt)
		Me.MC_MsgWindowField.Controls.Add(Me.MC_FrameImgLabe)
		Me.MC_MsgWindowField.Location = New System.Drawing.Point(6, 235)
		Me.MC_MsgWindowField.Name = "MC_MsgWindowField"
		Me.MC_MsgWindowField.Size = New System.Drawing.Size(244, 299)
		Me.MC_MsgWindowField.TabIndex = 2
		Me.MC_MsgWindowField.TabStop = false
		Me.MC_MsgWindowField.Text = "メッセージウィンドウ"
		Me.MC_DummyField2.Location = New System.Drawing.Point(152, 246)
		Me.MC_DummyField2.Name = "MC_DummyField2"
		Me.MC_DummyField2.Size = New System.Drawing.Size(85, 47)
		Me.MC_DummyField2.TabIndex = 7
		Me.MC_DummyField2.TabStop = false
		Me.MC_DummyField1.Location = New System.Drawing.Point(190, 41)
		Me.MC_DummyField1.Name = "MC_DummyField1"
		Me.MC_DummyField1.Size = New System.Drawing.Size(47, 65)
		Me.MC_DummyField1.TabIndex = 4
		Me.MC_DummyField1.TabStop = false
		Me.MC_RectColorField.Controls.Add(Me.MC_RectColorSetBtn)
		Me.MC_RectColorField.Controls.Add(Me.MC_RectColorLabel)
		Me.MC_RectColorField.Location = New System.Drawing.Point(7, 246)
		Me.MC_RectColorField.Name = "MC_RectColorField"
		Me.MC_RectColorField.Size = New System.Drawing.Size(139, 47)
		Me.MC_RectColorField.TabIndex = 6
		Me.MC_RectColorField.TabStop = false
		Me.MC_RectColorField.Text = "選択肢文字列の周辺色"
		Me.MC_RectColorSetBtn.Location = New System.Drawing.Point(68, 16)
		Me.MC_RectColorSetBtn.Name = "MC_RectColorSetBtn"
		Me.MC_RectColorSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC_RectColorSetBtn.TabIndex = 1
		Me.MC_RectColorSetBtn.Text = "変更..."
		Me.MC_RectColorSetBtn.UseVisualStyleBackColor = true
		Me.MC_RectColorLabel.BackColor = System.Drawing.Color.Transparent
		Me.MC_RectColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.MC_RectColorLabel.Location = New System.Drawing.Point(12, 20)
		Me.MC_RectColorLabel.Name = "MC_RectColorLabel"
		Me.MC_RectColorLabel.Size = New System.Drawing.Size(50, 16)
		Me.MC_RectColorLabel.TabIndex = 0
		Me.MC_FontField.Controls.Add(Me.MC_ShadowOptCheck)
		Me.MC_FontField.Controls.Add(Me.MC_ShadowColorField)
		Me.MC_FontField.Controls.Add(Me.MC_FontStyleField)
		Me.MC_FontField.Controls.Add(Me.MC_FontColorField)
		Me.MC_FontField.Location = New System.Drawing.Point(7, 112)
		Me.MC_FontField.Name = "MC_FontField"
		Me.MC_FontField.Size = New System.Drawing.Size(230, 128)
		Me.MC_FontField.TabIndex = 5
		Me.MC_FontField.TabStop = false
		Me.MC_FontField.Text = "フォント"
		Me.MC_ShadowOptCheck.AutoSize = true
		Me.MC_ShadowOptCheck.Location = New System.Drawing.Point(138, 82)
		Me.MC_ShadowOptCheck.Name = "MC_ShadowOptCheck"
		Me.MC_ShadowOptCheck.Size = New System.Drawing.Size(84, 16)
		Me.MC_ShadowOptCheck.TabIndex = 3
		Me.MC_ShadowOptCheck.Text = "影文字設定"
		Me.MC_ShadowOptCheck.UseVisualStyleBackColor = true
		Me.MC_ShadowColorField.Controls.Add(Me.MC_ShadowColorSetBtn)
		Me.MC_ShadowColorField.Controls.Add(Me.MC_ShadowColorLabel)
		Me.MC_ShadowColorField.Location = New System.Drawing.Point(7, 73)
		Me.MC_ShadowColorField.Name = "MC_ShadowColorField"
		Me.MC_ShadowColorField.Size = New System.Drawing.Size(125, 49)
		Me.MC_ShadowColorField.TabIndex = 2
		Me.MC_ShadowColorField.TabStop = false
		Me.MC_ShadowColorField.Text = "影文字色"
		Me.MC_ShadowColorSetBtn.Location = New System.Drawing.Point(68, 16)
		Me.MC_ShadowColorSetBtn.Name = "MC_ShadowColorSetBtn"
		Me.MC_ShadowColorSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC_ShadowColorSetBtn.TabIndex = 1
		Me.MC_ShadowColorSetBtn.Text = "変更..."
		Me.MC_ShadowColorSetBtn.UseVisualStyleBackColor = true
		Me.MC_ShadowColorLabel.BackColor = System.Drawing.Color.Transparent
		Me.MC_ShadowColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.MC_ShadowColorLabel.Location = New System.Drawing.Point(12, 20)
		Me.MC_ShadowColorLabel.Name = "MC_ShadowColorLabel"
		Me.MC_ShadowColorLabel.Size = New System.Drawing.Size(50, 16)
		Me.MC_ShadowColorLabel.TabIndex = 0
		Me.MC_FontStyleField.Controls.Add(Me.MC_FontStyleCmb)
		Me.MC_FontStyleField.Location = New System.Drawing.Point(138, 18)
		Me.MC_FontStyleField.Name = "MC_FontStyleField"
		Me.MC_FontStyleField.Size = New System.Drawing.Size(85, 49)
		Me.MC_FontStyleField.TabIndex = 1
		Me.MC_FontStyleField.TabStop = false
		Me.MC_FontStyleField.Text = "文字スタイル"
		Me.MC_FontStyleCmb.FormattingEnabled = true
		Me.MC_FontStyleCmb.Items.AddRange(New Object() {"標準", "太字"})
		Me.MC_FontStyleCmb.Location = New System.Drawing.Point(9, 18)
		Me.MC_FontStyleCmb.Name = "MC_FontStyleCmb"
		Me.MC_FontStyleCmb.Size = New System.Drawing.Size(65, 20)
		Me.MC_FontStyleCmb.TabIndex = 0
		Me.MC_FontColorField.Controls.Add(Me.MC_FontColorSetBtn)
		Me.MC_FontColorField.Controls.Add(Me.MC_FontColorLabel)
		Me.MC_FontColorField.Location = New System.Drawing.Point(7, 18)
		Me.MC_FontColorField.Name = "MC_FontColorField"
		Me.MC_FontColorField.Size = New System.Drawing.Size(125, 49)
		Me.MC_FontColorField.TabIndex = 0
		Me.MC_FontColorField.TabStop = false
		Me.MC_FontColorField.Text = "文字色"
		Me.MC_FontColorSetBtn.Location = New System.Drawing.Point(68, 16)
		Me.MC_FontColorSetBtn.Name = "MC_FontColorSetBtn"
		Me.MC_FontColorSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC_FontColorSetBtn.TabIndex = 1
		Me.MC_FontColorSetBtn.Text = "変更..."
		Me.MC_FontColorSetBtn.UseVisualStyleBackColor = true
		Me.MC_FontColorLabel.BackColor = System.Drawing.Color.Transparent
		Me.MC_FontColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.MC_FontColorLabel.Location = New System.Drawing.Point(12, 20)
		Me.MC_FontColorLabel.Name = "MC_FontColorLabel"
		Me.MC_FontColorLabel.Size = New System.Drawing.Size(50, 16)
		Me.MC_FontColorLabel.TabIndex = 0
		Me.MC_MsgWndBGColorField.Controls.Add(Me.MC_BgOptCheck)
		Me.MC_MsgWndBGColorField.Controls.Add(Me.MC_MsgWndBGColorSetBtn)
		Me.MC_MsgWndBGColorField.Controls.Add(Me.MC_MsgWndBGColorTransparentSetBtn)
		Me.MC_MsgWndBGColorField.Controls.Add(Me.MC_MsgWndBGColorLabel)
		Me.MC_MsgWndBGColorField.Location = New System.Drawing.Point(7, 41)
		Me.MC_MsgWndBGColorField.Name = "MC_MsgWndBGColorField"
		Me.MC_MsgWndBGColorField.Size = New System.Drawing.Size(177, 65)
		Me.MC_MsgWndBGColorField.TabIndex = 3
		Me.MC_MsgWndBGColorField.TabStop = false
		Me.MC_MsgWndBGColorField.Text = "背景色"
		Me.MC_BgOptCheck.AutoSize = true
		Me.MC_BgOptCheck.Location = New System.Drawing.Point(22, 42)
		Me.MC_BgOptCheck.Name = "MC_BgOptCheck"
		Me.MC_BgOptCheck.Size = New System.Drawing.Size(113, 16)
		Me.MC_BgOptCheck.TabIndex = 3
		Me.MC_BgOptCheck.Text = "半透明で表示する"
		Me.MC_BgOptCheck.UseVisualStyleBackColor = true
		Me.MC_MsgWndBGColorSetBtn.Location = New System.Drawing.Point(68, 13)
		Me.MC_MsgWndBGColorSetBtn.Name = "MC_MsgWndBGColorSetBtn"
		Me.MC_MsgWndBGColorSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC_MsgWndBGColorSetBtn.TabIndex = 1
		Me.MC_MsgWndBGColorSetBtn.Text = "変更..."
		Me.MC_MsgWndBGColorSetBtn.UseVisualStyleBackColor = true
		Me.MC_MsgWndBGColorTransparentSetBtn.Location = New System.Drawing.Point(118, 13)
		Me.MC_MsgWndBGColorTransparentSetBtn.Name = "MC_MsgWndBGColorTransparentSetBtn"
		Me.MC_MsgWndBGColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
		Me.MC_MsgWndBGColorTransparentSetBtn.TabIndex = 2
		Me.MC_MsgWndBGColorTransparentSetBtn.Text = "透過色"
		Me.MC_MsgWndBGColorTransparentSetBtn.UseVisualStyleBackColor = true
		Me.MC_MsgWndBGColorLabel.BackColor = System.Drawing.Color.Transparent
		Me.MC_MsgWndBGColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.MC_MsgWndBGColorLabel.Location = New System.Drawing.Point(12, 17)
		Me.MC_MsgWndBGColorLabel.Name = "MC_MsgWndBGColorLabel"
		Me.MC_MsgWndBGColorLabel.Size = New System.Drawing.Size(50, 16)
		Me.MC_MsgWndBGColorLabel.TabIndex = 0
		Me.MC_FrameImgSetBtn.Location = New System.Drawing.Point(183, 14)
		Me.MC_FrameImgSetBtn.Name = "MC_FrameImgSetBtn"
		Me.MC_FrameImgSetBtn.Size = New System.Drawing.Size(47, 23)
		Me.MC_FrameImgSetBtn.TabIndex = 2
		Me.MC_FrameImgSetBtn.Text = "設定..."
		Me.MC_FrameImgSetBtn.UseVisualStyleBackColor = true
		Me.MC_FrameImgTxt.BackColor = System.Drawing.SystemColors.Window
		Me.MC_FrameImgTxt.Location = New System.Drawing.Point(97, 16)
		Me.MC_FrameImgTxt.Name = "MC_FrameImgTxt"
		Me.MC_FrameImgTxt.ReadOnly = true
		Me.MC_FrameImgTxt.Size = New System.Drawing.Size(80, 19)
		Me.MC_FrameImgTxt.TabIndex = 1
		Me.MC_FrameImgLabe.AutoSize = true
		Me.MC_FrameImgLabe.Location = New System.Drawing.Point(10, 19)
		Me.MC_FrameImgLabe.Name = "MC_FrameImgLabe"
		Me.MC_FrameImgLabe.Size = New System.Drawing.Size(85, 12)
		Me.MC_FrameImgLabe.TabIndex = 0
		Me.MC_FrameImgLabe.Text = "フレームイメージ："
		Me.MF_Char1Page.Controls.Add(Me.MC1_SplitContainer)
		Me.MF_Char1Page.Location = New System.Drawing.Point(4, 22)
		Me.MF_Char1Page.Name = "MF_Char1Page"
		Me.MF_Char1Page.Size = New System.Drawing.Size(788, 510)
		Me.MF_Char1Page.TabIndex = 4
		Me.MF_Char1Page.Text = "キャラクター1"
		Me.MF_Char1Page.UseVisualStyleBackColor = true
		Me.MC1_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC1_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
		Me.MC1_SplitContainer.Location = New System.Drawing.Point(0, 0)
		Me.MC1_SplitContainer.Name = "MC1_SplitContainer"
		Me.MC1_SplitContainer.Panel1.Controls.Add(Me.MC1_ImageField)
		Me.MC1_SplitContainer.Panel2.Controls.Add(Me.MC1_PropertyField)
		Me.MC1_SplitContainer.Size = New System.Drawing.Size(788, 510)
		Me.MC1_SplitContainer.SplitterDistance = 505
		Me.MC1_SplitContainer.TabIndex = 6
		Me.MC1_ImageField.Controls.Add(Me.MC1_ImgFieldPanel)
		Me.MC1_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC1_ImageField.Location = New System.Drawing.Point(0, 0)
		Me.MC1_ImageField.Name = "MC1_ImageField"
		Me.MC1_ImageField.Size = New System.Drawing.Size(505, 510)
		Me.MC1_ImageField.TabIndex = 0
		Me.MC1_ImageField.TabStop = false
		Me.MC1_ImageField.Text = "イメージ"
		Me.MC1_ImgFieldPanel.AutoScroll = true
		Me.MC1_ImgFieldPanel.Controls.Add(Me.MC1_ImagePanel)
		Me.MC1_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MC1_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
		Me.MC1_ImgFieldPanel.Name = "MC1_ImgFieldPanel"
		Me.MC1_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
		Me.MC1_ImgFieldPanel.TabIndex = 0
		Me.MC1_ImagePanel.AutoScroll = true
		Me.MC1_ImagePanel.BackColor = System.Drawing.SystemColors.Control
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifeCountPic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifeCountPic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempFacePic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempCLifePic5)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempCLifePic4)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempCLifePic3)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempCLifePic2)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempCLifePic1)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempCLifePic0)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempPLifePic5)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempPLifePic4)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempPLifePic3)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempPLifePic2)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempPLifePic1)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempPLifePic0)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_TempMainPic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_ComChoicePic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_PaperPic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_ScissorsPic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic5)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_RockPic)
		Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic4)
	End Sub
End Class
