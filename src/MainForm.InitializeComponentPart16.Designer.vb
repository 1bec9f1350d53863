Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.WC1_PageMoveField1.Location = New System.Drawing.Point(65, 13)
        Me.WC1_PageMoveField1.Name = "WC1_PageMoveField1"
        Me.WC1_PageMoveField1.Size = New System.Drawing.Size(50, 81)
        Me.WC1_PageMoveField1.TabIndex = 3
        Me.WC1_PageMoveField1.TabStop = False
        Me.WC1_PageMoveField1.Text = "移動"
        '
        'WC1_PageDownBtn1
        '
        Me.WC1_PageDownBtn1.Location = New System.Drawing.Point(8, 45)
        Me.WC1_PageDownBtn1.Name = "WC1_PageDownBtn1"
        Me.WC1_PageDownBtn1.Size = New System.Drawing.Size(35, 23)
        Me.WC1_PageDownBtn1.TabIndex = 1
        Me.WC1_PageDownBtn1.Tag = "0"
        Me.WC1_PageDownBtn1.Text = "▼"
        Me.WC1_PageDownBtn1.UseVisualStyleBackColor = True
        '
        'WC1_PageUpBtn1
        '
        Me.WC1_PageUpBtn1.Location = New System.Drawing.Point(8, 18)
        Me.WC1_PageUpBtn1.Name = "WC1_PageUpBtn1"
        Me.WC1_PageUpBtn1.Size = New System.Drawing.Size(35, 23)
        Me.WC1_PageUpBtn1.TabIndex = 0
        Me.WC1_PageUpBtn1.Tag = "0"
        Me.WC1_PageUpBtn1.Text = "▲"
        Me.WC1_PageUpBtn1.UseVisualStyleBackColor = True
        '
        'WC1_JankenMsg1List
        '
        Me.WC1_JankenMsg1List.FormattingEnabled = True
        Me.WC1_JankenMsg1List.HorizontalScrollbar = True
        Me.WC1_JankenMsg1List.ItemHeight = 12
        Me.WC1_JankenMsg1List.Location = New System.Drawing.Point(11, 18)
        Me.WC1_JankenMsg1List.Name = "WC1_JankenMsg1List"
        Me.WC1_JankenMsg1List.Size = New System.Drawing.Size(225, 100)
        Me.WC1_JankenMsg1List.TabIndex = 0
        Me.WC1_JankenMsg1List.Tag = "0"
        '
        'WC1_StartingMsgField
        '
        Me.WC1_StartingMsgField.Controls.Add(Me.WC1_StartingMsgTxt)
        Me.WC1_StartingMsgField.Location = New System.Drawing.Point(6, 6)
        Me.WC1_StartingMsgField.Name = "WC1_StartingMsgField"
        Me.WC1_StartingMsgField.Size = New System.Drawing.Size(384, 49)
        Me.WC1_StartingMsgField.TabIndex = 0
        Me.WC1_StartingMsgField.TabStop = False
        Me.WC1_StartingMsgField.Text = "ゲーム開始"
        '
        'WC1_StartingMsgTxt
        '
        Me.WC1_StartingMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC1_StartingMsgTxt.Multiline = True
        Me.WC1_StartingMsgTxt.Name = "WC1_StartingMsgTxt"
        Me.WC1_StartingMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC1_StartingMsgTxt.Size = New System.Drawing.Size(362, 23)
        Me.WC1_StartingMsgTxt.TabIndex = 0
        Me.WC1_StartingMsgTxt.Tag = "0"
        '
        'WE_Char2Page
        '
        Me.WE_Char2Page.Controls.Add(Me.WC2_DummyField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_MoreEventField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_NextJankenField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_JudgmentField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_LaterField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_TurnsField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_JankenField)
        Me.WE_Char2Page.Controls.Add(Me.WC2_StartingMsgField)
        Me.WE_Char2Page.Location = New System.Drawing.Point(4, 22)
        Me.WE_Char2Page.Name = "WE_Char2Page"
        Me.WE_Char2Page.Padding = New System.Windows.Forms.Padding(3)
        Me.WE_Char2Page.Size = New System.Drawing.Size(788, 510)
        Me.WE_Char2Page.TabIndex = 1
        Me.WE_Char2Page.Text = "キャラクター2"
        Me.WE_Char2Page.UseVisualStyleBackColor = True
        '
        'WC2_DummyField
        '
        Me.WC2_DummyField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_DummyField.Location = New System.Drawing.Point(398, 438)
        Me.WC2_DummyField.Name = "WC2_DummyField"
        Me.WC2_DummyField.Size = New System.Drawing.Size(384, 49)
        Me.WC2_DummyField.TabIndex = 7
        Me.WC2_DummyField.TabStop = False
        '
        'WC2_MoreEventField
        '
        Me.WC2_MoreEventField.Controls.Add(Me.WC2_MoreNoMsgField)
        Me.WC2_MoreEventField.Controls.Add(Me.WC2_MoreYesMsgField)
        Me.WC2_MoreEventField.Controls.Add(Me.WC2_MoreEventMsgField)
        Me.WC2_MoreEventField.Location = New System.Drawing.Point(398, 229)
        Me.WC2_MoreEventField.Name = "WC2_MoreEventField"
        Me.WC2_MoreEventField.Size = New System.Drawing.Size(384, 210)
        Me.WC2_MoreEventField.TabIndex = 6
        Me.WC2_MoreEventField.TabStop = False
        Me.WC2_MoreEventField.Text = "泣きの一回勝負"
        '
        'WC2_MoreNoMsgField
        '
        Me.WC2_MoreNoMsgField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_MoreNoMsgField.Controls.Add(Me.WC2_MoreNoMsgTxt)
        Me.WC2_MoreNoMsgField.Location = New System.Drawing.Point(195, 154)
        Me.WC2_MoreNoMsgField.Name = "WC2_MoreNoMsgField"
        Me.WC2_MoreNoMsgField.Size = New System.Drawing.Size(182, 49)
        Me.WC2_MoreNoMsgField.TabIndex = 2
        Me.WC2_MoreNoMsgField.TabStop = False
        Me.WC2_MoreNoMsgField.Text = "勝負を受けない"
        '
        'WC2_MoreNoMsgTxt
        '
        Me.WC2_MoreNoMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_MoreNoMsgTxt.Multiline = True
        Me.WC2_MoreNoMsgTxt.Name = "WC2_MoreNoMsgTxt"
        Me.WC2_MoreNoMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC2_MoreNoMsgTxt.Size = New System.Drawing.Size(160, 23)
        Me.WC2_MoreNoMsgTxt.TabIndex = 0
        Me.WC2_MoreNoMsgTxt.Tag = "1"
        '
        'WC2_MoreYesMsgField
        '
        Me.WC2_MoreYesMsgField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_MoreYesMsgField.Controls.Add(Me.WC2_MoreYesMsgTxt)
        Me.WC2_MoreYesMsgField.Location = New System.Drawing.Point(7, 154)
        Me.WC2_MoreYesMsgField.Name = "WC2_MoreYesMsgField"
        Me.WC2_MoreYesMsgField.Size = New System.Drawing.Size(182, 49)
        Me.WC2_MoreYesMsgField.TabIndex = 1
        Me.WC2_MoreYesMsgField.TabStop = False
        Me.WC2_MoreYesMsgField.Text = "勝負を受ける"
        '
        'WC2_MoreYesMsgTxt
        '
        Me.WC2_MoreYesMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_MoreYesMsgTxt.Multiline = True
        Me.WC2_MoreYesMsgTxt.Name = "WC2_MoreYesMsgTxt"
        Me.WC2_MoreYesMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC2_MoreYesMsgTxt.Size = New System.Drawing.Size(160, 23)
        Me.WC2_MoreYesMsgTxt.TabIndex = 0
        Me.WC2_MoreYesMsgTxt.Tag = "1"
        '
        'WC2_MoreEventMsgField
        '
        Me.WC2_MoreEventMsgField.Controls.Add(Me.WC2_PageEditField2)
        Me.WC2_MoreEventMsgField.Controls.Add(Me.WC2_MoreEventMsgList)
        Me.WC2_MoreEventMsgField.Location = New System.Drawing.Point(7, 18)
        Me.WC2_MoreEventMsgField.Name = "WC2_MoreEventMsgField"
        Me.WC2_MoreEventMsgField.Size = New System.Drawing.Size(370, 129)
        Me.WC2_MoreEventMsgField.TabIndex = 0
        Me.WC2_MoreEventMsgField.TabStop = False
        Me.WC2_MoreEventMsgField.Text = "イベントメッセージ"
        '
        'WC2_PageEditField2
        '
        Me.WC2_PageEditField2.Controls.Add(Me.WC2_PageDelBtn2)
        Me.WC2_PageEditField2.Controls.Add(Me.WC2_PageEditBtn2)
        Me.WC2_PageEditField2.Controls.Add(Me.WC2_PageInsBtn2)
        Me.WC2_PageEditField2.Controls.Add(Me.WC2_PageMoveField2)
        Me.WC2_PageEditField2.Location = New System.Drawing.Point(241, 18)
        Me.WC2_PageEditField2.Name = "WC2_PageEditField2"
        Me.WC2_PageEditField2.Size = New System.Drawing.Size(122, 101)
        Me.WC2_PageEditField2.TabIndex = 1
        Me.WC2_PageEditField2.TabStop = False
        Me.WC2_PageEditField2.Text = "ページ編集"
        '
        'WC2_PageDelBtn2
        '
        Me.WC2_PageDelBtn2.Location = New System.Drawing.Point(11, 70)
        Me.WC2_PageDelBtn2.Name = "WC2_PageDelBtn2"
        Me.WC2_PageDelBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC2_PageDelBtn2.TabIndex = 2
        Me.WC2_PageDelBtn2.Tag = "1"
        Me.WC2_PageDelBtn2.Text = "削除"
        Me.WC2_PageDelBtn2.UseVisualStyleBackColor = True
        '
        'WC2_PageEditBtn2
        '
        Me.WC2_PageEditBtn2.Location = New System.Drawing.Point(11, 44)
        Me.WC2_PageEditBtn2.Name = "WC2_PageEditBtn2"
        Me.WC2_PageEditBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC2_PageEditBtn2.TabIndex = 1
        Me.WC2_PageEditBtn2.Tag = "1"
        Me.WC2_PageEditBtn2.Text = "編集"
        Me.WC2_PageEditBtn2.UseVisualStyleBackColor = True
        '
        'WC2_PageInsBtn2
        '
        Me.WC2_PageInsBtn2.Location = New System.Drawing.Point(11, 17)
        Me.WC2_PageInsBtn2.Name = "WC2_PageInsBtn2"
        Me.WC2_PageInsBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC2_PageInsBtn2.TabIndex = 0
        Me.WC2_PageInsBtn2.Tag = "1"
        Me.WC2_PageInsBtn2.Text = "挿入"
        Me.WC2_PageInsBtn2.UseVisualStyleBackColor = True
        '
        'WC2_PageMoveField2
        '
        Me.WC2_PageMoveField2.Controls.Add(Me.WC2_PageDownBtn2)
        Me.WC2_PageMoveField2.Controls.Add(Me.WC2_PageUpBtn2)
        Me.WC2_PageMoveField2.Location = New System.Drawing.Point(65, 13)
        Me.WC2_PageMoveField2.Name = "WC2_PageMoveField2"
        Me.WC2_PageMoveField2.Size = New System.Drawing.Size(50, 81)
        Me.WC2_PageMoveField2.TabIndex = 3
        Me.WC2_PageMoveField2.TabStop = False
        Me.WC2_PageMoveField2.Text = "移動"
        '
        'WC2_PageDownBtn2
        '
        Me.WC2_PageDownBtn2.Location = New System.Drawing.Point(8, 45)
        Me.WC2_PageDownBtn2.Name = "WC2_PageDownBtn2"
        Me.WC2_PageDownBtn2.Size = New System.Drawing.Size(35, 23)
        Me.WC2_PageDownBtn2.TabIndex = 1
        Me.WC2_PageDownBtn2.Tag = "1"
        Me.WC2_PageDownBtn2.Text = "▼"
        Me.WC2_PageDownBtn2.UseVisualStyleBackColor = True
        '
        'WC2_PageUpBtn2
        '
        Me.WC2_PageUpBtn2.Location = New System.Drawing.Point(8, 18)
        Me.WC2_PageUpBtn2.Name = "WC2_PageUpBtn2"
        Me.WC2_PageUpBtn2.Size = New System.Drawing.Size(35, 23)
        Me.WC2_PageUpBtn2.TabIndex = 0
        Me.WC2_PageUpBtn2.Tag = "1"
        Me.WC2_PageUpBtn2.Text = "▲"
        Me.WC2_PageUpBtn2.UseVisualStyleBackColor = True
        '
        'WC2_MoreEventMsgList
        '
        Me.WC2_MoreEventMsgList.FormattingEnabled = True
        Me.WC2_MoreEventMsgList.HorizontalScrollbar = True
        Me.WC2_MoreEventMsgList.ItemHeight = 12
        Me.WC2_MoreEventMsgList.Location = New System.Drawing.Point(10, 18)
        Me.WC2_MoreEventMsgList.Name = "WC2_MoreEventMsgList"
        Me.WC2_MoreEventMsgList.Size = New System.Drawing.Size(225, 100)
        Me.WC2_MoreEventMsgList.TabIndex = 0
        Me.WC2_MoreEventMsgList.Tag = "1"
        '
        'WC2_NextJankenField
        '
        Me.WC2_NextJankenField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_NextJankenField.Controls.Add(Me.WC2_CWNextMsgField)
        Me.WC2_NextJankenField.Controls.Add(Me.WC2_PWNextMsgField)
        Me.WC2_NextJankenField.Location = New System.Drawing.Point(6, 412)
        Me.WC2_NextJankenField.Name = "WC2_NextJankenField"
        Me.WC2_NextJankenField.Size = New System.Drawing.Size(384, 75)
        Me.WC2_NextJankenField.TabIndex = 3
        Me.WC2_NextJankenField.TabStop = False
        Me.WC2_NextJankenField.Text = "次の勝負へ"
        '
        'WC2_CWNextMsgField
        '
        Me.WC2_CWNextMsgField.Controls.Add(Me.WC2_CWNextMsgTxt)
        Me.WC2_CWNextMsgField.Location = New System.Drawing.Point(194, 18)
        Me.WC2_CWNextMsgField.Name = "WC2_CWNextMsgField"
        Me.WC2_CWNextMsgField.Size = New System.Drawing.Size(183, 50)
        Me.WC2_CWNextMsgField.TabIndex = 1
        Me.WC2_CWNextMsgField.TabStop = False
        Me.WC2_CWNextMsgField.Text = "プレイヤー負け＆引き分け時"
        '
        'WC2_CWNextMsgTxt
        '
        Me.WC2_CWNextMsgTxt.Location = New System.Drawing.Point(10, 18)
        Me.WC2_CWNextMsgTxt.Multiline = True
        Me.WC2_CWNextMsgTxt.Name = "WC2_CWNextMsgTxt"
        Me.WC2_CWNextMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC2_CWNextMsgTxt.Size = New System.Drawing.Size(163, 23)
        Me.WC2_CWNextMsgTxt.TabIndex = 0
        Me.WC2_CWNextMsgTxt.Tag = "1"
        '
        'WC2_PWNextMsgField
        '
        Me.WC2_PWNextMsgField.Controls.Add(Me.WC2_PWNextMsgTxt)
        Me.WC2_PWNextMsgField.Location = New System.Drawing.Point(6, 18)
        Me.WC2_PWNextMsgField.Name = "WC2_PWNextMsgField"
        Me.WC2_PWNextMsgField.Size = New System.Drawing.Size(182, 50)
        Me.WC2_PWNextMsgField.TabIndex = 0
        Me.WC2_PWNextMsgField.TabStop = False
        Me.WC2_PWNextMsgField.Text = "プレイヤー勝ち時"
        '
        'WC2_PWNextMsgTxt
        '
        Me.WC2_PWNextMsgTxt.Location = New System.Drawing.Point(10, 18)
        Me.WC2_PWNextMsgTxt.Multiline = True
        Me.WC2_PWNextMsgTxt.Name = "WC2_PWNextMsgTxt"
        Me.WC2_PWNextMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC2_PWNextMsgTxt.Size = New System.Drawing.Size(163, 23)
        Me.WC2_PWNextMsgTxt.TabIndex = 0
        Me.WC2_PWNextMsgTxt.Tag = "1"
        '
        'WC2_JudgmentField
        '
        Me.WC2_JudgmentField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_JudgmentField.Controls.Add(Me.WC2_TimeOverMsgField)
        Me.WC2_JudgmentField.Controls.Add(Me.WC2_DrawMsgField)
        Me.WC2_JudgmentField.Controls.Add(Me.WC2_CWMsgField)
        Me.WC2_JudgmentField.Controls.Add(Me.WC2_PWMsgField)
        Me.WC2_JudgmentField.Location = New System.Drawing.Point(6, 279)
        Me.WC2_JudgmentField.Name = "WC2_JudgmentField"
        Me.WC2_JudgmentField.Size = New System.Drawing.Size(384, 123)
        Me.WC2_JudgmentField.TabIndex = 2
        Me.WC2_JudgmentField.TabStop = False
        Me.WC2_JudgmentField.Text = "勝敗"
        '
        'WC2_TimeOverMsgField
        '
        Me.WC2_TimeOverMsgField.Controls.Add(Me.WC2_TimeOverMsgTxt)
        Me.WC2_TimeOverMsgField.Location = New System.Drawing.Point(194, 70)
        Me.WC2_TimeOverMsgField.Name = "WC2_TimeOverMsgField"
        Me.WC2_TimeOverMsgField.Size = New System.Drawing.Size(183, 46)
        Me.WC2_TimeOverMsgField.TabIndex = 3
        Me.WC2_TimeOverMsgField.TabStop = False
        Me.WC2_TimeOverMsgField.Text = "時間切れ"
        '
        'WC2_TimeOverMsgTxt
        '
        Me.WC2_TimeOverMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_TimeOverMsgTxt.Name = "WC2_TimeOverMsgTxt"
        Me.WC2_TimeOverMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_TimeOverMsgTxt.TabIndex = 0
        Me.WC2_TimeOverMsgTxt.Tag = "1"
        '
        'WC2_DrawMsgField
        '
        Me.WC2_DrawMsgField.Controls.Add(Me.WC2_DrawMsgTxt)
        Me.WC2_DrawMsgField.Location = New System.Drawing.Point(6, 70)
        Me.WC2_DrawMsgField.Name = "WC2_DrawMsgField"
        Me.WC2_DrawMsgField.Size = New System.Drawing.Size(182, 46)
        Me.WC2_DrawMsgField.TabIndex = 2
        Me.WC2_DrawMsgField.TabStop = False
        Me.WC2_DrawMsgField.Text = "引き分け"
        '
        'WC2_DrawMsgTxt
        '
        Me.WC2_DrawMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_DrawMsgTxt.Name = "WC2_DrawMsgTxt"
        Me.WC2_DrawMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_DrawMsgTxt.TabIndex = 0
        Me.WC2_DrawMsgTxt.Tag = "1"
        '
        'WC2_CWMsgField
        '
        Me.WC2_CWMsgField.Controls.Add(Me.WC2_CWMsgTxt)
        Me.WC2_CWMsgField.Location = New System.Drawing.Point(194, 18)
        Me.WC2_CWMsgField.Name = "WC2_CWMsgField"
        Me.WC2_CWMsgField.Size = New System.Drawing.Size(183, 46)
        Me.WC2_CWMsgField.TabIndex = 1
        Me.WC2_CWMsgField.TabStop = False
        Me.WC2_CWMsgField.Text = "プレイヤー負け"
        '
        'WC2_CWMsgTxt
        '
        Me.WC2_CWMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_CWMsgTxt.Name = "WC2_CWMsgTxt"
        Me.WC2_CWMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_CWMsgTxt.TabIndex = 0
        Me.WC2_CWMsgTxt.Tag = "1"
        '
        'WC2_PWMsgField
        '
        Me.WC2_PWMsgField.Controls.Add(Me.WC2_PWMsgTxt)
        Me.WC2_PWMsgField.Location = New System.Drawing.Point(6, 18)
        Me.WC2_PWMsgField.Name = "WC2_PWMsgField"
        Me.WC2_PWMsgField.Size = New System.Drawing.Size(182, 46)
        Me.WC2_PWMsgField.TabIndex = 0
        Me.WC2_PWMsgField.TabStop = False
        Me.WC2_PWMsgField.Text = "プレイヤー勝ち"
        '
        'WC2_PWMsgTxt
        '
        Me.WC2_PWMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_PWMsgTxt.Name = "WC2_PWMsgTxt"
        Me.WC2_PWMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_PWMsgTxt.TabIndex = 0
        Me.WC2_PWMsgTxt.Tag = "1"
        '
        'WC2_LaterField
        '
        Me.WC2_LaterField.Controls.Add(Me.WC2_LaterMsgField2)
        Me.WC2_LaterField.Controls.Add(Me.WC2_LaterMsgField1)
        Me.WC2_LaterField.Location = New System.Drawing.Point(398, 85)
        Me.WC2_LaterField.Name = "WC2_LaterField"
        Me.WC2_LaterField.Size = New System.Drawing.Size(384, 136)
        Me.WC2_LaterField.TabIndex = 5
        Me.WC2_LaterField.TabStop = False
        Me.WC2_LaterField.Text = "あと出しジャンケン"
        '
        'WC2_LaterMsgField2
        '
        Me.WC2_LaterMsgField2.Controls.Add(Me.WC2_LaterMsg4Txt)
        Me.WC2_LaterMsgField2.Controls.Add(Me.WC2_LaterMsg4Label)
        Me.WC2_LaterMsgField2.Controls.Add(Me.WC2_LaterMsg3Txt)
        Me.WC2_LaterMsgField2.Controls.Add(Me.WC2_LaterMsg3Label)
        Me.WC2_LaterMsgField2.Location = New System.Drawing.Point(195, 18)
        Me.WC2_LaterMsgField2.Name = "WC2_LaterMsgField2"
        Me.WC2_LaterMsgField2.Size = New System.Drawing.Size(182, 111)
        Me.WC2_LaterMsgField2.TabIndex = 1
        Me.WC2_LaterMsgField2.TabStop = False
        Me.WC2_LaterMsgField2.Text = "プレイヤーが負ける手を出す指示"
        '
        'WC2_LaterMsg4Txt
        '
        Me.WC2_LaterMsg4Txt.Location = New System.Drawing.Point(11, 83)
        Me.WC2_LaterMsg4Txt.Name = "WC2_LaterMsg4Txt"
        Me.WC2_LaterMsg4Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_LaterMsg4Txt.TabIndex = 3
        Me.WC2_LaterMsg4Txt.Tag = "1"
        '
        'WC2_LaterMsg4Label
        '
        Me.WC2_LaterMsg4Label.AutoSize = True
        Me.WC2_LaterMsg4Label.Location = New System.Drawing.Point(9, 65)
        Me.WC2_LaterMsg4Label.Name = "WC2_LaterMsg4Label"
        Me.WC2_LaterMsg4Label.Size = New System.Drawing.Size(62, 12)
        Me.WC2_LaterMsg4Label.TabIndex = 2
        Me.WC2_LaterMsg4Label.Text = "メッセージ4："
        '
        'WC2_LaterMsg3Txt
        '
        Me.WC2_LaterMsg3Txt.Location = New System.Drawing.Point(11, 38)
        Me.WC2_LaterMsg3Txt.Name = "WC2_LaterMsg3Txt"
        Me.WC2_LaterMsg3Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_LaterMsg3Txt.TabIndex = 1
        Me.WC2_LaterMsg3Txt.Tag = "1"
        '
        'WC2_LaterMsg3Label
        '
        Me.WC2_LaterMsg3Label.AutoSize = True
        Me.WC2_LaterMsg3Label.Location = New System.Drawing.Point(9, 20)
        Me.WC2_LaterMsg3Label.Name = "WC2_LaterMsg3Label"
        Me.WC2_LaterMsg3Label.Size = New System.Drawing.Size(62, 12)
        Me.WC2_LaterMsg3Label.TabIndex = 0
        Me.WC2_LaterMsg3Label.Text = "メッセージ3："
        '
        'WC2_LaterMsgField1
        '
        Me.WC2_LaterMsgField1.Controls.Add(Me.WC2_LaterMsg2Txt)
        Me.WC2_LaterMsgField1.Controls.Add(Me.WC2_LaterMsg2Label)
        Me.WC2_LaterMsgField1.Controls.Add(Me.WC2_LaterMsg1Txt)
        Me.WC2_LaterMsgField1.Controls.Add(Me.WC2_LaterMsg1Label)
        Me.WC2_LaterMsgField1.Location = New System.Drawing.Point(7, 18)
        Me.WC2_LaterMsgField1.Name = "WC2_LaterMsgField1"
        Me.WC2_LaterMsgField1.Size = New System.Drawing.Size(182, 111)
        Me.WC2_LaterMsgField1.TabIndex = 0
        Me.WC2_LaterMsgField1.TabStop = False
        Me.WC2_LaterMsgField1.Text = "プレイヤーが勝つ手を出す指示"
        '
        'WC2_LaterMsg2Txt
        '
        Me.WC2_LaterMsg2Txt.Location = New System.Drawing.Point(11, 83)
        Me.WC2_LaterMsg2Txt.Name = "WC2_LaterMsg2Txt"
        Me.WC2_LaterMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_LaterMsg2Txt.TabIndex = 3
        Me.WC2_LaterMsg2Txt.Tag = "1"
        '
        'WC2_LaterMsg2Label
        '
        Me.WC2_LaterMsg2Label.AutoSize = True
        Me.WC2_LaterMsg2Label.Location = New System.Drawing.Point(10, 65)
        Me.WC2_LaterMsg2Label.Name = "WC2_LaterMsg2Label"
        Me.WC2_LaterMsg2Label.Size = New System.Drawing.Size(62, 12)
        Me.WC2_LaterMsg2Label.TabIndex = 2
        Me.WC2_LaterMsg2Label.Text = "メッセージ2："
        '
        'WC2_LaterMsg1Txt
        '
        Me.WC2_LaterMsg1Txt.Location = New System.Drawing.Point(11, 38)
        Me.WC2_LaterMsg1Txt.Name = "WC2_LaterMsg1Txt"
        Me.WC2_LaterMsg1Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_LaterMsg1Txt.TabIndex = 1
        Me.WC2_LaterMsg1Txt.Tag = "1"
        '
        'WC2_LaterMsg1Label
        '
        Me.WC2_LaterMsg1Label.AutoSize = True
        Me.WC2_LaterMsg1Label.Location = New System.Drawing.Point(10, 20)
        Me.WC2_LaterMsg1Label.Name = "WC2_LaterMsg1Label"
        Me.WC2_LaterMsg1Label.Size = New System.Drawing.Size(62, 12)
        Me.WC2_LaterMsg1Label.TabIndex = 0
        Me.WC2_LaterMsg1Label.Text = "メッセージ1："
        '
        'WC2_TurnsField
        '
        Me.WC2_TurnsField.Controls.Add(Me.WC2_TurnsMsg2Field)
        Me.WC2_TurnsField.Controls.Add(Me.WC2_TurnsMsg1Field)
        Me.WC2_TurnsField.Location = New System.Drawing.Point(398, 6)
        Me.WC2_TurnsField.Name = "WC2_TurnsField"
        Me.WC2_TurnsField.Size = New System.Drawing.Size(384, 70)
        Me.WC2_TurnsField.TabIndex = 4
        Me.WC2_TurnsField.TabStop = False
        Me.WC2_TurnsField.Text = "あっち向いてホイ"
        '
        'WC2_TurnsMsg2Field
        '
        Me.WC2_TurnsMsg2Field.Controls.Add(Me.WC2_TurnsMsg2Txt)
        Me.WC2_TurnsMsg2Field.Location = New System.Drawing.Point(195, 18)
        Me.WC2_TurnsMsg2Field.Name = "WC2_TurnsMsg2Field"
        Me.WC2_TurnsMsg2Field.Size = New System.Drawing.Size(182, 46)
        Me.WC2_TurnsMsg2Field.TabIndex = 1
        Me.WC2_TurnsMsg2Field.TabStop = False
        Me.WC2_TurnsMsg2Field.Text = "掛け声2"
        '
        'WC2_TurnsMsg2Txt
        '
        Me.WC2_TurnsMsg2Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_TurnsMsg2Txt.Name = "WC2_TurnsMsg2Txt"
        Me.WC2_TurnsMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_TurnsMsg2Txt.TabIndex = 0
        Me.WC2_TurnsMsg2Txt.Tag = "1"
        '
        'WC2_TurnsMsg1Field
        '
        Me.WC2_TurnsMsg1Field.Controls.Add(Me.WC2_TurnsMsg1Txt)
        Me.WC2_TurnsMsg1Field.Location = New System.Drawing.Point(7, 18)
        Me.WC2_TurnsMsg1Field.Name = "WC2_TurnsMsg1Field"
        Me.WC2_TurnsMsg1Field.Size = New System.Drawing.Size(182, 46)
        Me.WC2_TurnsMsg1Field.TabIndex = 0
        Me.WC2_TurnsMsg1Field.TabStop = False
        Me.WC2_TurnsMsg1Field.Text = "掛け声1"
        '
        'WC2_TurnsMsg1Txt
        '
        Me.WC2_TurnsMsg1Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_TurnsMsg1Txt.Name = "WC2_TurnsMsg1Txt"
        Me.WC2_TurnsMsg1Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_TurnsMsg1Txt.TabIndex = 0
        Me.WC2_TurnsMsg1Txt.Tag = "1"
        '
        'WC2_JankenField
        '
        Me.WC2_JankenField.Controls.Add(Me.WC2_JankenMsg3Field)
        Me.WC2_JankenField.Controls.Add(Me.WC2_JankenMsg2Field)
        Me.WC2_JankenField.Controls.Add(Me.WC2_JankenMsg1Field)
        Me.WC2_JankenField.Location = New System.Drawing.Point(6, 63)
        Me.WC2_JankenField.Name = "WC2_JankenField"
        Me.WC2_JankenField.Size = New System.Drawing.Size(384, 208)
        Me.WC2_JankenField.TabIndex = 1
        Me.WC2_JankenField.TabStop = False
        Me.WC2_JankenField.Text = "ジャンケン"
        '
        'WC2_JankenMsg3Field
        '
        Me.WC2_JankenMsg3Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_JankenMsg3Field.Controls.Add(Me.WC2_JankenMsg3Txt)
        Me.WC2_JankenMsg3Field.Location = New System.Drawing.Point(194, 155)
        Me.WC2_JankenMsg3Field.Name = "WC2_JankenMsg3Field"
        Me.WC2_JankenMsg3Field.Size = New System.Drawing.Size(183, 46)
        Me.WC2_JankenMsg3Field.TabIndex = 2
        Me.WC2_JankenMsg3Field.TabStop = False
        Me.WC2_JankenMsg3Field.Text = "ジャンケン掛け声2"
        '
        'WC2_JankenMsg3Txt
        '
        Me.WC2_JankenMsg3Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_JankenMsg3Txt.Name = "WC2_JankenMsg3Txt"
        Me.WC2_JankenMsg3Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_JankenMsg3Txt.TabIndex = 0
        Me.WC2_JankenMsg3Txt.Tag = "1"
        '
        'WC2_JankenMsg2Field
        '
        Me.WC2_JankenMsg2Field.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC2_JankenMsg2Field.Controls.Add(Me.WC2_JankenMsg2Txt)
        Me.WC2_JankenMsg2Field.Location = New System.Drawing.Point(6, 155)
        Me.WC2_JankenMsg2Field.Name = "WC2_JankenMsg2Field"
        Me.WC2_JankenMsg2Field.Size = New System.Drawing.Size(182, 46)
        Me.WC2_JankenMsg2Field.TabIndex = 1
        Me.WC2_JankenMsg2Field.TabStop = False
        Me.WC2_JankenMsg2Field.Text = "ジャンケン掛け声1（二回戦～）"
        '
        'WC2_JankenMsg2Txt
        '
        Me.WC2_JankenMsg2Txt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_JankenMsg2Txt.Name = "WC2_JankenMsg2Txt"
        Me.WC2_JankenMsg2Txt.Size = New System.Drawing.Size(162, 19)
        Me.WC2_JankenMsg2Txt.TabIndex = 0
        Me.WC2_JankenMsg2Txt.Tag = "1"
        '
        'WC2_JankenMsg1Field
        '
        Me.WC2_JankenMsg1Field.Controls.Add(Me.WC2_PageEditField1)
        Me.WC2_JankenMsg1Field.Controls.Add(Me.WC2_JankenMsg1List)
        Me.WC2_JankenMsg1Field.Location = New System.Drawing.Point(6, 18)
        Me.WC2_JankenMsg1Field.Name = "WC2_JankenMsg1Field"
        Me.WC2_JankenMsg1Field.Size = New System.Drawing.Size(371, 129)
        Me.WC2_JankenMsg1Field.TabIndex = 0
        Me.WC2_JankenMsg1Field.TabStop = False
        Me.WC2_JankenMsg1Field.Text = "ゲーム開始直後メッセージ＆ジャンケン掛け声1（一回戦）"
        '
        'WC2_PageEditField1
        '
        Me.WC2_PageEditField1.Controls.Add(Me.WC2_PageDelBtn1)
        Me.WC2_PageEditField1.Controls.Add(Me.WC2_PageEditBtn1)
        Me.WC2_PageEditField1.Controls.Add(Me.WC2_PageInsBtn1)
        Me.WC2_PageEditField1.Controls.Add(Me.WC2_PageMoveField1)
        Me.WC2_PageEditField1.Location = New System.Drawing.Point(242, 18)
        Me.WC2_PageEditField1.Name = "WC2_PageEditField1"
        Me.WC2_PageEditField1.Size = New System.Drawing.Size(122, 101)
        Me.WC2_PageEditField1.TabIndex = 1
        Me.WC2_PageEditField1.TabStop = False
        Me.WC2_PageEditField1.Text = "ページ編集"
        '
        'WC2_PageDelBtn1
        '
        Me.WC2_PageDelBtn1.Location = New System.Drawing.Point(11, 70)
        Me.WC2_PageDelBtn1.Name = "WC2_PageDelBtn1"
        Me.WC2_PageDelBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC2_PageDelBtn1.TabIndex = 2
        Me.WC2_PageDelBtn1.Tag = "1"
        Me.WC2_PageDelBtn1.Text = "削除"
        Me.WC2_PageDelBtn1.UseVisualStyleBackColor = True
        '
        'WC2_PageEditBtn1
        '
        Me.WC2_PageEditBtn1.Location = New System.Drawing.Point(11, 44)
        Me.WC2_PageEditBtn1.Name = "WC2_PageEditBtn1"
        Me.WC2_PageEditBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC2_PageEditBtn1.TabIndex = 1
        Me.WC2_PageEditBtn1.Tag = "1"
        Me.WC2_PageEditBtn1.Text = "編集"
        Me.WC2_PageEditBtn1.UseVisualStyleBackColor = True
        '
        'WC2_PageInsBtn1
        '
        Me.WC2_PageInsBtn1.Location = New System.Drawing.Point(11, 17)
        Me.WC2_PageInsBtn1.Name = "WC2_PageInsBtn1"
        Me.WC2_PageInsBtn1.Size = New System.Drawing.Size(46, 23)
        Me.WC2_PageInsBtn1.TabIndex = 0
        Me.WC2_PageInsBtn1.Tag = "1"
        Me.WC2_PageInsBtn1.Text = "挿入"
        Me.WC2_PageInsBtn1.UseVisualStyleBackColor = True
        '
        'WC2_PageMoveField1
        '
        Me.WC2_PageMoveField1.Controls.Add(Me.WC2_PageDownBtn1)
        Me.WC2_PageMoveField1.Controls.Add(Me.WC2_PageUpBtn1)
        Me.WC2_PageMoveField1.Location = New System.Drawing.Point(65, 13)
        Me.WC2_PageMoveField1.Name = "WC2_PageMoveField1"
        Me.WC2_PageMoveField1.Size = New System.Drawing.Size(50, 81)
        Me.WC2_PageMoveField1.TabIndex = 3
        Me.WC2_PageMoveField1.TabStop = False
        Me.WC2_PageMoveField1.Text = "移動"
        '
        'WC2_PageDownBtn1
        '
        Me.WC2_PageDownBtn1.Location = New System.Drawing.Point(8, 45)
        Me.WC2_PageDownBtn1.Name = "WC2_PageDownBtn1"
        Me.WC2_PageDownBtn1.Size = New System.Drawing.Size(35, 23)
        Me.WC2_PageDownBtn1.TabIndex = 1
        Me.WC2_PageDownBtn1.Tag = "1"
        Me.WC2_PageDownBtn1.Text = "▼"
        Me.WC2_PageDownBtn1.UseVisualStyleBackColor = True
        '
        'WC2_PageUpBtn1
        '
        Me.WC2_PageUpBtn1.Location = New System.Drawing.Point(8, 18)
        Me.WC2_PageUpBtn1.Name = "WC2_PageUpBtn1"
        Me.WC2_PageUpBtn1.Size = New System.Drawing.Size(35, 23)
        Me.WC2_PageUpBtn1.TabIndex = 0
        Me.WC2_PageUpBtn1.Tag = "1"
        Me.WC2_PageUpBtn1.Text = "▲"
        Me.WC2_PageUpBtn1.UseVisualStyleBackColor = True
        '
        'WC2_JankenMsg1List
        '
        Me.WC2_JankenMsg1List.FormattingEnabled = True
        Me.WC2_JankenMsg1List.HorizontalScrollbar = True
        Me.WC2_JankenMsg1List.ItemHeight = 12
        Me.WC2_JankenMsg1List.Location = New System.Drawing.Point(11, 18)
        Me.WC2_JankenMsg1List.Name = "WC2_JankenMsg1List"
        Me.WC2_JankenMsg1List.Size = New System.Drawing.Size(225, 100)
        Me.WC2_JankenMsg1List.TabIndex = 0
        Me.WC2_JankenMsg1List.Tag = "1"
        '
        'WC2_StartingMsgField
        '
        Me.WC2_StartingMsgField.Controls.Add(Me.WC2_StartingMsgTxt)
        Me.WC2_StartingMsgField.Location = New System.Drawing.Point(6, 6)
        Me.WC2_StartingMsgField.Name = "WC2_StartingMsgField"
        Me.WC2_StartingMsgField.Size = New System.Drawing.Size(384, 49)
        Me.WC2_StartingMsgField.TabIndex = 0
        Me.WC2_StartingMsgField.TabStop = False
        Me.WC2_StartingMsgField.Text = "ゲーム開始"
        '
        'WC2_StartingMsgTxt
        '
        Me.WC2_StartingMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC2_StartingMsgTxt.Multiline = True
        Me.WC2_StartingMsgTxt.Name = "WC2_StartingMsgTxt"
        Me.WC2_StartingMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC2_StartingMsgTxt.Size = New System.Drawing.Size(362, 23)
        Me.WC2_StartingMsgTxt.TabIndex = 0
        Me.WC2_StartingMsgTxt.Tag = "1"
        '
        'WE_Char3Page
        '
        Me.WE_Char3Page.Controls.Add(Me.WC3_DummyField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_MoreEventField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_NextJankenField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_JudgmentField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_LaterField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_TurnsField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_JankenField)
        Me.WE_Char3Page.Controls.Add(Me.WC3_StartingMsgField)
        Me.WE_Char3Page.Location = New System.Drawing.Point(4, 22)
        Me.WE_Char3Page.Name = "WE_Char3Page"
        Me.WE_Char3Page.Size = New System.Drawing.Size(788, 510)
        Me.WE_Char3Page.TabIndex = 2
        Me.WE_Char3Page.Text = "キャラクター3"
        Me.WE_Char3Page.UseVisualStyleBackColor = True
        '
        'WC3_DummyField
        '
        Me.WC3_DummyField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_DummyField.Location = New System.Drawing.Point(398, 438)
        Me.WC3_DummyField.Name = "WC3_DummyField"
        Me.WC3_DummyField.Size = New System.Drawing.Size(384, 49)
        Me.WC3_DummyField.TabIndex = 7
        Me.WC3_DummyField.TabStop = False
        '
        'WC3_MoreEventField
        '
        Me.WC3_MoreEventField.Controls.Add(Me.WC3_MoreNoMsgField)
        Me.WC3_MoreEventField.Controls.Add(Me.WC3_MoreYesMsgField)
        Me.WC3_MoreEventField.Controls.Add(Me.WC3_MoreEventMsgField)
        Me.WC3_MoreEventField.Location = New System.Drawing.Point(398, 229)
        Me.WC3_MoreEventField.Name = "WC3_MoreEventField"
        Me.WC3_MoreEventField.Size = New System.Drawing.Size(384, 210)
        Me.WC3_MoreEventField.TabIndex = 6
        Me.WC3_MoreEventField.TabStop = False
        Me.WC3_MoreEventField.Text = "泣きの一回勝負"
        '
        'WC3_MoreNoMsgField
        '
        Me.WC3_MoreNoMsgField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_MoreNoMsgField.Controls.Add(Me.WC3_MoreNoMsgTxt)
        Me.WC3_MoreNoMsgField.Location = New System.Drawing.Point(195, 154)
        Me.WC3_MoreNoMsgField.Name = "WC3_MoreNoMsgField"
        Me.WC3_MoreNoMsgField.Size = New System.Drawing.Size(182, 49)
        Me.WC3_MoreNoMsgField.TabIndex = 2
        Me.WC3_MoreNoMsgField.TabStop = False
        Me.WC3_MoreNoMsgField.Text = "勝負を受けない"
        '
        'WC3_MoreNoMsgTxt
        '
        Me.WC3_MoreNoMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_MoreNoMsgTxt.Multiline = True
        Me.WC3_MoreNoMsgTxt.Name = "WC3_MoreNoMsgTxt"
        Me.WC3_MoreNoMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC3_MoreNoMsgTxt.Size = New System.Drawing.Size(160, 23)
        Me.WC3_MoreNoMsgTxt.TabIndex = 0
        Me.WC3_MoreNoMsgTxt.Tag = "2"
        '
        'WC3_MoreYesMsgField
        '
        Me.WC3_MoreYesMsgField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_MoreYesMsgField.Controls.Add(Me.WC3_MoreYesMsgTxt)
        Me.WC3_MoreYesMsgField.Location = New System.Drawing.Point(7, 154)
        Me.WC3_MoreYesMsgField.Name = "WC3_MoreYesMsgField"
        Me.WC3_MoreYesMsgField.Size = New System.Drawing.Size(182, 49)
        Me.WC3_MoreYesMsgField.TabIndex = 1
        Me.WC3_MoreYesMsgField.TabStop = False
        Me.WC3_MoreYesMsgField.Text = "勝負を受ける"
        '
        'WC3_MoreYesMsgTxt
        '
        Me.WC3_MoreYesMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_MoreYesMsgTxt.Multiline = True
        Me.WC3_MoreYesMsgTxt.Name = "WC3_MoreYesMsgTxt"
        Me.WC3_MoreYesMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC3_MoreYesMsgTxt.Size = New System.Drawing.Size(160, 23)
        Me.WC3_MoreYesMsgTxt.TabIndex = 0
        Me.WC3_MoreYesMsgTxt.Tag = "2"
        '
        'WC3_MoreEventMsgField
        '
        Me.WC3_MoreEventMsgField.Controls.Add(Me.WC3_PageEditField2)
        Me.WC3_MoreEventMsgField.Controls.Add(Me.WC3_MoreEventMsgList)
        Me.WC3_MoreEventMsgField.Location = New System.Drawing.Point(7, 18)
        Me.WC3_MoreEventMsgField.Name = "WC3_MoreEventMsgField"
        Me.WC3_MoreEventMsgField.Size = New System.Drawing.Size(370, 129)
        Me.WC3_MoreEventMsgField.TabIndex = 0
        Me.WC3_MoreEventMsgField.TabStop = False
        Me.WC3_MoreEventMsgField.Text = "イベントメッセージ"
        '
        'WC3_PageEditField2
        '
        Me.WC3_PageEditField2.Controls.Add(Me.WC3_PageDelBtn2)
        Me.WC3_PageEditField2.Controls.Add(Me.WC3_PageEditBtn2)
        Me.WC3_PageEditField2.Controls.Add(Me.WC3_PageInsBtn2)
        Me.WC3_PageEditField2.Controls.Add(Me.WC3_PageMoveField2)
        Me.WC3_PageEditField2.Location = New System.Drawing.Point(241, 18)
        Me.WC3_PageEditField2.Name = "WC3_PageEditField2"
        Me.WC3_PageEditField2.Size = New System.Drawing.Size(122, 101)
        Me.WC3_PageEditField2.TabIndex = 1
        Me.WC3_PageEditField2.TabStop = False
        Me.WC3_PageEditField2.Text = "ページ編集"
        '
        'WC3_PageDelBtn2
        '
        Me.WC3_PageDelBtn2.Location = New System.Drawing.Point(11, 70)
        Me.WC3_PageDelBtn2.Name = "WC3_PageDelBtn2"
        Me.WC3_PageDelBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC3_PageDelBtn2.TabIndex = 2
        Me.WC3_PageDelBtn2.Tag = "2"
        Me.WC3_PageDelBtn2.Text = "削除"
        Me.WC3_PageDelBtn2.UseVisualStyleBackColor = True
        '
        'WC3_PageEditBtn2
        '
        Me.WC3_PageEditBtn2.Location = New System.Drawing.Point(11, 44)
        Me.WC3_PageEditBtn2.Name = "WC3_PageEditBtn2"
        Me.WC3_PageEditBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC3_PageEditBtn2.TabIndex = 1
        Me.WC3_PageEditBtn2.Tag = "2"
        Me.WC3_PageEditBtn2.Text = "編集"
        Me.WC3_PageEditBtn2.UseVisualStyleBackColor = True
        '
        'WC3_PageInsBtn2
        '
        Me.WC3_PageInsBtn2.Location = New System.Drawing.Point(11, 17)
        Me.WC3_PageInsBtn2.Name = "WC3_PageInsBtn2"
        Me.WC3_PageInsBtn2.Size = New System.Drawing.Size(46, 23)
        Me.WC3_PageInsBtn2.TabIndex = 0
        Me.WC3_PageInsBtn2.Tag = "2"
        Me.WC3_PageInsBtn2.Text = "挿入"
        Me.WC3_PageInsBtn2.UseVisualStyleBackColor = True
        '
        'WC3_PageMoveField2
        '
        Me.WC3_PageMoveField2.Controls.Add(Me.WC3_PageDownBtn2)
        Me.WC3_PageMoveField2.Controls.Add(Me.WC3_PageUpBtn2)
        Me.WC3_PageMoveField2.Location = New System.Drawing.Point(65, 13)
        Me.WC3_PageMoveField2.Name = "WC3_PageMoveField2"
        Me.WC3_PageMoveField2.Size = New System.Drawing.Size(50, 81)
        Me.WC3_PageMoveField2.TabIndex = 3
        Me.WC3_PageMoveField2.TabStop = False
        Me.WC3_PageMoveField2.Text = "移動"
        '
        'WC3_PageDownBtn2
        '
        Me.WC3_PageDownBtn2.Location = New System.Drawing.Point(8, 45)
        Me.WC3_PageDownBtn2.Name = "WC3_PageDownBtn2"
        Me.WC3_PageDownBtn2.Size = New System.Drawing.Size(35, 23)
        Me.WC3_PageDownBtn2.TabIndex = 1
        Me.WC3_PageDownBtn2.Tag = "2"
        Me.WC3_PageDownBtn2.Text = "▼"
        Me.WC3_PageDownBtn2.UseVisualStyleBackColor = True
        '
        'WC3_PageUpBtn2
        '
        Me.WC3_PageUpBtn2.Location = New System.Drawing.Point(8, 18)
        Me.WC3_PageUpBtn2.Name = "WC3_PageUpBtn2"
        Me.WC3_PageUpBtn2.Size = New System.Drawing.Size(35, 23)
        Me.WC3_PageUpBtn2.TabIndex = 0
        Me.WC3_PageUpBtn2.Tag = "2"
        Me.WC3_PageUpBtn2.Text = "▲"
        Me.WC3_PageUpBtn2.UseVisualStyleBackColor = True
        '
        'WC3_MoreEventMsgList
        '
        Me.WC3_MoreEventMsgList.FormattingEnabled = True
        Me.WC3_MoreEventMsgList.HorizontalScrollbar = True
        Me.WC3_MoreEventMsgList.ItemHeight = 12
        Me.WC3_MoreEventMsgList.Location = New System.Drawing.Point(10, 18)
        Me.WC3_MoreEventMsgList.Name = "WC3_MoreEventMsgList"
        Me.WC3_MoreEventMsgList.Size = New System.Drawing.Size(225, 100)
        Me.WC3_MoreEventMsgList.TabIndex = 0
        Me.WC3_MoreEventMsgList.Tag = "2"
        '
        'WC3_NextJankenField
        '
        Me.WC3_NextJankenField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_NextJankenField.Controls.Add(Me.WC3_CWNextMsgField)
        Me.WC3_NextJankenField.Controls.Add(Me.WC3_PWNextMsgField)
        Me.WC3_NextJankenField.Location = New System.Drawing.Point(6, 412)
        Me.WC3_NextJankenField.Name = "WC3_NextJankenField"
        Me.WC3_NextJankenField.Size = New System.Drawing.Size(384, 75)
        Me.WC3_NextJankenField.TabIndex = 3
        Me.WC3_NextJankenField.TabStop = False
        Me.WC3_NextJankenField.Text = "次の勝負へ"
        '
        'WC3_CWNextMsgField
        '
        Me.WC3_CWNextMsgField.Controls.Add(Me.WC3_CWNextMsgTxt)
        Me.WC3_CWNextMsgField.Location = New System.Drawing.Point(194, 18)
        Me.WC3_CWNextMsgField.Name = "WC3_CWNextMsgField"
        Me.WC3_CWNextMsgField.Size = New System.Drawing.Size(183, 50)
        Me.WC3_CWNextMsgField.TabIndex = 1
        Me.WC3_CWNextMsgField.TabStop = False
        Me.WC3_CWNextMsgField.Text = "プレイヤー負け＆引き分け時"
        '
        'WC3_CWNextMsgTxt
        '
        Me.WC3_CWNextMsgTxt.Location = New System.Drawing.Point(10, 18)
        Me.WC3_CWNextMsgTxt.Multiline = True
        Me.WC3_CWNextMsgTxt.Name = "WC3_CWNextMsgTxt"
        Me.WC3_CWNextMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC3_CWNextMsgTxt.Size = New System.Drawing.Size(163, 23)
        Me.WC3_CWNextMsgTxt.TabIndex = 0
        Me.WC3_CWNextMsgTxt.Tag = "2"
        '
        'WC3_PWNextMsgField
        '
        Me.WC3_PWNextMsgField.Controls.Add(Me.WC3_PWNextMsgTxt)
        Me.WC3_PWNextMsgField.Location = New System.Drawing.Point(6, 18)
        Me.WC3_PWNextMsgField.Name = "WC3_PWNextMsgField"
        Me.WC3_PWNextMsgField.Size = New System.Drawing.Size(182, 50)
        Me.WC3_PWNextMsgField.TabIndex = 0
        Me.WC3_PWNextMsgField.TabStop = False
        Me.WC3_PWNextMsgField.Text = "プレイヤー勝ち時"
        '
        'WC3_PWNextMsgTxt
        '
        Me.WC3_PWNextMsgTxt.Location = New System.Drawing.Point(10, 18)
        Me.WC3_PWNextMsgTxt.Multiline = True
        Me.WC3_PWNextMsgTxt.Name = "WC3_PWNextMsgTxt"
        Me.WC3_PWNextMsgTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WC3_PWNextMsgTxt.Size = New System.Drawing.Size(163, 23)
        Me.WC3_PWNextMsgTxt.TabIndex = 0
        Me.WC3_PWNextMsgTxt.Tag = "2"
        '
        'WC3_JudgmentField
        '
        Me.WC3_JudgmentField.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WC3_JudgmentField.Controls.Add(Me.WC3_TimeOverMsgField)
        Me.WC3_JudgmentField.Controls.Add(Me.WC3_DrawMsgField)
        Me.WC3_JudgmentField.Controls.Add(Me.WC3_CWMsgField)
        Me.WC3_JudgmentField.Controls.Add(Me.WC3_PWMsgField)
        Me.WC3_JudgmentField.Location = New System.Drawing.Point(6, 279)
        Me.WC3_JudgmentField.Name = "WC3_JudgmentField"
        Me.WC3_JudgmentField.Size = New System.Drawing.Size(384, 123)
        Me.WC3_JudgmentField.TabIndex = 2
        Me.WC3_JudgmentField.TabStop = False
        Me.WC3_JudgmentField.Text = "勝敗"
        '
        'WC3_TimeOverMsgField
        '
        Me.WC3_TimeOverMsgField.Controls.Add(Me.WC3_TimeOverMsgTxt)
        Me.WC3_TimeOverMsgField.Location = New System.Drawing.Point(194, 70)
        Me.WC3_TimeOverMsgField.Name = "WC3_TimeOverMsgField"
        Me.WC3_TimeOverMsgField.Size = New System.Drawing.Size(183, 46)
        Me.WC3_TimeOverMsgField.TabIndex = 3
        Me.WC3_TimeOverMsgField.TabStop = False
        Me.WC3_TimeOverMsgField.Text = "時間切れ"
        '
        'WC3_TimeOverMsgTxt
        '
        Me.WC3_TimeOverMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_TimeOverMsgTxt.Name = "WC3_TimeOverMsgTxt"
        Me.WC3_TimeOverMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_TimeOverMsgTxt.TabIndex = 0
        Me.WC3_TimeOverMsgTxt.Tag = "2"
        '
        'WC3_DrawMsgField
        '
        Me.WC3_DrawMsgField.Controls.Add(Me.WC3_DrawMsgTxt)
        Me.WC3_DrawMsgField.Location = New System.Drawing.Point(6, 70)
        Me.WC3_DrawMsgField.Name = "WC3_DrawMsgField"
        Me.WC3_DrawMsgField.Size = New System.Drawing.Size(182, 46)
        Me.WC3_DrawMsgField.TabIndex = 2
        Me.WC3_DrawMsgField.TabStop = False
        Me.WC3_DrawMsgField.Text = "引き分け"
        '
        'WC3_DrawMsgTxt
        '
        Me.WC3_DrawMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_DrawMsgTxt.Name = "WC3_DrawMsgTxt"
        Me.WC3_DrawMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_DrawMsgTxt.TabIndex = 0
        Me.WC3_DrawMsgTxt.Tag = "2"
        '
        'WC3_CWMsgField
        '
        Me.WC3_CWMsgField.Controls.Add(Me.WC3_CWMsgTxt)
        Me.WC3_CWMsgField.Location = New System.Drawing.Point(194, 18)
        Me.WC3_CWMsgField.Name = "WC3_CWMsgField"
        Me.WC3_CWMsgField.Size = New System.Drawing.Size(183, 46)
        Me.WC3_CWMsgField.TabIndex = 1
        Me.WC3_CWMsgField.TabStop = False
        Me.WC3_CWMsgField.Text = "プレイヤー負け"
        '
        'WC3_CWMsgTxt
        '
        Me.WC3_CWMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_CWMsgTxt.Name = "WC3_CWMsgTxt"
        Me.WC3_CWMsgTxt.Size = New System.Drawing.Size(162, 19)
        Me.WC3_CWMsgTxt.TabIndex = 0
        Me.WC3_CWMsgTxt.Tag = "2"
        '
        'WC3_PWMsgField
        '
        Me.WC3_PWMsgField.Controls.Add(Me.WC3_PWMsgTxt)
        Me.WC3_PWMsgField.Location = New System.Drawing.Point(6, 18)
        Me.WC3_PWMsgField.Name = "WC3_PWMsgField"
        Me.WC3_PWMsgField.Size = New System.Drawing.Size(182, 46)
        Me.WC3_PWMsgField.TabIndex = 0
        Me.WC3_PWMsgField.TabStop = False
        Me.WC3_PWMsgField.Text = "プレイヤー勝ち"
        '
        'WC3_PWMsgTxt
        '
        Me.WC3_PWMsgTxt.Location = New System.Drawing.Point(11, 18)
        Me.WC3_PWMsgTxt.Name = "WC3_PWMsgTxt"
        Me.WC3_PWMsgTxt.Size = New System.Drawing.Size(162, 19)
    End Sub


End Class
