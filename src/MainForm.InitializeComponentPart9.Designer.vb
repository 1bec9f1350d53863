Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'MC1_PWImgTxt
        '
        Me.MC1_PWImgTxt.Name = "MC1_PWImgTxt"
        Me.MC1_PWImgTxt.ReadOnly = True
        Me.MC1_PWImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC1_PWImgTxt.TabIndex = 1
        Me.MC1_PWImgTxt.Tag = "0"
        '
        'MC1_PWImgLabel
        '
        Me.MC1_PWImgLabel.AutoSize = True
        Me.MC1_PWImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_PWImgLabel.Name = "MC1_PWImgLabel"
        Me.MC1_PWImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_PWImgLabel.TabIndex = 0
        Me.MC1_PWImgLabel.Text = "メイン："
        '
        'MC1_BGMField
        '
        Me.MC1_BGMField.Controls.Add(Me.MC1_MoreBGMSetBtn)
        Me.MC1_BGMField.Controls.Add(Me.MC1_MoreBGMTxt)
        Me.MC1_BGMField.Controls.Add(Me.MC1_MoreBGMLabel)
        Me.MC1_BGMField.Controls.Add(Me.MC1_PlayBGMSetBtn)
        Me.MC1_BGMField.Controls.Add(Me.MC1_PlayBGMTxt)
        Me.MC1_BGMField.Controls.Add(Me.MC1_PlayBGMLabel)
        Me.MC1_BGMField.Location = New System.Drawing.Point(6, 1763)
        Me.MC1_BGMField.Name = "MC1_BGMField"
        Me.MC1_BGMField.Size = New System.Drawing.Size(244, 71)
        Me.MC1_BGMField.TabIndex = 9
        Me.MC1_BGMField.TabStop = False
        Me.MC1_BGMField.Text = "BGM"
        '
        'MC1_MoreBGMSetBtn
        '
        Me.MC1_MoreBGMSetBtn.Location = New System.Drawing.Point(189, 41)
        Me.MC1_MoreBGMSetBtn.Name = "MC1_MoreBGMSetBtn"
        Me.MC1_MoreBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreBGMSetBtn.TabIndex = 5
        Me.MC1_MoreBGMSetBtn.Tag = "0"
        Me.MC1_MoreBGMSetBtn.Text = "設定..."
        Me.MC1_MoreBGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreBGMTxt
        '
        Me.MC1_MoreBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreBGMTxt.Location = New System.Drawing.Point(118, 43)
        Me.MC1_MoreBGMTxt.Name = "MC1_MoreBGMTxt"
        Me.MC1_MoreBGMTxt.ReadOnly = True
        Me.MC1_MoreBGMTxt.Size = New System.Drawing.Size(65, 19)
        Me.MC1_MoreBGMTxt.TabIndex = 4
        Me.MC1_MoreBGMTxt.Tag = "0"
        '
        'MC1_MoreBGMLabel
        '
        Me.MC1_MoreBGMLabel.AutoSize = True
        Me.MC1_MoreBGMLabel.Location = New System.Drawing.Point(10, 44)
        Me.MC1_MoreBGMLabel.Name = "MC1_MoreBGMLabel"
        Me.MC1_MoreBGMLabel.Size = New System.Drawing.Size(102, 12)
        Me.MC1_MoreBGMLabel.TabIndex = 3
        Me.MC1_MoreBGMLabel.Text = "泣きの一回イベント："
        '
        'MC1_PlayBGMSetBtn
        '
        Me.MC1_PlayBGMSetBtn.Location = New System.Drawing.Point(189, 16)
        Me.MC1_PlayBGMSetBtn.Name = "MC1_PlayBGMSetBtn"
        Me.MC1_PlayBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PlayBGMSetBtn.TabIndex = 2
        Me.MC1_PlayBGMSetBtn.Tag = "0"
        Me.MC1_PlayBGMSetBtn.Text = "設定..."
        Me.MC1_PlayBGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PlayBGMTxt
        '
        Me.MC1_PlayBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PlayBGMTxt.Location = New System.Drawing.Point(118, 18)
        Me.MC1_PlayBGMTxt.Name = "MC1_PlayBGMTxt"
        Me.MC1_PlayBGMTxt.ReadOnly = True
        Me.MC1_PlayBGMTxt.Size = New System.Drawing.Size(65, 19)
        Me.MC1_PlayBGMTxt.TabIndex = 1
        Me.MC1_PlayBGMTxt.Tag = "0"
        '
        'MC1_PlayBGMLabel
        '
        Me.MC1_PlayBGMLabel.AutoSize = True
        Me.MC1_PlayBGMLabel.Location = New System.Drawing.Point(10, 21)
        Me.MC1_PlayBGMLabel.Name = "MC1_PlayBGMLabel"
        Me.MC1_PlayBGMLabel.Size = New System.Drawing.Size(77, 12)
        Me.MC1_PlayBGMLabel.TabIndex = 0
        Me.MC1_PlayBGMLabel.Text = "ゲーム対戦中："
        '
        'MC1_EventSettingField
        '
        Me.MC1_EventSettingField.Controls.Add(Me.MC1_EventField)
        Me.MC1_EventSettingField.Controls.Add(Me.MC1_MoreEventField)
        Me.MC1_EventSettingField.Controls.Add(Me.MC1_OpeningCmb)
        Me.MC1_EventSettingField.Controls.Add(Me.MC1_OpeningLabel)
        Me.MC1_EventSettingField.Location = New System.Drawing.Point(6, 1032)
        Me.MC1_EventSettingField.Name = "MC1_EventSettingField"
        Me.MC1_EventSettingField.Size = New System.Drawing.Size(244, 459)
        Me.MC1_EventSettingField.TabIndex = 7
        Me.MC1_EventSettingField.TabStop = False
        Me.MC1_EventSettingField.Text = "イベント設定"
        '
        'MC1_EventField
        '
        Me.MC1_EventField.Controls.Add(Me.MC1_LoseEventField)
        Me.MC1_EventField.Controls.Add(Me.MC1_WinEventField)
        Me.MC1_EventField.Location = New System.Drawing.Point(7, 118)
        Me.MC1_EventField.Name = "MC1_EventField"
        Me.MC1_EventField.Size = New System.Drawing.Size(230, 335)
        Me.MC1_EventField.TabIndex = 3
        Me.MC1_EventField.TabStop = False
        Me.MC1_EventField.Text = "イベント発生条件"
        '
        'MC1_LoseEventField
        '
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event6Label1)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event10Label2)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event7Label1)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event10Cmb)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event8Label1)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event9Label2)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event9Label1)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event9Cmb)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event10Label1)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event8Label2)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event6Cmb)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event8Cmb)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event6Label2)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event7Label2)
        Me.MC1_LoseEventField.Controls.Add(Me.MC1_Event7Cmb)
        Me.MC1_LoseEventField.Location = New System.Drawing.Point(7, 177)
        Me.MC1_LoseEventField.Name = "MC1_LoseEventField"
        Me.MC1_LoseEventField.Size = New System.Drawing.Size(216, 152)
        Me.MC1_LoseEventField.TabIndex = 1
        Me.MC1_LoseEventField.TabStop = False
        Me.MC1_LoseEventField.Text = "プレイヤー負け （プレイヤーライフが対象）"
        '
        'MC1_Event6Label1
        '
        Me.MC1_Event6Label1.AutoSize = True
        Me.MC1_Event6Label1.Location = New System.Drawing.Point(15, 24)
        Me.MC1_Event6Label1.Name = "MC1_Event6Label1"
        Me.MC1_Event6Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event6Label1.TabIndex = 0
        Me.MC1_Event6Label1.Text = "イベント6：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event10Label2
        '
        Me.MC1_Event10Label2.AutoSize = True
        Me.MC1_Event10Label2.Location = New System.Drawing.Point(155, 123)
        Me.MC1_Event10Label2.Name = "MC1_Event10Label2"
        Me.MC1_Event10Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event10Label2.TabIndex = 14
        Me.MC1_Event10Label2.Text = "で発生"
        '
        'MC1_Event7Label1
        '
        Me.MC1_Event7Label1.AutoSize = True
        Me.MC1_Event7Label1.Location = New System.Drawing.Point(15, 48)
        Me.MC1_Event7Label1.Name = "MC1_Event7Label1"
        Me.MC1_Event7Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event7Label1.TabIndex = 3
        Me.MC1_Event7Label1.Text = "イベント7：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event10Cmb
        '
        Me.MC1_Event10Cmb.FormattingEnabled = True
        Me.MC1_Event10Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event10Cmb.Location = New System.Drawing.Point(117, 120)
        Me.MC1_Event10Cmb.Name = "MC1_Event10Cmb"
        Me.MC1_Event10Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event10Cmb.TabIndex = 13
        Me.MC1_Event10Cmb.Tag = "0"
        '
        'MC1_Event8Label1
        '
        Me.MC1_Event8Label1.AutoSize = True
        Me.MC1_Event8Label1.Location = New System.Drawing.Point(15, 73)
        Me.MC1_Event8Label1.Name = "MC1_Event8Label1"
        Me.MC1_Event8Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event8Label1.TabIndex = 6
        Me.MC1_Event8Label1.Text = "イベント8：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event9Label2
        '
        Me.MC1_Event9Label2.AutoSize = True
        Me.MC1_Event9Label2.Location = New System.Drawing.Point(155, 98)
        Me.MC1_Event9Label2.Name = "MC1_Event9Label2"
        Me.MC1_Event9Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event9Label2.TabIndex = 11
        Me.MC1_Event9Label2.Text = "で発生"
        '
        'MC1_Event9Label1
        '
        Me.MC1_Event9Label1.AutoSize = True
        Me.MC1_Event9Label1.Location = New System.Drawing.Point(15, 98)
        Me.MC1_Event9Label1.Name = "MC1_Event9Label1"
        Me.MC1_Event9Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event9Label1.TabIndex = 9
        Me.MC1_Event9Label1.Text = "イベント9：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event9Cmb
        '
        Me.MC1_Event9Cmb.FormattingEnabled = True
        Me.MC1_Event9Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event9Cmb.Location = New System.Drawing.Point(117, 95)
        Me.MC1_Event9Cmb.Name = "MC1_Event9Cmb"
        Me.MC1_Event9Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event9Cmb.TabIndex = 10
        Me.MC1_Event9Cmb.Tag = "0"
        '
        'MC1_Event10Label1
        '
        Me.MC1_Event10Label1.AutoSize = True
        Me.MC1_Event10Label1.Location = New System.Drawing.Point(15, 123)
        Me.MC1_Event10Label1.Name = "MC1_Event10Label1"
        Me.MC1_Event10Label1.Size = New System.Drawing.Size(98, 12)
        Me.MC1_Event10Label1.TabIndex = 12
        Me.MC1_Event10Label1.Text = "イベント10： ライフが"
        '
        'MC1_Event8Label2
        '
        Me.MC1_Event8Label2.AutoSize = True
        Me.MC1_Event8Label2.Location = New System.Drawing.Point(155, 73)
        Me.MC1_Event8Label2.Name = "MC1_Event8Label2"
        Me.MC1_Event8Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event8Label2.TabIndex = 8
        Me.MC1_Event8Label2.Text = "で発生"
        '
        'MC1_Event6Cmb
        '
        Me.MC1_Event6Cmb.FormattingEnabled = True
        Me.MC1_Event6Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event6Cmb.Location = New System.Drawing.Point(117, 21)
        Me.MC1_Event6Cmb.Name = "MC1_Event6Cmb"
        Me.MC1_Event6Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event6Cmb.TabIndex = 1
        Me.MC1_Event6Cmb.Tag = "0"
        '
        'MC1_Event8Cmb
        '
        Me.MC1_Event8Cmb.FormattingEnabled = True
        Me.MC1_Event8Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event8Cmb.Location = New System.Drawing.Point(117, 70)
        Me.MC1_Event8Cmb.Name = "MC1_Event8Cmb"
        Me.MC1_Event8Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event8Cmb.TabIndex = 7
        Me.MC1_Event8Cmb.Tag = "0"
        '
        'MC1_Event6Label2
        '
        Me.MC1_Event6Label2.AutoSize = True
        Me.MC1_Event6Label2.Location = New System.Drawing.Point(155, 24)
        Me.MC1_Event6Label2.Name = "MC1_Event6Label2"
        Me.MC1_Event6Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event6Label2.TabIndex = 2
        Me.MC1_Event6Label2.Text = "で発生"
        '
        'MC1_Event7Label2
        '
        Me.MC1_Event7Label2.AutoSize = True
        Me.MC1_Event7Label2.Location = New System.Drawing.Point(155, 48)
        Me.MC1_Event7Label2.Name = "MC1_Event7Label2"
        Me.MC1_Event7Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event7Label2.TabIndex = 5
        Me.MC1_Event7Label2.Text = "で発生"
        '
        'MC1_Event7Cmb
        '
        Me.MC1_Event7Cmb.FormattingEnabled = True
        Me.MC1_Event7Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event7Cmb.Location = New System.Drawing.Point(117, 45)
        Me.MC1_Event7Cmb.Name = "MC1_Event7Cmb"
        Me.MC1_Event7Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event7Cmb.TabIndex = 4
        Me.MC1_Event7Cmb.Tag = "0"
        '
        'MC1_WinEventField
        '
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event1Label1)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event5Label2)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event2Label1)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event5Cmb)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event3Label1)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event4Label2)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event4Label1)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event4Cmb)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event5Label1)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event3Label2)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event1Cmb)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event3Cmb)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event1Label2)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event2Label2)
        Me.MC1_WinEventField.Controls.Add(Me.MC1_Event2Cmb)
        Me.MC1_WinEventField.Location = New System.Drawing.Point(7, 19)
        Me.MC1_WinEventField.Name = "MC1_WinEventField"
        Me.MC1_WinEventField.Size = New System.Drawing.Size(216, 152)
        Me.MC1_WinEventField.TabIndex = 0
        Me.MC1_WinEventField.TabStop = False
        Me.MC1_WinEventField.Text = "プレイヤー勝ち （COMライフが対象）"
        '
        'MC1_Event1Label1
        '
        Me.MC1_Event1Label1.AutoSize = True
        Me.MC1_Event1Label1.Location = New System.Drawing.Point(15, 24)
        Me.MC1_Event1Label1.Name = "MC1_Event1Label1"
        Me.MC1_Event1Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event1Label1.TabIndex = 0
        Me.MC1_Event1Label1.Text = "イベント1：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event5Label2
        '
        Me.MC1_Event5Label2.AutoSize = True
        Me.MC1_Event5Label2.Location = New System.Drawing.Point(155, 123)
        Me.MC1_Event5Label2.Name = "MC1_Event5Label2"
        Me.MC1_Event5Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event5Label2.TabIndex = 14
        Me.MC1_Event5Label2.Text = "で発生"
        '
        'MC1_Event2Label1
        '
        Me.MC1_Event2Label1.AutoSize = True
        Me.MC1_Event2Label1.Location = New System.Drawing.Point(15, 48)
        Me.MC1_Event2Label1.Name = "MC1_Event2Label1"
        Me.MC1_Event2Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event2Label1.TabIndex = 3
        Me.MC1_Event2Label1.Text = "イベント2：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event5Cmb
        '
        Me.MC1_Event5Cmb.FormattingEnabled = True
        Me.MC1_Event5Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event5Cmb.Location = New System.Drawing.Point(117, 120)
        Me.MC1_Event5Cmb.Name = "MC1_Event5Cmb"
        Me.MC1_Event5Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event5Cmb.TabIndex = 13
        Me.MC1_Event5Cmb.Tag = "0"
        '
        'MC1_Event3Label1
        '
        Me.MC1_Event3Label1.AutoSize = True
        Me.MC1_Event3Label1.Location = New System.Drawing.Point(15, 73)
        Me.MC1_Event3Label1.Name = "MC1_Event3Label1"
        Me.MC1_Event3Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event3Label1.TabIndex = 6
        Me.MC1_Event3Label1.Text = "イベント3：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event4Label2
        '
        Me.MC1_Event4Label2.AutoSize = True
        Me.MC1_Event4Label2.Location = New System.Drawing.Point(155, 98)
        Me.MC1_Event4Label2.Name = "MC1_Event4Label2"
        Me.MC1_Event4Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event4Label2.TabIndex = 11
        Me.MC1_Event4Label2.Text = "で発生"
        '
        'MC1_Event4Label1
        '
        Me.MC1_Event4Label1.AutoSize = True
        Me.MC1_Event4Label1.Location = New System.Drawing.Point(15, 98)
        Me.MC1_Event4Label1.Name = "MC1_Event4Label1"
        Me.MC1_Event4Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event4Label1.TabIndex = 9
        Me.MC1_Event4Label1.Text = "イベント4：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event4Cmb
        '
        Me.MC1_Event4Cmb.FormattingEnabled = True
        Me.MC1_Event4Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event4Cmb.Location = New System.Drawing.Point(117, 95)
        Me.MC1_Event4Cmb.Name = "MC1_Event4Cmb"
        Me.MC1_Event4Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event4Cmb.TabIndex = 10
        Me.MC1_Event4Cmb.Tag = "0"
        '
        'MC1_Event5Label1
        '
        Me.MC1_Event5Label1.AutoSize = True
        Me.MC1_Event5Label1.Location = New System.Drawing.Point(15, 123)
        Me.MC1_Event5Label1.Name = "MC1_Event5Label1"
        Me.MC1_Event5Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC1_Event5Label1.TabIndex = 12
        Me.MC1_Event5Label1.Text = "イベント5：" & Global.Microsoft.VisualBasic.ChrW(12288) & "ライフが"
        '
        'MC1_Event3Label2
        '
        Me.MC1_Event3Label2.AutoSize = True
        Me.MC1_Event3Label2.Location = New System.Drawing.Point(155, 73)
        Me.MC1_Event3Label2.Name = "MC1_Event3Label2"
        Me.MC1_Event3Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event3Label2.TabIndex = 8
        Me.MC1_Event3Label2.Text = "で発生"
        '
        'MC1_Event1Cmb
        '
        Me.MC1_Event1Cmb.FormattingEnabled = True
        Me.MC1_Event1Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event1Cmb.Location = New System.Drawing.Point(117, 21)
        Me.MC1_Event1Cmb.Name = "MC1_Event1Cmb"
        Me.MC1_Event1Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event1Cmb.TabIndex = 1
        Me.MC1_Event1Cmb.Tag = "0"
        '
        'MC1_Event3Cmb
        '
        Me.MC1_Event3Cmb.FormattingEnabled = True
        Me.MC1_Event3Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event3Cmb.Location = New System.Drawing.Point(117, 70)
        Me.MC1_Event3Cmb.Name = "MC1_Event3Cmb"
        Me.MC1_Event3Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event3Cmb.TabIndex = 7
        Me.MC1_Event3Cmb.Tag = "0"
        '
        'MC1_Event1Label2
        '
        Me.MC1_Event1Label2.AutoSize = True
        Me.MC1_Event1Label2.Location = New System.Drawing.Point(155, 24)
        Me.MC1_Event1Label2.Name = "MC1_Event1Label2"
        Me.MC1_Event1Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event1Label2.TabIndex = 2
        Me.MC1_Event1Label2.Text = "で発生"
        '
        'MC1_Event2Label2
        '
        Me.MC1_Event2Label2.AutoSize = True
        Me.MC1_Event2Label2.Location = New System.Drawing.Point(155, 48)
        Me.MC1_Event2Label2.Name = "MC1_Event2Label2"
        Me.MC1_Event2Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC1_Event2Label2.TabIndex = 5
        Me.MC1_Event2Label2.Text = "で発生"
        '
        'MC1_Event2Cmb
        '
        Me.MC1_Event2Cmb.FormattingEnabled = True
        Me.MC1_Event2Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC1_Event2Cmb.Location = New System.Drawing.Point(117, 45)
        Me.MC1_Event2Cmb.Name = "MC1_Event2Cmb"
        Me.MC1_Event2Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC1_Event2Cmb.TabIndex = 4
        Me.MC1_Event2Cmb.Tag = "0"
        '
        'MC1_MoreEventField
        '
        Me.MC1_MoreEventField.Controls.Add(Me.MC1_SubEndingCmb)
        Me.MC1_MoreEventField.Controls.Add(Me.MC1_SubEndingLabel)
        Me.MC1_MoreEventField.Controls.Add(Me.MC1_MoreOptCheck)
        Me.MC1_MoreEventField.Location = New System.Drawing.Point(7, 45)
        Me.MC1_MoreEventField.Name = "MC1_MoreEventField"
        Me.MC1_MoreEventField.Size = New System.Drawing.Size(230, 67)
        Me.MC1_MoreEventField.TabIndex = 2
        Me.MC1_MoreEventField.TabStop = False
        Me.MC1_MoreEventField.Text = "泣きの一回勝負"
        '
        'MC1_SubEndingCmb
        '
        Me.MC1_SubEndingCmb.FormattingEnabled = True
        Me.MC1_SubEndingCmb.Items.AddRange(New Object() {"ON", "OFF"})
        Me.MC1_SubEndingCmb.Location = New System.Drawing.Point(97, 39)
        Me.MC1_SubEndingCmb.Name = "MC1_SubEndingCmb"
        Me.MC1_SubEndingCmb.Size = New System.Drawing.Size(45, 20)
        Me.MC1_SubEndingCmb.TabIndex = 2
        Me.MC1_SubEndingCmb.Tag = "0"
        '
        'MC1_SubEndingLabel
        '
        Me.MC1_SubEndingLabel.AutoSize = True
        Me.MC1_SubEndingLabel.Location = New System.Drawing.Point(12, 42)
        Me.MC1_SubEndingLabel.Name = "MC1_SubEndingLabel"
        Me.MC1_SubEndingLabel.Size = New System.Drawing.Size(83, 12)
        Me.MC1_SubEndingLabel.TabIndex = 1
        Me.MC1_SubEndingLabel.Text = "サブエンディング："
        '
        'MC1_MoreOptCheck
        '
        Me.MC1_MoreOptCheck.AutoSize = True
        Me.MC1_MoreOptCheck.Location = New System.Drawing.Point(14, 18)
        Me.MC1_MoreOptCheck.Name = "MC1_MoreOptCheck"
        Me.MC1_MoreOptCheck.Size = New System.Drawing.Size(175, 16)
        Me.MC1_MoreOptCheck.TabIndex = 0
        Me.MC1_MoreOptCheck.Tag = "0"
        Me.MC1_MoreOptCheck.Text = "泣きの一回イベントを発生させる"
        Me.MC1_MoreOptCheck.UseVisualStyleBackColor = True
        '
        'MC1_OpeningCmb
        '
        Me.MC1_OpeningCmb.FormattingEnabled = True
        Me.MC1_OpeningCmb.Items.AddRange(New Object() {"ON", "OFF"})
        Me.MC1_OpeningCmb.Location = New System.Drawing.Point(83, 19)
        Me.MC1_OpeningCmb.Name = "MC1_OpeningCmb"
        Me.MC1_OpeningCmb.Size = New System.Drawing.Size(45, 20)
        Me.MC1_OpeningCmb.TabIndex = 1
        Me.MC1_OpeningCmb.Tag = "0"
        '
        'MC1_OpeningLabel
        '
        Me.MC1_OpeningLabel.AutoSize = True
        Me.MC1_OpeningLabel.Location = New System.Drawing.Point(11, 22)
        Me.MC1_OpeningLabel.Name = "MC1_OpeningLabel"
        Me.MC1_OpeningLabel.Size = New System.Drawing.Size(66, 12)
        Me.MC1_OpeningLabel.TabIndex = 0
        Me.MC1_OpeningLabel.Text = "オープニング："
        '
        'MC1_TurnsImgField
        '
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_TurnsLeftImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CCenterFaceImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CCenterFaceImgTxt)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CCenterFaceImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CRightFaceImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CRightFaceImgTxt)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CRightFaceImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CLeftFaceImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CLeftFaceImgTxt)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_CLeftFaceImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_PRightFaceImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_PRightFaceImgTxt)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_PRightFaceImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_PLeftFaceImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_PLeftFaceImgTxt)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_PLeftFaceImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_TurnsRightImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_TurnsRightImgTxt)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_TurnsRightImgLabel)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_TurnsLeftImgSetBtn)
        Me.MC1_TurnsImgField.Controls.Add(Me.MC1_TurnsLeftImgTxt)
        Me.MC1_TurnsImgField.Location = New System.Drawing.Point(6, 830)
        Me.MC1_TurnsImgField.Name = "MC1_TurnsImgField"
        Me.MC1_TurnsImgField.Size = New System.Drawing.Size(244, 196)
        Me.MC1_TurnsImgField.TabIndex = 6
        Me.MC1_TurnsImgField.TabStop = False
        Me.MC1_TurnsImgField.Text = "あっち向いてホイ用イメージ"
        '
        'MC1_TurnsLeftImgLabel
        '
        Me.MC1_TurnsLeftImgLabel.AutoSize = True
        Me.MC1_TurnsLeftImgLabel.Location = New System.Drawing.Point(11, 22)
        Me.MC1_TurnsLeftImgLabel.Name = "MC1_TurnsLeftImgLabel"
        Me.MC1_TurnsLeftImgLabel.Size = New System.Drawing.Size(56, 12)
        Me.MC1_TurnsLeftImgLabel.TabIndex = 0
        Me.MC1_TurnsLeftImgLabel.Text = "左指差し："
        '
        'MC1_CCenterFaceImgSetBtn
        '
        Me.MC1_CCenterFaceImgSetBtn.Location = New System.Drawing.Point(182, 166)
        Me.MC1_CCenterFaceImgSetBtn.Name = "MC1_CCenterFaceImgSetBtn"
        Me.MC1_CCenterFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CCenterFaceImgSetBtn.TabIndex = 20
        Me.MC1_CCenterFaceImgSetBtn.Tag = "0"
        Me.MC1_CCenterFaceImgSetBtn.Text = "設定..."
        Me.MC1_CCenterFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CCenterFaceImgTxt
        '
        Me.MC1_CCenterFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CCenterFaceImgTxt.Location = New System.Drawing.Point(107, 168)
        Me.MC1_CCenterFaceImgTxt.Name = "MC1_CCenterFaceImgTxt"
        Me.MC1_CCenterFaceImgTxt.ReadOnly = True
        Me.MC1_CCenterFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_CCenterFaceImgTxt.TabIndex = 19
        Me.MC1_CCenterFaceImgTxt.Tag = "0"
        '
        'MC1_CCenterFaceImgLabel
        '
        Me.MC1_CCenterFaceImgLabel.AutoSize = True
        Me.MC1_CCenterFaceImgLabel.Location = New System.Drawing.Point(11, 171)
        Me.MC1_CCenterFaceImgLabel.Name = "MC1_CCenterFaceImgLabel"
        Me.MC1_CCenterFaceImgLabel.Size = New System.Drawing.Size(60, 12)
        Me.MC1_CCenterFaceImgLabel.TabIndex = 18
        Me.MC1_CCenterFaceImgLabel.Text = "COM正面："
        '
        'MC1_CRightFaceImgSetBtn
        '
        Me.MC1_CRightFaceImgSetBtn.Location = New System.Drawing.Point(182, 141)
        Me.MC1_CRightFaceImgSetBtn.Name = "MC1_CRightFaceImgSetBtn"
        Me.MC1_CRightFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CRightFaceImgSetBtn.TabIndex = 17
        Me.MC1_CRightFaceImgSetBtn.Tag = "0"
        Me.MC1_CRightFaceImgSetBtn.Text = "設定..."
        Me.MC1_CRightFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CRightFaceImgTxt
        '
        Me.MC1_CRightFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CRightFaceImgTxt.Location = New System.Drawing.Point(107, 143)
        Me.MC1_CRightFaceImgTxt.Name = "MC1_CRightFaceImgTxt"
        Me.MC1_CRightFaceImgTxt.ReadOnly = True
        Me.MC1_CRightFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_CRightFaceImgTxt.TabIndex = 16
        Me.MC1_CRightFaceImgTxt.Tag = "0"
        '
        'MC1_CRightFaceImgLabel
        '
        Me.MC1_CRightFaceImgLabel.AutoSize = True
        Me.MC1_CRightFaceImgLabel.Location = New System.Drawing.Point(11, 146)
        Me.MC1_CRightFaceImgLabel.Name = "MC1_CRightFaceImgLabel"
        Me.MC1_CRightFaceImgLabel.Size = New System.Drawing.Size(69, 12)
        Me.MC1_CRightFaceImgLabel.TabIndex = 15
        Me.MC1_CRightFaceImgLabel.Text = "COM右向き："
        '
        'MC1_CLeftFaceImgSetBtn
        '
        Me.MC1_CLeftFaceImgSetBtn.Location = New System.Drawing.Point(182, 116)
        Me.MC1_CLeftFaceImgSetBtn.Name = "MC1_CLeftFaceImgSetBtn"
        Me.MC1_CLeftFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLeftFaceImgSetBtn.TabIndex = 14
        Me.MC1_CLeftFaceImgSetBtn.Tag = "0"
        Me.MC1_CLeftFaceImgSetBtn.Text = "設定..."
        Me.MC1_CLeftFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLeftFaceImgTxt
        '
        Me.MC1_CLeftFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLeftFaceImgTxt.Location = New System.Drawing.Point(107, 118)
        Me.MC1_CLeftFaceImgTxt.Name = "MC1_CLeftFaceImgTxt"
        Me.MC1_CLeftFaceImgTxt.ReadOnly = True
        Me.MC1_CLeftFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_CLeftFaceImgTxt.TabIndex = 13
        Me.MC1_CLeftFaceImgTxt.Tag = "0"
        '
        'MC1_CLeftFaceImgLabel
        '
        Me.MC1_CLeftFaceImgLabel.AutoSize = True
        Me.MC1_CLeftFaceImgLabel.Location = New System.Drawing.Point(11, 121)
        Me.MC1_CLeftFaceImgLabel.Name = "MC1_CLeftFaceImgLabel"
        Me.MC1_CLeftFaceImgLabel.Size = New System.Drawing.Size(69, 12)
        Me.MC1_CLeftFaceImgLabel.TabIndex = 12
        Me.MC1_CLeftFaceImgLabel.Text = "COM左向き："
        '
        'MC1_PRightFaceImgSetBtn
        '
        Me.MC1_PRightFaceImgSetBtn.Location = New System.Drawing.Point(182, 91)
        Me.MC1_PRightFaceImgSetBtn.Name = "MC1_PRightFaceImgSetBtn"
        Me.MC1_PRightFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PRightFaceImgSetBtn.TabIndex = 11
        Me.MC1_PRightFaceImgSetBtn.Tag = "0"
        Me.MC1_PRightFaceImgSetBtn.Text = "設定..."
        Me.MC1_PRightFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PRightFaceImgTxt
        '
        Me.MC1_PRightFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PRightFaceImgTxt.Location = New System.Drawing.Point(107, 93)
        Me.MC1_PRightFaceImgTxt.Name = "MC1_PRightFaceImgTxt"
        Me.MC1_PRightFaceImgTxt.ReadOnly = True
        Me.MC1_PRightFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_PRightFaceImgTxt.TabIndex = 10
        Me.MC1_PRightFaceImgTxt.Tag = "0"
        '
        'MC1_PRightFaceImgLabel
        '
        Me.MC1_PRightFaceImgLabel.AutoSize = True
        Me.MC1_PRightFaceImgLabel.Location = New System.Drawing.Point(10, 96)
        Me.MC1_PRightFaceImgLabel.Name = "MC1_PRightFaceImgLabel"
        Me.MC1_PRightFaceImgLabel.Size = New System.Drawing.Size(91, 12)
        Me.MC1_PRightFaceImgLabel.TabIndex = 9
        Me.MC1_PRightFaceImgLabel.Text = "プレイヤー右向き："
        '
        'MC1_PLeftFaceImgSetBtn
        '
        Me.MC1_PLeftFaceImgSetBtn.Location = New System.Drawing.Point(182, 66)
        Me.MC1_PLeftFaceImgSetBtn.Name = "MC1_PLeftFaceImgSetBtn"
        Me.MC1_PLeftFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PLeftFaceImgSetBtn.TabIndex = 8
        Me.MC1_PLeftFaceImgSetBtn.Tag = "0"
        Me.MC1_PLeftFaceImgSetBtn.Text = "設定..."
        Me.MC1_PLeftFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PLeftFaceImgTxt
        '
        Me.MC1_PLeftFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PLeftFaceImgTxt.Location = New System.Drawing.Point(107, 68)
        Me.MC1_PLeftFaceImgTxt.Name = "MC1_PLeftFaceImgTxt"
        Me.MC1_PLeftFaceImgTxt.ReadOnly = True
        Me.MC1_PLeftFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_PLeftFaceImgTxt.TabIndex = 7
        Me.MC1_PLeftFaceImgTxt.Tag = "0"
        '
        'MC1_PLeftFaceImgLabel
        '
        Me.MC1_PLeftFaceImgLabel.AutoSize = True
        Me.MC1_PLeftFaceImgLabel.Location = New System.Drawing.Point(10, 71)
        Me.MC1_PLeftFaceImgLabel.Name = "MC1_PLeftFaceImgLabel"
        Me.MC1_PLeftFaceImgLabel.Size = New System.Drawing.Size(91, 12)
        Me.MC1_PLeftFaceImgLabel.TabIndex = 6
        Me.MC1_PLeftFaceImgLabel.Text = "プレイヤー左向き："
        '
        'MC1_TurnsRightImgSetBtn
        '
        Me.MC1_TurnsRightImgSetBtn.Location = New System.Drawing.Point(182, 41)
        Me.MC1_TurnsRightImgSetBtn.Name = "MC1_TurnsRightImgSetBtn"
        Me.MC1_TurnsRightImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_TurnsRightImgSetBtn.TabIndex = 5
        Me.MC1_TurnsRightImgSetBtn.Tag = "0"
        Me.MC1_TurnsRightImgSetBtn.Text = "設定..."
        Me.MC1_TurnsRightImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_TurnsRightImgTxt
        '
        Me.MC1_TurnsRightImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_TurnsRightImgTxt.Location = New System.Drawing.Point(107, 43)
        Me.MC1_TurnsRightImgTxt.Name = "MC1_TurnsRightImgTxt"
        Me.MC1_TurnsRightImgTxt.ReadOnly = True
        Me.MC1_TurnsRightImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_TurnsRightImgTxt.TabIndex = 4
        Me.MC1_TurnsRightImgTxt.Tag = "0"
        '
        'MC1_TurnsRightImgLabel
        '
        Me.MC1_TurnsRightImgLabel.AutoSize = True
        Me.MC1_TurnsRightImgLabel.Location = New System.Drawing.Point(11, 46)
        Me.MC1_TurnsRightImgLabel.Name = "MC1_TurnsRightImgLabel"
        Me.MC1_TurnsRightImgLabel.Size = New System.Drawing.Size(56, 12)
        Me.MC1_TurnsRightImgLabel.TabIndex = 3
        Me.MC1_TurnsRightImgLabel.Text = "右指差し："
        '
        'MC1_TurnsLeftImgSetBtn
        '
        Me.MC1_TurnsLeftImgSetBtn.Location = New System.Drawing.Point(182, 17)
        Me.MC1_TurnsLeftImgSetBtn.Name = "MC1_TurnsLeftImgSetBtn"
        Me.MC1_TurnsLeftImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_TurnsLeftImgSetBtn.TabIndex = 2
        Me.MC1_TurnsLeftImgSetBtn.Tag = "0"
        Me.MC1_TurnsLeftImgSetBtn.Text = "設定..."
        Me.MC1_TurnsLeftImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_TurnsLeftImgTxt
        '
        Me.MC1_TurnsLeftImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_TurnsLeftImgTxt.Location = New System.Drawing.Point(107, 19)
        Me.MC1_TurnsLeftImgTxt.Name = "MC1_TurnsLeftImgTxt"
        Me.MC1_TurnsLeftImgTxt.ReadOnly = True
        Me.MC1_TurnsLeftImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC1_TurnsLeftImgTxt.TabIndex = 1
        Me.MC1_TurnsLeftImgTxt.Tag = "0"
        '
        'MC1_COMSettingField
        '
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_DummyField)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_WaitTimeField)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg6SetBtn)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg6Txt)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg6Label)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg5SetBtn)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg5Txt)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg5Label)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg4SetBtn)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg4Txt)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg4Label)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg3SetBtn)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg3Txt)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg3Label)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg2SetBtn)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg2Txt)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg2Label)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg1SetBtn)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg1Txt)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeImg1Label)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_COMOptCheck)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeCountCmb)
        Me.MC1_COMSettingField.Controls.Add(Me.MC1_CLifeCountLabel)
        Me.MC1_COMSettingField.Location = New System.Drawing.Point(6, 338)
        Me.MC1_COMSettingField.Name = "MC1_COMSettingField"
        Me.MC1_COMSettingField.Size = New System.Drawing.Size(244, 246)
        Me.MC1_COMSettingField.TabIndex = 2
        Me.MC1_COMSettingField.TabStop = False
        Me.MC1_COMSettingField.Text = "COM設定"
        '
        'MC1_DummyField
        '
        Me.MC1_DummyField.Location = New System.Drawing.Point(167, 195)
        Me.MC1_DummyField.Name = "MC1_DummyField"
        Me.MC1_DummyField.Size = New System.Drawing.Size(69, 45)
        Me.MC1_DummyField.TabIndex = 22
        Me.MC1_DummyField.TabStop = False
        '
        'MC1_WaitTimeField
        '
        Me.MC1_WaitTimeField.Controls.Add(Me.MC1_WaitTimeTxt)
        Me.MC1_WaitTimeField.Controls.Add(Me.MC1_WaitTimeLabel)
        Me.MC1_WaitTimeField.Location = New System.Drawing.Point(9, 195)
        Me.MC1_WaitTimeField.Name = "MC1_WaitTimeField"
        Me.MC1_WaitTimeField.Size = New System.Drawing.Size(152, 45)
        Me.MC1_WaitTimeField.TabIndex = 21
        Me.MC1_WaitTimeField.TabStop = False
        Me.MC1_WaitTimeField.Text = "あと出しジャンケン待ち時間"
        '
        'MC1_WaitTimeTxt
        '
        Me.MC1_WaitTimeTxt.Location = New System.Drawing.Point(30, 18)
        Me.MC1_WaitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC1_WaitTimeTxt.Name = "MC1_WaitTimeTxt"
        Me.MC1_WaitTimeTxt.Size = New System.Drawing.Size(52, 19)
        Me.MC1_WaitTimeTxt.TabIndex = 0
        Me.MC1_WaitTimeTxt.Tag = "0"
        '
        'MC1_WaitTimeLabel
        '
        Me.MC1_WaitTimeLabel.AutoSize = True
        Me.MC1_WaitTimeLabel.Location = New System.Drawing.Point(88, 20)
        Me.MC1_WaitTimeLabel.Name = "MC1_WaitTimeLabel"
        Me.MC1_WaitTimeLabel.Size = New System.Drawing.Size(31, 12)
        Me.MC1_WaitTimeLabel.TabIndex = 1
        Me.MC1_WaitTimeLabel.Text = "ミリ秒"
        '
        'MC1_CLifeImg6SetBtn
        '
        Me.MC1_CLifeImg6SetBtn.Enabled = False
        Me.MC1_CLifeImg6SetBtn.Location = New System.Drawing.Point(183, 166)
        Me.MC1_CLifeImg6SetBtn.Name = "MC1_CLifeImg6SetBtn"
        Me.MC1_CLifeImg6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLifeImg6SetBtn.TabIndex = 20
        Me.MC1_CLifeImg6SetBtn.Tag = "0"
        Me.MC1_CLifeImg6SetBtn.Text = "設定..."
        Me.MC1_CLifeImg6SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLifeImg6Txt
        '
        Me.MC1_CLifeImg6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLifeImg6Txt.Enabled = False
        Me.MC1_CLifeImg6Txt.Location = New System.Drawing.Point(97, 168)
        Me.MC1_CLifeImg6Txt.Name = "MC1_CLifeImg6Txt"
        Me.MC1_CLifeImg6Txt.ReadOnly = True
        Me.MC1_CLifeImg6Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_CLifeImg6Txt.TabIndex = 19
        Me.MC1_CLifeImg6Txt.Tag = "0"
        '
        'MC1_CLifeImg6Label
        '
        Me.MC1_CLifeImg6Label.AutoSize = True
        Me.MC1_CLifeImg6Label.Enabled = False
        Me.MC1_CLifeImg6Label.Location = New System.Drawing.Point(12, 171)
        Me.MC1_CLifeImg6Label.Name = "MC1_CLifeImg6Label"
        Me.MC1_CLifeImg6Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_CLifeImg6Label.TabIndex = 18
        Me.MC1_CLifeImg6Label.Text = "ライフイメージ6："
        '
        'MC1_CLifeImg5SetBtn
        '
        Me.MC1_CLifeImg5SetBtn.Enabled = False
        Me.MC1_CLifeImg5SetBtn.Location = New System.Drawing.Point(183, 141)
        Me.MC1_CLifeImg5SetBtn.Name = "MC1_CLifeImg5SetBtn"
        Me.MC1_CLifeImg5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLifeImg5SetBtn.TabIndex = 17
        Me.MC1_CLifeImg5SetBtn.Tag = "0"
        Me.MC1_CLifeImg5SetBtn.Text = "設定..."
        Me.MC1_CLifeImg5SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLifeImg5Txt
        '
        Me.MC1_CLifeImg5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLifeImg5Txt.Enabled = False
        Me.MC1_CLifeImg5Txt.Location = New System.Drawing.Point(97, 143)
        Me.MC1_CLifeImg5Txt.Name = "MC1_CLifeImg5Txt"
        Me.MC1_CLifeImg5Txt.ReadOnly = True
        Me.MC1_CLifeImg5Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_CLifeImg5Txt.TabIndex = 16
        Me.MC1_CLifeImg5Txt.Tag = "0"
        '
        'MC1_CLifeImg5Label
        '
        Me.MC1_CLifeImg5Label.AutoSize = True
        Me.MC1_CLifeImg5Label.Enabled = False
        Me.MC1_CLifeImg5Label.Location = New System.Drawing.Point(12, 146)
        Me.MC1_CLifeImg5Label.Name = "MC1_CLifeImg5Label"
        Me.MC1_CLifeImg5Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_CLifeImg5Label.TabIndex = 15
        Me.MC1_CLifeImg5Label.Text = "ライフイメージ5："
        '
        'MC1_CLifeImg4SetBtn
        '
        Me.MC1_CLifeImg4SetBtn.Enabled = False
        Me.MC1_CLifeImg4SetBtn.Location = New System.Drawing.Point(183, 116)
        Me.MC1_CLifeImg4SetBtn.Name = "MC1_CLifeImg4SetBtn"
        Me.MC1_CLifeImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLifeImg4SetBtn.TabIndex = 14
        Me.MC1_CLifeImg4SetBtn.Tag = "0"
        Me.MC1_CLifeImg4SetBtn.Text = "設定..."
        Me.MC1_CLifeImg4SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLifeImg4Txt
        '
        Me.MC1_CLifeImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLifeImg4Txt.Enabled = False
        Me.MC1_CLifeImg4Txt.Location = New System.Drawing.Point(97, 118)
        Me.MC1_CLifeImg4Txt.Name = "MC1_CLifeImg4Txt"
        Me.MC1_CLifeImg4Txt.ReadOnly = True
        Me.MC1_CLifeImg4Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_CLifeImg4Txt.TabIndex = 13
        Me.MC1_CLifeImg4Txt.Tag = "0"
        '
        'MC1_CLifeImg4Label
        '
        Me.MC1_CLifeImg4Label.AutoSize = True
        Me.MC1_CLifeImg4Label.Enabled = False
        Me.MC1_CLifeImg4Label.Location = New System.Drawing.Point(12, 121)
        Me.MC1_CLifeImg4Label.Name = "MC1_CLifeImg4Label"
        Me.MC1_CLifeImg4Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_CLifeImg4Label.TabIndex = 12
        Me.MC1_CLifeImg4Label.Text = "ライフイメージ4："
        '
        'MC1_CLifeImg3SetBtn
        '
        Me.MC1_CLifeImg3SetBtn.Enabled = False
        Me.MC1_CLifeImg3SetBtn.Location = New System.Drawing.Point(183, 91)
        Me.MC1_CLifeImg3SetBtn.Name = "MC1_CLifeImg3SetBtn"
        Me.MC1_CLifeImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLifeImg3SetBtn.TabIndex = 11
        Me.MC1_CLifeImg3SetBtn.Tag = "0"
        Me.MC1_CLifeImg3SetBtn.Text = "設定..."
        Me.MC1_CLifeImg3SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLifeImg3Txt
        '
        Me.MC1_CLifeImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLifeImg3Txt.Enabled = False
        Me.MC1_CLifeImg3Txt.Location = New System.Drawing.Point(97, 93)
        Me.MC1_CLifeImg3Txt.Name = "MC1_CLifeImg3Txt"
        Me.MC1_CLifeImg3Txt.ReadOnly = True
        Me.MC1_CLifeImg3Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_CLifeImg3Txt.TabIndex = 10
        Me.MC1_CLifeImg3Txt.Tag = "0"
        '
        'MC1_CLifeImg3Label
        '
        Me.MC1_CLifeImg3Label.AutoSize = True
        Me.MC1_CLifeImg3Label.Enabled = False
        Me.MC1_CLifeImg3Label.Location = New System.Drawing.Point(12, 96)
        Me.MC1_CLifeImg3Label.Name = "MC1_CLifeImg3Label"
        Me.MC1_CLifeImg3Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_CLifeImg3Label.TabIndex = 9
        Me.MC1_CLifeImg3Label.Text = "ライフイメージ3："
        '
        'MC1_CLifeImg2SetBtn
        '
        Me.MC1_CLifeImg2SetBtn.Enabled = False
        Me.MC1_CLifeImg2SetBtn.Location = New System.Drawing.Point(183, 66)
        Me.MC1_CLifeImg2SetBtn.Name = "MC1_CLifeImg2SetBtn"
        Me.MC1_CLifeImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CLifeImg2SetBtn.TabIndex = 8
        Me.MC1_CLifeImg2SetBtn.Tag = "0"
        Me.MC1_CLifeImg2SetBtn.Text = "設定..."
        Me.MC1_CLifeImg2SetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CLifeImg2Txt
        '
        Me.MC1_CLifeImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CLifeImg2Txt.Enabled = False
        Me.MC1_CLifeImg2Txt.Location = New System.Drawing.Point(97, 68)
        Me.MC1_CLifeImg2Txt.Name = "MC1_CLifeImg2Txt"
        Me.MC1_CLifeImg2Txt.ReadOnly = True
        Me.MC1_CLifeImg2Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC1_CLifeImg2Txt.TabIndex = 7
        Me.MC1_CLifeImg2Txt.Tag = "0"
        '
        'MC1_CLifeImg2Label
        '
        Me.MC1_CLifeImg2Label.AutoSize = True
        Me.MC1_CLifeImg2Label.Enabled = False
        Me.MC1_CLifeImg2Label.Location = New System.Drawing.Point(12, 71)
        Me.MC1_CLifeImg2Label.Name = "MC1_CLifeImg2Label"
        Me.MC1_CLifeImg2Label.Size = New System.Drawing.Size(79, 12)
        Me.MC1_CLifeImg2Label.TabIndex = 6
        Me.MC1_CLifeImg2Label.Text = "ライフイメージ2："
        '
    End Sub

End Class
