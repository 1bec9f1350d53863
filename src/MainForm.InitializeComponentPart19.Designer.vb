Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.VC3_TurnsVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_TurnsVoice1SetBtn.TabIndex = 1
        Me.VC3_TurnsVoice1SetBtn.Tag = "2"
        Me.VC3_TurnsVoice1SetBtn.Text = "設定..."
        Me.VC3_TurnsVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'VC3_TurnsVoice1Txt
        '
        Me.VC3_TurnsVoice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_TurnsVoice1Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_TurnsVoice1Txt.Name = "VC3_TurnsVoice1Txt"
        Me.VC3_TurnsVoice1Txt.ReadOnly = True
        Me.VC3_TurnsVoice1Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_TurnsVoice1Txt.TabIndex = 0
        Me.VC3_TurnsVoice1Txt.Tag = "2"
        '
        'VC3_JankenField
        '
        Me.VC3_JankenField.Controls.Add(Me.VC3_JankenVoice3Field)
        Me.VC3_JankenField.Controls.Add(Me.VC3_JankenVoice2Field)
        Me.VC3_JankenField.Controls.Add(Me.VC3_JankenVoice1Field)
        Me.VC3_JankenField.Location = New System.Drawing.Point(6, 63)
        Me.VC3_JankenField.Name = "VC3_JankenField"
        Me.VC3_JankenField.Size = New System.Drawing.Size(384, 208)
        Me.VC3_JankenField.TabIndex = 1
        Me.VC3_JankenField.TabStop = False
        Me.VC3_JankenField.Text = "ジャンケン"
        '
        'VC3_JankenVoice3Field
        '
        Me.VC3_JankenVoice3Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_JankenVoice3Field.Controls.Add(Me.VC3_JankenVoice3SetBtn)
        Me.VC3_JankenVoice3Field.Controls.Add(Me.VC3_JankenVoice3Txt)
        Me.VC3_JankenVoice3Field.Location = New System.Drawing.Point(194, 155)
        Me.VC3_JankenVoice3Field.Name = "VC3_JankenVoice3Field"
        Me.VC3_JankenVoice3Field.Size = New System.Drawing.Size(183, 46)
        Me.VC3_JankenVoice3Field.TabIndex = 2
        Me.VC3_JankenVoice3Field.TabStop = False
        Me.VC3_JankenVoice3Field.Text = "ジャンケン掛け声2"
        '
        'VC3_JankenVoice3SetBtn
        '
        Me.VC3_JankenVoice3SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_JankenVoice3SetBtn.Name = "VC3_JankenVoice3SetBtn"
        Me.VC3_JankenVoice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_JankenVoice3SetBtn.TabIndex = 1
        Me.VC3_JankenVoice3SetBtn.Tag = "2"
        Me.VC3_JankenVoice3SetBtn.Text = "設定..."
        Me.VC3_JankenVoice3SetBtn.UseVisualStyleBackColor = True
        '
        'VC3_JankenVoice3Txt
        '
        Me.VC3_JankenVoice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_JankenVoice3Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_JankenVoice3Txt.Name = "VC3_JankenVoice3Txt"
        Me.VC3_JankenVoice3Txt.ReadOnly = True
        Me.VC3_JankenVoice3Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_JankenVoice3Txt.TabIndex = 0
        Me.VC3_JankenVoice3Txt.Tag = "2"
        '
        'VC3_JankenVoice2Field
        '
        Me.VC3_JankenVoice2Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VC3_JankenVoice2Field.Controls.Add(Me.VC3_JankenVoice2SetBtn)
        Me.VC3_JankenVoice2Field.Controls.Add(Me.VC3_JankenVoice2Txt)
        Me.VC3_JankenVoice2Field.Location = New System.Drawing.Point(6, 155)
        Me.VC3_JankenVoice2Field.Name = "VC3_JankenVoice2Field"
        Me.VC3_JankenVoice2Field.Size = New System.Drawing.Size(182, 46)
        Me.VC3_JankenVoice2Field.TabIndex = 1
        Me.VC3_JankenVoice2Field.TabStop = False
        Me.VC3_JankenVoice2Field.Text = "ジャンケン掛け声1（二回戦～）"
        '
        'VC3_JankenVoice2SetBtn
        '
        Me.VC3_JankenVoice2SetBtn.Location = New System.Drawing.Point(126, 16)
        Me.VC3_JankenVoice2SetBtn.Name = "VC3_JankenVoice2SetBtn"
        Me.VC3_JankenVoice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_JankenVoice2SetBtn.TabIndex = 1
        Me.VC3_JankenVoice2SetBtn.Tag = "2"
        Me.VC3_JankenVoice2SetBtn.Text = "設定..."
        Me.VC3_JankenVoice2SetBtn.UseVisualStyleBackColor = True
        '
        'VC3_JankenVoice2Txt
        '
        Me.VC3_JankenVoice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_JankenVoice2Txt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_JankenVoice2Txt.Name = "VC3_JankenVoice2Txt"
        Me.VC3_JankenVoice2Txt.ReadOnly = True
        Me.VC3_JankenVoice2Txt.Size = New System.Drawing.Size(109, 19)
        Me.VC3_JankenVoice2Txt.TabIndex = 0
        Me.VC3_JankenVoice2Txt.Tag = "2"
        '
        'VC3_JankenVoice1Field
        '
        Me.VC3_JankenVoice1Field.Controls.Add(Me.VC3_JankenVoice1SubList)
        Me.VC3_JankenVoice1Field.Controls.Add(Me.VC3_JankenVoice1SetBtn)
        Me.VC3_JankenVoice1Field.Controls.Add(Me.VC3_JankenVoice1List)
        Me.VC3_JankenVoice1Field.Location = New System.Drawing.Point(6, 18)
        Me.VC3_JankenVoice1Field.Name = "VC3_JankenVoice1Field"
        Me.VC3_JankenVoice1Field.Size = New System.Drawing.Size(371, 129)
        Me.VC3_JankenVoice1Field.TabIndex = 0
        Me.VC3_JankenVoice1Field.TabStop = False
        Me.VC3_JankenVoice1Field.Text = "ゲーム開始直後メッセージ＆ジャンケン掛け声1（一回戦）"
        '
        'VC3_JankenVoice1SubList
        '
        Me.VC3_JankenVoice1SubList.FormattingEnabled = True
        Me.VC3_JankenVoice1SubList.ItemHeight = 12
        Me.VC3_JankenVoice1SubList.Location = New System.Drawing.Point(11, 18)
        Me.VC3_JankenVoice1SubList.Name = "VC3_JankenVoice1SubList"
        Me.VC3_JankenVoice1SubList.Size = New System.Drawing.Size(110, 100)
        Me.VC3_JankenVoice1SubList.TabIndex = 0
        Me.VC3_JankenVoice1SubList.Tag = "2"
        Me.VC3_JankenVoice1SubList.Visible = False
        '
        'VC3_JankenVoice1SetBtn
        '
        Me.VC3_JankenVoice1SetBtn.Location = New System.Drawing.Point(242, 18)
        Me.VC3_JankenVoice1SetBtn.Name = "VC3_JankenVoice1SetBtn"
        Me.VC3_JankenVoice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_JankenVoice1SetBtn.TabIndex = 2
        Me.VC3_JankenVoice1SetBtn.Tag = "2"
        Me.VC3_JankenVoice1SetBtn.Text = "設定..."
        Me.VC3_JankenVoice1SetBtn.UseVisualStyleBackColor = True
        '
        'VC3_JankenVoice1List
        '
        Me.VC3_JankenVoice1List.FormattingEnabled = True
        Me.VC3_JankenVoice1List.HorizontalScrollbar = True
        Me.VC3_JankenVoice1List.ItemHeight = 12
        Me.VC3_JankenVoice1List.Location = New System.Drawing.Point(11, 18)
        Me.VC3_JankenVoice1List.Name = "VC3_JankenVoice1List"
        Me.VC3_JankenVoice1List.Size = New System.Drawing.Size(225, 100)
        Me.VC3_JankenVoice1List.TabIndex = 1
        Me.VC3_JankenVoice1List.Tag = "2"
        '
        'VC3_StartingVoiceField
        '
        Me.VC3_StartingVoiceField.Controls.Add(Me.VC3_StartingVoiceSetBtn)
        Me.VC3_StartingVoiceField.Controls.Add(Me.VC3_StartingVoiceTxt)
        Me.VC3_StartingVoiceField.Location = New System.Drawing.Point(6, 6)
        Me.VC3_StartingVoiceField.Name = "VC3_StartingVoiceField"
        Me.VC3_StartingVoiceField.Size = New System.Drawing.Size(384, 49)
        Me.VC3_StartingVoiceField.TabIndex = 0
        Me.VC3_StartingVoiceField.TabStop = False
        Me.VC3_StartingVoiceField.Text = "ゲーム開始"
        '
        'VC3_StartingVoiceSetBtn
        '
        Me.VC3_StartingVoiceSetBtn.Location = New System.Drawing.Point(320, 16)
        Me.VC3_StartingVoiceSetBtn.Name = "VC3_StartingVoiceSetBtn"
        Me.VC3_StartingVoiceSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.VC3_StartingVoiceSetBtn.TabIndex = 1
        Me.VC3_StartingVoiceSetBtn.Tag = "2"
        Me.VC3_StartingVoiceSetBtn.Text = "設定..."
        Me.VC3_StartingVoiceSetBtn.UseVisualStyleBackColor = True
        '
        'VC3_StartingVoiceTxt
        '
        Me.VC3_StartingVoiceTxt.BackColor = System.Drawing.SystemColors.Window
        Me.VC3_StartingVoiceTxt.Location = New System.Drawing.Point(11, 18)
        Me.VC3_StartingVoiceTxt.Name = "VC3_StartingVoiceTxt"
        Me.VC3_StartingVoiceTxt.ReadOnly = True
        Me.VC3_StartingVoiceTxt.Size = New System.Drawing.Size(303, 19)
        Me.VC3_StartingVoiceTxt.TabIndex = 0
        Me.VC3_StartingVoiceTxt.Tag = "2"
        '
        'EventEditPage
        '
        Me.EventEditPage.Controls.Add(Me.EventEditTab)
        Me.EventEditPage.Location = New System.Drawing.Point(4, 22)
        Me.EventEditPage.Name = "EventEditPage"
        Me.EventEditPage.Size = New System.Drawing.Size(796, 536)
        Me.EventEditPage.TabIndex = 4
        Me.EventEditPage.Text = "イベント作成"
        Me.EventEditPage.UseVisualStyleBackColor = True
        '
        'EventEditTab
        '
        Me.EventEditTab.Controls.Add(Me.EE_Char1Page)
        Me.EventEditTab.Controls.Add(Me.EE_Char2Page)
        Me.EventEditTab.Controls.Add(Me.EE_Char3Page)
        Me.EventEditTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EventEditTab.Location = New System.Drawing.Point(0, 0)
        Me.EventEditTab.Name = "EventEditTab"
        Me.EventEditTab.SelectedIndex = 0
        Me.EventEditTab.Size = New System.Drawing.Size(796, 536)
        Me.EventEditTab.TabIndex = 0
        '
        'EE_Char1Page
        '
        Me.EE_Char1Page.Controls.Add(Me.EC1_LabelField)
        Me.EE_Char1Page.Controls.Add(Me.EC1_ScriptField)
        Me.EE_Char1Page.Controls.Add(Me.EC1_EventField)
        Me.EE_Char1Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char1Page.Name = "EE_Char1Page"
        Me.EE_Char1Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char1Page.TabIndex = 2
        Me.EE_Char1Page.Text = "キャラクター1"
        Me.EE_Char1Page.UseVisualStyleBackColor = True
        '
        'EC1_LabelField
        '
        Me.EC1_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC1_LabelField.Controls.Add(Me.EC1_LabelDelBtn)
        Me.EC1_LabelField.Controls.Add(Me.EC1_LabelAddBtn)
        Me.EC1_LabelField.Controls.Add(Me.EC1_LabelList)
        Me.EC1_LabelField.Location = New System.Drawing.Point(3, 208)
        Me.EC1_LabelField.Name = "EC1_LabelField"
        Me.EC1_LabelField.Size = New System.Drawing.Size(135, 298)
        Me.EC1_LabelField.TabIndex = 1
        Me.EC1_LabelField.TabStop = False
        Me.EC1_LabelField.Text = "ラベル名"
        '
        'EC1_LabelDelBtn
        '
        Me.EC1_LabelDelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC1_LabelDelBtn.Location = New System.Drawing.Point(74, 262)
        Me.EC1_LabelDelBtn.Name = "EC1_LabelDelBtn"
        Me.EC1_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_LabelDelBtn.TabIndex = 3
        Me.EC1_LabelDelBtn.Tag = "0"
        Me.EC1_LabelDelBtn.Text = "削除"
        Me.EC1_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC1_LabelAddBtn
        '
        Me.EC1_LabelAddBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC1_LabelAddBtn.Location = New System.Drawing.Point(15, 262)
        Me.EC1_LabelAddBtn.Name = "EC1_LabelAddBtn"
        Me.EC1_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_LabelAddBtn.TabIndex = 2
        Me.EC1_LabelAddBtn.Tag = "0"
        Me.EC1_LabelAddBtn.Text = "追加"
        Me.EC1_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC1_LabelList
        '
        Me.EC1_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC1_LabelList.FormattingEnabled = True
        Me.EC1_LabelList.ItemHeight = 12
        Me.EC1_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC1_LabelList.Name = "EC1_LabelList"
        Me.EC1_LabelList.Size = New System.Drawing.Size(104, 232)
        Me.EC1_LabelList.TabIndex = 0
        Me.EC1_LabelList.Tag = "0"
        '
        'EC1_ScriptField
        '
        Me.EC1_ScriptField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC1_ScriptField.Controls.Add(Me.EC1_ScriptSubList)
        Me.EC1_ScriptField.Controls.Add(Me.EC1_PrevBtn)
        Me.EC1_ScriptField.Controls.Add(Me.EC1_ScriptEditField)
        Me.EC1_ScriptField.Controls.Add(Me.EC1_ScriptAddField)
        Me.EC1_ScriptField.Controls.Add(Me.EC1_ScriptList)
        Me.EC1_ScriptField.Location = New System.Drawing.Point(144, 3)
        Me.EC1_ScriptField.Name = "EC1_ScriptField"
        Me.EC1_ScriptField.Size = New System.Drawing.Size(639, 504)
        Me.EC1_ScriptField.TabIndex = 2
        Me.EC1_ScriptField.TabStop = False
        Me.EC1_ScriptField.Text = "スクリプト"
        '
        'EC1_ScriptSubList
        '
        Me.EC1_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC1_ScriptSubList.FormattingEnabled = True
        Me.EC1_ScriptSubList.ItemHeight = 12
        Me.EC1_ScriptSubList.Location = New System.Drawing.Point(215, 18)
        Me.EC1_ScriptSubList.Name = "EC1_ScriptSubList"
        Me.EC1_ScriptSubList.Size = New System.Drawing.Size(200, 472)
        Me.EC1_ScriptSubList.TabIndex = 1
        Me.EC1_ScriptSubList.Tag = "0"
        Me.EC1_ScriptSubList.Visible = False
        '
        'EC1_PrevBtn
        '
        Me.EC1_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC1_PrevBtn.Location = New System.Drawing.Point(489, 192)
        Me.EC1_PrevBtn.Name = "EC1_PrevBtn"
        Me.EC1_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC1_PrevBtn.TabIndex = 4
        Me.EC1_PrevBtn.Tag = "0"
        Me.EC1_PrevBtn.Text = "プレビュー"
        Me.EC1_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptEditField
        '
        Me.EC1_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC1_ScriptEditField.Controls.Add(Me.EC1_ScriptAllDelBtn)
        Me.EC1_ScriptEditField.Controls.Add(Me.EC1_ScriptMoveField)
        Me.EC1_ScriptEditField.Controls.Add(Me.EC1_ScriptEditBtn)
        Me.EC1_ScriptEditField.Controls.Add(Me.EC1_ScriptDelBtn)
        Me.EC1_ScriptEditField.Location = New System.Drawing.Point(431, 71)
        Me.EC1_ScriptEditField.Name = "EC1_ScriptEditField"
        Me.EC1_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC1_ScriptEditField.TabIndex = 3
        Me.EC1_ScriptEditField.TabStop = False
        Me.EC1_ScriptEditField.Text = "スクリプト編集"
        '
        'EC1_ScriptAllDelBtn
        '
        Me.EC1_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC1_ScriptAllDelBtn.Name = "EC1_ScriptAllDelBtn"
        Me.EC1_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC1_ScriptAllDelBtn.TabIndex = 3
        Me.EC1_ScriptAllDelBtn.Tag = "0"
        Me.EC1_ScriptAllDelBtn.Text = "一括削除"
        Me.EC1_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptMoveField
        '
        Me.EC1_ScriptMoveField.Controls.Add(Me.EC1_ScriptDownBtn)
        Me.EC1_ScriptMoveField.Controls.Add(Me.EC1_ScriptUpBtn)
        Me.EC1_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC1_ScriptMoveField.Name = "EC1_ScriptMoveField"
        Me.EC1_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC1_ScriptMoveField.TabIndex = 2
        Me.EC1_ScriptMoveField.TabStop = False
        Me.EC1_ScriptMoveField.Text = "移動"
        '
        'EC1_ScriptDownBtn
        '
        Me.EC1_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC1_ScriptDownBtn.Name = "EC1_ScriptDownBtn"
        Me.EC1_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_ScriptDownBtn.TabIndex = 1
        Me.EC1_ScriptDownBtn.Tag = "0"
        Me.EC1_ScriptDownBtn.Text = "▼"
        Me.EC1_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptUpBtn
        '
        Me.EC1_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC1_ScriptUpBtn.Name = "EC1_ScriptUpBtn"
        Me.EC1_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_ScriptUpBtn.TabIndex = 0
        Me.EC1_ScriptUpBtn.Tag = "0"
        Me.EC1_ScriptUpBtn.Text = "▲"
        Me.EC1_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptEditBtn
        '
        Me.EC1_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC1_ScriptEditBtn.Name = "EC1_ScriptEditBtn"
        Me.EC1_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_ScriptEditBtn.TabIndex = 0
        Me.EC1_ScriptEditBtn.Tag = "0"
        Me.EC1_ScriptEditBtn.Text = "編集"
        Me.EC1_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptDelBtn
        '
        Me.EC1_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC1_ScriptDelBtn.Name = "EC1_ScriptDelBtn"
        Me.EC1_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_ScriptDelBtn.TabIndex = 1
        Me.EC1_ScriptDelBtn.Tag = "0"
        Me.EC1_ScriptDelBtn.Text = "削除"
        Me.EC1_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptAddField
        '
        Me.EC1_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC1_ScriptAddField.Controls.Add(Me.EC1_ScriptAddBtn)
        Me.EC1_ScriptAddField.Controls.Add(Me.EC1_ScriptAddCmb)
        Me.EC1_ScriptAddField.Location = New System.Drawing.Point(431, 18)
        Me.EC1_ScriptAddField.Name = "EC1_ScriptAddField"
        Me.EC1_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC1_ScriptAddField.TabIndex = 2
        Me.EC1_ScriptAddField.TabStop = False
        Me.EC1_ScriptAddField.Text = "スクリプト追加"
        '
        'EC1_ScriptAddBtn
        '
        Me.EC1_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC1_ScriptAddBtn.Name = "EC1_ScriptAddBtn"
        Me.EC1_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_ScriptAddBtn.TabIndex = 1
        Me.EC1_ScriptAddBtn.Tag = "0"
        Me.EC1_ScriptAddBtn.Text = "追加"
        Me.EC1_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptAddCmb
        '
        Me.EC1_ScriptAddCmb.FormattingEnabled = True
        Me.EC1_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "COMフェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "プレイヤー勝ちグラフィック", "プレイヤー負けグラフィック", "引き分けグラフィック", "プレイヤー勝ちメッセージ", "プレイヤー負けメッセージ", "引き分けメッセージ"})
        Me.EC1_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC1_ScriptAddCmb.Name = "EC1_ScriptAddCmb"
        Me.EC1_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC1_ScriptAddCmb.TabIndex = 0
        Me.EC1_ScriptAddCmb.Tag = "0"
        '
        'EC1_ScriptList
        '
        Me.EC1_ScriptList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC1_ScriptList.FormattingEnabled = True
        Me.EC1_ScriptList.HorizontalScrollbar = True
        Me.EC1_ScriptList.ItemHeight = 12
        Me.EC1_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC1_ScriptList.Name = "EC1_ScriptList"
        Me.EC1_ScriptList.Size = New System.Drawing.Size(400, 472)
        Me.EC1_ScriptList.TabIndex = 0
        Me.EC1_ScriptList.Tag = "0"
        '
        'EC1_EventField
        '
        Me.EC1_EventField.Controls.Add(Me.EC1_RouteSetBtn)
        Me.EC1_EventField.Controls.Add(Me.EC1_EventList)
        Me.EC1_EventField.Location = New System.Drawing.Point(3, 3)
        Me.EC1_EventField.Name = "EC1_EventField"
        Me.EC1_EventField.Size = New System.Drawing.Size(135, 199)
        Me.EC1_EventField.TabIndex = 0
        Me.EC1_EventField.TabStop = False
        Me.EC1_EventField.Text = "イベント名"
        '
        'EC1_RouteSetBtn
        '
        Me.EC1_RouteSetBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC1_RouteSetBtn.Location = New System.Drawing.Point(30, 164)
        Me.EC1_RouteSetBtn.Name = "EC1_RouteSetBtn"
        Me.EC1_RouteSetBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC1_RouteSetBtn.TabIndex = 3
        Me.EC1_RouteSetBtn.Tag = "0"
        Me.EC1_RouteSetBtn.Text = "ルート設定"
        Me.EC1_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC1_EventList
        '
        Me.EC1_EventList.FormattingEnabled = True
        Me.EC1_EventList.ItemHeight = 12
        Me.EC1_EventList.Items.AddRange(New Object() {"オープニング", "イベント1", "イベント2", "イベント3", "イベント4", "イベント5", "サブエンディング", "エンディング", "イベント6", "イベント7", "イベント8", "イベント9", "イベント10", "ゲームオーバー"})
        Me.EC1_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC1_EventList.Name = "EC1_EventList"
        Me.EC1_EventList.Size = New System.Drawing.Size(104, 136)
        Me.EC1_EventList.TabIndex = 0
        Me.EC1_EventList.Tag = "0"
        '
        'EE_Char2Page
        '
        Me.EE_Char2Page.Controls.Add(Me.EC2_LabelField)
        Me.EE_Char2Page.Controls.Add(Me.EC2_ScriptField)
        Me.EE_Char2Page.Controls.Add(Me.EC2_EventField)
        Me.EE_Char2Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char2Page.Name = "EE_Char2Page"
        Me.EE_Char2Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char2Page.TabIndex = 3
        Me.EE_Char2Page.Text = "キャラクター2"
        Me.EE_Char2Page.UseVisualStyleBackColor = True
        '
        'EC2_LabelField
        '
        Me.EC2_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelDelBtn)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelAddBtn)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelList)
        Me.EC2_LabelField.Location = New System.Drawing.Point(3, 208)
        Me.EC2_LabelField.Name = "EC2_LabelField"
        Me.EC2_LabelField.Size = New System.Drawing.Size(135, 298)
        Me.EC2_LabelField.TabIndex = 1
        Me.EC2_LabelField.TabStop = False
        Me.EC2_LabelField.Text = "ラベル名"
        '
        'EC2_LabelDelBtn
        '
        Me.EC2_LabelDelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_LabelDelBtn.Location = New System.Drawing.Point(74, 262)
        Me.EC2_LabelDelBtn.Name = "EC2_LabelDelBtn"
        Me.EC2_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelDelBtn.TabIndex = 3
        Me.EC2_LabelDelBtn.Tag = "1"
        Me.EC2_LabelDelBtn.Text = "削除"
        Me.EC2_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelAddBtn
        '
        Me.EC2_LabelAddBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_LabelAddBtn.Location = New System.Drawing.Point(15, 262)
        Me.EC2_LabelAddBtn.Name = "EC2_LabelAddBtn"
        Me.EC2_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelAddBtn.TabIndex = 2
        Me.EC2_LabelAddBtn.Tag = "1"
        Me.EC2_LabelAddBtn.Text = "追加"
        Me.EC2_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelList
        '
        Me.EC2_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_LabelList.FormattingEnabled = True
        Me.EC2_LabelList.ItemHeight = 12
        Me.EC2_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC2_LabelList.Name = "EC2_LabelList"
        Me.EC2_LabelList.Size = New System.Drawing.Size(104, 232)
        Me.EC2_LabelList.TabIndex = 0
        Me.EC2_LabelList.Tag = "1"
        '
        'EC2_ScriptField
        '
        Me.EC2_ScriptField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptSubList)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_PrevBtn)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptEditField)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptAddField)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptList)
        Me.EC2_ScriptField.Location = New System.Drawing.Point(144, 3)
        Me.EC2_ScriptField.Name = "EC2_ScriptField"
        Me.EC2_ScriptField.Size = New System.Drawing.Size(639, 504)
        Me.EC2_ScriptField.TabIndex = 2
        Me.EC2_ScriptField.TabStop = False
        Me.EC2_ScriptField.Text = "スクリプト"
        '
        'EC2_ScriptSubList
        '
        Me.EC2_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptSubList.FormattingEnabled = True
        Me.EC2_ScriptSubList.ItemHeight = 12
        Me.EC2_ScriptSubList.Location = New System.Drawing.Point(215, 18)
        Me.EC2_ScriptSubList.Name = "EC2_ScriptSubList"
        Me.EC2_ScriptSubList.Size = New System.Drawing.Size(200, 472)
        Me.EC2_ScriptSubList.TabIndex = 1
        Me.EC2_ScriptSubList.Tag = "1"
        Me.EC2_ScriptSubList.Visible = False
        '
        'EC2_PrevBtn
        '
        Me.EC2_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_PrevBtn.Location = New System.Drawing.Point(489, 192)
        Me.EC2_PrevBtn.Name = "EC2_PrevBtn"
        Me.EC2_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC2_PrevBtn.TabIndex = 4
        Me.EC2_PrevBtn.Tag = "1"
        Me.EC2_PrevBtn.Text = "プレビュー"
        Me.EC2_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptEditField
        '
        Me.EC2_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptAllDelBtn)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptMoveField)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptEditBtn)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptDelBtn)
        Me.EC2_ScriptEditField.Location = New System.Drawing.Point(431, 71)
        Me.EC2_ScriptEditField.Name = "EC2_ScriptEditField"
        Me.EC2_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC2_ScriptEditField.TabIndex = 3
        Me.EC2_ScriptEditField.TabStop = False
        Me.EC2_ScriptEditField.Text = "スクリプト編集"
        '
        'EC2_ScriptAllDelBtn
        '
        Me.EC2_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC2_ScriptAllDelBtn.Name = "EC2_ScriptAllDelBtn"
        Me.EC2_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC2_ScriptAllDelBtn.TabIndex = 3
        Me.EC2_ScriptAllDelBtn.Tag = "1"
        Me.EC2_ScriptAllDelBtn.Text = "一括削除"
        Me.EC2_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptMoveField
        '
        Me.EC2_ScriptMoveField.Controls.Add(Me.EC2_ScriptDownBtn)
        Me.EC2_ScriptMoveField.Controls.Add(Me.EC2_ScriptUpBtn)
        Me.EC2_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC2_ScriptMoveField.Name = "EC2_ScriptMoveField"
        Me.EC2_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC2_ScriptMoveField.TabIndex = 2
        Me.EC2_ScriptMoveField.TabStop = False
        Me.EC2_ScriptMoveField.Text = "移動"
        '
        'EC2_ScriptDownBtn
        '
        Me.EC2_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC2_ScriptDownBtn.Name = "EC2_ScriptDownBtn"
        Me.EC2_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptDownBtn.TabIndex = 1
        Me.EC2_ScriptDownBtn.Tag = "1"
        Me.EC2_ScriptDownBtn.Text = "▼"
        Me.EC2_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptUpBtn
        '
        Me.EC2_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC2_ScriptUpBtn.Name = "EC2_ScriptUpBtn"
        Me.EC2_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptUpBtn.TabIndex = 0
        Me.EC2_ScriptUpBtn.Tag = "1"
        Me.EC2_ScriptUpBtn.Text = "▲"
        Me.EC2_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptEditBtn
        '
        Me.EC2_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC2_ScriptEditBtn.Name = "EC2_ScriptEditBtn"
        Me.EC2_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptEditBtn.TabIndex = 0
        Me.EC2_ScriptEditBtn.Tag = "1"
        Me.EC2_ScriptEditBtn.Text = "編集"
        Me.EC2_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptDelBtn
        '
        Me.EC2_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC2_ScriptDelBtn.Name = "EC2_ScriptDelBtn"
        Me.EC2_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptDelBtn.TabIndex = 1
        Me.EC2_ScriptDelBtn.Tag = "1"
        Me.EC2_ScriptDelBtn.Text = "削除"
        Me.EC2_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptAddField
        '
        Me.EC2_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptAddField.Controls.Add(Me.EC2_ScriptAddBtn)
        Me.EC2_ScriptAddField.Controls.Add(Me.EC2_ScriptAddCmb)
        Me.EC2_ScriptAddField.Location = New System.Drawing.Point(431, 18)
        Me.EC2_ScriptAddField.Name = "EC2_ScriptAddField"
        Me.EC2_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC2_ScriptAddField.TabIndex = 2
        Me.EC2_ScriptAddField.TabStop = False
        Me.EC2_ScriptAddField.Text = "スクリプト追加"
        '
        'EC2_ScriptAddBtn
        '
        Me.EC2_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC2_ScriptAddBtn.Name = "EC2_ScriptAddBtn"
        Me.EC2_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptAddBtn.TabIndex = 1
        Me.EC2_ScriptAddBtn.Tag = "1"
        Me.EC2_ScriptAddBtn.Text = "追加"
        Me.EC2_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptAddCmb
        '
        Me.EC2_ScriptAddCmb.FormattingEnabled = True
        Me.EC2_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "COMフェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "プレイヤー勝ちグラフィック", "プレイヤー負けグラフィック", "引き分けグラフィック", "プレイヤー勝ちメッセージ", "プレイヤー負けメッセージ", "引き分けメッセージ"})
        Me.EC2_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC2_ScriptAddCmb.Name = "EC2_ScriptAddCmb"
        Me.EC2_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC2_ScriptAddCmb.TabIndex = 0
        Me.EC2_ScriptAddCmb.Tag = "1"
        '
        'EC2_ScriptList
        '
        Me.EC2_ScriptList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptList.FormattingEnabled = True
        Me.EC2_ScriptList.HorizontalScrollbar = True
        Me.EC2_ScriptList.ItemHeight = 12
        Me.EC2_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC2_ScriptList.Name = "EC2_ScriptList"
        Me.EC2_ScriptList.Size = New System.Drawing.Size(400, 472)
        Me.EC2_ScriptList.TabIndex = 0
        Me.EC2_ScriptList.Tag = "1"
        '
        'EC2_EventField
        '
        Me.EC2_EventField.Controls.Add(Me.EC2_RouteSetBtn)
        Me.EC2_EventField.Controls.Add(Me.EC2_EventList)
        Me.EC2_EventField.Location = New System.Drawing.Point(3, 3)
        Me.EC2_EventField.Name = "EC2_EventField"
        Me.EC2_EventField.Size = New System.Drawing.Size(135, 199)
        Me.EC2_EventField.TabIndex = 0
        Me.EC2_EventField.TabStop = False
        Me.EC2_EventField.Text = "イベント名"
        '
        'EC2_RouteSetBtn
        '
        Me.EC2_RouteSetBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_RouteSetBtn.Location = New System.Drawing.Point(30, 164)
        Me.EC2_RouteSetBtn.Name = "EC2_RouteSetBtn"
        Me.EC2_RouteSetBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC2_RouteSetBtn.TabIndex = 4
        Me.EC2_RouteSetBtn.Tag = "1"
        Me.EC2_RouteSetBtn.Text = "ルート設定"
        Me.EC2_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC2_EventList
        '
        Me.EC2_EventList.FormattingEnabled = True
        Me.EC2_EventList.ItemHeight = 12
        Me.EC2_EventList.Items.AddRange(New Object() {"オープニング", "イベント1", "イベント2", "イベント3", "イベント4", "イベント5", "サブエンディング", "エンディング", "イベント6", "イベント7", "イベント8", "イベント9", "イベント10", "ゲームオーバー"})
        Me.EC2_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC2_EventList.Name = "EC2_EventList"
        Me.EC2_EventList.Size = New System.Drawing.Size(104, 136)
        Me.EC2_EventList.TabIndex = 0
        Me.EC2_EventList.Tag = "1"
        '
        'EE_Char3Page
        '
        Me.EE_Char3Page.Controls.Add(Me.EC3_LabelField)
        Me.EE_Char3Page.Controls.Add(Me.EC3_ScriptField)
        Me.EE_Char3Page.Controls.Add(Me.EC3_EventField)
        Me.EE_Char3Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char3Page.Name = "EE_Char3Page"
        Me.EE_Char3Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char3Page.TabIndex = 4
        Me.EE_Char3Page.Text = "キャラクター3"
        Me.EE_Char3Page.UseVisualStyleBackColor = True
        '
        'EC3_LabelField
        '
        Me.EC3_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelDelBtn)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelAddBtn)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelList)
        Me.EC3_LabelField.Location = New System.Drawing.Point(3, 208)
        Me.EC3_LabelField.Name = "EC3_LabelField"
        Me.EC3_LabelField.Size = New System.Drawing.Size(135, 298)
        Me.EC3_LabelField.TabIndex = 1
        Me.EC3_LabelField.TabStop = False
        Me.EC3_LabelField.Text = "ラベル名"
        '
        'EC3_LabelDelBtn
        '
        Me.EC3_LabelDelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_LabelDelBtn.Location = New System.Drawing.Point(74, 262)
        Me.EC3_LabelDelBtn.Name = "EC3_LabelDelBtn"
        Me.EC3_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelDelBtn.TabIndex = 3
        Me.EC3_LabelDelBtn.Tag = "2"
        Me.EC3_LabelDelBtn.Text = "削除"
        Me.EC3_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelAddBtn
        '
        Me.EC3_LabelAddBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_LabelAddBtn.Location = New System.Drawing.Point(15, 262)
        Me.EC3_LabelAddBtn.Name = "EC3_LabelAddBtn"
        Me.EC3_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelAddBtn.TabIndex = 2
        Me.EC3_LabelAddBtn.Tag = "2"
        Me.EC3_LabelAddBtn.Text = "追加"
        Me.EC3_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelList
        '
        Me.EC3_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_LabelList.FormattingEnabled = True
        Me.EC3_LabelList.ItemHeight = 12
        Me.EC3_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC3_LabelList.Name = "EC3_LabelList"
        Me.EC3_LabelList.Size = New System.Drawing.Size(104, 232)
        Me.EC3_LabelList.TabIndex = 0
        Me.EC3_LabelList.Tag = "2"
        '
        'EC3_ScriptField
        '
        Me.EC3_ScriptField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptSubList)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_PrevBtn)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptEditField)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptAddField)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptList)
        Me.EC3_ScriptField.Location = New System.Drawing.Point(144, 3)
        Me.EC3_ScriptField.Name = "EC3_ScriptField"
        Me.EC3_ScriptField.Size = New System.Drawing.Size(639, 504)
        Me.EC3_ScriptField.TabIndex = 2
        Me.EC3_ScriptField.TabStop = False
        Me.EC3_ScriptField.Text = "スクリプト"
        '
        'EC3_ScriptSubList
        '
        Me.EC3_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptSubList.FormattingEnabled = True
        Me.EC3_ScriptSubList.ItemHeight = 12
        Me.EC3_ScriptSubList.Location = New System.Drawing.Point(215, 18)
        Me.EC3_ScriptSubList.Name = "EC3_ScriptSubList"
        Me.EC3_ScriptSubList.Size = New System.Drawing.Size(200, 472)
        Me.EC3_ScriptSubList.TabIndex = 1
        Me.EC3_ScriptSubList.Tag = "2"
        Me.EC3_ScriptSubList.Visible = False
        '
        'EC3_PrevBtn
        '
        Me.EC3_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_PrevBtn.Location = New System.Drawing.Point(489, 192)
        Me.EC3_PrevBtn.Name = "EC3_PrevBtn"
        Me.EC3_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC3_PrevBtn.TabIndex = 4
        Me.EC3_PrevBtn.Tag = "2"
        Me.EC3_PrevBtn.Text = "プレビュー"
        Me.EC3_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptEditField
        '
        Me.EC3_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptAllDelBtn)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptMoveField)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptEditBtn)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptDelBtn)
        Me.EC3_ScriptEditField.Location = New System.Drawing.Point(431, 71)
        Me.EC3_ScriptEditField.Name = "EC3_ScriptEditField"
        Me.EC3_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC3_ScriptEditField.TabIndex = 3
        Me.EC3_ScriptEditField.TabStop = False
        Me.EC3_ScriptEditField.Text = "スクリプト編集"
        '
        'EC3_ScriptAllDelBtn
        '
        Me.EC3_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC3_ScriptAllDelBtn.Name = "EC3_ScriptAllDelBtn"
        Me.EC3_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC3_ScriptAllDelBtn.TabIndex = 3
        Me.EC3_ScriptAllDelBtn.Tag = "2"
        Me.EC3_ScriptAllDelBtn.Text = "一括削除"
        Me.EC3_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptMoveField
        '
        Me.EC3_ScriptMoveField.Controls.Add(Me.EC3_ScriptDownBtn)
        Me.EC3_ScriptMoveField.Controls.Add(Me.EC3_ScriptUpBtn)
        Me.EC3_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC3_ScriptMoveField.Name = "EC3_ScriptMoveField"
        Me.EC3_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC3_ScriptMoveField.TabIndex = 2
        Me.EC3_ScriptMoveField.TabStop = False
        Me.EC3_ScriptMoveField.Text = "移動"
        '
        'EC3_ScriptDownBtn
        '
        Me.EC3_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC3_ScriptDownBtn.Name = "EC3_ScriptDownBtn"
        Me.EC3_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptDownBtn.TabIndex = 1
        Me.EC3_ScriptDownBtn.Tag = "2"
        Me.EC3_ScriptDownBtn.Text = "▼"
        Me.EC3_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptUpBtn
        '
        Me.EC3_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC3_ScriptUpBtn.Name = "EC3_ScriptUpBtn"
        Me.EC3_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptUpBtn.TabIndex = 0
        Me.EC3_ScriptUpBtn.Tag = "2"
        Me.EC3_ScriptUpBtn.Text = "▲"
        Me.EC3_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptEditBtn
        '
        Me.EC3_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC3_ScriptEditBtn.Name = "EC3_ScriptEditBtn"
        Me.EC3_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptEditBtn.TabIndex = 0
        Me.EC3_ScriptEditBtn.Tag = "2"
        Me.EC3_ScriptEditBtn.Text = "編集"
        Me.EC3_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptDelBtn
        '
        Me.EC3_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC3_ScriptDelBtn.Name = "EC3_ScriptDelBtn"
        Me.EC3_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptDelBtn.TabIndex = 1
        Me.EC3_ScriptDelBtn.Tag = "2"
        Me.EC3_ScriptDelBtn.Text = "削除"
        Me.EC3_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptAddField
        '
        Me.EC3_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptAddField.Controls.Add(Me.EC3_ScriptAddBtn)
        Me.EC3_ScriptAddField.Controls.Add(Me.EC3_ScriptAddCmb)
        Me.EC3_ScriptAddField.Location = New System.Drawing.Point(431, 18)
        Me.EC3_ScriptAddField.Name = "EC3_ScriptAddField"
        Me.EC3_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC3_ScriptAddField.TabIndex = 2
        Me.EC3_ScriptAddField.TabStop = False
        Me.EC3_ScriptAddField.Text = "スクリプト追加"
        '
        'EC3_ScriptAddBtn
        '
        Me.EC3_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC3_ScriptAddBtn.Name = "EC3_ScriptAddBtn"
        Me.EC3_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptAddBtn.TabIndex = 1
        Me.EC3_ScriptAddBtn.Tag = "2"
        Me.EC3_ScriptAddBtn.Text = "追加"
        Me.EC3_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptAddCmb
        '
        Me.EC3_ScriptAddCmb.FormattingEnabled = True
        Me.EC3_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "COMフェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "プレイヤー勝ちグラフィック", "プレイヤー負けグラフィック", "引き分けグラフィック", "プレイヤー勝ちメッセージ", "プレイヤー負けメッセージ", "引き分けメッセージ"})
        Me.EC3_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC3_ScriptAddCmb.Name = "EC3_ScriptAddCmb"
        Me.EC3_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC3_ScriptAddCmb.TabIndex = 0
        Me.EC3_ScriptAddCmb.Tag = "2"
        '
        'EC3_ScriptList
        '
        Me.EC3_ScriptList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptList.FormattingEnabled = True
        Me.EC3_ScriptList.HorizontalScrollbar = True
        Me.EC3_ScriptList.ItemHeight = 12
        Me.EC3_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC3_ScriptList.Name = "EC3_ScriptList"
        Me.EC3_ScriptList.Size = New System.Drawing.Size(400, 472)
        Me.EC3_ScriptList.TabIndex = 0
        Me.EC3_ScriptList.Tag = "2"
        '
        'EC3_EventField
        '
        Me.EC3_EventField.Controls.Add(Me.EC3_RouteSetBtn)
        Me.EC3_EventField.Controls.Add(Me.EC3_EventList)
        Me.EC3_EventField.Location = New System.Drawing.Point(3, 3)
        Me.EC3_EventField.Name = "EC3_EventField"
        Me.EC3_EventField.Size = New System.Drawing.Size(135, 199)
        Me.EC3_EventField.TabIndex = 0
        Me.EC3_EventField.TabStop = False
        Me.EC3_EventField.Text = "イベント名"
        '
        'EC3_RouteSetBtn
        '
        Me.EC3_RouteSetBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_RouteSetBtn.Location = New System.Drawing.Point(30, 164)
        Me.EC3_RouteSetBtn.Name = "EC3_RouteSetBtn"
        Me.EC3_RouteSetBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC3_RouteSetBtn.TabIndex = 4
        Me.EC3_RouteSetBtn.Tag = "2"
        Me.EC3_RouteSetBtn.Text = "ルート設定"
        Me.EC3_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC3_EventList
        '
        Me.EC3_EventList.FormattingEnabled = True
    End Sub

End Class
