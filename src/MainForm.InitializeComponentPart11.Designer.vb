Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'MC2_PropertyField
        '
        Me.MC2_PropertyField.Text = "プロパティ"
        '
        'MC2_PropertyPanel
        '
        Me.MC2_PropertyPanel.AutoScroll = True
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_DrawImgField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_CWImgField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_PWImgField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_PrevField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_MoreEventImgField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_BGMField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_EventSettingField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_TurnsImgField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_COMSettingField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_PlayerSettingField)
        Me.MC2_PropertyPanel.Controls.Add(Me.MC2_BasicSettingField)
        Me.MC2_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC2_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC2_PropertyPanel.Name = "MC2_PropertyPanel"
        Me.MC2_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC2_PropertyPanel.TabIndex = 0
        '
        'MC2_DrawImgField
        '
        Me.MC2_DrawImgField.Controls.Add(Me.MC2_DrawFaceImgSetBtn)
        Me.MC2_DrawImgField.Controls.Add(Me.MC2_DrawFaceImgTxt)
        Me.MC2_DrawImgField.Controls.Add(Me.MC2_DrawFaceImgLabel)
        Me.MC2_DrawImgField.Controls.Add(Me.MC2_DrawImgSetBtn)
        Me.MC2_DrawImgField.Controls.Add(Me.MC2_DrawImgTxt)
        Me.MC2_DrawImgField.Controls.Add(Me.MC2_DrawImgLabel)
        Me.MC2_DrawImgField.Location = New System.Drawing.Point(6, 750)
        Me.MC2_DrawImgField.Name = "MC2_DrawImgField"
        Me.MC2_DrawImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC2_DrawImgField.TabIndex = 5
        Me.MC2_DrawImgField.TabStop = False
        Me.MC2_DrawImgField.Text = "引き分けイメージ"
        '
        'MC2_DrawFaceImgSetBtn
        '
        Me.MC2_DrawFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC2_DrawFaceImgSetBtn.Name = "MC2_DrawFaceImgSetBtn"
        Me.MC2_DrawFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_DrawFaceImgSetBtn.TabIndex = 5
        Me.MC2_DrawFaceImgSetBtn.Tag = "1"
        Me.MC2_DrawFaceImgSetBtn.Text = "設定..."
        Me.MC2_DrawFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_DrawFaceImgTxt
        '
        Me.MC2_DrawFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_DrawFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC2_DrawFaceImgTxt.Name = "MC2_DrawFaceImgTxt"
        Me.MC2_DrawFaceImgTxt.ReadOnly = True
        Me.MC2_DrawFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC2_DrawFaceImgTxt.TabIndex = 4
        Me.MC2_DrawFaceImgTxt.Tag = "1"
        '
        'MC2_DrawFaceImgLabel
        '
        Me.MC2_DrawFaceImgLabel.AutoSize = True
        Me.MC2_DrawFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_DrawFaceImgLabel.Name = "MC2_DrawFaceImgLabel"
        Me.MC2_DrawFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_DrawFaceImgLabel.TabIndex = 3
        Me.MC2_DrawFaceImgLabel.Text = "フェイス："
        '
        'MC2_DrawImgSetBtn
        '
        Me.MC2_DrawImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC2_DrawImgSetBtn.Name = "MC2_DrawImgSetBtn"
        Me.MC2_DrawImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_DrawImgSetBtn.TabIndex = 2
        Me.MC2_DrawImgSetBtn.Tag = "1"
        Me.MC2_DrawImgSetBtn.Text = "設定..."
        Me.MC2_DrawImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_DrawImgTxt
        '
        Me.MC2_DrawImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_DrawImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC2_DrawImgTxt.Name = "MC2_DrawImgTxt"
        Me.MC2_DrawImgTxt.ReadOnly = True
        Me.MC2_DrawImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC2_DrawImgTxt.TabIndex = 1
        Me.MC2_DrawImgTxt.Tag = "1"
        '
        'MC2_DrawImgLabel
        '
        Me.MC2_DrawImgLabel.AutoSize = True
        Me.MC2_DrawImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_DrawImgLabel.Name = "MC2_DrawImgLabel"
        Me.MC2_DrawImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_DrawImgLabel.TabIndex = 0
        Me.MC2_DrawImgLabel.Text = "メイン："
        '
        'MC2_CWImgField
        '
        Me.MC2_CWImgField.Controls.Add(Me.MC2_CWFaceImgSetBtn)
        Me.MC2_CWImgField.Controls.Add(Me.MC2_CWFaceImgTxt)
        Me.MC2_CWImgField.Controls.Add(Me.MC2_CWFaceImgLabel)
        Me.MC2_CWImgField.Controls.Add(Me.MC2_CWImgSetBtn)
        Me.MC2_CWImgField.Controls.Add(Me.MC2_CWImgTxt)
        Me.MC2_CWImgField.Controls.Add(Me.MC2_CWImgLabel)
        Me.MC2_CWImgField.Location = New System.Drawing.Point(6, 670)
        Me.MC2_CWImgField.Name = "MC2_CWImgField"
        Me.MC2_CWImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC2_CWImgField.TabIndex = 4
        Me.MC2_CWImgField.TabStop = False
        Me.MC2_CWImgField.Text = "プレイヤー負けイメージ"
        '
        'MC2_CWFaceImgSetBtn
        '
        Me.MC2_CWFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC2_CWFaceImgSetBtn.Name = "MC2_CWFaceImgSetBtn"
        Me.MC2_CWFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CWFaceImgSetBtn.TabIndex = 5
        Me.MC2_CWFaceImgSetBtn.Tag = "1"
        Me.MC2_CWFaceImgSetBtn.Text = "設定..."
        Me.MC2_CWFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CWFaceImgTxt
        '
        Me.MC2_CWFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CWFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC2_CWFaceImgTxt.Name = "MC2_CWFaceImgTxt"
        Me.MC2_CWFaceImgTxt.ReadOnly = True
        Me.MC2_CWFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC2_CWFaceImgTxt.TabIndex = 4
        Me.MC2_CWFaceImgTxt.Tag = "1"
        '
        'MC2_CWFaceImgLabel
        '
        Me.MC2_CWFaceImgLabel.AutoSize = True
        Me.MC2_CWFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_CWFaceImgLabel.Name = "MC2_CWFaceImgLabel"
        Me.MC2_CWFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_CWFaceImgLabel.TabIndex = 3
        Me.MC2_CWFaceImgLabel.Text = "フェイス："
        '
        'MC2_CWImgSetBtn
        '
        Me.MC2_CWImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC2_CWImgSetBtn.Name = "MC2_CWImgSetBtn"
        Me.MC2_CWImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_CWImgSetBtn.TabIndex = 2
        Me.MC2_CWImgSetBtn.Tag = "1"
        Me.MC2_CWImgSetBtn.Text = "設定..."
        Me.MC2_CWImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_CWImgTxt
        '
        Me.MC2_CWImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_CWImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC2_CWImgTxt.Name = "MC2_CWImgTxt"
        Me.MC2_CWImgTxt.ReadOnly = True
        Me.MC2_CWImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC2_CWImgTxt.TabIndex = 1
        Me.MC2_CWImgTxt.Tag = "1"
        '
        'MC2_CWImgLabel
        '
        Me.MC2_CWImgLabel.AutoSize = True
        Me.MC2_CWImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_CWImgLabel.Name = "MC2_CWImgLabel"
        Me.MC2_CWImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_CWImgLabel.TabIndex = 0
        Me.MC2_CWImgLabel.Text = "メイン："
        '
        'MC2_PWImgField
        '
        Me.MC2_PWImgField.Controls.Add(Me.MC2_PWFaceImgSetBtn)
        Me.MC2_PWImgField.Controls.Add(Me.MC2_PWFaceImgTxt)
        Me.MC2_PWImgField.Controls.Add(Me.MC2_PWFaceImgLabel)
        Me.MC2_PWImgField.Controls.Add(Me.MC2_PWImgSetBtn)
        Me.MC2_PWImgField.Controls.Add(Me.MC2_PWImgTxt)
        Me.MC2_PWImgField.Controls.Add(Me.MC2_PWImgLabel)
        Me.MC2_PWImgField.Location = New System.Drawing.Point(6, 590)
        Me.MC2_PWImgField.Name = "MC2_PWImgField"
        Me.MC2_PWImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC2_PWImgField.TabIndex = 3
        Me.MC2_PWImgField.TabStop = False
        Me.MC2_PWImgField.Text = "プレイヤー勝ちイメージ"
        '
        'MC2_PWFaceImgSetBtn
        '
        Me.MC2_PWFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC2_PWFaceImgSetBtn.Name = "MC2_PWFaceImgSetBtn"
        Me.MC2_PWFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PWFaceImgSetBtn.TabIndex = 5
        Me.MC2_PWFaceImgSetBtn.Tag = "1"
        Me.MC2_PWFaceImgSetBtn.Text = "設定..."
        Me.MC2_PWFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PWFaceImgTxt
        '
        Me.MC2_PWFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PWFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC2_PWFaceImgTxt.Name = "MC2_PWFaceImgTxt"
        Me.MC2_PWFaceImgTxt.ReadOnly = True
        Me.MC2_PWFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC2_PWFaceImgTxt.TabIndex = 4
        Me.MC2_PWFaceImgTxt.Tag = "1"
        '
        'MC2_PWFaceImgLabel
        '
        Me.MC2_PWFaceImgLabel.AutoSize = True
        Me.MC2_PWFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_PWFaceImgLabel.Name = "MC2_PWFaceImgLabel"
        Me.MC2_PWFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_PWFaceImgLabel.TabIndex = 3
        Me.MC2_PWFaceImgLabel.Text = "フェイス："
        '
        'MC2_PWImgSetBtn
        '
        Me.MC2_PWImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC2_PWImgSetBtn.Name = "MC2_PWImgSetBtn"
        Me.MC2_PWImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PWImgSetBtn.TabIndex = 2
        Me.MC2_PWImgSetBtn.Tag = "1"
        Me.MC2_PWImgSetBtn.Text = "設定..."
        Me.MC2_PWImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PWImgTxt
        '
        Me.MC2_PWImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PWImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC2_PWImgTxt.Name = "MC2_PWImgTxt"
        Me.MC2_PWImgTxt.ReadOnly = True
        Me.MC2_PWImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC2_PWImgTxt.TabIndex = 1
        Me.MC2_PWImgTxt.Tag = "1"
        '
        'MC2_PWImgLabel
        '
        Me.MC2_PWImgLabel.AutoSize = True
        Me.MC2_PWImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_PWImgLabel.Name = "MC2_PWImgLabel"
        Me.MC2_PWImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_PWImgLabel.TabIndex = 0
        Me.MC2_PWImgLabel.Text = "メイン："
        '
        'MC2_PrevField
        '
        Me.MC2_PrevField.Controls.Add(Me.MC2_InfoLabel)
        Me.MC2_PrevField.Controls.Add(Me.MC2_PrevBtn)
        Me.MC2_PrevField.Location = New System.Drawing.Point(6, 1840)
        Me.MC2_PrevField.Name = "MC2_PrevField"
        Me.MC2_PrevField.Size = New System.Drawing.Size(244, 60)
        Me.MC2_PrevField.TabIndex = 10
        Me.MC2_PrevField.TabStop = False
        Me.MC2_PrevField.Text = "ゲームプレビュー"
        '
        'MC2_InfoLabel
        '
        Me.MC2_InfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.MC2_InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MC2_InfoLabel.Location = New System.Drawing.Point(109, 15)
        Me.MC2_InfoLabel.Name = "MC2_InfoLabel"
        Me.MC2_InfoLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.MC2_InfoLabel.Size = New System.Drawing.Size(122, 34)
        Me.MC2_InfoLabel.TabIndex = 1
        Me.MC2_InfoLabel.Text = "イベント（泣きの一回を除く）は発生しません"
        '
        'MC2_PrevBtn
        '
        Me.MC2_PrevBtn.Location = New System.Drawing.Point(19, 22)
        Me.MC2_PrevBtn.Name = "MC2_PrevBtn"
        Me.MC2_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC2_PrevBtn.TabIndex = 0
        Me.MC2_PrevBtn.Tag = "1"
        Me.MC2_PrevBtn.Text = "プレビュー"
        Me.MC2_PrevBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreEventImgField
        '
        Me.MC2_MoreEventImgField.Controls.Add(Me.MC2_MoreNoField)
        Me.MC2_MoreEventImgField.Controls.Add(Me.MC2_MoreYesField)
        Me.MC2_MoreEventImgField.Controls.Add(Me.MC2_MoreQuestionField)
        Me.MC2_MoreEventImgField.Location = New System.Drawing.Point(6, 1497)
        Me.MC2_MoreEventImgField.Name = "MC2_MoreEventImgField"
        Me.MC2_MoreEventImgField.Size = New System.Drawing.Size(244, 260)
        Me.MC2_MoreEventImgField.TabIndex = 8
        Me.MC2_MoreEventImgField.TabStop = False
        Me.MC2_MoreEventImgField.Text = "泣きの一回イベント用イメージ"
        '
        'MC2_MoreNoField
        '
        Me.MC2_MoreNoField.Controls.Add(Me.MC2_MoreNoFaceImgSetBtn)
        Me.MC2_MoreNoField.Controls.Add(Me.MC2_MoreNoFaceImgTxt)
        Me.MC2_MoreNoField.Controls.Add(Me.MC2_MoreNoFaceImgLabel)
        Me.MC2_MoreNoField.Controls.Add(Me.MC2_MoreNoImgSetBtn)
        Me.MC2_MoreNoField.Controls.Add(Me.MC2_MoreNoImgTxt)
        Me.MC2_MoreNoField.Controls.Add(Me.MC2_MoreNoImgLabel)
        Me.MC2_MoreNoField.Location = New System.Drawing.Point(7, 180)
        Me.MC2_MoreNoField.Name = "MC2_MoreNoField"
        Me.MC2_MoreNoField.Size = New System.Drawing.Size(230, 74)
        Me.MC2_MoreNoField.TabIndex = 2
        Me.MC2_MoreNoField.TabStop = False
        Me.MC2_MoreNoField.Text = "受けない"
        '
        'MC2_MoreNoFaceImgSetBtn
        '
        Me.MC2_MoreNoFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC2_MoreNoFaceImgSetBtn.Name = "MC2_MoreNoFaceImgSetBtn"
        Me.MC2_MoreNoFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreNoFaceImgSetBtn.TabIndex = 5
        Me.MC2_MoreNoFaceImgSetBtn.Tag = "1"
        Me.MC2_MoreNoFaceImgSetBtn.Text = "設定..."
        Me.MC2_MoreNoFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreNoFaceImgTxt
        '
        Me.MC2_MoreNoFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreNoFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC2_MoreNoFaceImgTxt.Name = "MC2_MoreNoFaceImgTxt"
        Me.MC2_MoreNoFaceImgTxt.ReadOnly = True
        Me.MC2_MoreNoFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MoreNoFaceImgTxt.TabIndex = 4
        Me.MC2_MoreNoFaceImgTxt.Tag = "1"
        '
        'MC2_MoreNoFaceImgLabel
        '
        Me.MC2_MoreNoFaceImgLabel.AutoSize = True
        Me.MC2_MoreNoFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_MoreNoFaceImgLabel.Name = "MC2_MoreNoFaceImgLabel"
        Me.MC2_MoreNoFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_MoreNoFaceImgLabel.TabIndex = 3
        Me.MC2_MoreNoFaceImgLabel.Text = "フェイス："
        '
        'MC2_MoreNoImgSetBtn
        '
        Me.MC2_MoreNoImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC2_MoreNoImgSetBtn.Name = "MC2_MoreNoImgSetBtn"
        Me.MC2_MoreNoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreNoImgSetBtn.TabIndex = 2
        Me.MC2_MoreNoImgSetBtn.Tag = "1"
        Me.MC2_MoreNoImgSetBtn.Text = "設定..."
        Me.MC2_MoreNoImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreNoImgTxt
        '
        Me.MC2_MoreNoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreNoImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC2_MoreNoImgTxt.Name = "MC2_MoreNoImgTxt"
        Me.MC2_MoreNoImgTxt.ReadOnly = True
        Me.MC2_MoreNoImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MoreNoImgTxt.TabIndex = 1
        Me.MC2_MoreNoImgTxt.Tag = "1"
        '
        'MC2_MoreNoImgLabel
        '
        Me.MC2_MoreNoImgLabel.AutoSize = True
        Me.MC2_MoreNoImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_MoreNoImgLabel.Name = "MC2_MoreNoImgLabel"
        Me.MC2_MoreNoImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_MoreNoImgLabel.TabIndex = 0
        Me.MC2_MoreNoImgLabel.Text = "メイン："
        '
        'MC2_MoreYesField
        '
        Me.MC2_MoreYesField.Controls.Add(Me.MC2_MoreYesFaceImgSetBtn)
        Me.MC2_MoreYesField.Controls.Add(Me.MC2_MoreYesFaceImgTxt)
        Me.MC2_MoreYesField.Controls.Add(Me.MC2_MoreYesFaceImgLabel)
        Me.MC2_MoreYesField.Controls.Add(Me.MC2_MoreYesImgSetBtn)
        Me.MC2_MoreYesField.Controls.Add(Me.MC2_MoreYesImgTxt)
        Me.MC2_MoreYesField.Controls.Add(Me.MC2_MoreYesImgLabel)
        Me.MC2_MoreYesField.Location = New System.Drawing.Point(7, 100)
        Me.MC2_MoreYesField.Name = "MC2_MoreYesField"
        Me.MC2_MoreYesField.Size = New System.Drawing.Size(230, 74)
        Me.MC2_MoreYesField.TabIndex = 1
        Me.MC2_MoreYesField.TabStop = False
        Me.MC2_MoreYesField.Text = "受ける"
        '
        'MC2_MoreYesFaceImgSetBtn
        '
        Me.MC2_MoreYesFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC2_MoreYesFaceImgSetBtn.Name = "MC2_MoreYesFaceImgSetBtn"
        Me.MC2_MoreYesFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreYesFaceImgSetBtn.TabIndex = 5
        Me.MC2_MoreYesFaceImgSetBtn.Tag = "1"
        Me.MC2_MoreYesFaceImgSetBtn.Text = "設定..."
        Me.MC2_MoreYesFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreYesFaceImgTxt
        '
        Me.MC2_MoreYesFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreYesFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC2_MoreYesFaceImgTxt.Name = "MC2_MoreYesFaceImgTxt"
        Me.MC2_MoreYesFaceImgTxt.ReadOnly = True
        Me.MC2_MoreYesFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MoreYesFaceImgTxt.TabIndex = 4
        Me.MC2_MoreYesFaceImgTxt.Tag = "1"
        '
        'MC2_MoreYesFaceImgLabel
        '
        Me.MC2_MoreYesFaceImgLabel.AutoSize = True
        Me.MC2_MoreYesFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_MoreYesFaceImgLabel.Name = "MC2_MoreYesFaceImgLabel"
        Me.MC2_MoreYesFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_MoreYesFaceImgLabel.TabIndex = 3
        Me.MC2_MoreYesFaceImgLabel.Text = "フェイス："
        '
        'MC2_MoreYesImgSetBtn
        '
        Me.MC2_MoreYesImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC2_MoreYesImgSetBtn.Name = "MC2_MoreYesImgSetBtn"
        Me.MC2_MoreYesImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreYesImgSetBtn.TabIndex = 2
        Me.MC2_MoreYesImgSetBtn.Tag = "1"
        Me.MC2_MoreYesImgSetBtn.Text = "設定..."
        Me.MC2_MoreYesImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreYesImgTxt
        '
        Me.MC2_MoreYesImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreYesImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC2_MoreYesImgTxt.Name = "MC2_MoreYesImgTxt"
        Me.MC2_MoreYesImgTxt.ReadOnly = True
        Me.MC2_MoreYesImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MoreYesImgTxt.TabIndex = 1
        Me.MC2_MoreYesImgTxt.Tag = "1"
        '
        'MC2_MoreYesImgLabel
        '
        Me.MC2_MoreYesImgLabel.AutoSize = True
        Me.MC2_MoreYesImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_MoreYesImgLabel.Name = "MC2_MoreYesImgLabel"
        Me.MC2_MoreYesImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_MoreYesImgLabel.TabIndex = 0
        Me.MC2_MoreYesImgLabel.Text = "メイン："
        '
        'MC2_MoreQuestionField
        '
        Me.MC2_MoreQuestionField.Controls.Add(Me.MC2_MoreEventFaceImgSetBtn)
        Me.MC2_MoreQuestionField.Controls.Add(Me.MC2_MoreEventFaceImgTxt)
        Me.MC2_MoreQuestionField.Controls.Add(Me.MC2_MoreEventFaceImgLabel)
        Me.MC2_MoreQuestionField.Controls.Add(Me.MC2_MoreEventImgSetBtn)
        Me.MC2_MoreQuestionField.Controls.Add(Me.MC2_MoreEventImgTxt)
        Me.MC2_MoreQuestionField.Controls.Add(Me.MC2_MoreEventImgLabel)
        Me.MC2_MoreQuestionField.Location = New System.Drawing.Point(7, 20)
        Me.MC2_MoreQuestionField.Name = "MC2_MoreQuestionField"
        Me.MC2_MoreQuestionField.Size = New System.Drawing.Size(230, 74)
        Me.MC2_MoreQuestionField.TabIndex = 0
        Me.MC2_MoreQuestionField.TabStop = False
        Me.MC2_MoreQuestionField.Text = "勝負を受けますか？"
        '
        'MC2_MoreEventFaceImgSetBtn
        '
        Me.MC2_MoreEventFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC2_MoreEventFaceImgSetBtn.Name = "MC2_MoreEventFaceImgSetBtn"
        Me.MC2_MoreEventFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreEventFaceImgSetBtn.TabIndex = 5
        Me.MC2_MoreEventFaceImgSetBtn.Tag = "1"
        Me.MC2_MoreEventFaceImgSetBtn.Text = "設定..."
        Me.MC2_MoreEventFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreEventFaceImgTxt
        '
        Me.MC2_MoreEventFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreEventFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC2_MoreEventFaceImgTxt.Name = "MC2_MoreEventFaceImgTxt"
        Me.MC2_MoreEventFaceImgTxt.ReadOnly = True
        Me.MC2_MoreEventFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MoreEventFaceImgTxt.TabIndex = 4
        Me.MC2_MoreEventFaceImgTxt.Tag = "1"
        '
        'MC2_MoreEventFaceImgLabel
        '
        Me.MC2_MoreEventFaceImgLabel.AutoSize = True
        Me.MC2_MoreEventFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC2_MoreEventFaceImgLabel.Name = "MC2_MoreEventFaceImgLabel"
        Me.MC2_MoreEventFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC2_MoreEventFaceImgLabel.TabIndex = 3
        Me.MC2_MoreEventFaceImgLabel.Text = "フェイス："
        '
        'MC2_MoreEventImgSetBtn
        '
        Me.MC2_MoreEventImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC2_MoreEventImgSetBtn.Name = "MC2_MoreEventImgSetBtn"
        Me.MC2_MoreEventImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreEventImgSetBtn.TabIndex = 2
        Me.MC2_MoreEventImgSetBtn.Tag = "1"
        Me.MC2_MoreEventImgSetBtn.Text = "設定..."
        Me.MC2_MoreEventImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreEventImgTxt
        '
        Me.MC2_MoreEventImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreEventImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC2_MoreEventImgTxt.Name = "MC2_MoreEventImgTxt"
        Me.MC2_MoreEventImgTxt.ReadOnly = True
        Me.MC2_MoreEventImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC2_MoreEventImgTxt.TabIndex = 1
        Me.MC2_MoreEventImgTxt.Tag = "1"
        '
        'MC2_MoreEventImgLabel
        '
        Me.MC2_MoreEventImgLabel.AutoSize = True
        Me.MC2_MoreEventImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC2_MoreEventImgLabel.Name = "MC2_MoreEventImgLabel"
        Me.MC2_MoreEventImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC2_MoreEventImgLabel.TabIndex = 0
        Me.MC2_MoreEventImgLabel.Text = "メイン："
        '
        'MC2_BGMField
        '
        Me.MC2_BGMField.Controls.Add(Me.MC2_MoreBGMSetBtn)
        Me.MC2_BGMField.Controls.Add(Me.MC2_MoreBGMTxt)
        Me.MC2_BGMField.Controls.Add(Me.MC2_MoreBGMLabel)
        Me.MC2_BGMField.Controls.Add(Me.MC2_PlayBGMSetBtn)
        Me.MC2_BGMField.Controls.Add(Me.MC2_PlayBGMTxt)
        Me.MC2_BGMField.Controls.Add(Me.MC2_PlayBGMLabel)
        Me.MC2_BGMField.Location = New System.Drawing.Point(6, 1763)
        Me.MC2_BGMField.Name = "MC2_BGMField"
        Me.MC2_BGMField.Size = New System.Drawing.Size(244, 71)
        Me.MC2_BGMField.TabIndex = 9
        Me.MC2_BGMField.TabStop = False
        Me.MC2_BGMField.Text = "BGM"
        '
        'MC2_MoreBGMSetBtn
        '
        Me.MC2_MoreBGMSetBtn.Location = New System.Drawing.Point(189, 41)
        Me.MC2_MoreBGMSetBtn.Name = "MC2_MoreBGMSetBtn"
        Me.MC2_MoreBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_MoreBGMSetBtn.TabIndex = 5
        Me.MC2_MoreBGMSetBtn.Tag = "1"
        Me.MC2_MoreBGMSetBtn.Text = "設定..."
        Me.MC2_MoreBGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_MoreBGMTxt
        '
        Me.MC2_MoreBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_MoreBGMTxt.Location = New System.Drawing.Point(118, 43)
        Me.MC2_MoreBGMTxt.Name = "MC2_MoreBGMTxt"
        Me.MC2_MoreBGMTxt.ReadOnly = True
        Me.MC2_MoreBGMTxt.Size = New System.Drawing.Size(65, 19)
        Me.MC2_MoreBGMTxt.TabIndex = 4
        Me.MC2_MoreBGMTxt.Tag = "1"
        '
        'MC2_MoreBGMLabel
        '
        Me.MC2_MoreBGMLabel.AutoSize = True
        Me.MC2_MoreBGMLabel.Location = New System.Drawing.Point(10, 44)
        Me.MC2_MoreBGMLabel.Name = "MC2_MoreBGMLabel"
        Me.MC2_MoreBGMLabel.Size = New System.Drawing.Size(102, 12)
        Me.MC2_MoreBGMLabel.TabIndex = 3
        Me.MC2_MoreBGMLabel.Text = "泣きの一回イベント："
        '
        'MC2_PlayBGMSetBtn
        '
        Me.MC2_PlayBGMSetBtn.Location = New System.Drawing.Point(189, 16)
        Me.MC2_PlayBGMSetBtn.Name = "MC2_PlayBGMSetBtn"
        Me.MC2_PlayBGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC2_PlayBGMSetBtn.TabIndex = 2
        Me.MC2_PlayBGMSetBtn.Tag = "1"
        Me.MC2_PlayBGMSetBtn.Text = "設定..."
        Me.MC2_PlayBGMSetBtn.UseVisualStyleBackColor = True
        '
        'MC2_PlayBGMTxt
        '
        Me.MC2_PlayBGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC2_PlayBGMTxt.Location = New System.Drawing.Point(118, 18)
        Me.MC2_PlayBGMTxt.Name = "MC2_PlayBGMTxt"
        Me.MC2_PlayBGMTxt.ReadOnly = True
        Me.MC2_PlayBGMTxt.Size = New System.Drawing.Size(65, 19)
        Me.MC2_PlayBGMTxt.TabIndex = 1
        Me.MC2_PlayBGMTxt.Tag = "1"
        '
        'MC2_PlayBGMLabel
        '
        Me.MC2_PlayBGMLabel.AutoSize = True
        Me.MC2_PlayBGMLabel.Location = New System.Drawing.Point(10, 21)
        Me.MC2_PlayBGMLabel.Name = "MC2_PlayBGMLabel"
        Me.MC2_PlayBGMLabel.Size = New System.Drawing.Size(77, 12)
        Me.MC2_PlayBGMLabel.TabIndex = 0
        Me.MC2_PlayBGMLabel.Text = "ゲーム対戦中："
        '
        'MC2_EventSettingField
        '
        Me.MC2_EventSettingField.Controls.Add(Me.MC2_EventField)
        Me.MC2_EventSettingField.Controls.Add(Me.MC2_MoreEventField)
        Me.MC2_EventSettingField.Controls.Add(Me.MC2_OpeningCmb)
        Me.MC2_EventSettingField.Controls.Add(Me.MC2_OpeningLabel)
        Me.MC2_EventSettingField.Location = New System.Drawing.Point(6, 1032)
        Me.MC2_EventSettingField.Name = "MC2_EventSettingField"
        Me.MC2_EventSettingField.Size = New System.Drawing.Size(244, 459)
        Me.MC2_EventSettingField.TabIndex = 7
        Me.MC2_EventSettingField.TabStop = False
        Me.MC2_EventSettingField.Text = "イベント設定"
        '
        'MC2_EventField
        '
        Me.MC2_EventField.Controls.Add(Me.MC2_LoseEventField)
        Me.MC2_EventField.Controls.Add(Me.MC2_WinEventField)
        Me.MC2_EventField.Location = New System.Drawing.Point(7, 118)
        Me.MC2_EventField.Name = "MC2_EventField"
        Me.MC2_EventField.Size = New System.Drawing.Size(230, 335)
        Me.MC2_EventField.TabIndex = 3
        Me.MC2_EventField.TabStop = False
        Me.MC2_EventField.Text = "イベント発生条件"
        '
        'MC2_LoseEventField
        '
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event6Label1)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event10Label2)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event7Label1)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event10Cmb)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event8Label1)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event9Label2)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event9Label1)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event9Cmb)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event10Label1)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event8Label2)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event6Cmb)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event8Cmb)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event6Label2)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event7Label2)
        Me.MC2_LoseEventField.Controls.Add(Me.MC2_Event7Cmb)
        Me.MC2_LoseEventField.Location = New System.Drawing.Point(7, 177)
        Me.MC2_LoseEventField.Name = "MC2_LoseEventField"
        Me.MC2_LoseEventField.Size = New System.Drawing.Size(216, 152)
        Me.MC2_LoseEventField.TabIndex = 1
        Me.MC2_LoseEventField.TabStop = False
        Me.MC2_LoseEventField.Text = "プレイヤー負け （プレイヤーライフが対象）"
        '
        'MC2_Event6Label1
        '
        Me.MC2_Event6Label1.AutoSize = True
        Me.MC2_Event6Label1.Location = New System.Drawing.Point(15, 24)
        Me.MC2_Event6Label1.Name = "MC2_Event6Label1"
        Me.MC2_Event6Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event6Label1.TabIndex = 0
        Me.MC2_Event6Label1.Text = "イベント6：　ライフが"
        '
        'MC2_Event10Label2
        '
        Me.MC2_Event10Label2.AutoSize = True
        Me.MC2_Event10Label2.Location = New System.Drawing.Point(155, 123)
        Me.MC2_Event10Label2.Name = "MC2_Event10Label2"
        Me.MC2_Event10Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event10Label2.TabIndex = 14
        Me.MC2_Event10Label2.Text = "で発生"
        '
        'MC2_Event7Label1
        '
        Me.MC2_Event7Label1.AutoSize = True
        Me.MC2_Event7Label1.Location = New System.Drawing.Point(15, 48)
        Me.MC2_Event7Label1.Name = "MC2_Event7Label1"
        Me.MC2_Event7Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event7Label1.TabIndex = 3
        Me.MC2_Event7Label1.Text = "イベント7：　ライフが"
        '
        'MC2_Event10Cmb
        '
        Me.MC2_Event10Cmb.FormattingEnabled = True
        Me.MC2_Event10Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event10Cmb.Location = New System.Drawing.Point(117, 120)
        Me.MC2_Event10Cmb.Name = "MC2_Event10Cmb"
        Me.MC2_Event10Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event10Cmb.TabIndex = 13
        Me.MC2_Event10Cmb.Tag = "1"
        '
        'MC2_Event8Label1
        '
        Me.MC2_Event8Label1.AutoSize = True
        Me.MC2_Event8Label1.Location = New System.Drawing.Point(15, 73)
        Me.MC2_Event8Label1.Name = "MC2_Event8Label1"
        Me.MC2_Event8Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event8Label1.TabIndex = 6
        Me.MC2_Event8Label1.Text = "イベント8：　ライフが"
        '
        'MC2_Event9Label2
        '
        Me.MC2_Event9Label2.AutoSize = True
        Me.MC2_Event9Label2.Location = New System.Drawing.Point(155, 98)
        Me.MC2_Event9Label2.Name = "MC2_Event9Label2"
        Me.MC2_Event9Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event9Label2.TabIndex = 11
        Me.MC2_Event9Label2.Text = "で発生"
        '
        'MC2_Event9Label1
        '
        Me.MC2_Event9Label1.AutoSize = True
        Me.MC2_Event9Label1.Location = New System.Drawing.Point(15, 98)
        Me.MC2_Event9Label1.Name = "MC2_Event9Label1"
        Me.MC2_Event9Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event9Label1.TabIndex = 9
        Me.MC2_Event9Label1.Text = "イベント9：　ライフが"
        '
        'MC2_Event9Cmb
        '
        Me.MC2_Event9Cmb.FormattingEnabled = True
        Me.MC2_Event9Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event9Cmb.Location = New System.Drawing.Point(117, 95)
        Me.MC2_Event9Cmb.Name = "MC2_Event9Cmb"
        Me.MC2_Event9Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event9Cmb.TabIndex = 10
        Me.MC2_Event9Cmb.Tag = "1"
        '
        'MC2_Event10Label1
        '
        Me.MC2_Event10Label1.AutoSize = True
        Me.MC2_Event10Label1.Location = New System.Drawing.Point(15, 123)
        Me.MC2_Event10Label1.Name = "MC2_Event10Label1"
        Me.MC2_Event10Label1.Size = New System.Drawing.Size(98, 12)
        Me.MC2_Event10Label1.TabIndex = 12
        Me.MC2_Event10Label1.Text = "イベント10： ライフが"
        '
        'MC2_Event8Label2
        '
        Me.MC2_Event8Label2.AutoSize = True
        Me.MC2_Event8Label2.Location = New System.Drawing.Point(155, 73)
        Me.MC2_Event8Label2.Name = "MC2_Event8Label2"
        Me.MC2_Event8Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event8Label2.TabIndex = 8
        Me.MC2_Event8Label2.Text = "で発生"
        '
        'MC2_Event6Cmb
        '
        Me.MC2_Event6Cmb.FormattingEnabled = True
        Me.MC2_Event6Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event6Cmb.Location = New System.Drawing.Point(117, 21)
        Me.MC2_Event6Cmb.Name = "MC2_Event6Cmb"
        Me.MC2_Event6Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event6Cmb.TabIndex = 1
        Me.MC2_Event6Cmb.Tag = "1"
        '
        'MC2_Event8Cmb
        '
        Me.MC2_Event8Cmb.FormattingEnabled = True
        Me.MC2_Event8Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event8Cmb.Location = New System.Drawing.Point(117, 70)
        Me.MC2_Event8Cmb.Name = "MC2_Event8Cmb"
        Me.MC2_Event8Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event8Cmb.TabIndex = 7
        Me.MC2_Event8Cmb.Tag = "1"
        '
        'MC2_Event6Label2
        '
        Me.MC2_Event6Label2.AutoSize = True
        Me.MC2_Event6Label2.Location = New System.Drawing.Point(155, 24)
        Me.MC2_Event6Label2.Name = "MC2_Event6Label2"
        Me.MC2_Event6Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event6Label2.TabIndex = 2
        Me.MC2_Event6Label2.Text = "で発生"
        '
        'MC2_Event7Label2
        '
        Me.MC2_Event7Label2.AutoSize = True
        Me.MC2_Event7Label2.Location = New System.Drawing.Point(155, 48)
        Me.MC2_Event7Label2.Name = "MC2_Event7Label2"
        Me.MC2_Event7Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event7Label2.TabIndex = 5
        Me.MC2_Event7Label2.Text = "で発生"
        '
        'MC2_Event7Cmb
        '
        Me.MC2_Event7Cmb.FormattingEnabled = True
        Me.MC2_Event7Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event7Cmb.Location = New System.Drawing.Point(117, 45)
        Me.MC2_Event7Cmb.Name = "MC2_Event7Cmb"
        Me.MC2_Event7Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event7Cmb.TabIndex = 4
        Me.MC2_Event7Cmb.Tag = "1"
        '
        'MC2_WinEventField
        '
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event1Label1)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event5Label2)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event2Label1)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event5Cmb)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event3Label1)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event4Label2)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event4Label1)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event4Cmb)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event5Label1)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event3Label2)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event1Cmb)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event3Cmb)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event1Label2)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event2Label2)
        Me.MC2_WinEventField.Controls.Add(Me.MC2_Event2Cmb)
        Me.MC2_WinEventField.Location = New System.Drawing.Point(7, 19)
        Me.MC2_WinEventField.Name = "MC2_WinEventField"
        Me.MC2_WinEventField.Size = New System.Drawing.Size(216, 152)
        Me.MC2_WinEventField.TabIndex = 0
        Me.MC2_WinEventField.TabStop = False
        Me.MC2_WinEventField.Text = "プレイヤー勝ち （COMライフが対象）"
        '
        'MC2_Event1Label1
        '
        Me.MC2_Event1Label1.AutoSize = True
        Me.MC2_Event1Label1.Location = New System.Drawing.Point(15, 24)
        Me.MC2_Event1Label1.Name = "MC2_Event1Label1"
        Me.MC2_Event1Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event1Label1.TabIndex = 0
        Me.MC2_Event1Label1.Text = "イベント1：　ライフが"
        '
        'MC2_Event5Label2
        '
        Me.MC2_Event5Label2.AutoSize = True
        Me.MC2_Event5Label2.Location = New System.Drawing.Point(155, 123)
        Me.MC2_Event5Label2.Name = "MC2_Event5Label2"
        Me.MC2_Event5Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event5Label2.TabIndex = 14
        Me.MC2_Event5Label2.Text = "で発生"
        '
        'MC2_Event2Label1
        '
        Me.MC2_Event2Label1.AutoSize = True
        Me.MC2_Event2Label1.Location = New System.Drawing.Point(15, 48)
        Me.MC2_Event2Label1.Name = "MC2_Event2Label1"
        Me.MC2_Event2Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event2Label1.TabIndex = 3
        Me.MC2_Event2Label1.Text = "イベント2：　ライフが"
        '
        'MC2_Event5Cmb
        '
        Me.MC2_Event5Cmb.FormattingEnabled = True
        Me.MC2_Event5Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event5Cmb.Location = New System.Drawing.Point(117, 120)
        Me.MC2_Event5Cmb.Name = "MC2_Event5Cmb"
        Me.MC2_Event5Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event5Cmb.TabIndex = 13
        Me.MC2_Event5Cmb.Tag = "1"
        '
        'MC2_Event3Label1
        '
        Me.MC2_Event3Label1.AutoSize = True
        Me.MC2_Event3Label1.Location = New System.Drawing.Point(15, 73)
        Me.MC2_Event3Label1.Name = "MC2_Event3Label1"
        Me.MC2_Event3Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event3Label1.TabIndex = 6
        Me.MC2_Event3Label1.Text = "イベント3：　ライフが"
        '
        'MC2_Event4Label2
        '
        Me.MC2_Event4Label2.AutoSize = True
        Me.MC2_Event4Label2.Location = New System.Drawing.Point(155, 98)
        Me.MC2_Event4Label2.Name = "MC2_Event4Label2"
        Me.MC2_Event4Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event4Label2.TabIndex = 11
        Me.MC2_Event4Label2.Text = "で発生"
        '
        'MC2_Event4Label1
        '
        Me.MC2_Event4Label1.AutoSize = True
        Me.MC2_Event4Label1.Location = New System.Drawing.Point(15, 98)
        Me.MC2_Event4Label1.Name = "MC2_Event4Label1"
        Me.MC2_Event4Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event4Label1.TabIndex = 9
        Me.MC2_Event4Label1.Text = "イベント4：　ライフが"
        '
        'MC2_Event4Cmb
        '
        Me.MC2_Event4Cmb.FormattingEnabled = True
        Me.MC2_Event4Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event4Cmb.Location = New System.Drawing.Point(117, 95)
        Me.MC2_Event4Cmb.Name = "MC2_Event4Cmb"
        Me.MC2_Event4Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event4Cmb.TabIndex = 10
        Me.MC2_Event4Cmb.Tag = "1"
        '
        'MC2_Event5Label1
        '
        Me.MC2_Event5Label1.AutoSize = True
        Me.MC2_Event5Label1.Location = New System.Drawing.Point(15, 123)
        Me.MC2_Event5Label1.Name = "MC2_Event5Label1"
        Me.MC2_Event5Label1.Size = New System.Drawing.Size(96, 12)
        Me.MC2_Event5Label1.TabIndex = 12
        Me.MC2_Event5Label1.Text = "イベント5：　ライフが"
        '
        'MC2_Event3Label2
        '
        Me.MC2_Event3Label2.AutoSize = True
        Me.MC2_Event3Label2.Location = New System.Drawing.Point(155, 73)
        Me.MC2_Event3Label2.Name = "MC2_Event3Label2"
        Me.MC2_Event3Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event3Label2.TabIndex = 8
        Me.MC2_Event3Label2.Text = "で発生"
        '
        'MC2_Event1Cmb
        '
        Me.MC2_Event1Cmb.FormattingEnabled = True
        Me.MC2_Event1Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event1Cmb.Location = New System.Drawing.Point(117, 21)
        Me.MC2_Event1Cmb.Name = "MC2_Event1Cmb"
        Me.MC2_Event1Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event1Cmb.TabIndex = 1
        Me.MC2_Event1Cmb.Tag = "1"
        '
        'MC2_Event3Cmb
        '
        Me.MC2_Event3Cmb.FormattingEnabled = True
        Me.MC2_Event3Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event3Cmb.Location = New System.Drawing.Point(117, 70)
        Me.MC2_Event3Cmb.Name = "MC2_Event3Cmb"
        Me.MC2_Event3Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event3Cmb.TabIndex = 7
        Me.MC2_Event3Cmb.Tag = "1"
        '
        'MC2_Event1Label2
        '
        Me.MC2_Event1Label2.AutoSize = True
        Me.MC2_Event1Label2.Location = New System.Drawing.Point(155, 24)
        Me.MC2_Event1Label2.Name = "MC2_Event1Label2"
        Me.MC2_Event1Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event1Label2.TabIndex = 2
        Me.MC2_Event1Label2.Text = "で発生"
        '
        'MC2_Event2Label2
        '
        Me.MC2_Event2Label2.AutoSize = True
        Me.MC2_Event2Label2.Location = New System.Drawing.Point(155, 48)
        Me.MC2_Event2Label2.Name = "MC2_Event2Label2"
        Me.MC2_Event2Label2.Size = New System.Drawing.Size(39, 12)
        Me.MC2_Event2Label2.TabIndex = 5
        Me.MC2_Event2Label2.Text = "で発生"
        '
        'MC2_Event2Cmb
        '
        Me.MC2_Event2Cmb.FormattingEnabled = True
        Me.MC2_Event2Cmb.Items.AddRange(New Object() {"-", "5", "4", "3", "2", "1"})
        Me.MC2_Event2Cmb.Location = New System.Drawing.Point(117, 45)
        Me.MC2_Event2Cmb.Name = "MC2_Event2Cmb"
        Me.MC2_Event2Cmb.Size = New System.Drawing.Size(32, 20)
        Me.MC2_Event2Cmb.TabIndex = 4
        Me.MC2_Event2Cmb.Tag = "1"
        '
        'MC2_MoreEventField
        '
        Me.MC2_MoreEventField.Controls.Add(Me.MC2_SubEndingCmb)
        Me.MC2_MoreEventField.Controls.Add(Me.MC2_SubEndingLabel)
        Me.MC2_MoreEventField.Controls.Add(Me.MC2_MoreOptCheck)
        Me.MC2_MoreEventField.Location = New System.Drawing.Point(7, 45)
        Me.MC2_MoreEventField.Name = "MC2_MoreEventField"
        Me.MC2_MoreEventField.Size = New System.Drawing.Size(230, 67)
        Me.MC2_MoreEventField.TabIndex = 2
        Me.MC2_MoreEventField.TabStop = False
        Me.MC2_MoreEventField.Text = "泣きの一回勝負"
        '
        'MC2_SubEndingCmb
        '
        Me.MC2_SubEndingCmb.FormattingEnabled = True
        Me.MC2_SubEndingCmb.Items.AddRange(New Object() {"ON", "OFF"})
        Me.MC2_SubEndingCmb.Location = New System.Drawing.Point(97, 39)
        Me.MC2_SubEndingCmb.Name = "MC2_SubEndingCmb"
        Me.MC2_SubEndingCmb.Size = New System.Drawing.Size(45, 20)
        Me.MC2_SubEndingCmb.TabIndex = 2
        Me.MC2_SubEndingCmb.Tag = "1"
        '
        'MC2_SubEndingLabel
        '
        Me.MC2_SubEndingLabel.AutoSize = True
        Me.MC2_SubEndingLabel.Location = New System.Drawing.Point(12, 42)
        Me.MC2_SubEndingLabel.Name = "MC2_SubEndingLabel"
        Me.MC2_SubEndingLabel.Size = New System.Drawing.Size(83, 12)
        Me.MC2_SubEndingLabel.TabIndex = 1
        Me.MC2_SubEndingLabel.Text = "サブエンディング："
        '
        'MC2_MoreOptCheck
        '
        Me.MC2_MoreOptCheck.AutoSize = True
        Me.MC2_MoreOptCheck.Location = New System.Drawing.Point(14, 18)
        Me.MC2_MoreOptCheck.Name = "MC2_MoreOptCheck"
        Me.MC2_MoreOptCheck.Size = New System.Drawing.Size(175, 16)
        Me.MC2_MoreOptCheck.TabIndex = 0
        Me.MC2_MoreOptCheck.Tag = "1"
        Me.MC2_MoreOptCheck.Text = "泣きの一回イベントを発生させる"
        Me.MC2_MoreOptCheck.UseVisualStyleBackColor = True
        '
        'MC2_OpeningCmb
        '
        Me.MC2_OpeningCmb.FormattingEnabled = True
    End Sub
    
End Class
