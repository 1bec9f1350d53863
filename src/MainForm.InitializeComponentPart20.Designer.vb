Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '注: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.EC3_EventList.ItemHeight = 12
        Me.EC3_EventList.Items.AddRange(New Object() {"オープニング", "イベント1", "イベント2", "イベント3", "イベント4", "イベント5", "サブエンディング", "エンディング", "イベント6", "イベント7", "イベント8", "イベント9", "イベント10", "ゲームオーバー"})
        Me.EC3_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC3_EventList.Name = "EC3_EventList"
        Me.EC3_EventList.Size = New System.Drawing.Size(104, 136)
        Me.EC3_EventList.TabIndex = 0
        Me.EC3_EventList.Tag = "2"
        '
        'GameOverFormPage
        '
        Me.GameOverFormPage.Controls.Add(Me.GO_SplitContainer)
        Me.GameOverFormPage.Location = New System.Drawing.Point(4, 22)
        Me.GameOverFormPage.Name = "GameOverFormPage"
        Me.GameOverFormPage.Size = New System.Drawing.Size(796, 536)
        Me.GameOverFormPage.TabIndex = 7
        Me.GameOverFormPage.Text = "ゲームオーバー画面"
        Me.GameOverFormPage.UseVisualStyleBackColor = True
        '
        'GO_SplitContainer
        '
        Me.GO_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.GO_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.GO_SplitContainer.Name = "GO_SplitContainer"
        '
        'GO_SplitContainer.Panel1
        '
        Me.GO_SplitContainer.Panel1.Controls.Add(Me.GO_ImageField)
        '
        'GO_SplitContainer.Panel2
        '
        Me.GO_SplitContainer.Panel2.Controls.Add(Me.GO_PropertyField)
        Me.GO_SplitContainer.Size = New System.Drawing.Size(796, 536)
        Me.GO_SplitContainer.SplitterDistance = 511
        Me.GO_SplitContainer.TabIndex = 3
        '
        'GO_ImageField
        '
        Me.GO_ImageField.Controls.Add(Me.GO_ImgFieldPanel)
        Me.GO_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.GO_ImageField.Name = "GO_ImageField"
        Me.GO_ImageField.Size = New System.Drawing.Size(511, 536)
        Me.GO_ImageField.TabIndex = 0
        Me.GO_ImageField.TabStop = False
        Me.GO_ImageField.Text = "イメージ"
        '
        'GO_ImgFieldPanel
        '
        Me.GO_ImgFieldPanel.AutoScroll = True
        Me.GO_ImgFieldPanel.Controls.Add(Me.GO_ImagePanel)
        Me.GO_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.GO_ImgFieldPanel.Name = "GO_ImgFieldPanel"
        Me.GO_ImgFieldPanel.Size = New System.Drawing.Size(505, 518)
        Me.GO_ImgFieldPanel.TabIndex = 0
        '
        'GO_ImagePanel
        '
        Me.GO_ImagePanel.AutoScroll = True
        Me.GO_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.GO_ImagePanel.Controls.Add(Me.TempGameOverPic)
        Me.GO_ImagePanel.Controls.Add(Me.GameOverPic)
        Me.GO_ImagePanel.Location = New System.Drawing.Point(10, 6)
        Me.GO_ImagePanel.Name = "GO_ImagePanel"
        Me.GO_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.GO_ImagePanel.TabIndex = 0
        '
        'TempGameOverPic
        '
        Me.TempGameOverPic.BackColor = System.Drawing.Color.Transparent
        Me.TempGameOverPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempGameOverPic.Location = New System.Drawing.Point(3, 3)
        Me.TempGameOverPic.Name = "TempGameOverPic"
        Me.TempGameOverPic.Size = New System.Drawing.Size(30, 30)
        Me.TempGameOverPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempGameOverPic.TabIndex = 120
        Me.TempGameOverPic.TabStop = False
        Me.TempGameOverPic.Visible = False
        '
        'GameOverPic
        '
        Me.GameOverPic.BackColor = System.Drawing.Color.Transparent
        Me.GameOverPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameOverPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GameOverPic.Location = New System.Drawing.Point(0, 0)
        Me.GameOverPic.Name = "GameOverPic"
        Me.GameOverPic.Size = New System.Drawing.Size(480, 480)
        Me.GameOverPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GameOverPic.TabIndex = 11
        Me.GameOverPic.TabStop = False
        '
        'GO_PropertyField
        '
        Me.GO_PropertyField.Controls.Add(Me.GO_PropertyPanel)
        Me.GO_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.GO_PropertyField.Name = "GO_PropertyField"
        Me.GO_PropertyField.Size = New System.Drawing.Size(281, 536)
        Me.GO_PropertyField.TabIndex = 0
        Me.GO_PropertyField.TabStop = False
        Me.GO_PropertyField.Text = "プロパティ"
        '
        'GO_PropertyPanel
        '
        Me.GO_PropertyPanel.AutoScroll = True
        Me.GO_PropertyPanel.Controls.Add(Me.GO_BGMField)
        Me.GO_PropertyPanel.Controls.Add(Me.GO_GraphicsField)
        Me.GO_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.GO_PropertyPanel.Name = "GO_PropertyPanel"
        Me.GO_PropertyPanel.Size = New System.Drawing.Size(275, 518)
        Me.GO_PropertyPanel.TabIndex = 0
        '
        'GO_BGMField
        '
        Me.GO_BGMField.Controls.Add(Me.GO_BGMSetBtn)
        Me.GO_BGMField.Controls.Add(Me.GO_BGMTxt)
        Me.GO_BGMField.Location = New System.Drawing.Point(9, 235)
        Me.GO_BGMField.Name = "GO_BGMField"
        Me.GO_BGMField.Size = New System.Drawing.Size(238, 46)
        Me.GO_BGMField.TabIndex = 1
        Me.GO_BGMField.TabStop = False
        Me.GO_BGMField.Text = "BGM"
        '
        'GO_BGMSetBtn
        '
        Me.GO_BGMSetBtn.Location = New System.Drawing.Point(179, 17)
        Me.GO_BGMSetBtn.Name = "GO_BGMSetBtn"
        Me.GO_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.GO_BGMSetBtn.TabIndex = 1
        Me.GO_BGMSetBtn.Text = "設定..."
        Me.GO_BGMSetBtn.UseVisualStyleBackColor = True
        '
        'GO_BGMTxt
        '
        Me.GO_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.GO_BGMTxt.Location = New System.Drawing.Point(103, 19)
        Me.GO_BGMTxt.Name = "GO_BGMTxt"
        Me.GO_BGMTxt.ReadOnly = True
        Me.GO_BGMTxt.Size = New System.Drawing.Size(70, 19)
        Me.GO_BGMTxt.TabIndex = 0
        '
        'GO_GraphicsField
        '
        Me.GO_GraphicsField.Controls.Add(Me.GO_OptionField)
        Me.GO_GraphicsField.Controls.Add(Me.GO_CharGraphicsField)
        Me.GO_GraphicsField.Controls.Add(Me.GO_CommonGraphicsField)
        Me.GO_GraphicsField.Location = New System.Drawing.Point(9, 3)
        Me.GO_GraphicsField.Name = "GO_GraphicsField"
        Me.GO_GraphicsField.Size = New System.Drawing.Size(238, 226)
        Me.GO_GraphicsField.TabIndex = 0
        Me.GO_GraphicsField.TabStop = False
        Me.GO_GraphicsField.Text = "ゲームオーバーグラフィック"
        '
        'GO_OptionField
        '
        Me.GO_OptionField.Controls.Add(Me.GO_OptCheck)
        Me.GO_OptionField.Location = New System.Drawing.Point(8, 18)
        Me.GO_OptionField.Name = "GO_OptionField"
        Me.GO_OptionField.Size = New System.Drawing.Size(222, 47)
        Me.GO_OptionField.TabIndex = 0
        Me.GO_OptionField.TabStop = False
        Me.GO_OptionField.Text = "オプション"
        '
        'GO_OptCheck
        '
        Me.GO_OptCheck.AutoSize = True
        Me.GO_OptCheck.Location = New System.Drawing.Point(10, 18)
        Me.GO_OptCheck.Name = "GO_OptCheck"
        Me.GO_OptCheck.Size = New System.Drawing.Size(196, 16)
        Me.GO_OptCheck.TabIndex = 0
        Me.GO_OptCheck.Text = "キャラクター別にグラフィックを設定する"
        Me.GO_OptCheck.UseVisualStyleBackColor = True
        '
        'GO_CharGraphicsField
        '
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char3Prev)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char2Prev)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char1Prev)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char3ImgSetBtn)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char3ImgTxt)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char2ImgSetBtn)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char2ImgTxt)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char1ImgSetBtn)
        Me.GO_CharGraphicsField.Controls.Add(Me.GO_Char1ImgTxt)
        Me.GO_CharGraphicsField.Enabled = False
        Me.GO_CharGraphicsField.Location = New System.Drawing.Point(8, 124)
        Me.GO_CharGraphicsField.Name = "GO_CharGraphicsField"
        Me.GO_CharGraphicsField.Size = New System.Drawing.Size(222, 95)
        Me.GO_CharGraphicsField.TabIndex = 2
        Me.GO_CharGraphicsField.TabStop = False
        Me.GO_CharGraphicsField.Text = "キャラクター別グラフィック"
        '
        'GO_Char3Prev
        '
        Me.GO_Char3Prev.AutoSize = True
        Me.GO_Char3Prev.Location = New System.Drawing.Point(6, 69)
        Me.GO_Char3Prev.Name = "GO_Char3Prev"
        Me.GO_Char3Prev.Size = New System.Drawing.Size(87, 16)
        Me.GO_Char3Prev.TabIndex = 6
        Me.GO_Char3Prev.TabStop = True
        Me.GO_Char3Prev.Text = "キャラクター3："
        Me.GO_Char3Prev.UseVisualStyleBackColor = True
        '
        'GO_Char2Prev
        '
        Me.GO_Char2Prev.AutoSize = True
        Me.GO_Char2Prev.Location = New System.Drawing.Point(6, 44)
        Me.GO_Char2Prev.Name = "GO_Char2Prev"
        Me.GO_Char2Prev.Size = New System.Drawing.Size(87, 16)
        Me.GO_Char2Prev.TabIndex = 3
        Me.GO_Char2Prev.TabStop = True
        Me.GO_Char2Prev.Text = "キャラクター2："
        Me.GO_Char2Prev.UseVisualStyleBackColor = True
        '
        'GO_Char1Prev
        '
        Me.GO_Char1Prev.AutoSize = True
        Me.GO_Char1Prev.Location = New System.Drawing.Point(6, 21)
        Me.GO_Char1Prev.Name = "GO_Char1Prev"
        Me.GO_Char1Prev.Size = New System.Drawing.Size(87, 16)
        Me.GO_Char1Prev.TabIndex = 0
        Me.GO_Char1Prev.TabStop = True
        Me.GO_Char1Prev.Text = "キャラクター1："
        Me.GO_Char1Prev.UseVisualStyleBackColor = True
        '
        'GO_Char3ImgSetBtn
        '
        Me.GO_Char3ImgSetBtn.Location = New System.Drawing.Point(169, 66)
        Me.GO_Char3ImgSetBtn.Name = "GO_Char3ImgSetBtn"
        Me.GO_Char3ImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.GO_Char3ImgSetBtn.TabIndex = 8
        Me.GO_Char3ImgSetBtn.Text = "設定..."
        Me.GO_Char3ImgSetBtn.UseVisualStyleBackColor = True
        '
        'GO_Char3ImgTxt
        '
        Me.GO_Char3ImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.GO_Char3ImgTxt.Location = New System.Drawing.Point(93, 68)
        Me.GO_Char3ImgTxt.Name = "GO_Char3ImgTxt"
        Me.GO_Char3ImgTxt.ReadOnly = True
        Me.GO_Char3ImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.GO_Char3ImgTxt.TabIndex = 7
        '
        'GO_Char2ImgSetBtn
        '
        Me.GO_Char2ImgSetBtn.Location = New System.Drawing.Point(169, 41)
        Me.GO_Char2ImgSetBtn.Name = "GO_Char2ImgSetBtn"
        Me.GO_Char2ImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.GO_Char2ImgSetBtn.TabIndex = 5
        Me.GO_Char2ImgSetBtn.Text = "設定..."
        Me.GO_Char2ImgSetBtn.UseVisualStyleBackColor = True
        '
        'GO_Char2ImgTxt
        '
        Me.GO_Char2ImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.GO_Char2ImgTxt.Location = New System.Drawing.Point(93, 43)
        Me.GO_Char2ImgTxt.Name = "GO_Char2ImgTxt"
        Me.GO_Char2ImgTxt.ReadOnly = True
        Me.GO_Char2ImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.GO_Char2ImgTxt.TabIndex = 4
        '
        'GO_Char1ImgSetBtn
        '
        Me.GO_Char1ImgSetBtn.Location = New System.Drawing.Point(169, 16)
        Me.GO_Char1ImgSetBtn.Name = "GO_Char1ImgSetBtn"
        Me.GO_Char1ImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.GO_Char1ImgSetBtn.TabIndex = 2
        Me.GO_Char1ImgSetBtn.Text = "設定..."
        Me.GO_Char1ImgSetBtn.UseVisualStyleBackColor = True
        '
        'GO_Char1ImgTxt
        '
        Me.GO_Char1ImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.GO_Char1ImgTxt.Location = New System.Drawing.Point(93, 20)
        Me.GO_Char1ImgTxt.Name = "GO_Char1ImgTxt"
        Me.GO_Char1ImgTxt.ReadOnly = True
        Me.GO_Char1ImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.GO_Char1ImgTxt.TabIndex = 1
        '
        'GO_CommonGraphicsField
        '
        Me.GO_CommonGraphicsField.Controls.Add(Me.GO_CommonImgSetBtn)
        Me.GO_CommonGraphicsField.Controls.Add(Me.GO_CommonImgTxt)
        Me.GO_CommonGraphicsField.Location = New System.Drawing.Point(8, 71)
        Me.GO_CommonGraphicsField.Name = "GO_CommonGraphicsField"
        Me.GO_CommonGraphicsField.Size = New System.Drawing.Size(222, 47)
        Me.GO_CommonGraphicsField.TabIndex = 1
        Me.GO_CommonGraphicsField.TabStop = False
        Me.GO_CommonGraphicsField.Text = "共通グラフィック"
        '
        'GO_CommonImgSetBtn
        '
        Me.GO_CommonImgSetBtn.Location = New System.Drawing.Point(169, 18)
        Me.GO_CommonImgSetBtn.Name = "GO_CommonImgSetBtn"
        Me.GO_CommonImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.GO_CommonImgSetBtn.TabIndex = 1
        Me.GO_CommonImgSetBtn.Text = "設定..."
        Me.GO_CommonImgSetBtn.UseVisualStyleBackColor = True
        '
        'GO_CommonImgTxt
        '
        Me.GO_CommonImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.GO_CommonImgTxt.Location = New System.Drawing.Point(93, 20)
        Me.GO_CommonImgTxt.Name = "GO_CommonImgTxt"
        Me.GO_CommonImgTxt.ReadOnly = True
        Me.GO_CommonImgTxt.Size = New System.Drawing.Size(70, 19)
        Me.GO_CommonImgTxt.TabIndex = 0
        '
        'StaffrollPage
        '
        Me.StaffrollPage.Controls.Add(Me.SR_EditField)
        Me.StaffrollPage.Controls.Add(Me.SR_PropertyField)
        Me.StaffrollPage.Location = New System.Drawing.Point(4, 22)
        Me.StaffrollPage.Name = "StaffrollPage"
        Me.StaffrollPage.Size = New System.Drawing.Size(796, 536)
        Me.StaffrollPage.TabIndex = 8
        Me.StaffrollPage.Text = "スタッフロール"
        Me.StaffrollPage.UseVisualStyleBackColor = True
        '
        'SR_EditField
        '
        Me.SR_EditField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SR_EditField.Controls.Add(Me.SR_SettingField)
        Me.SR_EditField.Controls.Add(Me.SR_EditTxt)
        Me.SR_EditField.Location = New System.Drawing.Point(0, 0)
        Me.SR_EditField.Name = "SR_EditField"
        Me.SR_EditField.Size = New System.Drawing.Size(499, 533)
        Me.SR_EditField.TabIndex = 0
        Me.SR_EditField.TabStop = False
        Me.SR_EditField.Text = "エディット"
        '
        'SR_SettingField
        '
        Me.SR_SettingField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SR_SettingField.Controls.Add(Me.SR_PrevBtn)
        Me.SR_SettingField.Controls.Add(Me.SR_FormFeedInsBtn)
        Me.SR_SettingField.Location = New System.Drawing.Point(395, 11)
        Me.SR_SettingField.Name = "SR_SettingField"
        Me.SR_SettingField.Size = New System.Drawing.Size(96, 89)
        Me.SR_SettingField.TabIndex = 1
        Me.SR_SettingField.TabStop = False
        '
        'SR_PrevBtn
        '
        Me.SR_PrevBtn.Location = New System.Drawing.Point(8, 52)
        Me.SR_PrevBtn.Name = "SR_PrevBtn"
        Me.SR_PrevBtn.Size = New System.Drawing.Size(79, 23)
        Me.SR_PrevBtn.TabIndex = 1
        Me.SR_PrevBtn.Text = "プレビュー"
        Me.SR_PrevBtn.UseVisualStyleBackColor = True
        '
        'SR_FormFeedInsBtn
        '
        Me.SR_FormFeedInsBtn.Location = New System.Drawing.Point(8, 18)
        Me.SR_FormFeedInsBtn.Name = "SR_FormFeedInsBtn"
        Me.SR_FormFeedInsBtn.Size = New System.Drawing.Size(79, 23)
        Me.SR_FormFeedInsBtn.TabIndex = 0
        Me.SR_FormFeedInsBtn.Text = "改ページ挿入"
        Me.SR_FormFeedInsBtn.UseVisualStyleBackColor = True
        '
        'SR_EditTxt
        '
        Me.SR_EditTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SR_EditTxt.Location = New System.Drawing.Point(12, 18)
        Me.SR_EditTxt.Multiline = True
        Me.SR_EditTxt.Name = "SR_EditTxt"
        Me.SR_EditTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SR_EditTxt.Size = New System.Drawing.Size(375, 505)
        Me.SR_EditTxt.TabIndex = 0
        '
        'SR_PropertyField
        '
        Me.SR_PropertyField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SR_PropertyField.Controls.Add(Me.SR_PrevImgField)
        Me.SR_PropertyField.Controls.Add(Me.SR_BGMField)
        Me.SR_PropertyField.Controls.Add(Me.SR_ModeField)
        Me.SR_PropertyField.Location = New System.Drawing.Point(505, 0)
        Me.SR_PropertyField.Name = "SR_PropertyField"
        Me.SR_PropertyField.Size = New System.Drawing.Size(288, 533)
        Me.SR_PropertyField.TabIndex = 1
        Me.SR_PropertyField.TabStop = False
        Me.SR_PropertyField.Text = "プロパティ"
        '
        'SR_PrevImgField
        '
        Me.SR_PrevImgField.Controls.Add(Me.SR_PrevImgSetBtn)
        Me.SR_PrevImgField.Controls.Add(Me.SR_PrevImgTxt)
        Me.SR_PrevImgField.Location = New System.Drawing.Point(146, 92)
        Me.SR_PrevImgField.Name = "SR_PrevImgField"
        Me.SR_PrevImgField.Size = New System.Drawing.Size(132, 46)
        Me.SR_PrevImgField.TabIndex = 2
        Me.SR_PrevImgField.TabStop = False
        Me.SR_PrevImgField.Text = "プレビュー用イメージ"
        '
        'SR_PrevImgSetBtn
        '
        Me.SR_PrevImgSetBtn.Location = New System.Drawing.Point(76, 15)
        Me.SR_PrevImgSetBtn.Name = "SR_PrevImgSetBtn"
        Me.SR_PrevImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.SR_PrevImgSetBtn.TabIndex = 1
        Me.SR_PrevImgSetBtn.Text = "設定..."
        Me.SR_PrevImgSetBtn.UseVisualStyleBackColor = True
        '
        'SR_PrevImgTxt
        '
        Me.SR_PrevImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.SR_PrevImgTxt.Location = New System.Drawing.Point(12, 17)
        Me.SR_PrevImgTxt.Name = "SR_PrevImgTxt"
        Me.SR_PrevImgTxt.ReadOnly = True
        Me.SR_PrevImgTxt.Size = New System.Drawing.Size(58, 19)
        Me.SR_PrevImgTxt.TabIndex = 0
        '
        'SR_BGMField
        '
        Me.SR_BGMField.Controls.Add(Me.SR_BGMSetBtn)
        Me.SR_BGMField.Controls.Add(Me.SR_BGMTxt)
        Me.SR_BGMField.Location = New System.Drawing.Point(8, 92)
        Me.SR_BGMField.Name = "SR_BGMField"
        Me.SR_BGMField.Size = New System.Drawing.Size(132, 46)
        Me.SR_BGMField.TabIndex = 1
        Me.SR_BGMField.TabStop = False
        Me.SR_BGMField.Text = "BGM"
        '
        'SR_BGMSetBtn
        '
        Me.SR_BGMSetBtn.Location = New System.Drawing.Point(76, 15)
        Me.SR_BGMSetBtn.Name = "SR_BGMSetBtn"
        Me.SR_BGMSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.SR_BGMSetBtn.TabIndex = 1
        Me.SR_BGMSetBtn.Text = "設定..."
        Me.SR_BGMSetBtn.UseVisualStyleBackColor = True
        '
        'SR_BGMTxt
        '
        Me.SR_BGMTxt.BackColor = System.Drawing.SystemColors.Window
        Me.SR_BGMTxt.Location = New System.Drawing.Point(12, 17)
        Me.SR_BGMTxt.Name = "SR_BGMTxt"
        Me.SR_BGMTxt.ReadOnly = True
        Me.SR_BGMTxt.Size = New System.Drawing.Size(58, 19)
        Me.SR_BGMTxt.TabIndex = 0
        '
        'SR_ModeField
        '
        Me.SR_ModeField.Controls.Add(Me.SR_Mode2)
        Me.SR_ModeField.Controls.Add(Me.SR_Mode1)
        Me.SR_ModeField.Location = New System.Drawing.Point(8, 18)
        Me.SR_ModeField.Name = "SR_ModeField"
        Me.SR_ModeField.Size = New System.Drawing.Size(271, 68)
        Me.SR_ModeField.TabIndex = 0
        Me.SR_ModeField.TabStop = False
        Me.SR_ModeField.Text = "スタッフロールモード"
        '
        'SR_Mode2
        '
        Me.SR_Mode2.AutoSize = True
        Me.SR_Mode2.Location = New System.Drawing.Point(12, 40)
        Me.SR_Mode2.Name = "SR_Mode2"
        Me.SR_Mode2.Size = New System.Drawing.Size(203, 16)
        Me.SR_Mode2.TabIndex = 1
        Me.SR_Mode2.TabStop = True
        Me.SR_Mode2.Text = "背景グラフィックをブラックアウトして表示"
        Me.SR_Mode2.UseVisualStyleBackColor = True
        '
        'SR_Mode1
        '
        Me.SR_Mode1.AutoSize = True
        Me.SR_Mode1.Location = New System.Drawing.Point(12, 18)
        Me.SR_Mode1.Name = "SR_Mode1"
        Me.SR_Mode1.Size = New System.Drawing.Size(254, 16)
        Me.SR_Mode1.TabIndex = 0
        Me.SR_Mode1.TabStop = True
        Me.SR_Mode1.Text = "背景グラフィックをセピア色にフェードアウトして表示"
        Me.SR_Mode1.UseVisualStyleBackColor = True
        '
        'SaveProjectFileDialog
        '
        Me.SaveProjectFileDialog.Filter = "ﾌﾟﾛｼﾞｪｸﾄ(*.prj)|*.prj"
        Me.SaveProjectFileDialog.RestoreDirectory = True
        '
        'OpenProjectFileDialog
        '
        Me.OpenProjectFileDialog.Filter = "ﾌﾟﾛｼﾞｪｸﾄ(*.prj)|*.prj"
        Me.OpenProjectFileDialog.RestoreDirectory = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 613)
        Me.Controls.Add(Me.DesignTab)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MinimumSize = New System.Drawing.Size(820, 650)
        Me.Name = "MainForm"
        Me.Text = "ツクって じゃんけんPon! Lite"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.DesignTab.ResumeLayout(False)
        Me.TittleFormPage.ResumeLayout(False)
        Me.T_SplitContainer.Panel1.ResumeLayout(False)
        Me.T_SplitContainer.Panel2.ResumeLayout(False)
        Me.T_SplitContainer.ResumeLayout(False)
        Me.T_ImageField.ResumeLayout(False)
        Me.T_ImgFieldPanel.ResumeLayout(False)
        Me.T_ImagePanel.ResumeLayout(False)
        CType(Me.TempTittlePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtraPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExitPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtraBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExitBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TittlePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempTittleBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_PropertyField.ResumeLayout(False)
        Me.T_PropertyPanel.ResumeLayout(False)
        Me.MsgSpeedField.ResumeLayout(False)
        Me.MsgSpeedField.PerformLayout()
        CType(Me.MsgSpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExtraBtnField.ResumeLayout(False)
        Me.ExtraBtnField.PerformLayout()
        Me.ExtraBtnSizeField.ResumeLayout(False)
        Me.ExtraBtnPosField.ResumeLayout(False)
        Me.ExtraBtnPosField.PerformLayout()
        CType(Me.ExtraBtnTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtraBtnLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScreenSettingField.ResumeLayout(False)
        Me.ScreenSizeField.ResumeLayout(False)
        Me.ScreenSizeField.PerformLayout()
        Me.ScreenRatioField.ResumeLayout(False)
        Me.ScreenRatioField.PerformLayout()
        Me.SoundVolumeField.ResumeLayout(False)
        Me.SoundVolumeField.PerformLayout()
        Me.Voice_VolControlField.ResumeLayout(False)
        Me.Voice_VolControlField.PerformLayout()
        CType(Me.Voice_VolControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SE_VolControlField.ResumeLayout(False)
        Me.SE_VolControlField.PerformLayout()
        CType(Me.SE_VolControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BGM_VolControlField.ResumeLayout(False)
        Me.BGM_VolControlField.PerformLayout()
        CType(Me.BGM_VolControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExitBtnField.ResumeLayout(False)
        Me.ExitBtnField.PerformLayout()
        Me.ExitBtnSizeField.ResumeLayout(False)
        Me.ExitBtnPosField.ResumeLayout(False)
        Me.ExitBtnPosField.PerformLayout()
        CType(Me.ExitBtnTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExitBtnLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartBtnField.ResumeLayout(False)
        Me.StartBtnField.PerformLayout()
        Me.StartBtnSizeField.ResumeLayout(False)
        Me.StartBtnSizeField.PerformLayout()
        CType(Me.T_BtnHeightTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BtnWidthTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartBtnPosField.ResumeLayout(False)
        Me.StartBtnPosField.PerformLayout()
        CType(Me.StartBtnLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartBtnTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_BasicInfoField.ResumeLayout(False)
        Me.T_BasicInfoField.PerformLayout()
        Me.T_OptionField.ResumeLayout(False)
        Me.T_OptionField.PerformLayout()
        Me.PlayModeField.ResumeLayout(False)
        Me.PlayModeField.PerformLayout()
        Me.IconField.ResumeLayout(False)
        CType(Me.IconPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CharSelectFormPage.ResumeLayout(False)
        Me.CS_SplitContainer.Panel1.ResumeLayout(False)
        Me.CS_SplitContainer.Panel2.ResumeLayout(False)
        Me.CS_SplitContainer.ResumeLayout(False)
        Me.CS_ImageField.ResumeLayout(False)
        Me.CS_ImgFieldPanel.ResumeLayout(False)
        Me.CS_ImagePanel.ResumeLayout(False)
        CType(Me.CS_TempBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_MsgWndBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_FramePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecidPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntroPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char3Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char2Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char1Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharDecidPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharIntroPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char3BtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip.ResumeLayout(False)
        CType(Me.Char2BtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char1BtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_BgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempMsgWndBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempCharBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CS_PropertyField.ResumeLayout(False)
        Me.CS_PropertyPanel.ResumeLayout(False)
        Me.CS_BasicSettingField.ResumeLayout(False)
        Me.CS_BasicSettingField.PerformLayout()
        Me.CS_BackGroundField.ResumeLayout(False)
        Me.CS_BackGroundField.PerformLayout()
        Me.CS_BGColorField.ResumeLayout(False)
        Me.CS_SoundField.ResumeLayout(False)
        Me.CS_SoundField.PerformLayout()
        Me.CS_VoiceField.ResumeLayout(False)
        Me.CS_VoiceField.PerformLayout()
        Me.CS_MsgWndField.ResumeLayout(False)
        Me.CS_MsgWndField.PerformLayout()
        Me.InfoMsgField.ResumeLayout(False)
        Me.InfoMsgField.PerformLayout()
        Me.CS_FontField.ResumeLayout(False)
        Me.CS_FontField.PerformLayout()
        Me.CS_ShadowColorField.ResumeLayout(False)
        Me.CS_FontStyleField.ResumeLayout(False)
        Me.CS_FontColorField.ResumeLayout(False)
        Me.CS_MsgWndBGColorField.ResumeLayout(False)
        Me.CS_MsgWndBGColorField.PerformLayout()
        Me.CS_MsgWndSizeField.ResumeLayout(False)
        Me.CS_MsgWndSizeField.PerformLayout()
        CType(Me.CS_MsgWndHeightTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_MsgWndWidthTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CS_MsgWndPosField.ResumeLayout(False)
        Me.CS_MsgWndPosField.PerformLayout()
        CType(Me.CS_MsgWndTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_MsgWndLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IntroGraphicsField.ResumeLayout(False)
        Me.IntroGraphicsField.PerformLayout()
        Me.DecidSettingField.ResumeLayout(False)
        Me.DecidSettingField.PerformLayout()
        Me.DecidSizeField.ResumeLayout(False)
        Me.DecidSizeField.PerformLayout()
        CType(Me.DecidHeightTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecidWidthTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DecidPosField.ResumeLayout(False)
        Me.DecidPosField.PerformLayout()
        CType(Me.DecidTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecidLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IntroSettingField.ResumeLayout(False)
        Me.IntroSettingField.PerformLayout()
        Me.InfoSizeField.ResumeLayout(False)
        Me.InfoSizeField.PerformLayout()
        CType(Me.IntroHeightTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntroWidthTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IntroPosField.ResumeLayout(False)
        Me.IntroPosField.PerformLayout()
        CType(Me.IntroTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntroLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CharSelectBtnField.ResumeLayout(False)
        Me.Char3Field.ResumeLayout(False)
        Me.Char3Field.PerformLayout()
        Me.Char3BtnSizeField.ResumeLayout(False)
        Me.Char3BtnPosField.ResumeLayout(False)
        Me.Char3BtnPosField.PerformLayout()
        CType(Me.Char3BtnTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char3BtnLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Char2Field.ResumeLayout(False)
        Me.Char2Field.PerformLayout()
        Me.Char2BtnSizeField.ResumeLayout(False)
        Me.Char2BtnPosField.ResumeLayout(False)
        Me.Char2BtnPosField.PerformLayout()
        CType(Me.Char2BtnTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char2BtnLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Char1Field.ResumeLayout(False)
        Me.Char1Field.PerformLayout()
        Me.Char1BtnSizeField.ResumeLayout(False)
        Me.Char1BtnSizeField.PerformLayout()
        CType(Me.CS_BtnHeightTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_BtnWidthTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Char1BtnPosField.ResumeLayout(False)
        Me.Char1BtnPosField.PerformLayout()
        CType(Me.Char1BtnTopTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Char1BtnLeftTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainFormPage.ResumeLayout(False)
        Me.MainFormTab.ResumeLayout(False)
        Me.MF_CommonDesignPage.ResumeLayout(False)
        Me.MC_SplitContainer.Panel1.ResumeLayout(False)
        Me.MC_SplitContainer.Panel2.ResumeLayout(False)
        Me.MC_SplitContainer.ResumeLayout(False)
        Me.MC_ImageField.ResumeLayout(False)
        Me.MC_ImgFieldPanel.ResumeLayout(False)
        Me.MC_ImagePanel.ResumeLayout(False)
        CType(Me.MC_CLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_TempPaperPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_TempScissorsPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_TempRockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_FramePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_ComChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PaperPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_ScissorsPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_RockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_CLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_PLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC_MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC_PropertyField.ResumeLayout(False)
        Me.MC_PropertyPanel.ResumeLayout(False)
        Me.LifeSettingField.ResumeLayout(False)
        Me.LifeSettingField.PerformLayout()
        Me.LifeFontField.ResumeLayout(False)
        Me.LifeFontStyle.ResumeLayout(False)
        Me.LifeImgSizeField.ResumeLayout(False)
        Me.LifeImgSizeField.PerformLayout()
        CType(Me.LifeImgSizeControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StandImgSizeField.ResumeLayout(False)
        Me.StandImgSizeField.PerformLayout()
        CType(Me.StandImgHeightTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StandImgWidthTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC_SEField.ResumeLayout(False)
        Me.MC_SEField.PerformLayout()
        Me.JankenImgField.ResumeLayout(False)
        Me.JankenImgField.PerformLayout()
        Me.MC_OptionField.ResumeLayout(False)
        Me.MC_OptionField.PerformLayout()
        Me.MC_MsgWindowField.ResumeLayout(False)
        Me.MC_MsgWindowField.PerformLayout()
        Me.MC_RectColorField.ResumeLayout(False)
        Me.MC_FontField.ResumeLayout(False)
        Me.MC_FontField.PerformLayout()
        Me.MC_ShadowColorField.ResumeLayout(False)
        Me.MC_FontStyleField.ResumeLayout(False)
        Me.MC_FontColorField.ResumeLayout(False)
        Me.MC_MsgWndBGColorField.ResumeLayout(False)
        Me.MC_MsgWndBGColorField.PerformLayout()
        Me.MF_Char1Page.ResumeLayout(False)
        Me.MC1_SplitContainer.Panel1.ResumeLayout(False)
        Me.MC1_SplitContainer.Panel2.ResumeLayout(False)
        Me.MC1_SplitContainer.ResumeLayout(False)
        Me.MC1_ImageField.ResumeLayout(False)
        Me.MC1_ImgFieldPanel.ResumeLayout(False)
        Me.MC1_ImagePanel.ResumeLayout(False)
        CType(Me.MC1_CLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempCLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempCLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempCLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempCLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempCLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempCLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempPLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempPLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempPLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempPLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempPLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempPLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_TempMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_ComChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PaperPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_ScissorsPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_RockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_CLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_PLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC1_MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC1_PropertyField.ResumeLayout(False)
        Me.MC1_PropertyPanel.ResumeLayout(False)
        Me.MC1_DrawImgField.ResumeLayout(False)
        Me.MC1_DrawImgField.PerformLayout()
        Me.MC1_PrevField.ResumeLayout(False)
        Me.MC1_CWImgField.ResumeLayout(False)
        Me.MC1_CWImgField.PerformLayout()
        Me.MC1_MoreEventImgField.ResumeLayout(False)
        Me.MC1_MoreNoField.ResumeLayout(False)
        Me.MC1_MoreNoField.PerformLayout()
        Me.MC1_MoreYesField.ResumeLayout(False)
        Me.MC1_MoreYesField.PerformLayout()
        Me.MC1_MoreQuestionField.ResumeLayout(False)
        Me.MC1_MoreQuestionField.PerformLayout()
        Me.MC1_PWImgField.ResumeLayout(False)
        Me.MC1_PWImgField.PerformLayout()
        Me.MC1_BGMField.ResumeLayout(False)
        Me.MC1_BGMField.PerformLayout()
        Me.MC1_EventSettingField.ResumeLayout(False)
        Me.MC1_EventSettingField.PerformLayout()
        Me.MC1_EventField.ResumeLayout(False)
        Me.MC1_LoseEventField.ResumeLayout(False)
        Me.MC1_LoseEventField.PerformLayout()
        Me.MC1_WinEventField.ResumeLayout(False)
        Me.MC1_WinEventField.PerformLayout()
        Me.MC1_MoreEventField.ResumeLayout(False)
        Me.MC1_MoreEventField.PerformLayout()
        Me.MC1_TurnsImgField.ResumeLayout(False)
        Me.MC1_TurnsImgField.PerformLayout()
        Me.MC1_COMSettingField.ResumeLayout(False)
        Me.MC1_COMSettingField.PerformLayout()
        Me.MC1_WaitTimeField.ResumeLayout(False)
        Me.MC1_WaitTimeField.PerformLayout()
        CType(Me.MC1_WaitTimeTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC1_PlayerSettingField.ResumeLayout(False)
        Me.MC1_PlayerSettingField.PerformLayout()
        Me.MC1_BasicSettingField.ResumeLayout(False)
        Me.MC1_BasicSettingField.PerformLayout()
        Me.MC1_DefaultGraphicsField.ResumeLayout(False)
        Me.MC1_DefaultGraphicsField.PerformLayout()
        Me.MF_Char2Page.ResumeLayout(False)
        Me.MC2_SplitContainer.Panel1.ResumeLayout(False)
        Me.MC2_SplitContainer.Panel2.ResumeLayout(False)
        Me.MC2_SplitContainer.ResumeLayout(False)
        Me.MC2_ImageField.ResumeLayout(False)
        Me.MC2_ImgFieldPanel.ResumeLayout(False)
        Me.MC2_ImagePanel.ResumeLayout(False)
        CType(Me.MC2_CLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempCLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempCLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempCLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempCLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempCLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempCLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempPLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempPLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempPLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempPLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempPLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempPLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_TempMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_ComChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PaperPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_ScissorsPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_RockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_CLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_PLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC2_MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC2_PropertyField.ResumeLayout(False)
        Me.MC2_PropertyPanel.ResumeLayout(False)
        Me.MC2_DrawImgField.ResumeLayout(False)
        Me.MC2_DrawImgField.PerformLayout()
        Me.MC2_CWImgField.ResumeLayout(False)
        Me.MC2_CWImgField.PerformLayout()
        Me.MC2_PWImgField.ResumeLayout(False)
        Me.MC2_PWImgField.PerformLayout()
        Me.MC2_PrevField.ResumeLayout(False)
        Me.MC2_MoreEventImgField.ResumeLayout(False)
        Me.MC2_MoreNoField.ResumeLayout(False)
        Me.MC2_MoreNoField.PerformLayout()
        Me.MC2_MoreYesField.ResumeLayout(False)
        Me.MC2_MoreYesField.PerformLayout()
        Me.MC2_MoreQuestionField.ResumeLayout(False)
        Me.MC2_MoreQuestionField.PerformLayout()
        Me.MC2_BGMField.ResumeLayout(False)
        Me.MC2_BGMField.PerformLayout()
        Me.MC2_EventSettingField.ResumeLayout(False)
        Me.MC2_EventSettingField.PerformLayout()
        Me.MC2_EventField.ResumeLayout(False)
        Me.MC2_LoseEventField.ResumeLayout(False)
        Me.MC2_LoseEventField.PerformLayout()
        Me.MC2_WinEventField.ResumeLayout(False)
        Me.MC2_WinEventField.PerformLayout()
        Me.MC2_MoreEventField.ResumeLayout(False)
        Me.MC2_MoreEventField.PerformLayout()
        Me.MC2_TurnsImgField.ResumeLayout(False)
        Me.MC2_TurnsImgField.PerformLayout()
        Me.MC2_COMSettingField.ResumeLayout(False)
        Me.MC2_COMSettingField.PerformLayout()
        Me.MC2_WaitTimeField.ResumeLayout(False)
        Me.MC2_WaitTimeField.PerformLayout()
        CType(Me.MC2_WaitTimeTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC2_PlayerSettingField.ResumeLayout(False)
        Me.MC2_PlayerSettingField.PerformLayout()
        Me.MC2_BasicSettingField.ResumeLayout(False)
        Me.MC2_BasicSettingField.PerformLayout()
        Me.MC2_DefaultGraphicsField.ResumeLayout(False)
        Me.MC2_DefaultGraphicsField.PerformLayout()
        Me.MF_Char3Page.ResumeLayout(False)
        Me.MC3_SplitContainer.Panel1.ResumeLayout(False)
        Me.MC3_SplitContainer.Panel2.ResumeLayout(False)
        Me.MC3_SplitContainer.ResumeLayout(False)
        Me.MC3_ImageField.ResumeLayout(False)
        Me.MC3_ImgFieldPanel.ResumeLayout(False)
        Me.MC3_ImagePanel.ResumeLayout(False)
        CType(Me.MC3_CLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempCLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempCLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempCLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempCLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempCLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempCLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempPLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempPLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempPLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempPLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempPLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempPLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_TempMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_ComChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PaperPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_ScissorsPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_RockPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_CLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_PLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MC3_MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MC3_PropertyField.ResumeLayout(False)
        Me.MC3_PropertyPanel.ResumeLayout(False)
        Me.MC3_DrawImgField.ResumeLayout(False)
        Me.MC3_DrawImgField.PerformLayout()
        Me.MC3_CWImgField.ResumeLayout(False)
        Me.MC3_CWImgField.PerformLayout()
        Me.MC3_PWImgField.ResumeLayout(False)
        Me.MC3_PWImgField.PerformLayout()
        Me.MC3_PrevField.ResumeLayout(False)
        Me.MC3_MoreEventImgField.ResumeLayout(False)
        Me.MC3_MoreNoField.ResumeLayout(False)
        Me.MC3_MoreNoField.PerformLayout()
        Me.MC3_MoreYesField.ResumeLayout(False)
        Me.MC3_MoreYesField.PerformLayout()
        Me.MC3_MoreQuestionField.ResumeLayout(False)
        Me.MC3_MoreQuestionField.PerformLayout()
        Me.MC3_BGMField.ResumeLayout(False)
        Me.MC3_BGMField.PerformLayout()
        Me.MC3_EventSettingField.ResumeLayout(False)
        Me.MC3_EventSettingField.PerformLayout()
        Me.MC3_EventField.ResumeLayout(False)
        Me.MC3_LoseEventField.ResumeLayout(False)
        Me.MC3_LoseEventField.PerformLayout()
        Me.MC3_WinEventField.ResumeLayout(False)
        Me.MC3_WinEventField.PerformLayout()
        Me.MC3_MoreEventField.ResumeLayout(False)
        Me.MC3_MoreEventField.PerformLayout()
        Me.MC3_TurnsImgField.ResumeLayout(False)
        Me.MC3_TurnsImgField.PerformLayout()
        Me.MC3_COMSettingField.ResumeLayout(False)
        Me.MC3_COMSettingField.PerformLayout()
        Me.MC3_WaitTimeField.ResumeLayout(False)
        Me.MC3_WaitTimeField.PerformLayout()
    End Sub

End Class
