Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'MC3_MoreEventImgLabel
        '
        Me.MC3_MoreEventImgLabel.Text = "メイン："
        '
        'MC3_BGMField
        '
        Me.MC3_BGMField.Controls.Add(Me.MC3_MoreBGMSetBtn)
        Me.MC3_BGMField.Controls.Add(Me.MC3_MoreBGMTxt)
        Me.MC3_BGMField.Controls.Add(Me.MC3_MoreBGMLabel)
        Me.MC3_BGMField.Controls.Add(Me.MC3_PlayBGMSetBtn)
        Me.MC3_BGMField.Controls.Add(Me.MC3_PlayBGMTxt)
        Me.MC3_BGMField.Controls.Add(Me.MC3_PlayBGMLabel)
        Me.MC3_BGMField.Location = New System.Drawing.Point(6, 1763)
        Me.MC3_BGMField.Name = "MC3_BGMField"
        Me.MC3_BGMField.Size = New System.Drawing.Size(244, 71)
        Me.MC3_BGMField.TabIndex = 9
        Me.MC3_BGMField.TabStop = False
        Me.MC3_BGMField.Text = "BGM"
        '
        'MC3_MoreBGMSetBtn
        '
        Me.MC3_MoreBGMSetBtn.Location = New System.Drawing.Point(189, 41)
        Me.MC3_MoreBGMSetBtn.Name = "MC3_MoreBGMSetBtn"
        Me.MC3_MoreBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreBGMSetBtn.TabIndex = 5
        Me.MC3_MoreBGMSetBtn.Tag = "2"
        Me.MC3_MoreBGMSetBtn.Text = "設定..."
        Me.MC3_MoreBGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreBGMTxt
        '
        Me.MC3_MoreBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreBGMTxt.Location = New System.Drawing.Point(118, 43)
        Me.MC3_MoreBGMTxt.Name = "MC3_MoreBGMTxt"
        Me.MC3_MoreBGMTxt.ReadOnly = True
        Me.MC3_MoreBGMTxt.Size = New System.Drawing.Size(65, 19)
        Me.MC3_MoreBGMTxt.TabIndex = 4
        Me.MC3_MoreBGMTxt.Tag = "2"
        '
        'MC3_MoreBGMLabel
        '
        Me.MC3_MoreBGMLabel.AutoSize = True
        Me.MC3_MoreBGMLabel.Location = New System.Drawing.Point(10, 44)
        Me.MC3_MoreBGMLabel.Name = "MC3_MoreBGMLabel"
        Me.MC3_MoreBGMLabel.Size = New System.Drawing.Size(102, 12)
        Me.MC3_MoreBGMLabel.TabIndex = 3
        Me.MC3_MoreBGMLabel.Text = "泣きの一回イベント："
        '
        'MC3_PlayBGMSetBtn
        '
        Me.MC3_PlayBGMSetBtn.Location = New System.Drawing.Point(189, 16)
        Me.MC3_PlayBGMSetBtn.Name = "MC3_PlayBGMSetBtn"
        Me.MC3_PlayBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PlayBGMSetBtn.TabIndex = 2
        Me.MC3_PlayBGMSetBtn.Tag = "2"
        Me.MC3_PlayBGMSetBtn.Text = "設定..."
        Me.MC3_PlayBGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PlayBGMTxt
        '
        Me.MC3_PlayBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PlayBGMTxt.Location = New System.Drawing.Point(118, 18)
        Me.MC3_PlayBGMTxt.Name = "MC3_PlayBGMTxt"
        Me.MC3_PlayBGMTxt.ReadOnly = True
        Me.MC3_PlayBGMTxt.Size = New System.Drawing.Size(65, 19)
        Me.MC3_PlayBGMTxt.TabIndex = 1
        Me.MC3_PlayBGMTxt.Tag = "2"
        '
        'MC3_PlayBGMLabel
        '
        Me.MC3_PlayBGMLabel.AutoSize = True
        Me.MC3_PlayBGMLabel.Location = New System.Drawing.Point(10, 21)
        Me.MC3_PlayBGMLabel.Name = "MC3_PlayBGMLabel"
        Me.MC3_PlayBGMLabel.Size = New System.Drawing.Size(77, 12)
        Me.MC3_PlayBGMLabel.TabIndex = 0
        Me.MC3_PlayBGMLabel.Text = "ゲーム対戦中："
        '
        'MC3_EventSettingField
        '
        Me.MC3_EventSettingField.Controls.Add(Me.MC3_EventField)
        Me.MC3_EventSettingField.Controls.Add(Me.MC3_MoreEventField)
        Me.MC3_EventSettingField.Controls.Add(Me.MC3_OpeningCmb)
        Me.MC3_EventSettingField.Controls.Add(Me.MC3_OpeningLabel)
        Me.MC3_EventSettingField.Location = New System.Drawing.Point(6, 1032)
        Me.MC3_EventSettingField.Name = "MC3_EventSettingField"
        Me.MC3_EventSettingField.Size = New System.Drawing.Size(244, 459)
        Me.MC3_EventSettingField.TabIndex = 7
        Me.MC3_EventSettingField.TabStop = False
        Me.MC3_EventSettingField.Text = "イベント設定"
        '
        'MC3_EventField
        '
        Me.MC3_EventField.Controls.Add(Me.MC3_LoseEventField)
        Me.MC3_EventField.Controls.Add(Me.MC3_WinEventField)
        Me.MC3_EventField.Location = New System.Drawing.Point(7, 118)
        Me.MC3_EventField.Name = "MC3_EventField"
        Me.MC3_EventField.Size = New System.Drawing.Size(230, 335)
        Me.MC3_EventField.TabIndex = 3
        Me.MC3_EventField.TabStop = False
        Me.MC3_EventField.Text = "イベント発生条件"
        '
        'MC3_LoseEventField
        '
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event6Label1)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event10Label2)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event7Label1)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event10Cmb)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event8Label1)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event9Label2)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event9Label1)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event9Cmb)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event10Label1)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event8Label2)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event6Cmb)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event8Cmb)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event6Label2)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event7Label2)
        Me.MC3_LoseEventField.Controls.Add(Me.MC3_Event7Cmb)
        Me.MC3_LoseEventField.Location = New System.Drawing.Point(7, 177)
        Me.MC3_LoseEventField.Name = "MC3_LoseEventField"
        Me.MC3_LoseEventField.Size = New System.Drawing.Size(216, 152)
        Me.MC3_LoseEventField.TabIndex = 1
        Me.MC3_LoseEventField.TabStop = False
        Me.MC3_LoseEventField.Text = "プレイヤー負け （プレイヤーライフが対象）"
        '
        'MC3_Event6Label1
        '
        Me.MC3_Event6Label1.AutoSize = True
        Me.MC3_Event6Label1.Location = New System.Drawing.Point(15, 24)
        Me.MC3_Event6Label1.Name = "MC3_Event6Label1"
        Me.MC3_Event6Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event6Label1.TabIndex = 0
        Me.MC3_Event6Label1.Text = "イベント6：　ライフが"
        '
        'MC3_Event10Label2
        '
        Me.MC3_Event10Label2.AutoSize = True
        Me.MC3_Event10Label2.Location = New System.Drawing.Point(155, 123)
        Me.MC3_Event10Label2.Name = "MC3_Event10Label2"
        Me.MC3_Event10Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event10Label2.TabIndex = 14
        Me.MC3_Event10Label2.Text = "で発生"
        '
        'MC3_Event7Label1
        '
        Me.MC3_Event7Label1.AutoSize = True
        Me.MC3_Event7Label1.Location = New System.Drawing.Point(15, 48)
        Me.MC3_Event7Label1.Name = "MC3_Event7Label1"
        Me.MC3_Event7Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event7Label1.TabIndex = 3
        Me.MC3_Event7Label1.Text = "イベント7：　ライフが"
        '
        'MC3_Event10Cmb
        '
        Me.MC3_Event10Cmb.FormattingEnabled = True
        Me.MC3_Event10Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event10Cmb.Location = New System.Drawing.Point(117, 120)
        Me.MC3_Event10Cmb.Name = "MC3_Event10Cmb"
        Me.MC3_Event10Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event10Cmb.TabIndex = 13
        Me.MC3_Event10Cmb.Tag = "2"
        '
        'MC3_Event8Label1
        '
        Me.MC3_Event8Label1.AutoSize = True
        Me.MC3_Event8Label1.Location = New System.Drawing.Point(15, 73)
        Me.MC3_Event8Label1.Name = "MC3_Event8Label1"
        Me.MC3_Event8Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event8Label1.TabIndex = 6
        Me.MC3_Event8Label1.Text = "イベント8：　ライフが"
        '
        'MC3_Event9Label2
        '
        Me.MC3_Event9Label2.AutoSize = True
        Me.MC3_Event9Label2.Location = New System.Drawing.Point(155, 98)
        Me.MC3_Event9Label2.Name = "MC3_Event9Label2"
        Me.MC3_Event9Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event9Label2.TabIndex = 11
        Me.MC3_Event9Label2.Text = "で発生"
        '
        'MC3_Event9Label1
        '
        Me.MC3_Event9Label1.AutoSize = True
        Me.MC3_Event9Label1.Location = New System.Drawing.Point(15, 98)
        Me.MC3_Event9Label1.Name = "MC3_Event9Label1"
        Me.MC3_Event9Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event9Label1.TabIndex = 9
        Me.MC3_Event9Label1.Text = "イベント9：　ライフが"
        '
        'MC3_Event9Cmb
        '
        Me.MC3_Event9Cmb.FormattingEnabled = True
        Me.MC3_Event9Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event9Cmb.Location = New System.Drawing.Point(117, 95)
        Me.MC3_Event9Cmb.Name = "MC3_Event9Cmb"
        Me.MC3_Event9Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event9Cmb.TabIndex = 10
        Me.MC3_Event9Cmb.Tag = "2"
        '
        'MC3_Event10Label1
        '
        Me.MC3_Event10Label1.AutoSize = True
        Me.MC3_Event10Label1.Location = New System.Drawing.Point(15, 123)
        Me.MC3_Event10Label1.Name = "MC3_Event10Label1"
        Me.MC3_Event10Label1.Size = New System.Drawing.Size(98, 12)
        Me.MC3_Event10Label1.TabIndex = 12
        Me.MC3_Event10Label1.Text = "イベント10： ライフが"
        '
        'MC3_Event8Label2
        '
        Me.MC3_Event8Label2.AutoSize = True
        Me.MC3_Event8Label2.Location = New System.Drawing.Point(155, 73)
        Me.MC3_Event8Label2.Name = "MC3_Event8Label2"
        Me.MC3_Event8Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event8Label2.TabIndex = 8
        Me.MC3_Event8Label2.Text = "で発生"
        '
        'MC3_Event6Cmb
        '
        Me.MC3_Event6Cmb.FormattingEnabled = True
        Me.MC3_Event6Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event6Cmb.Location = New System.Drawing.Point(117, 21)
        Me.MC3_Event6Cmb.Name = "MC3_Event6Cmb"
        Me.MC3_Event6Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event6Cmb.TabIndex = 1
        Me.MC3_Event6Cmb.Tag = "2"
        '
        'MC3_Event8Cmb
        '
        Me.MC3_Event8Cmb.FormattingEnabled = True
        Me.MC3_Event8Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event8Cmb.Location = New System.Drawing.Point(117, 70)
        Me.MC3_Event8Cmb.Name = "MC3_Event8Cmb"
        Me.MC3_Event8Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event8Cmb.TabIndex = 7
        Me.MC3_Event8Cmb.Tag = "2"
        '
        'MC3_Event6Label2
        '
        Me.MC3_Event6Label2.AutoSize = True
        Me.MC3_Event6Label2.Location = New System.Drawing.Point(155, 24)
        Me.MC3_Event6Label2.Name = "MC3_Event6Label2"
        Me.MC3_Event6Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event6Label2.TabIndex = 2
        Me.MC3_Event6Label2.Text = "で発生"
        '
        'MC3_Event7Label2
        '
        Me.MC3_Event7Label2.AutoSize = True
        Me.MC3_Event7Label2.Location = New System.Drawing.Point(155, 48)
        Me.MC3_Event7Label2.Name = "MC3_Event7Label2"
        Me.MC3_Event7Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event7Label2.TabIndex = 5
        Me.MC3_Event7Label2.Text = "で発生"
        '
        'MC3_Event7Cmb
        '
        Me.MC3_Event7Cmb.FormattingEnabled = True
        Me.MC3_Event7Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event7Cmb.Location = New System.Drawing.Point(117, 45)
        Me.MC3_Event7Cmb.Name = "MC3_Event7Cmb"
        Me.MC3_Event7Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event7Cmb.TabIndex = 4
        Me.MC3_Event7Cmb.Tag = "2"
        '
        'MC3_WinEventField
        '
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event1Label1)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event5Label2)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event2Label1)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event5Cmb)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event3Label1)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event4Label2)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event4Label1)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event4Cmb)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event5Label1)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event3Label2)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event1Cmb)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event3Cmb)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event1Label2)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event2Label2)
        Me.MC3_WinEventField.Controls.Add(Me.MC3_Event2Cmb)
        Me.MC3_WinEventField.Location = New System.Drawing.Point(7, 19)
        Me.MC3_WinEventField.Name = "MC3_WinEventField"
        Me.MC3_WinEventField.Size = New System.Drawing.Size(216, 152)
        Me.MC3_WinEventField.TabIndex = 0
        Me.MC3_WinEventField.TabStop = False
        Me.MC3_WinEventField.Text = "プレイヤー勝ち （COMライフが対象）"
        '
        'MC3_Event1Label1
        '
        Me.MC3_Event1Label1.AutoSize = True
        Me.MC3_Event1Label1.Location = New System.Drawing.Point(15, 24)
        Me.MC3_Event1Label1.Name = "MC3_Event1Label1"
        Me.MC3_Event1Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event1Label1.TabIndex = 0
        Me.MC3_Event1Label1.Text = "イベント1：　ライフが"
        '
        'MC3_Event5Label2
        '
        Me.MC3_Event5Label2.AutoSize = True
        Me.MC3_Event5Label2.Location = New System.Drawing.Point(155, 123)
        Me.MC3_Event5Label2.Name = "MC3_Event5Label2"
        Me.MC3_Event5Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event5Label2.TabIndex = 14
        Me.MC3_Event5Label2.Text = "で発生"
        '
        'MC3_Event2Label1
        '
        Me.MC3_Event2Label1.AutoSize = True
        Me.MC3_Event2Label1.Location = New System.Drawing.Point(15, 48)
        Me.MC3_Event2Label1.Name = "MC3_Event2Label1"
        Me.MC3_Event2Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event2Label1.TabIndex = 3
        Me.MC3_Event2Label1.Text = "イベント2：　ライフが"
        '
        'MC3_Event5Cmb
        '
        Me.MC3_Event5Cmb.FormattingEnabled = True
        Me.MC3_Event5Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event5Cmb.Location = New System.Drawing.Point(117, 120)
        Me.MC3_Event5Cmb.Name = "MC3_Event5Cmb"
        Me.MC3_Event5Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event5Cmb.TabIndex = 13
        Me.MC3_Event5Cmb.Tag = "2"
        '
        'MC3_Event3Label1
        '
        Me.MC3_Event3Label1.AutoSize = True
        Me.MC3_Event3Label1.Location = New System.Drawing.Point(15, 73)
        Me.MC3_Event3Label1.Name = "MC3_Event3Label1"
        Me.MC3_Event3Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event3Label1.TabIndex = 6
        Me.MC3_Event3Label1.Text = "イベント3：　ライフが"
        '
        'MC3_Event4Label2
        '
        Me.MC3_Event4Label2.AutoSize = True
        Me.MC3_Event4Label2.Location = New System.Drawing.Point(155, 98)
        Me.MC3_Event4Label2.Name = "MC3_Event4Label2"
        Me.MC3_Event4Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event4Label2.TabIndex = 11
        Me.MC3_Event4Label2.Text = "で発生"
        '
        'MC3_Event4Label1
        '
        Me.MC3_Event4Label1.AutoSize = True
        Me.MC3_Event4Label1.Location = New System.Drawing.Point(15, 98)
        Me.MC3_Event4Label1.Name = "MC3_Event4Label1"
        Me.MC3_Event4Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event4Label1.TabIndex = 9
        Me.MC3_Event4Label1.Text = "イベント4：　ライフが"
        '
        'MC3_Event4Cmb
        '
        Me.MC3_Event4Cmb.FormattingEnabled = True
        Me.MC3_Event4Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event4Cmb.Location = New System.Drawing.Point(117, 95)
        Me.MC3_Event4Cmb.Name = "MC3_Event4Cmb"
        Me.MC3_Event4Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event4Cmb.TabIndex = 10
        Me.MC3_Event4Cmb.Tag = "2"
        '
        'MC3_Event5Label1
        '
        Me.MC3_Event5Label1.AutoSize = True
        Me.MC3_Event5Label1.Location = New System.Drawing.Point(15, 123)
        Me.MC3_Event5Label1.Name = "MC3_Event5Label1"
        Me.MC3_Event5Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC3_Event5Label1.TabIndex = 12
        Me.MC3_Event5Label1.Text = "イベント5：　ライフが"
        '
        'MC3_Event3Label2
        '
        Me.MC3_Event3Label2.AutoSize = True
        Me.MC3_Event3Label2.Location = New System.Drawing.Point(155, 73)
        Me.MC3_Event3Label2.Name = "MC3_Event3Label2"
        Me.MC3_Event3Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event3Label2.TabIndex = 8
        Me.MC3_Event3Label2.Text = "で発生"
        '
        'MC3_Event1Cmb
        '
        Me.MC3_Event1Cmb.FormattingEnabled = True
        Me.MC3_Event1Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event1Cmb.Location = New System.Drawing.Point(117, 21)
        Me.MC3_Event1Cmb.Name = "MC3_Event1Cmb"
        Me.MC3_Event1Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event1Cmb.TabIndex = 1
        Me.MC3_Event1Cmb.Tag = "2"
        '
        'MC3_Event3Cmb
        '
        Me.MC3_Event3Cmb.FormattingEnabled = True
        Me.MC3_Event3Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event3Cmb.Location = New System.Drawing.Point(117, 70)
        Me.MC3_Event3Cmb.Name = "MC3_Event3Cmb"
        Me.MC3_Event3Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event3Cmb.TabIndex = 7
        Me.MC3_Event3Cmb.Tag = "2"
        '
        'MC3_Event1Label2
        '
        Me.MC3_Event1Label2.AutoSize = True
        Me.MC3_Event1Label2.Location = New System.Drawing.Point(155, 24)
        Me.MC3_Event1Label2.Name = "MC3_Event1Label2"
        Me.MC3_Event1Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event1Label2.TabIndex = 2
        Me.MC3_Event1Label2.Text = "で発生"
        '
        'MC3_Event2Label2
        '
        Me.MC3_Event2Label2.AutoSize = True
        Me.MC3_Event2Label2.Location = New System.Drawing.Point(155, 48)
        Me.MC3_Event2Label2.Name = "MC3_Event2Label2"
        Me.MC3_Event2Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC3_Event2Label2.TabIndex = 5
        Me.MC3_Event2Label2.Text = "で発生"
        '
        'MC3_Event2Cmb
        '
        Me.MC3_Event2Cmb.FormattingEnabled = True
        Me.MC3_Event2Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC3_Event2Cmb.Location = New System.Drawing.Point(117, 45)
        Me.MC3_Event2Cmb.Name = "MC3_Event2Cmb"
        Me.MC3_Event2Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC3_Event2Cmb.TabIndex = 4
        Me.MC3_Event2Cmb.Tag = "2"
        '
        'MC3_MoreEventField
        '
        Me.MC3_MoreEventField.Controls.Add(Me.MC3_SubEndingCmb)
        Me.MC3_MoreEventField.Controls.Add(Me.MC3_SubEndingLabel)
        Me.MC3_MoreEventField.Controls.Add(Me.MC3_MoreOptCheck)
        Me.MC3_MoreEventField.Location = New System.Drawing.Point(7, 45)
        Me.MC3_MoreEventField.Name = "MC3_MoreEventField"
        Me.MC3_MoreEventField.Size = New System.Drawing.Size(230, 67)
        Me.MC3_MoreEventField.TabIndex = 2
        Me.MC3_MoreEventField.TabStop = False
        Me.MC3_MoreEventField.Text = "泣きの一回勝負"
        '
        'MC3_SubEndingCmb
        '
        Me.MC3_SubEndingCmb.FormattingEnabled = True
        Me.MC3_SubEndingCmb.Items.AddRange(New Object() {"ON", "OFF"})
        Me.MC3_SubEndingCmb.Location = New System.Drawing.Point(97, 39)
        Me.MC3_SubEndingCmb.Name = "MC3_SubEndingCmb"
        Me.MC3_SubEndingCmb.Size = New System.Drawing.Size(45, 20)
        Me.MC3_SubEndingCmb.TabIndex = 2
        Me.MC3_SubEndingCmb.Tag = "2"
        '
        'MC3_SubEndingLabel
        '
        Me.MC3_SubEndingLabel.AutoSize = True
        Me.MC3_SubEndingLabel.Location = New System.Drawing.Point(12, 42)
        Me.MC3_SubEndingLabel.Name = "MC3_SubEndingLabel"
        Me.MC3_SubEndingLabel.Size = New System.Drawing.Size(83, 12)
        Me.MC3_SubEndingLabel.TabIndex = 1
        Me.MC3_SubEndingLabel.Text = "サブエンディング："
        '
        'MC3_MoreOptCheck
        '
        Me.MC3_MoreOptCheck.AutoSize = True
        Me.MC3_MoreOptCheck.Location = New System.Drawing.Point(14, 18)
        Me.MC3_MoreOptCheck.Name = "MC3_MoreOptCheck"
        Me.MC3_MoreOptCheck.Size = New System.Drawing.Size(175, 16)
        Me.MC3_MoreOptCheck.TabIndex = 0
        Me.MC3_MoreOptCheck.Tag = "2"
        Me.MC3_MoreOptCheck.Text = "泣きの一回イベントを発生させる"
        Me.MC3_MoreOptCheck.UseVisualStyleBackColor = True
        '
        'MC3_OpeningCmb
        '
        Me.MC3_OpeningCmb.FormattingEnabled = True
        Me.MC3_OpeningCmb.Items.AddRange(New Object() {"ON", "OFF"})
        Me.MC3_OpeningCmb.Location = New System.Drawing.Point(83, 19)
        Me.MC3_OpeningCmb.Name = "MC3_OpeningCmb"
        Me.MC3_OpeningCmb.Size = New System.Drawing.Size(45, 20)
        Me.MC3_OpeningCmb.TabIndex = 1
        Me.MC3_OpeningCmb.Tag = "2"
        '
        'MC3_OpeningLabel
        '
        Me.MC3_OpeningLabel.AutoSize = True
        Me.MC3_OpeningLabel.Location = New System.Drawing.Point(11, 22)
        Me.MC3_OpeningLabel.Name = "MC3_OpeningLabel"
        Me.MC3_OpeningLabel.Size = New System.Drawing.Size(66, 12)
        Me.MC3_OpeningLabel.TabIndex = 0
        Me.MC3_OpeningLabel.Text = "オープニング："
        '
        'MC3_TurnsImgField
        '
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CCenterFaceImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CCenterFaceImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CCenterFaceImgLabel)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CRightFaceImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CRightFaceImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CRightFaceImgLabel)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CLeftFaceImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CLeftFaceImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_CLeftFaceImgLabel)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_PRightFaceImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_PRightFaceImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_PRightFaceImgLabel)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_PLeftFaceImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_PLeftFaceImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_PLeftFaceImgLabel)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_TurnsRightImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_TurnsRightImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_TurnsRightImgLabel)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_TurnsLeftImgSetBtn)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_TurnsLeftImgTxt)
        Me.MC3_TurnsImgField.Controls.Add(Me.MC3_TurnsLeftImgLabel)
        Me.MC3_TurnsImgField.Location = New System.Drawing.Point(6, 830)
        Me.MC3_TurnsImgField.Name = "MC3_TurnsImgField"
        Me.MC3_TurnsImgField.Size = New System.Drawing.Size(244, 196)
        Me.MC3_TurnsImgField.TabIndex = 6
        Me.MC3_TurnsImgField.TabStop = False
        Me.MC3_TurnsImgField.Text = "あっち向いてホイ用イメージ"
        '
        'MC3_CCenterFaceImgSetBtn
        '
        Me.MC3_CCenterFaceImgSetBtn.Location = New System.Drawing.Point(182, 166)
        Me.MC3_CCenterFaceImgSetBtn.Name = "MC3_CCenterFaceImgSetBtn"
        Me.MC3_CCenterFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CCenterFaceImgSetBtn.TabIndex = 20
        Me.MC3_CCenterFaceImgSetBtn.Tag = "2"
        Me.MC3_CCenterFaceImgSetBtn.Text = "設定..."
        Me.MC3_CCenterFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CCenterFaceImgTxt
        '
        Me.MC3_CCenterFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CCenterFaceImgTxt.Location = New System.Drawing.Point(107, 168)
        Me.MC3_CCenterFaceImgTxt.Name = "MC3_CCenterFaceImgTxt"
        Me.MC3_CCenterFaceImgTxt.ReadOnly = True
        Me.MC3_CCenterFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_CCenterFaceImgTxt.TabIndex = 19
        Me.MC3_CCenterFaceImgTxt.Tag = "2"
        '
        'MC3_CCenterFaceImgLabel
        '
        Me.MC3_CCenterFaceImgLabel.AutoSize = True
        Me.MC3_CCenterFaceImgLabel.Location = New System.Drawing.Point(11, 171)
        Me.MC3_CCenterFaceImgLabel.Name = "MC3_CCenterFaceImgLabel"
        Me.MC3_CCenterFaceImgLabel.Size = New System.Drawing.Size(60, 12)
        Me.MC3_CCenterFaceImgLabel.TabIndex = 18
        Me.MC3_CCenterFaceImgLabel.Text = "COM正面："
        '
        'MC3_CRightFaceImgSetBtn
        '
        Me.MC3_CRightFaceImgSetBtn.Location = New System.Drawing.Point(182, 141)
        Me.MC3_CRightFaceImgSetBtn.Name = "MC3_CRightFaceImgSetBtn"
        Me.MC3_CRightFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CRightFaceImgSetBtn.TabIndex = 17
        Me.MC3_CRightFaceImgSetBtn.Tag = "2"
        Me.MC3_CRightFaceImgSetBtn.Text = "設定..."
        Me.MC3_CRightFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CRightFaceImgTxt
        '
        Me.MC3_CRightFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CRightFaceImgTxt.Location = New System.Drawing.Point(107, 143)
        Me.MC3_CRightFaceImgTxt.Name = "MC3_CRightFaceImgTxt"
        Me.MC3_CRightFaceImgTxt.ReadOnly = True
        Me.MC3_CRightFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_CRightFaceImgTxt.TabIndex = 16
        Me.MC3_CRightFaceImgTxt.Tag = "2"
        '
        'MC3_CRightFaceImgLabel
        '
        Me.MC3_CRightFaceImgLabel.AutoSize = True
        Me.MC3_CRightFaceImgLabel.Location = New System.Drawing.Point(11, 146)
        Me.MC3_CRightFaceImgLabel.Name = "MC3_CRightFaceImgLabel"
        Me.MC3_CRightFaceImgLabel.Size = New System.Drawing.Size(69, 12)
        Me.MC3_CRightFaceImgLabel.TabIndex = 15
        Me.MC3_CRightFaceImgLabel.Text = "COM右向き："
        '
        'MC3_CLeftFaceImgSetBtn
        '
        Me.MC3_CLeftFaceImgSetBtn.Location = New System.Drawing.Point(182, 116)
        Me.MC3_CLeftFaceImgSetBtn.Name = "MC3_CLeftFaceImgSetBtn"
        Me.MC3_CLeftFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLeftFaceImgSetBtn.TabIndex = 14
        Me.MC3_CLeftFaceImgSetBtn.Tag = "2"
        Me.MC3_CLeftFaceImgSetBtn.Text = "設定..."
        Me.MC3_CLeftFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLeftFaceImgTxt
        '
        Me.MC3_CLeftFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLeftFaceImgTxt.Location = New System.Drawing.Point(107, 118)
        Me.MC3_CLeftFaceImgTxt.Name = "MC3_CLeftFaceImgTxt"
        Me.MC3_CLeftFaceImgTxt.ReadOnly = True
        Me.MC3_CLeftFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_CLeftFaceImgTxt.TabIndex = 13
        Me.MC3_CLeftFaceImgTxt.Tag = "2"
        '
        'MC3_CLeftFaceImgLabel
        '
        Me.MC3_CLeftFaceImgLabel.AutoSize = True
        Me.MC3_CLeftFaceImgLabel.Location = New System.Drawing.Point(11, 121)
        Me.MC3_CLeftFaceImgLabel.Name = "MC3_CLeftFaceImgLabel"
        Me.MC3_CLeftFaceImgLabel.Size = New System.Drawing.Size(69, 12)
        Me.MC3_CLeftFaceImgLabel.TabIndex = 12
        Me.MC3_CLeftFaceImgLabel.Text = "COM左向き："
        '
        'MC3_PRightFaceImgSetBtn
        '
        Me.MC3_PRightFaceImgSetBtn.Location = New System.Drawing.Point(182, 91)
        Me.MC3_PRightFaceImgSetBtn.Name = "MC3_PRightFaceImgSetBtn"
        Me.MC3_PRightFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PRightFaceImgSetBtn.TabIndex = 11
        Me.MC3_PRightFaceImgSetBtn.Tag = "2"
        Me.MC3_PRightFaceImgSetBtn.Text = "設定..."
        Me.MC3_PRightFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PRightFaceImgTxt
        '
        Me.MC3_PRightFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PRightFaceImgTxt.Location = New System.Drawing.Point(107, 93)
        Me.MC3_PRightFaceImgTxt.Name = "MC3_PRightFaceImgTxt"
        Me.MC3_PRightFaceImgTxt.ReadOnly = True
        Me.MC3_PRightFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_PRightFaceImgTxt.TabIndex = 10
        Me.MC3_PRightFaceImgTxt.Tag = "2"
        '
        'MC3_PRightFaceImgLabel
        '
        Me.MC3_PRightFaceImgLabel.AutoSize = True
        Me.MC3_PRightFaceImgLabel.Location = New System.Drawing.Point(10, 96)
        Me.MC3_PRightFaceImgLabel.Name = "MC3_PRightFaceImgLabel"
        Me.MC3_PRightFaceImgLabel.Size = New System.Drawing.Size(91, 12)
        Me.MC3_PRightFaceImgLabel.TabIndex = 9
        Me.MC3_PRightFaceImgLabel.Text = "プレイヤー右向き："
        '
        'MC3_PLeftFaceImgSetBtn
        '
        Me.MC3_PLeftFaceImgSetBtn.Location = New System.Drawing.Point(182, 66)
        Me.MC3_PLeftFaceImgSetBtn.Name = "MC3_PLeftFaceImgSetBtn"
        Me.MC3_PLeftFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PLeftFaceImgSetBtn.TabIndex = 8
        Me.MC3_PLeftFaceImgSetBtn.Tag = "2"
        Me.MC3_PLeftFaceImgSetBtn.Text = "設定..."
        Me.MC3_PLeftFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PLeftFaceImgTxt
        '
        Me.MC3_PLeftFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PLeftFaceImgTxt.Location = New System.Drawing.Point(107, 68)
        Me.MC3_PLeftFaceImgTxt.Name = "MC3_PLeftFaceImgTxt"
        Me.MC3_PLeftFaceImgTxt.ReadOnly = True
        Me.MC3_PLeftFaceImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_PLeftFaceImgTxt.TabIndex = 7
        Me.MC3_PLeftFaceImgTxt.Tag = "2"
        '
        'MC3_PLeftFaceImgLabel
        '
        Me.MC3_PLeftFaceImgLabel.AutoSize = True
        Me.MC3_PLeftFaceImgLabel.Location = New System.Drawing.Point(10, 71)
        Me.MC3_PLeftFaceImgLabel.Name = "MC3_PLeftFaceImgLabel"
        Me.MC3_PLeftFaceImgLabel.Size = New System.Drawing.Size(91, 12)
        Me.MC3_PLeftFaceImgLabel.TabIndex = 6
        Me.MC3_PLeftFaceImgLabel.Text = "プレイヤー左向き："
        '
        'MC3_TurnsRightImgSetBtn
        '
        Me.MC3_TurnsRightImgSetBtn.Location = New System.Drawing.Point(182, 41)
        Me.MC3_TurnsRightImgSetBtn.Name = "MC3_TurnsRightImgSetBtn"
        Me.MC3_TurnsRightImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_TurnsRightImgSetBtn.TabIndex = 5
        Me.MC3_TurnsRightImgSetBtn.Tag = "2"
        Me.MC3_TurnsRightImgSetBtn.Text = "設定..."
        Me.MC3_TurnsRightImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_TurnsRightImgTxt
        '
        Me.MC3_TurnsRightImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_TurnsRightImgTxt.Location = New System.Drawing.Point(107, 43)
        Me.MC3_TurnsRightImgTxt.Name = "MC3_TurnsRightImgTxt"
        Me.MC3_TurnsRightImgTxt.ReadOnly = True
        Me.MC3_TurnsRightImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_TurnsRightImgTxt.TabIndex = 4
        Me.MC3_TurnsRightImgTxt.Tag = "2"
        '
        'MC3_TurnsRightImgLabel
        '
        Me.MC3_TurnsRightImgLabel.AutoSize = True
        Me.MC3_TurnsRightImgLabel.Location = New System.Drawing.Point(11, 46)
        Me.MC3_TurnsRightImgLabel.Name = "MC3_TurnsRightImgLabel"
        Me.MC3_TurnsRightImgLabel.Size = New System.Drawing.Size(56, 12)
        Me.MC3_TurnsRightImgLabel.TabIndex = 3
        Me.MC3_TurnsRightImgLabel.Text = "右指差し："
        '
        'MC3_TurnsLeftImgSetBtn
        '
        Me.MC3_TurnsLeftImgSetBtn.Location = New System.Drawing.Point(182, 17)
        Me.MC3_TurnsLeftImgSetBtn.Name = "MC3_TurnsLeftImgSetBtn"
        Me.MC3_TurnsLeftImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_TurnsLeftImgSetBtn.TabIndex = 2
        Me.MC3_TurnsLeftImgSetBtn.Tag = "2"
        Me.MC3_TurnsLeftImgSetBtn.Text = "設定..."
        Me.MC3_TurnsLeftImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_TurnsLeftImgTxt
        '
        Me.MC3_TurnsLeftImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_TurnsLeftImgTxt.Location = New System.Drawing.Point(107, 19)
        Me.MC3_TurnsLeftImgTxt.Name = "MC3_TurnsLeftImgTxt"
        Me.MC3_TurnsLeftImgTxt.ReadOnly = True
        Me.MC3_TurnsLeftImgTxt.Size = New System.Drawing.Size(69, 19)
        Me.MC3_TurnsLeftImgTxt.TabIndex = 1
        Me.MC3_TurnsLeftImgTxt.Tag = "2"
        '
        'MC3_TurnsLeftImgLabel
        '
        Me.MC3_TurnsLeftImgLabel.AutoSize = True
        Me.MC3_TurnsLeftImgLabel.Location = New System.Drawing.Point(11, 22)
        Me.MC3_TurnsLeftImgLabel.Name = "MC3_TurnsLeftImgLabel"
        Me.MC3_TurnsLeftImgLabel.Size = New System.Drawing.Size(56, 12)
        Me.MC3_TurnsLeftImgLabel.TabIndex = 0
        Me.MC3_TurnsLeftImgLabel.Text = "左指差し："
        '
        'MC3_COMSettingField
        '
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_DummyField)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_WaitTimeField)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg6SetBtn)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg6Txt)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg6Label)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg5SetBtn)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg5Txt)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg5Label)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg4SetBtn)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg4Txt)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg4Label)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg3SetBtn)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg3Txt)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg3Label)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg2SetBtn)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg2Txt)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg2Label)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg1SetBtn)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg1Txt)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeImg1Label)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_COMOptCheck)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeCountCmb)
        Me.MC3_COMSettingField.Controls.Add(Me.MC3_CLifeCountLabel)
        Me.MC3_COMSettingField.Location = New System.Drawing.Point(6, 338)
        Me.MC3_COMSettingField.Name = "MC3_COMSettingField"
        Me.MC3_COMSettingField.Size = New System.Drawing.Size(244, 246)
        Me.MC3_COMSettingField.TabIndex = 2
        Me.MC3_COMSettingField.TabStop = False
        Me.MC3_COMSettingField.Text = "COM設定"
        '
        'MC3_DummyField
        '
        Me.MC3_DummyField.Location = New System.Drawing.Point(167, 195)
        Me.MC3_DummyField.Name = "MC3_DummyField"
        Me.MC3_DummyField.Size = New System.Drawing.Size(69, 45)
        Me.MC3_DummyField.TabIndex = 22
        Me.MC3_DummyField.TabStop = False
        '
        'MC3_WaitTimeField
        '
        Me.MC3_WaitTimeField.Controls.Add(Me.MC3_WaitTimeTxt)
        Me.MC3_WaitTimeField.Controls.Add(Me.MC3_WaitTimeLabel)
        Me.MC3_WaitTimeField.Location = New System.Drawing.Point(9, 195)
        Me.MC3_WaitTimeField.Name = "MC3_WaitTimeField"
        Me.MC3_WaitTimeField.Size = New System.Drawing.Size(152, 45)
        Me.MC3_WaitTimeField.TabIndex = 21
        Me.MC3_WaitTimeField.TabStop = False
        Me.MC3_WaitTimeField.Text = "あと出しジャンケン待ち時間"
        '
        'MC3_WaitTimeTxt
        '
        Me.MC3_WaitTimeTxt.Location = New System.Drawing.Point(30, 18)
        Me.MC3_WaitTimeTxt.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MC3_WaitTimeTxt.Name = "MC3_WaitTimeTxt"
        Me.MC3_WaitTimeTxt.Size = New System.Drawing.Size(52, 19)
        Me.MC3_WaitTimeTxt.TabIndex = 0
        Me.MC3_WaitTimeTxt.Tag = "2"
        '
        'MC3_WaitTimeLabel
        '
        Me.MC3_WaitTimeLabel.AutoSize = True
        Me.MC3_WaitTimeLabel.Location = New System.Drawing.Point(88, 20)
        Me.MC3_WaitTimeLabel.Name = "MC3_WaitTimeLabel"
        Me.MC3_WaitTimeLabel.Size = New System.Drawing.Size(31, 12)
        Me.MC3_WaitTimeLabel.TabIndex = 1
        Me.MC3_WaitTimeLabel.Text = "ミリ秒"
        '
        'MC3_CLifeImg6SetBtn
        '
        Me.MC3_CLifeImg6SetBtn.Enabled = False
        Me.MC3_CLifeImg6SetBtn.Location = New System.Drawing.Point(183, 166)
        Me.MC3_CLifeImg6SetBtn.Name = "MC3_CLifeImg6SetBtn"
        Me.MC3_CLifeImg6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLifeImg6SetBtn.TabIndex = 20
        Me.MC3_CLifeImg6SetBtn.Tag = "2"
        Me.MC3_CLifeImg6SetBtn.Text = "設定..."
        Me.MC3_CLifeImg6SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLifeImg6Txt
        '
        Me.MC3_CLifeImg6Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLifeImg6Txt.Enabled = False
        Me.MC3_CLifeImg6Txt.Location = New System.Drawing.Point(97, 168)
        Me.MC3_CLifeImg6Txt.Name = "MC3_CLifeImg6Txt"
        Me.MC3_CLifeImg6Txt.ReadOnly = True
        Me.MC3_CLifeImg6Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_CLifeImg6Txt.TabIndex = 19
        Me.MC3_CLifeImg6Txt.Tag = "2"
        '
        'MC3_CLifeImg6Label
        '
        Me.MC3_CLifeImg6Label.AutoSize = True
        Me.MC3_CLifeImg6Label.Enabled = False
        Me.MC3_CLifeImg6Label.Location = New System.Drawing.Point(12, 171)
        Me.MC3_CLifeImg6Label.Name = "MC3_CLifeImg6Label"
        Me.MC3_CLifeImg6Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_CLifeImg6Label.TabIndex = 18
        Me.MC3_CLifeImg6Label.Text = "ライフイメージ6："
        '
        'MC3_CLifeImg5SetBtn
        '
        Me.MC3_CLifeImg5SetBtn.Enabled = False
        Me.MC3_CLifeImg5SetBtn.Location = New System.Drawing.Point(183, 141)
        Me.MC3_CLifeImg5SetBtn.Name = "MC3_CLifeImg5SetBtn"
        Me.MC3_CLifeImg5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLifeImg5SetBtn.TabIndex = 17
        Me.MC3_CLifeImg5SetBtn.Tag = "2"
        Me.MC3_CLifeImg5SetBtn.Text = "設定..."
        Me.MC3_CLifeImg5SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLifeImg5Txt
        '
        Me.MC3_CLifeImg5Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLifeImg5Txt.Enabled = False
        Me.MC3_CLifeImg5Txt.Location = New System.Drawing.Point(97, 143)
        Me.MC3_CLifeImg5Txt.Name = "MC3_CLifeImg5Txt"
        Me.MC3_CLifeImg5Txt.ReadOnly = True
        Me.MC3_CLifeImg5Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_CLifeImg5Txt.TabIndex = 16
        Me.MC3_CLifeImg5Txt.Tag = "2"
        '
        'MC3_CLifeImg5Label
        '
        Me.MC3_CLifeImg5Label.AutoSize = True
        Me.MC3_CLifeImg5Label.Enabled = False
        Me.MC3_CLifeImg5Label.Location = New System.Drawing.Point(12, 146)
        Me.MC3_CLifeImg5Label.Name = "MC3_CLifeImg5Label"
        Me.MC3_CLifeImg5Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_CLifeImg5Label.TabIndex = 15
        Me.MC3_CLifeImg5Label.Text = "ライフイメージ5："
        '
        'MC3_CLifeImg4SetBtn
        '
        Me.MC3_CLifeImg4SetBtn.Enabled = False
        Me.MC3_CLifeImg4SetBtn.Location = New System.Drawing.Point(183, 116)
        Me.MC3_CLifeImg4SetBtn.Name = "MC3_CLifeImg4SetBtn"
        Me.MC3_CLifeImg4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLifeImg4SetBtn.TabIndex = 14
        Me.MC3_CLifeImg4SetBtn.Tag = "2"
        Me.MC3_CLifeImg4SetBtn.Text = "設定..."
        Me.MC3_CLifeImg4SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLifeImg4Txt
        '
        Me.MC3_CLifeImg4Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLifeImg4Txt.Enabled = False
        Me.MC3_CLifeImg4Txt.Location = New System.Drawing.Point(97, 118)
        Me.MC3_CLifeImg4Txt.Name = "MC3_CLifeImg4Txt"
        Me.MC3_CLifeImg4Txt.ReadOnly = True
        Me.MC3_CLifeImg4Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_CLifeImg4Txt.TabIndex = 13
        Me.MC3_CLifeImg4Txt.Tag = "2"
        '
        'MC3_CLifeImg4Label
        '
        Me.MC3_CLifeImg4Label.AutoSize = True
        Me.MC3_CLifeImg4Label.Enabled = False
        Me.MC3_CLifeImg4Label.Location = New System.Drawing.Point(12, 121)
        Me.MC3_CLifeImg4Label.Name = "MC3_CLifeImg4Label"
        Me.MC3_CLifeImg4Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_CLifeImg4Label.TabIndex = 12
        Me.MC3_CLifeImg4Label.Text = "ライフイメージ4："
        '
        'MC3_CLifeImg3SetBtn
        '
        Me.MC3_CLifeImg3SetBtn.Enabled = False
        Me.MC3_CLifeImg3SetBtn.Location = New System.Drawing.Point(183, 91)
        Me.MC3_CLifeImg3SetBtn.Name = "MC3_CLifeImg3SetBtn"
        Me.MC3_CLifeImg3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLifeImg3SetBtn.TabIndex = 11
        Me.MC3_CLifeImg3SetBtn.Tag = "2"
        Me.MC3_CLifeImg3SetBtn.Text = "設定..."
        Me.MC3_CLifeImg3SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLifeImg3Txt
        '
        Me.MC3_CLifeImg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLifeImg3Txt.Enabled = False
        Me.MC3_CLifeImg3Txt.Location = New System.Drawing.Point(97, 93)
        Me.MC3_CLifeImg3Txt.Name = "MC3_CLifeImg3Txt"
        Me.MC3_CLifeImg3Txt.ReadOnly = True
        Me.MC3_CLifeImg3Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_CLifeImg3Txt.TabIndex = 10
        Me.MC3_CLifeImg3Txt.Tag = "2"
        '
        'MC3_CLifeImg3Label
        '
        Me.MC3_CLifeImg3Label.AutoSize = True
        Me.MC3_CLifeImg3Label.Enabled = False
        Me.MC3_CLifeImg3Label.Location = New System.Drawing.Point(12, 96)
        Me.MC3_CLifeImg3Label.Name = "MC3_CLifeImg3Label"
        Me.MC3_CLifeImg3Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_CLifeImg3Label.TabIndex = 9
        Me.MC3_CLifeImg3Label.Text = "ライフイメージ3："
        '
        'MC3_CLifeImg2SetBtn
        '
        Me.MC3_CLifeImg2SetBtn.Enabled = False
        Me.MC3_CLifeImg2SetBtn.Location = New System.Drawing.Point(183, 66)
        Me.MC3_CLifeImg2SetBtn.Name = "MC3_CLifeImg2SetBtn"
        Me.MC3_CLifeImg2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLifeImg2SetBtn.TabIndex = 8
        Me.MC3_CLifeImg2SetBtn.Tag = "2"
        Me.MC3_CLifeImg2SetBtn.Text = "設定..."
        Me.MC3_CLifeImg2SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLifeImg2Txt
        '
        Me.MC3_CLifeImg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLifeImg2Txt.Enabled = False
        Me.MC3_CLifeImg2Txt.Location = New System.Drawing.Point(97, 68)
        Me.MC3_CLifeImg2Txt.Name = "MC3_CLifeImg2Txt"
        Me.MC3_CLifeImg2Txt.ReadOnly = True
        Me.MC3_CLifeImg2Txt.Size = New System.Drawing.Size(80, 19)
        Me.MC3_CLifeImg2Txt.TabIndex = 7
        Me.MC3_CLifeImg2Txt.Tag = "2"
        '
        'MC3_CLifeImg2Label
        '
        Me.MC3_CLifeImg2Label.AutoSize = True
        Me.MC3_CLifeImg2Label.Enabled = False
        Me.MC3_CLifeImg2Label.Location = New System.Drawing.Point(12, 71)
        Me.MC3_CLifeImg2Label.Name = "MC3_CLifeImg2Label"
        Me.MC3_CLifeImg2Label.Size = New System.Drawing.Size(79, 12)
        Me.MC3_CLifeImg2Label.TabIndex = 6
        Me.MC3_CLifeImg2Label.Text = "ライフイメージ2："
        '
        'MC3_CLifeImg1SetBtn
        '
        Me.MC3_CLifeImg1SetBtn.Location = New System.Drawing.Point(183, 42)
        Me.MC3_CLifeImg1SetBtn.Name = "MC3_CLifeImg1SetBtn"
        Me.MC3_CLifeImg1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CLifeImg1SetBtn.TabIndex = 5
        Me.MC3_CLifeImg1SetBtn.Tag = "2"
        Me.MC3_CLifeImg1SetBtn.Text = "設定..."
        Me.MC3_CLifeImg1SetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CLifeImg1Txt
        '
        Me.MC3_CLifeImg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CLifeImg1Txt.Location = New System.Drawing.Point(97, 44)
    End Sub
End Class
