Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ:
    '以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Char1Pic
        '
        Me.Char1Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char1Pic.TabIndex = 137
        Me.Char1Pic.TabStop = False
        Me.Char1Pic.Tag = "0"
        Me.Char1Pic.Visible = False
        '
        'CharDecidPic
        '
        Me.CharDecidPic.BackColor = System.Drawing.Color.Transparent
        Me.CharDecidPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CharDecidPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CharDecidPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.CharDecidPic.Location = New System.Drawing.Point(221, 45)
        Me.CharDecidPic.Name = "CharDecidPic"
        Me.CharDecidPic.Size = New System.Drawing.Size(230, 317)
        Me.CharDecidPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CharDecidPic.TabIndex = 24
        Me.CharDecidPic.TabStop = False
        Me.CharDecidPic.Visible = False
        '
        'CharIntroPic
        '
        Me.CharIntroPic.BackColor = System.Drawing.Color.Transparent
        Me.CharIntroPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CharIntroPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CharIntroPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.CharIntroPic.Location = New System.Drawing.Point(221, 45)
        Me.CharIntroPic.Name = "CharIntroPic"
        Me.CharIntroPic.Size = New System.Drawing.Size(230, 317)
        Me.CharIntroPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CharIntroPic.TabIndex = 15
        Me.CharIntroPic.TabStop = False
        '
        'Char3BtnPic
        '
        Me.Char3BtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char3BtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char3BtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char3BtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char3BtnPic.Location = New System.Drawing.Point(35, 339)
        Me.Char3BtnPic.Name = "Char3BtnPic"
        Me.Char3BtnPic.Size = New System.Drawing.Size(160, 80)
        Me.Char3BtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char3BtnPic.TabIndex = 14
        Me.Char3BtnPic.TabStop = False
        Me.Char3BtnPic.Tag = "2"
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.最前面へ移動ToolStripMenuItem, Me.最背面へ移動ToolStripMenuItem})
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        Me.ContextMenuStrip.Size = New System.Drawing.Size(167, 48)
        '
        '最前面へ移動ToolStripMenuItem
        '
        Me.最前面へ移動ToolStripMenuItem.Name = "最前面へ移動ToolStripMenuItem"
        Me.最前面へ移動ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.最前面へ移動ToolStripMenuItem.Text = "最前面へ移動(&B)"
        '
        '最背面へ移動ToolStripMenuItem
        '
        Me.最背面へ移動ToolStripMenuItem.Name = "最背面へ移動ToolStripMenuItem"
        Me.最背面へ移動ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.最背面へ移動ToolStripMenuItem.Text = "最背面へ移動(&S)"
        '
        'Char2BtnPic
        '
        Me.Char2BtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char2BtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char2BtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char2BtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char2BtnPic.Location = New System.Drawing.Point(35, 206)
        Me.Char2BtnPic.Name = "Char2BtnPic"
        Me.Char2BtnPic.Size = New System.Drawing.Size(160, 80)
        Me.Char2BtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char2BtnPic.TabIndex = 13
        Me.Char2BtnPic.TabStop = False
        Me.Char2BtnPic.Tag = "1"
        '
        'Char1BtnPic
        '
        Me.Char1BtnPic.BackColor = System.Drawing.Color.Transparent
        Me.Char1BtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Char1BtnPic.ContextMenuStrip = Me.ContextMenuStrip
        Me.Char1BtnPic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Char1BtnPic.Location = New System.Drawing.Point(35, 72)
        Me.Char1BtnPic.Name = "Char1BtnPic"
        Me.Char1BtnPic.Size = New System.Drawing.Size(160, 80)
        Me.Char1BtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Char1BtnPic.TabIndex = 12
        Me.Char1BtnPic.TabStop = False
        Me.Char1BtnPic.Tag = "0"
        '
        'CS_BgPic
        '
        Me.CS_BgPic.BackColor = System.Drawing.Color.Transparent
        Me.CS_BgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CS_BgPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_BgPic.Location = New System.Drawing.Point(0, 0)
        Me.CS_BgPic.Name = "CS_BgPic"
        Me.CS_BgPic.Size = New System.Drawing.Size(480, 480)
        Me.CS_BgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CS_BgPic.TabIndex = 23
        Me.CS_BgPic.TabStop = False
        '
        'TempMsgWndBgPic
        '
        Me.TempMsgWndBgPic.BackColor = System.Drawing.Color.Transparent
        Me.TempMsgWndBgPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempMsgWndBgPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempMsgWndBgPic.Location = New System.Drawing.Point(0, 0)
        Me.TempMsgWndBgPic.Name = "TempMsgWndBgPic"
        Me.TempMsgWndBgPic.Size = New System.Drawing.Size(480, 480)
        Me.TempMsgWndBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempMsgWndBgPic.TabIndex = 136
        Me.TempMsgWndBgPic.TabStop = False
        Me.TempMsgWndBgPic.Visible = False
        '
        'TempCharBtnPic
        '
        Me.TempCharBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempCharBtnPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempCharBtnPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempCharBtnPic.Location = New System.Drawing.Point(0, 0)
        Me.TempCharBtnPic.Name = "TempCharBtnPic"
        Me.TempCharBtnPic.Size = New System.Drawing.Size(480, 480)
        Me.TempCharBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempCharBtnPic.TabIndex = 135
        Me.TempCharBtnPic.TabStop = False
        Me.TempCharBtnPic.Visible = False
        '
        'CS_PropertyField
        '
        Me.CS_PropertyField.Controls.Add(Me.CS_PropertyPanel)
        Me.CS_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.CS_PropertyField.Name = "CS_PropertyField"
        Me.CS_PropertyField.Size = New System.Drawing.Size(286, 536)
        Me.CS_PropertyField.TabIndex = 0
        Me.CS_PropertyField.TabStop = False
        Me.CS_PropertyField.Text = "プロパティ"
        '
        'CS_PropertyPanel
        '
        Me.CS_PropertyPanel.AutoScroll = True
        Me.CS_PropertyPanel.Controls.Add(Me.CS_BasicSettingField)
        Me.CS_PropertyPanel.Controls.Add(Me.CS_BackGroundField)
        Me.CS_PropertyPanel.Controls.Add(Me.CS_SoundField)
        Me.CS_PropertyPanel.Controls.Add(Me.CS_MsgWndField)
        Me.CS_PropertyPanel.Controls.Add(Me.IntroGraphicsField)
        Me.CS_PropertyPanel.Controls.Add(Me.CharSelectBtnField)
        Me.CS_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.CS_PropertyPanel.Name = "CS_PropertyPanel"
        Me.CS_PropertyPanel.Size = New System.Drawing.Size(280, 518)
        Me.CS_PropertyPanel.TabIndex = 0
        '
        'CS_BasicSettingField
        '
        Me.CS_BasicSettingField.Controls.Add(Me.CS_OptCheck5)
        Me.CS_BasicSettingField.Controls.Add(Me.CS_OptCheck4)
        Me.CS_BasicSettingField.Controls.Add(Me.CS_OptCheck3)
        Me.CS_BasicSettingField.Controls.Add(Me.CS_OptCheck2)
        Me.CS_BasicSettingField.Controls.Add(Me.CS_OptCheck1)
        Me.CS_BasicSettingField.Location = New System.Drawing.Point(9, 3)
        Me.CS_BasicSettingField.Name = "CS_BasicSettingField"
        Me.CS_BasicSettingField.Size = New System.Drawing.Size(244, 130)
        Me.CS_BasicSettingField.TabIndex = 0
        Me.CS_BasicSettingField.TabStop = False
        Me.CS_BasicSettingField.Text = "基本設定"
        '
        'CS_OptCheck5
        '
        Me.CS_OptCheck5.AutoSize = True
        Me.CS_OptCheck5.Location = New System.Drawing.Point(14, 106)
        Me.CS_OptCheck5.Name = "CS_OptCheck5"
        Me.CS_OptCheck5.Size = New System.Drawing.Size(224, 16)
        Me.CS_OptCheck5.TabIndex = 4
        Me.CS_OptCheck5.Text = "キャラクター決定時に選択ボタンを消去する"
        Me.CS_OptCheck5.UseVisualStyleBackColor = True
        '
        'CS_OptCheck4
        '
        Me.CS_OptCheck4.AutoSize = True
        Me.CS_OptCheck4.Location = New System.Drawing.Point(14, 84)
        Me.CS_OptCheck4.Name = "CS_OptCheck4"
        Me.CS_OptCheck4.Size = New System.Drawing.Size(183, 16)
        Me.CS_OptCheck4.TabIndex = 3
        Me.CS_OptCheck4.Text = "未選択ボタンをモノトーン表示する"
        Me.CS_OptCheck4.UseVisualStyleBackColor = True
        '
        'CS_OptCheck3
        '
        Me.CS_OptCheck3.AutoSize = True
        Me.CS_OptCheck3.Location = New System.Drawing.Point(14, 62)
        Me.CS_OptCheck3.Name = "CS_OptCheck3"
        Me.CS_OptCheck3.Size = New System.Drawing.Size(185, 16)
        Me.CS_OptCheck3.TabIndex = 2
        Me.CS_OptCheck3.Text = "メッセージウィンドウを非表示にする"
        Me.CS_OptCheck3.UseVisualStyleBackColor = True
        '
        'CS_OptCheck2
        '
        Me.CS_OptCheck2.AutoSize = True
        Me.CS_OptCheck2.Location = New System.Drawing.Point(14, 40)
        Me.CS_OptCheck2.Name = "CS_OptCheck2"
        Me.CS_OptCheck2.Size = New System.Drawing.Size(220, 16)
        Me.CS_OptCheck2.TabIndex = 1
        Me.CS_OptCheck2.Text = "キャラクター紹介グラフィックを非表示にする"
        Me.CS_OptCheck2.UseVisualStyleBackColor = True
        '
        'CS_OptCheck1
        '
        Me.CS_OptCheck1.AutoSize = True
        Me.CS_OptCheck1.Location = New System.Drawing.Point(14, 18)
        Me.CS_OptCheck1.Name = "CS_OptCheck1"
        Me.CS_OptCheck1.Size = New System.Drawing.Size(197, 16)
        Me.CS_OptCheck1.TabIndex = 0
        Me.CS_OptCheck1.Text = "キャラクター選択画面を非表示にする"
        Me.CS_OptCheck1.UseVisualStyleBackColor = True
        '
        'CS_BackGroundField
        '
        Me.CS_BackGroundField.Controls.Add(Me.CS_DummyField1)
        Me.CS_BackGroundField.Controls.Add(Me.CS_BGImgSetBtn)
        Me.CS_BackGroundField.Controls.Add(Me.CS_BGImgTxt)
        Me.CS_BackGroundField.Controls.Add(Me.CS_BGImgLabel)
        Me.CS_BackGroundField.Controls.Add(Me.CS_BGColorField)
        Me.CS_BackGroundField.Location = New System.Drawing.Point(9, 139)
        Me.CS_BackGroundField.Name = "CS_BackGroundField"
        Me.CS_BackGroundField.Size = New System.Drawing.Size(244, 91)
        Me.CS_BackGroundField.TabIndex = 1
        Me.CS_BackGroundField.TabStop = False
        Me.CS_BackGroundField.Text = "背景"
        '
        'CS_DummyField1
        '
        Me.CS_DummyField1.Location = New System.Drawing.Point(183, 39)
        Me.CS_DummyField1.Name = "CS_DummyField1"
        Me.CS_DummyField1.Size = New System.Drawing.Size(55, 45)
        Me.CS_DummyField1.TabIndex = 4
        Me.CS_DummyField1.TabStop = False
        '
        'CS_BGImgSetBtn
        '
        Me.CS_BGImgSetBtn.Location = New System.Drawing.Point(191, 14)
        Me.CS_BGImgSetBtn.Name = "CS_BGImgSetBtn"
        Me.CS_BGImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_BGImgSetBtn.TabIndex = 2
        Me.CS_BGImgSetBtn.Text = "設定..."
        Me.CS_BGImgSetBtn.UseVisualStyleBackColor = True
        '
        'CS_BGImgTxt
        '
        Me.CS_BGImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CS_BGImgTxt.Location = New System.Drawing.Point(88, 16)
        Me.CS_BGImgTxt.Name = "CS_BGImgTxt"
        Me.CS_BGImgTxt.ReadOnly = True
        Me.CS_BGImgTxt.Size = New System.Drawing.Size(97, 19)
        Me.CS_BGImgTxt.TabIndex = 1
        '
        'CS_BGImgLabel
        '
        Me.CS_BGImgLabel.AutoSize = True
        Me.CS_BGImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.CS_BGImgLabel.Name = "CS_BGImgLabel"
        Me.CS_BGImgLabel.Size = New System.Drawing.Size(72, 12)
        Me.CS_BGImgLabel.TabIndex = 0
        Me.CS_BGImgLabel.Text = "背景イメージ："
        '
        'CS_BGColorField
        '
        Me.CS_BGColorField.Controls.Add(Me.CS_BGColorSetBtn)
        Me.CS_BGColorField.Controls.Add(Me.CS_BGColorTransparentSetBtn)
        Me.CS_BGColorField.Controls.Add(Me.CS_BGColorLabel)
        Me.CS_BGColorField.Location = New System.Drawing.Point(6, 39)
        Me.CS_BGColorField.Name = "CS_BGColorField"
        Me.CS_BGColorField.Size = New System.Drawing.Size(171, 45)
        Me.CS_BGColorField.TabIndex = 3
        Me.CS_BGColorField.TabStop = False
        Me.CS_BGColorField.Text = "背景色"
        '
        'CS_BGColorSetBtn
        '
        Me.CS_BGColorSetBtn.Location = New System.Drawing.Point(63, 16)
        Me.CS_BGColorSetBtn.Name = "CS_BGColorSetBtn"
        Me.CS_BGColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_BGColorSetBtn.TabIndex = 1
        Me.CS_BGColorSetBtn.Text = "変更..."
        Me.CS_BGColorSetBtn.UseVisualStyleBackColor = True
        '
        'CS_BGColorTransparentSetBtn
        '
        Me.CS_BGColorTransparentSetBtn.Location = New System.Drawing.Point(113, 16)
        Me.CS_BGColorTransparentSetBtn.Name = "CS_BGColorTransparentSetBtn"
        Me.CS_BGColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        Me.CS_BGColorTransparentSetBtn.TabIndex = 2
        Me.CS_BGColorTransparentSetBtn.Text = "透過色"
        Me.CS_BGColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'CS_BGColorLabel
        '
        Me.CS_BGColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.CS_BGColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_BGColorLabel.Location = New System.Drawing.Point(8, 20)
        Me.CS_BGColorLabel.Name = "CS_BGColorLabel"
        Me.CS_BGColorLabel.Size = New System.Drawing.Size(49, 16)
        Me.CS_BGColorLabel.TabIndex = 0
        '
        'CS_SoundField
        '
        Me.CS_SoundField.Controls.Add(Me.CS_VoiceField)
        Me.CS_SoundField.Controls.Add(Me.CS_SESetBtn)
        Me.CS_SoundField.Controls.Add(Me.CS_SETxt)
        Me.CS_SoundField.Controls.Add(Me.CS_SELabel)
        Me.CS_SoundField.Controls.Add(Me.CS_BGMSetBtn)
        Me.CS_SoundField.Controls.Add(Me.CS_BGMTxt)
        Me.CS_SoundField.Controls.Add(Me.CS_BGMLabel)
        Me.CS_SoundField.Location = New System.Drawing.Point(9, 1510)
        Me.CS_SoundField.Name = "CS_SoundField"
        Me.CS_SoundField.Size = New System.Drawing.Size(244, 168)
        Me.CS_SoundField.TabIndex = 5
        Me.CS_SoundField.TabStop = False
        Me.CS_SoundField.Text = "サウンド"
        '
        'CS_VoiceField
        '
        Me.CS_VoiceField.Controls.Add(Me.Char3VoiceSetBtn)
        Me.CS_VoiceField.Controls.Add(Me.Char3VoiceTxt)
        Me.CS_VoiceField.Controls.Add(Me.CS_VoiceLabel3)
        Me.CS_VoiceField.Controls.Add(Me.Char2VoiceSetBtn)
        Me.CS_VoiceField.Controls.Add(Me.Char2VoiceTxt)
        Me.CS_VoiceField.Controls.Add(Me.CS_VoiceLabel2)
        Me.CS_VoiceField.Controls.Add(Me.Char1VoiceSetBtn)
        Me.CS_VoiceField.Controls.Add(Me.Char1VoiceTxt)
        Me.CS_VoiceField.Controls.Add(Me.CS_VoiceLabel1)
        Me.CS_VoiceField.Location = New System.Drawing.Point(7, 68)
        Me.CS_VoiceField.Name = "CS_VoiceField"
        Me.CS_VoiceField.Size = New System.Drawing.Size(227, 95)
        Me.CS_VoiceField.TabIndex = 6
        Me.CS_VoiceField.TabStop = False
        Me.CS_VoiceField.Text = "音声"
        '
        'Char3VoiceSetBtn
        '
        Me.Char3VoiceSetBtn.Location = New System.Drawing.Point(173, 63)
        Me.Char3VoiceSetBtn.Name = "Char3VoiceSetBtn"
        Me.Char3VoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3VoiceSetBtn.TabIndex = 8
        Me.Char3VoiceSetBtn.Text = "設定..."
        Me.Char3VoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char3VoiceTxt
        '
        Me.Char3VoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3VoiceTxt.Location = New System.Drawing.Point(85, 65)
        Me.Char3VoiceTxt.Name = "Char3VoiceTxt"
        Me.Char3VoiceTxt.ReadOnly = True
        Me.Char3VoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char3VoiceTxt.TabIndex = 7
        '
        'CS_VoiceLabel3
        '
        Me.CS_VoiceLabel3.AutoSize = True
        Me.CS_VoiceLabel3.Location = New System.Drawing.Point(12, 68)
        Me.CS_VoiceLabel3.Name = "CS_VoiceLabel3"
        Me.CS_VoiceLabel3.Size = New System.Drawing.Size(69, 12)
        Me.CS_VoiceLabel3.TabIndex = 6
        Me.CS_VoiceLabel3.Text = "キャラクター3："
        '
        'Char2VoiceSetBtn
        '
        Me.Char2VoiceSetBtn.Location = New System.Drawing.Point(173, 39)
        Me.Char2VoiceSetBtn.Name = "Char2VoiceSetBtn"
        Me.Char2VoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2VoiceSetBtn.TabIndex = 5
        Me.Char2VoiceSetBtn.Text = "設定..."
        Me.Char2VoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char2VoiceTxt
        '
        Me.Char2VoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2VoiceTxt.Location = New System.Drawing.Point(85, 41)
        Me.Char2VoiceTxt.Name = "Char2VoiceTxt"
        Me.Char2VoiceTxt.ReadOnly = True
        Me.Char2VoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char2VoiceTxt.TabIndex = 4
        '
        'CS_VoiceLabel2
        '
        Me.CS_VoiceLabel2.AutoSize = True
        Me.CS_VoiceLabel2.Location = New System.Drawing.Point(12, 44)
        Me.CS_VoiceLabel2.Name = "CS_VoiceLabel2"
        Me.CS_VoiceLabel2.Size = New System.Drawing.Size(69, 12)
        Me.CS_VoiceLabel2.TabIndex = 3
        Me.CS_VoiceLabel2.Text = "キャラクター2："
        '
        'Char1VoiceSetBtn
        '
        Me.Char1VoiceSetBtn.Location = New System.Drawing.Point(173, 15)
        Me.Char1VoiceSetBtn.Name = "Char1VoiceSetBtn"
        Me.Char1VoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1VoiceSetBtn.TabIndex = 2
        Me.Char1VoiceSetBtn.Text = "設定..."
        Me.Char1VoiceSetBtn.UseVisualStyleBackColor = True
        '
        'Char1VoiceTxt
        '
        Me.Char1VoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1VoiceTxt.Location = New System.Drawing.Point(85, 17)
        Me.Char1VoiceTxt.Name = "Char1VoiceTxt"
        Me.Char1VoiceTxt.ReadOnly = True
        Me.Char1VoiceTxt.Size = New System.Drawing.Size(82, 19)
        Me.Char1VoiceTxt.TabIndex = 1
        '
        'CS_VoiceLabel1
        '
        Me.CS_VoiceLabel1.AutoSize = True
        Me.CS_VoiceLabel1.Location = New System.Drawing.Point(12, 20)
        Me.CS_VoiceLabel1.Name = "CS_VoiceLabel1"
        Me.CS_VoiceLabel1.Size = New System.Drawing.Size(69, 12)
        Me.CS_VoiceLabel1.TabIndex = 0
        Me.CS_VoiceLabel1.Text = "キャラクター1："
        '
        'CS_SESetBtn
        '
        Me.CS_SESetBtn.Location = New System.Drawing.Point(189, 40)
        Me.CS_SESetBtn.Name = "CS_SESetBtn"
        Me.CS_SESetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_SESetBtn.TabIndex = 5
        Me.CS_SESetBtn.Text = "設定..."
        Me.CS_SESetBtn.UseVisualStyleBackColor = True
        '
        'CS_SETxt
        '
        Me.CS_SETxt.BackColor = System.Drawing.SystemColors.Window
        Me.CS_SETxt.Location = New System.Drawing.Point(107, 42)
        Me.CS_SETxt.Name = "CS_SETxt"
        Me.CS_SETxt.ReadOnly = True
        Me.CS_SETxt.Size = New System.Drawing.Size(76, 19)
        Me.CS_SETxt.TabIndex = 4
        '
        'CS_SELabel
        '
        Me.CS_SELabel.AutoSize = True
        Me.CS_SELabel.Location = New System.Drawing.Point(12, 45)
        Me.CS_SELabel.Name = "CS_SELabel"
        Me.CS_SELabel.Size = New System.Drawing.Size(89, 12)
        Me.CS_SELabel.TabIndex = 3
        Me.CS_SELabel.Text = "効果音（クリック）："
        '
        'CS_BGMSetBtn
        '
        Me.CS_BGMSetBtn.Location = New System.Drawing.Point(189, 16)
        Me.CS_BGMSetBtn.Name = "CS_BGMSetBtn"
        Me.CS_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_BGMSetBtn.TabIndex = 2
        Me.CS_BGMSetBtn.Text = "設定..."
        Me.CS_BGMSetBtn.UseVisualStyleBackColor = True
        '
        'CS_BGMTxt
        '
        Me.CS_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CS_BGMTxt.Location = New System.Drawing.Point(107, 18)
        Me.CS_BGMTxt.Name = "CS_BGMTxt"
        Me.CS_BGMTxt.ReadOnly = True
        Me.CS_BGMTxt.Size = New System.Drawing.Size(76, 19)
        Me.CS_BGMTxt.TabIndex = 1
        '
        'CS_BGMLabel
        '
        Me.CS_BGMLabel.AutoSize = True
        Me.CS_BGMLabel.Location = New System.Drawing.Point(10, 21)
        Me.CS_BGMLabel.Name = "CS_BGMLabel"
        Me.CS_BGMLabel.Size = New System.Drawing.Size(36, 12)
        Me.CS_BGMLabel.TabIndex = 0
        Me.CS_BGMLabel.Text = "BGM："
        '
        'CS_MsgWndField
        '
        Me.CS_MsgWndField.Controls.Add(Me.CS_DummyField2)
        Me.CS_MsgWndField.Controls.Add(Me.InfoMsgField)
        Me.CS_MsgWndField.Controls.Add(Me.CS_FontField)
        Me.CS_MsgWndField.Controls.Add(Me.CS_MsgWndBGColorField)
        Me.CS_MsgWndField.Controls.Add(Me.CS_MsgWndSizeField)
        Me.CS_MsgWndField.Controls.Add(Me.CS_MsgWndPosField)
        Me.CS_MsgWndField.Controls.Add(Me.CS_FrameImgSetBtn)
        Me.CS_MsgWndField.Controls.Add(Me.CS_FrameImgTxt)
        Me.CS_MsgWndField.Controls.Add(Me.CS_FrameImgLabel)
        Me.CS_MsgWndField.Location = New System.Drawing.Point(9, 1087)
        Me.CS_MsgWndField.Name = "CS_MsgWndField"
        Me.CS_MsgWndField.Size = New System.Drawing.Size(244, 417)
        Me.CS_MsgWndField.TabIndex = 4
        Me.CS_MsgWndField.TabStop = False
        Me.CS_MsgWndField.Text = "メッセージウィンドウ"
        '
        'CS_DummyField2
        '
        Me.CS_DummyField2.Location = New System.Drawing.Point(189, 115)
        Me.CS_DummyField2.Name = "CS_DummyField2"
        Me.CS_DummyField2.Size = New System.Drawing.Size(48, 65)
        Me.CS_DummyField2.TabIndex = 6
        Me.CS_DummyField2.TabStop = False
        '
        'InfoMsgField
        '
        Me.InfoMsgField.Controls.Add(Me.Char3MsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char2MsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char1MsgPrev)
        Me.InfoMsgField.Controls.Add(Me.Char3MsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char2MsgTxt)
        Me.InfoMsgField.Controls.Add(Me.Char1MsgTxt)
        Me.InfoMsgField.Location = New System.Drawing.Point(7, 320)
        Me.InfoMsgField.Name = "InfoMsgField"
        Me.InfoMsgField.Size = New System.Drawing.Size(230, 91)
        Me.InfoMsgField.TabIndex = 8
        Me.InfoMsgField.TabStop = False
        Me.InfoMsgField.Text = "表示メッセージ"
        '
        'Char3MsgPrev
        '
        Me.Char3MsgPrev.AutoSize = True
        Me.Char3MsgPrev.Location = New System.Drawing.Point(9, 65)
        Me.Char3MsgPrev.Name = "Char3MsgPrev"
        Me.Char3MsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char3MsgPrev.TabIndex = 4
        Me.Char3MsgPrev.TabStop = True
        Me.Char3MsgPrev.Text = "キャラクター3："
        Me.Char3MsgPrev.UseVisualStyleBackColor = True
        '
        'Char2MsgPrev
        '
        Me.Char2MsgPrev.AutoSize = True
        Me.Char2MsgPrev.Location = New System.Drawing.Point(9, 41)
        Me.Char2MsgPrev.Name = "Char2MsgPrev"
        Me.Char2MsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char2MsgPrev.TabIndex = 2
        Me.Char2MsgPrev.TabStop = True
        Me.Char2MsgPrev.Text = "キャラクター2："
        Me.Char2MsgPrev.UseVisualStyleBackColor = True
        '
        'Char1MsgPrev
        '
        Me.Char1MsgPrev.AutoSize = True
        Me.Char1MsgPrev.Location = New System.Drawing.Point(9, 17)
        Me.Char1MsgPrev.Name = "Char1MsgPrev"
        Me.Char1MsgPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char1MsgPrev.TabIndex = 0
        Me.Char1MsgPrev.TabStop = True
        Me.Char1MsgPrev.Text = "キャラクター1："
        Me.Char1MsgPrev.UseVisualStyleBackColor = True
        '
        'Char3MsgTxt
        '
        Me.Char3MsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3MsgTxt.Location = New System.Drawing.Point(98, 64)
        Me.Char3MsgTxt.Multiline = True
        Me.Char3MsgTxt.Name = "Char3MsgTxt"
        Me.Char3MsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char3MsgTxt.TabIndex = 5
        '
        'Char2MsgTxt
        '
        Me.Char2MsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2MsgTxt.Location = New System.Drawing.Point(98, 40)
        Me.Char2MsgTxt.Multiline = True
        Me.Char2MsgTxt.Name = "Char2MsgTxt"
        Me.Char2MsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char2MsgTxt.TabIndex = 3
        '
        'Char1MsgTxt
        '
        Me.Char1MsgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1MsgTxt.Location = New System.Drawing.Point(98, 16)
        Me.Char1MsgTxt.Multiline = True
        Me.Char1MsgTxt.Name = "Char1MsgTxt"
        Me.Char1MsgTxt.Size = New System.Drawing.Size(120, 19)
        Me.Char1MsgTxt.TabIndex = 1
        '
        'CS_FontField
        '
        Me.CS_FontField.Controls.Add(Me.CS_ShadowOptCheck)
        Me.CS_FontField.Controls.Add(Me.CS_ShadowColorField)
        Me.CS_FontField.Controls.Add(Me.CS_FontStyleField)
        Me.CS_FontField.Controls.Add(Me.CS_FontColorField)
        Me.CS_FontField.Location = New System.Drawing.Point(7, 186)
        Me.CS_FontField.Name = "CS_FontField"
        Me.CS_FontField.Size = New System.Drawing.Size(230, 128)
        Me.CS_FontField.TabIndex = 7
        Me.CS_FontField.TabStop = False
        Me.CS_FontField.Text = "フォント"
        '
        'CS_ShadowOptCheck
        '
        Me.CS_ShadowOptCheck.AutoSize = True
        Me.CS_ShadowOptCheck.Location = New System.Drawing.Point(138, 82)
        Me.CS_ShadowOptCheck.Name = "CS_ShadowOptCheck"
        Me.CS_ShadowOptCheck.Size = New System.Drawing.Size(84, 16)
        Me.CS_ShadowOptCheck.TabIndex = 3
        Me.CS_ShadowOptCheck.Text = "影文字設定"
        Me.CS_ShadowOptCheck.UseVisualStyleBackColor = True
        '
        'CS_ShadowColorField
        '
        Me.CS_ShadowColorField.Controls.Add(Me.CS_ShadowColorSetBtn)
        Me.CS_ShadowColorField.Controls.Add(Me.CS_ShadowColorLabel)
        Me.CS_ShadowColorField.Location = New System.Drawing.Point(7, 73)
        Me.CS_ShadowColorField.Name = "CS_ShadowColorField"
        Me.CS_ShadowColorField.Size = New System.Drawing.Size(125, 49)
        Me.CS_ShadowColorField.TabIndex = 2
        Me.CS_ShadowColorField.TabStop = False
        Me.CS_ShadowColorField.Text = "影文字色"
        '
        'CS_ShadowColorSetBtn
        '
        Me.CS_ShadowColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.CS_ShadowColorSetBtn.Name = "CS_ShadowColorSetBtn"
        Me.CS_ShadowColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_ShadowColorSetBtn.TabIndex = 1
        Me.CS_ShadowColorSetBtn.Text = "変更..."
        Me.CS_ShadowColorSetBtn.UseVisualStyleBackColor = True
        '
        'CS_ShadowColorLabel
        '
        Me.CS_ShadowColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.CS_ShadowColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_ShadowColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.CS_ShadowColorLabel.Name = "CS_ShadowColorLabel"
        Me.CS_ShadowColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.CS_ShadowColorLabel.TabIndex = 0
        '
        'CS_FontStyleField
        '
        Me.CS_FontStyleField.Controls.Add(Me.CS_FontStyleCmb)
        Me.CS_FontStyleField.Location = New System.Drawing.Point(138, 18)
        Me.CS_FontStyleField.Name = "CS_FontStyleField"
        Me.CS_FontStyleField.Size = New System.Drawing.Size(85, 49)
        Me.CS_FontStyleField.TabIndex = 1
        Me.CS_FontStyleField.TabStop = False
        Me.CS_FontStyleField.Text = "文字スタイル"
        '
        'CS_FontStyleCmb
        '
        Me.CS_FontStyleCmb.FormattingEnabled = True
        Me.CS_FontStyleCmb.Items.AddRange(New Object() {"標準", "太字"})
        Me.CS_FontStyleCmb.Location = New System.Drawing.Point(9, 18)
        Me.CS_FontStyleCmb.Name = "CS_FontStyleCmb"
        Me.CS_FontStyleCmb.Size = New System.Drawing.Size(66, 20)
        Me.CS_FontStyleCmb.TabIndex = 0
        '
        'CS_FontColorField
        '
        Me.CS_FontColorField.Controls.Add(Me.CS_FontColorSetBtn)
        Me.CS_FontColorField.Controls.Add(Me.CS_FontColorLabel)
        Me.CS_FontColorField.Location = New System.Drawing.Point(7, 18)
        Me.CS_FontColorField.Name = "CS_FontColorField"
        Me.CS_FontColorField.Size = New System.Drawing.Size(125, 49)
        Me.CS_FontColorField.TabIndex = 0
        Me.CS_FontColorField.TabStop = False
        Me.CS_FontColorField.Text = "文字色"
        '
        'CS_FontColorSetBtn
        '
        Me.CS_FontColorSetBtn.Location = New System.Drawing.Point(68, 16)
        Me.CS_FontColorSetBtn.Name = "CS_FontColorSetBtn"
        Me.CS_FontColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_FontColorSetBtn.TabIndex = 1
        Me.CS_FontColorSetBtn.Text = "変更..."
        Me.CS_FontColorSetBtn.UseVisualStyleBackColor = True
        '
        'CS_FontColorLabel
        '
        Me.CS_FontColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.CS_FontColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_FontColorLabel.Location = New System.Drawing.Point(12, 20)
        Me.CS_FontColorLabel.Name = "CS_FontColorLabel"
        Me.CS_FontColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.CS_FontColorLabel.TabIndex = 0
        '
        'CS_MsgWndBGColorField
        '
        Me.CS_MsgWndBGColorField.Controls.Add(Me.CS_BgOptCheck)
        Me.CS_MsgWndBGColorField.Controls.Add(Me.CS_MsgWndBGColorSetBtn)
        Me.CS_MsgWndBGColorField.Controls.Add(Me.CS_MsgWndBGColorTransparentSetBtn)
        Me.CS_MsgWndBGColorField.Controls.Add(Me.CS_MsgWndBGColorLabel)
        Me.CS_MsgWndBGColorField.Location = New System.Drawing.Point(7, 115)
        Me.CS_MsgWndBGColorField.Name = "CS_MsgWndBGColorField"
        Me.CS_MsgWndBGColorField.Size = New System.Drawing.Size(176, 65)
        Me.CS_MsgWndBGColorField.TabIndex = 5
        Me.CS_MsgWndBGColorField.TabStop = False
        Me.CS_MsgWndBGColorField.Text = "背景色"
        '
        'CS_BgOptCheck
        '
        Me.CS_BgOptCheck.AutoSize = True
        Me.CS_BgOptCheck.Location = New System.Drawing.Point(22, 42)
        Me.CS_BgOptCheck.Name = "CS_BgOptCheck"
        Me.CS_BgOptCheck.Size = New System.Drawing.Size(113, 16)
        Me.CS_BgOptCheck.TabIndex = 3
        Me.CS_BgOptCheck.Text = "半透明で表示する"
        Me.CS_BgOptCheck.UseVisualStyleBackColor = True
        '
        'CS_MsgWndBGColorSetBtn
        '
        Me.CS_MsgWndBGColorSetBtn.Location = New System.Drawing.Point(68, 13)
        Me.CS_MsgWndBGColorSetBtn.Name = "CS_MsgWndBGColorSetBtn"
        Me.CS_MsgWndBGColorSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_MsgWndBGColorSetBtn.TabIndex = 1
        Me.CS_MsgWndBGColorSetBtn.Text = "変更..."
        Me.CS_MsgWndBGColorSetBtn.UseVisualStyleBackColor = True
        '
        'CS_MsgWndBGColorTransparentSetBtn
        '
        Me.CS_MsgWndBGColorTransparentSetBtn.Location = New System.Drawing.Point(118, 13)
        Me.CS_MsgWndBGColorTransparentSetBtn.Name = "CS_MsgWndBGColorTransparentSetBtn"
        Me.CS_MsgWndBGColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
        Me.CS_MsgWndBGColorTransparentSetBtn.TabIndex = 2
        Me.CS_MsgWndBGColorTransparentSetBtn.Text = "透過色"
        Me.CS_MsgWndBGColorTransparentSetBtn.UseVisualStyleBackColor = True
        '
        'CS_MsgWndBGColorLabel
        '
        Me.CS_MsgWndBGColorLabel.BackColor = System.Drawing.Color.Transparent
        Me.CS_MsgWndBGColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_MsgWndBGColorLabel.Location = New System.Drawing.Point(12, 17)
        Me.CS_MsgWndBGColorLabel.Name = "CS_MsgWndBGColorLabel"
        Me.CS_MsgWndBGColorLabel.Size = New System.Drawing.Size(50, 16)
        Me.CS_MsgWndBGColorLabel.TabIndex = 0
        '
        'CS_MsgWndSizeField
        '
        Me.CS_MsgWndSizeField.Controls.Add(Me.CS_MsgWndHeightTxt)
        Me.CS_MsgWndSizeField.Controls.Add(Me.CS_MsgWndWidthTxt)
        Me.CS_MsgWndSizeField.Controls.Add(Me.CS_MsgWndHeightLabel)
        Me.CS_MsgWndSizeField.Controls.Add(Me.CS_MsgWndWidthLabel)
        Me.CS_MsgWndSizeField.Location = New System.Drawing.Point(125, 41)
        Me.CS_MsgWndSizeField.Name = "CS_MsgWndSizeField"
        Me.CS_MsgWndSizeField.Size = New System.Drawing.Size(112, 68)
        Me.CS_MsgWndSizeField.TabIndex = 4
        Me.CS_MsgWndSizeField.TabStop = False
        Me.CS_MsgWndSizeField.Text = "表示サイズ"
        '
        'CS_MsgWndHeightTxt
        '
        Me.CS_MsgWndHeightTxt.Location = New System.Drawing.Point(50, 41)
        Me.CS_MsgWndHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.CS_MsgWndHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CS_MsgWndHeightTxt.Name = "CS_MsgWndHeightTxt"
        Me.CS_MsgWndHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.CS_MsgWndHeightTxt.TabIndex = 3
        Me.CS_MsgWndHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CS_MsgWndWidthTxt
        '
        Me.CS_MsgWndWidthTxt.Location = New System.Drawing.Point(50, 18)
        Me.CS_MsgWndWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.CS_MsgWndWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CS_MsgWndWidthTxt.Name = "CS_MsgWndWidthTxt"
        Me.CS_MsgWndWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.CS_MsgWndWidthTxt.TabIndex = 1
        Me.CS_MsgWndWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CS_MsgWndHeightLabel
        '
        Me.CS_MsgWndHeightLabel.AutoSize = True
        Me.CS_MsgWndHeightLabel.Location = New System.Drawing.Point(14, 43)
        Me.CS_MsgWndHeightLabel.Name = "CS_MsgWndHeightLabel"
        Me.CS_MsgWndHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.CS_MsgWndHeightLabel.TabIndex = 2
        Me.CS_MsgWndHeightLabel.Text = "高さ："
        '
        'CS_MsgWndWidthLabel
        '
        Me.CS_MsgWndWidthLabel.AutoSize = True
        Me.CS_MsgWndWidthLabel.Location = New System.Drawing.Point(11, 21)
        Me.CS_MsgWndWidthLabel.Name = "CS_MsgWndWidthLabel"
        Me.CS_MsgWndWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.CS_MsgWndWidthLabel.TabIndex = 0
        Me.CS_MsgWndWidthLabel.Text = "横幅："
        '
        'CS_MsgWndPosField
        '
        Me.CS_MsgWndPosField.Controls.Add(Me.CS_MsgWndTopTxt)
        Me.CS_MsgWndPosField.Controls.Add(Me.CS_MsgWndLeftTxt)
        Me.CS_MsgWndPosField.Controls.Add(Me.CS_MsgWndTopLabel)
        Me.CS_MsgWndPosField.Controls.Add(Me.CS_MsgWndLeftLabel)
        Me.CS_MsgWndPosField.Location = New System.Drawing.Point(7, 41)
        Me.CS_MsgWndPosField.Name = "CS_MsgWndPosField"
        Me.CS_MsgWndPosField.Size = New System.Drawing.Size(112, 68)
        Me.CS_MsgWndPosField.TabIndex = 3
        Me.CS_MsgWndPosField.TabStop = False
        Me.CS_MsgWndPosField.Text = "表示位置"
        '
        'CS_MsgWndTopTxt
        '
        Me.CS_MsgWndTopTxt.Location = New System.Drawing.Point(51, 41)
        Me.CS_MsgWndTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.CS_MsgWndTopTxt.Name = "CS_MsgWndTopTxt"
        Me.CS_MsgWndTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.CS_MsgWndTopTxt.TabIndex = 3
        '
        'CS_MsgWndLeftTxt
        '
        Me.CS_MsgWndLeftTxt.Location = New System.Drawing.Point(51, 18)
        Me.CS_MsgWndLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.CS_MsgWndLeftTxt.Name = "CS_MsgWndLeftTxt"
        Me.CS_MsgWndLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.CS_MsgWndLeftTxt.TabIndex = 1
        '
        'CS_MsgWndTopLabel
        '
        Me.CS_MsgWndTopLabel.AutoSize = True
        Me.CS_MsgWndTopLabel.Location = New System.Drawing.Point(10, 43)
        Me.CS_MsgWndTopLabel.Name = "CS_MsgWndTopLabel"
        Me.CS_MsgWndTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.CS_MsgWndTopLabel.TabIndex = 2
        Me.CS_MsgWndTopLabel.Text = "Y座標："
        '
        'CS_MsgWndLeftLabel
        '
        Me.CS_MsgWndLeftLabel.AutoSize = True
        Me.CS_MsgWndLeftLabel.Location = New System.Drawing.Point(10, 21)
        Me.CS_MsgWndLeftLabel.Name = "CS_MsgWndLeftLabel"
        Me.CS_MsgWndLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.CS_MsgWndLeftLabel.TabIndex = 0
        Me.CS_MsgWndLeftLabel.Text = "X座標："
        '
        'CS_FrameImgSetBtn
        '
        Me.CS_FrameImgSetBtn.Location = New System.Drawing.Point(183, 14)
        Me.CS_FrameImgSetBtn.Name = "CS_FrameImgSetBtn"
        Me.CS_FrameImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.CS_FrameImgSetBtn.TabIndex = 2
        Me.CS_FrameImgSetBtn.Text = "設定..."
        Me.CS_FrameImgSetBtn.UseVisualStyleBackColor = True
        '
        'CS_FrameImgTxt
        '
        Me.CS_FrameImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CS_FrameImgTxt.Location = New System.Drawing.Point(97, 16)
        Me.CS_FrameImgTxt.Name = "CS_FrameImgTxt"
        Me.CS_FrameImgTxt.ReadOnly = True
        Me.CS_FrameImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.CS_FrameImgTxt.TabIndex = 1
        '
        'CS_FrameImgLabel
        '
        Me.CS_FrameImgLabel.AutoSize = True
        Me.CS_FrameImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.CS_FrameImgLabel.Name = "CS_FrameImgLabel"
        Me.CS_FrameImgLabel.Size = New System.Drawing.Size(85, 12)
        Me.CS_FrameImgLabel.TabIndex = 0
        Me.CS_FrameImgLabel.Text = "フレームイメージ："
        '
        'IntroGraphicsField
        '
        Me.IntroGraphicsField.Controls.Add(Me.DecidSettingField)
        Me.IntroGraphicsField.Controls.Add(Me.CharDecidPrev)
        Me.IntroGraphicsField.Controls.Add(Me.CharIntroPrev)
        Me.IntroGraphicsField.Controls.Add(Me.IntroSettingField)
        Me.IntroGraphicsField.Location = New System.Drawing.Point(9, 695)
        Me.IntroGraphicsField.Name = "IntroGraphicsField"
        Me.IntroGraphicsField.Size = New System.Drawing.Size(244, 386)
        Me.IntroGraphicsField.TabIndex = 3
        Me.IntroGraphicsField.TabStop = False
        Me.IntroGraphicsField.Text = "キャラクター紹介グラフィック"
        '
        'DecidSettingField
        '
        Me.DecidSettingField.Controls.Add(Me.Char3DecidPrev)
        Me.DecidSettingField.Controls.Add(Me.Char2DecidPrev)
        Me.DecidSettingField.Controls.Add(Me.Char1DecidPrev)
        Me.DecidSettingField.Controls.Add(Me.DecidSizeField)
        Me.DecidSettingField.Controls.Add(Me.DecidPosField)
        Me.DecidSettingField.Controls.Add(Me.Char3DecidSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char3DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char2DecidSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char2DecidImgTxt)
        Me.DecidSettingField.Controls.Add(Me.Char1DecidSetBtn)
        Me.DecidSettingField.Controls.Add(Me.Char1DecidImgTxt)
        Me.DecidSettingField.Location = New System.Drawing.Point(6, 218)
        Me.DecidSettingField.Name = "DecidSettingField"
        Me.DecidSettingField.Size = New System.Drawing.Size(232, 162)
        Me.DecidSettingField.TabIndex = 3
        Me.DecidSettingField.TabStop = False
        '
        'Char3DecidPrev
        '
        Me.Char3DecidPrev.AutoSize = True
        Me.Char3DecidPrev.Location = New System.Drawing.Point(11, 63)
        Me.Char3DecidPrev.Name = "Char3DecidPrev"
        Me.Char3DecidPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char3DecidPrev.TabIndex = 6
        Me.Char3DecidPrev.TabStop = True
        Me.Char3DecidPrev.Text = "キャラクター3："
        Me.Char3DecidPrev.UseVisualStyleBackColor = True
        '
        'Char2DecidPrev
        '
        Me.Char2DecidPrev.AutoSize = True
        Me.Char2DecidPrev.Location = New System.Drawing.Point(11, 39)
        Me.Char2DecidPrev.Name = "Char2DecidPrev"
        Me.Char2DecidPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char2DecidPrev.TabIndex = 3
        Me.Char2DecidPrev.TabStop = True
        Me.Char2DecidPrev.Text = "キャラクター2："
        Me.Char2DecidPrev.UseVisualStyleBackColor = True
        '
        'Char1DecidPrev
        '
        Me.Char1DecidPrev.AutoSize = True
        Me.Char1DecidPrev.Location = New System.Drawing.Point(11, 16)
        Me.Char1DecidPrev.Name = "Char1DecidPrev"
        Me.Char1DecidPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char1DecidPrev.TabIndex = 0
        Me.Char1DecidPrev.TabStop = True
        Me.Char1DecidPrev.Text = "キャラクター1："
        Me.Char1DecidPrev.UseVisualStyleBackColor = True
        '
        'DecidSizeField
        '
        Me.DecidSizeField.Controls.Add(Me.DecidHeightTxt)
        Me.DecidSizeField.Controls.Add(Me.DecidWidthTxt)
        Me.DecidSizeField.Controls.Add(Me.DecidHeightLabel)
        Me.DecidSizeField.Controls.Add(Me.DecidWidthLabel)
        Me.DecidSizeField.Location = New System.Drawing.Point(118, 88)
        Me.DecidSizeField.Name = "DecidSizeField"
        Me.DecidSizeField.Size = New System.Drawing.Size(105, 68)
        Me.DecidSizeField.TabIndex = 10
        Me.DecidSizeField.TabStop = False
        Me.DecidSizeField.Text = "表示サイズ"
        '
        'DecidHeightTxt
        '
        Me.DecidHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.DecidHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DecidHeightTxt.Name = "DecidHeightTxt"
        Me.DecidHeightTxt.Size = New System.Drawing.Size(49, 19)
        Me.DecidHeightTxt.TabIndex = 3
        Me.DecidHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DecidWidthTxt
        '
        Me.DecidWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.DecidWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DecidWidthTxt.Name = "DecidWidthTxt"
        Me.DecidWidthTxt.Size = New System.Drawing.Size(49, 19)
        Me.DecidWidthTxt.TabIndex = 1
        Me.DecidWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DecidHeightLabel
        '
        Me.DecidHeightLabel.AutoSize = True
        Me.DecidHeightLabel.Location = New System.Drawing.Point(11, 43)
        Me.DecidHeightLabel.Name = "DecidHeightLabel"
        Me.DecidHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.DecidHeightLabel.TabIndex = 2
        Me.DecidHeightLabel.Text = "高さ："
        '
        'DecidWidthLabel
        '
        Me.DecidWidthLabel.AutoSize = True
        Me.DecidWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.DecidWidthLabel.Name = "DecidWidthLabel"
        Me.DecidWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.DecidWidthLabel.TabIndex = 0
        Me.DecidWidthLabel.Text = "横幅："
        '
        'DecidPosField
        '
        Me.DecidPosField.Controls.Add(Me.DecidTopTxt)
        Me.DecidPosField.Controls.Add(Me.DecidLeftTxt)
        Me.DecidPosField.Controls.Add(Me.DecidTopLabel)
        Me.DecidPosField.Controls.Add(Me.DecidLeftLabel)
        Me.DecidPosField.Location = New System.Drawing.Point(9, 88)
        Me.DecidPosField.Name = "DecidPosField"
    End Sub
End Class
