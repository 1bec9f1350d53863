Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.DecidPosField.Size = New System.Drawing.Size(104, 68)
        Me.DecidPosField.TabIndex = 9
        Me.DecidPosField.TabStop = False
        Me.DecidPosField.Text = "表示位置"
        '
        'DecidTopTxt
        '
        Me.DecidTopTxt.Location = New System.Drawing.Point(46, 41)
        Me.DecidTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidTopTxt.Name = "DecidTopTxt"
        Me.DecidTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.DecidTopTxt.TabIndex = 3
        '
        'DecidLeftTxt
        '
        Me.DecidLeftTxt.Location = New System.Drawing.Point(46, 18)
        Me.DecidLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.DecidLeftTxt.Name = "DecidLeftTxt"
        Me.DecidLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.DecidLeftTxt.TabIndex = 1
        '
        'DecidTopLabel
        '
        Me.DecidTopLabel.AutoSize = True
        Me.DecidTopLabel.Location = New System.Drawing.Point(5, 43)
        Me.DecidTopLabel.Name = "DecidTopLabel"
        Me.DecidTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.DecidTopLabel.TabIndex = 2
        Me.DecidTopLabel.Text = "Y座標："
        '
        'DecidLeftLabel
        '
        Me.DecidLeftLabel.AutoSize = True
        Me.DecidLeftLabel.Location = New System.Drawing.Point(5, 21)
        Me.DecidLeftLabel.Name = "DecidLeftLabel"
        Me.DecidLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.DecidLeftLabel.TabIndex = 0
        Me.DecidLeftLabel.Text = "X座標："
        '
        'Char3DecidSetBtn
        '
        Me.Char3DecidSetBtn.Location = New System.Drawing.Point(177, 60)
        Me.Char3DecidSetBtn.Name = "Char3DecidSetBtn"
        Me.Char3DecidSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3DecidSetBtn.TabIndex = 8
        Me.Char3DecidSetBtn.Text = "設定..."
        Me.Char3DecidSetBtn.UseVisualStyleBackColor = True
        '
        'Char3DecidImgTxt
        '
        Me.Char3DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3DecidImgTxt.Location = New System.Drawing.Point(99, 62)
        Me.Char3DecidImgTxt.Name = "Char3DecidImgTxt"
        Me.Char3DecidImgTxt.ReadOnly = True
        Me.Char3DecidImgTxt.Size = New System.Drawing.Size(72, 19)
        Me.Char3DecidImgTxt.TabIndex = 7
        '
        'Char2DecidSetBtn
        '
        Me.Char2DecidSetBtn.Location = New System.Drawing.Point(177, 36)
        Me.Char2DecidSetBtn.Name = "Char2DecidSetBtn"
        Me.Char2DecidSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2DecidSetBtn.TabIndex = 5
        Me.Char2DecidSetBtn.Text = "設定..."
        Me.Char2DecidSetBtn.UseVisualStyleBackColor = True
        '
        'Char2DecidImgTxt
        '
        Me.Char2DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2DecidImgTxt.Location = New System.Drawing.Point(99, 38)
        Me.Char2DecidImgTxt.Name = "Char2DecidImgTxt"
        Me.Char2DecidImgTxt.ReadOnly = True
        Me.Char2DecidImgTxt.Size = New System.Drawing.Size(72, 19)
        Me.Char2DecidImgTxt.TabIndex = 4
        '
        'Char1DecidSetBtn
        '
        Me.Char1DecidSetBtn.Location = New System.Drawing.Point(177, 11)
        Me.Char1DecidSetBtn.Name = "Char1DecidSetBtn"
        Me.Char1DecidSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1DecidSetBtn.TabIndex = 2
        Me.Char1DecidSetBtn.Text = "設定..."
        Me.Char1DecidSetBtn.UseVisualStyleBackColor = True
        '
        'Char1DecidImgTxt
        '
        Me.Char1DecidImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1DecidImgTxt.Location = New System.Drawing.Point(99, 15)
        Me.Char1DecidImgTxt.Name = "Char1DecidImgTxt"
        Me.Char1DecidImgTxt.ReadOnly = True
        Me.Char1DecidImgTxt.Size = New System.Drawing.Size(72, 19)
        Me.Char1DecidImgTxt.TabIndex = 1
        '
        'CharDecidPrev
        '
        Me.CharDecidPrev.AutoSize = True
        Me.CharDecidPrev.Location = New System.Drawing.Point(9, 202)
        Me.CharDecidPrev.Name = "CharDecidPrev"
        Me.CharDecidPrev.Size = New System.Drawing.Size(153, 16)
        Me.CharDecidPrev.TabIndex = 1
        Me.CharDecidPrev.TabStop = True
        Me.CharDecidPrev.Text = "キャラクター決定（クリック）時"
        Me.CharDecidPrev.UseVisualStyleBackColor = True
        '
        'CharIntroPrev
        '
        Me.CharIntroPrev.AutoSize = True
        Me.CharIntroPrev.Location = New System.Drawing.Point(9, 18)
        Me.CharIntroPrev.Name = "CharIntroPrev"
        Me.CharIntroPrev.Size = New System.Drawing.Size(189, 16)
        Me.CharIntroPrev.TabIndex = 0
        Me.CharIntroPrev.TabStop = True
        Me.CharIntroPrev.Text = "キャラクター選択（マウスオーバー）時"
        Me.CharIntroPrev.UseVisualStyleBackColor = True
        '
        'IntroSettingField
        '
        Me.IntroSettingField.Controls.Add(Me.Char3IntroPrev)
        Me.IntroSettingField.Controls.Add(Me.Char2IntroPrev)
        Me.IntroSettingField.Controls.Add(Me.Char1IntroPrev)
        Me.IntroSettingField.Controls.Add(Me.InfoSizeField)
        Me.IntroSettingField.Controls.Add(Me.IntroPosField)
        Me.IntroSettingField.Controls.Add(Me.Char3IntroSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char3IntroImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char2IntroSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char2IntroImgTxt)
        Me.IntroSettingField.Controls.Add(Me.Char1IntroSetBtn)
        Me.IntroSettingField.Controls.Add(Me.Char1IntroImgTxt)
        Me.IntroSettingField.Location = New System.Drawing.Point(6, 34)
        Me.IntroSettingField.Name = "IntroSettingField"
        Me.IntroSettingField.Size = New System.Drawing.Size(232, 162)
        Me.IntroSettingField.TabIndex = 2
        Me.IntroSettingField.TabStop = False
        '
        'Char3IntroPrev
        '
        Me.Char3IntroPrev.AutoSize = True
        Me.Char3IntroPrev.Location = New System.Drawing.Point(11, 63)
        Me.Char3IntroPrev.Name = "Char3IntroPrev"
        Me.Char3IntroPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char3IntroPrev.TabIndex = 6
        Me.Char3IntroPrev.TabStop = True
        Me.Char3IntroPrev.Text = "キャラクター3："
        Me.Char3IntroPrev.UseVisualStyleBackColor = True
        '
        'Char2IntroPrev
        '
        Me.Char2IntroPrev.AutoSize = True
        Me.Char2IntroPrev.Location = New System.Drawing.Point(11, 39)
        Me.Char2IntroPrev.Name = "Char2IntroPrev"
        Me.Char2IntroPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char2IntroPrev.TabIndex = 3
        Me.Char2IntroPrev.TabStop = True
        Me.Char2IntroPrev.Text = "キャラクター2："
        Me.Char2IntroPrev.UseVisualStyleBackColor = True
        '
        'Char1IntroPrev
        '
        Me.Char1IntroPrev.AutoSize = True
        Me.Char1IntroPrev.Location = New System.Drawing.Point(11, 16)
        Me.Char1IntroPrev.Name = "Char1IntroPrev"
        Me.Char1IntroPrev.Size = New System.Drawing.Size(87, 16)
        Me.Char1IntroPrev.TabIndex = 0
        Me.Char1IntroPrev.TabStop = True
        Me.Char1IntroPrev.Text = "キャラクター1："
        Me.Char1IntroPrev.UseVisualStyleBackColor = True
        '
        'InfoSizeField
        '
        Me.InfoSizeField.Controls.Add(Me.IntroHeightTxt)
        Me.InfoSizeField.Controls.Add(Me.IntroWidthTxt)
        Me.InfoSizeField.Controls.Add(Me.IntroHeightLabel)
        Me.InfoSizeField.Controls.Add(Me.IntroWidthLabel)
        Me.InfoSizeField.Location = New System.Drawing.Point(118, 88)
        Me.InfoSizeField.Name = "InfoSizeField"
        Me.InfoSizeField.Size = New System.Drawing.Size(105, 68)
        Me.InfoSizeField.TabIndex = 10
        Me.InfoSizeField.TabStop = False
        Me.InfoSizeField.Text = "表示サイズ"
        '
        'IntroHeightTxt
        '
        Me.IntroHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.IntroHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.IntroHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IntroHeightTxt.Name = "IntroHeightTxt"
        Me.IntroHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.IntroHeightTxt.TabIndex = 3
        Me.IntroHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IntroWidthTxt
        '
        Me.IntroWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.IntroWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.IntroWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IntroWidthTxt.Name = "IntroWidthTxt"
        Me.IntroWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.IntroWidthTxt.TabIndex = 1
        Me.IntroWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IntroHeightLabel
        '
        Me.IntroHeightLabel.AutoSize = True
        Me.IntroHeightLabel.Location = New System.Drawing.Point(8, 43)
        Me.IntroHeightLabel.Name = "IntroHeightLabel"
        Me.IntroHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.IntroHeightLabel.TabIndex = 2
        Me.IntroHeightLabel.Text = "高さ："
        '
        'IntroWidthLabel
        '
        Me.IntroWidthLabel.AutoSize = True
        Me.IntroWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.IntroWidthLabel.Name = "IntroWidthLabel"
        Me.IntroWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.IntroWidthLabel.TabIndex = 0
        Me.IntroWidthLabel.Text = "横幅："
        '
        'IntroPosField
        '
        Me.IntroPosField.Controls.Add(Me.IntroTopTxt)
        Me.IntroPosField.Controls.Add(Me.IntroLeftTxt)
        Me.IntroPosField.Controls.Add(Me.IntroTopLabel)
        Me.IntroPosField.Controls.Add(Me.IntroLeftLabel)
        Me.IntroPosField.Location = New System.Drawing.Point(8, 88)
        Me.IntroPosField.Name = "IntroPosField"
        Me.IntroPosField.Size = New System.Drawing.Size(105, 68)
        Me.IntroPosField.TabIndex = 9
        Me.IntroPosField.TabStop = False
        Me.IntroPosField.Text = "表示位置"
        '
        'IntroTopTxt
        '
        Me.IntroTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.IntroTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.IntroTopTxt.Name = "IntroTopTxt"
        Me.IntroTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.IntroTopTxt.TabIndex = 3
        '
        'IntroLeftTxt
        '
        Me.IntroLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.IntroLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.IntroLeftTxt.Name = "IntroLeftTxt"
        Me.IntroLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.IntroLeftTxt.TabIndex = 1
        '
        'IntroTopLabel
        '
        Me.IntroTopLabel.AutoSize = True
        Me.IntroTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.IntroTopLabel.Name = "IntroTopLabel"
        Me.IntroTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.IntroTopLabel.TabIndex = 2
        Me.IntroTopLabel.Text = "Y座標："
        '
        'IntroLeftLabel
        '
        Me.IntroLeftLabel.AutoSize = True
        Me.IntroLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.IntroLeftLabel.Name = "IntroLeftLabel"
        Me.IntroLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.IntroLeftLabel.TabIndex = 0
        Me.IntroLeftLabel.Text = "X座標："
        '
        'Char3IntroSetBtn
        '
        Me.Char3IntroSetBtn.Location = New System.Drawing.Point(177, 60)
        Me.Char3IntroSetBtn.Name = "Char3IntroSetBtn"
        Me.Char3IntroSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3IntroSetBtn.TabIndex = 8
        Me.Char3IntroSetBtn.Text = "設定..."
        Me.Char3IntroSetBtn.UseVisualStyleBackColor = True
        '
        'Char3IntroImgTxt
        '
        Me.Char3IntroImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3IntroImgTxt.Location = New System.Drawing.Point(99, 62)
        Me.Char3IntroImgTxt.Name = "Char3IntroImgTxt"
        Me.Char3IntroImgTxt.ReadOnly = True
        Me.Char3IntroImgTxt.Size = New System.Drawing.Size(72, 19)
        Me.Char3IntroImgTxt.TabIndex = 7
        '
        'Char2IntroSetBtn
        '
        Me.Char2IntroSetBtn.Location = New System.Drawing.Point(177, 36)
        Me.Char2IntroSetBtn.Name = "Char2IntroSetBtn"
        Me.Char2IntroSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2IntroSetBtn.TabIndex = 5
        Me.Char2IntroSetBtn.Text = "設定..."
        Me.Char2IntroSetBtn.UseVisualStyleBackColor = True
        '
        'Char2IntroImgTxt
        '
        Me.Char2IntroImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2IntroImgTxt.Location = New System.Drawing.Point(99, 38)
        Me.Char2IntroImgTxt.Name = "Char2IntroImgTxt"
        Me.Char2IntroImgTxt.ReadOnly = True
        Me.Char2IntroImgTxt.Size = New System.Drawing.Size(72, 19)
        Me.Char2IntroImgTxt.TabIndex = 4
        '
        'Char1IntroSetBtn
        '
        Me.Char1IntroSetBtn.Location = New System.Drawing.Point(177, 11)
        Me.Char1IntroSetBtn.Name = "Char1IntroSetBtn"
        Me.Char1IntroSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1IntroSetBtn.TabIndex = 2
        Me.Char1IntroSetBtn.Text = "設定..."
        Me.Char1IntroSetBtn.UseVisualStyleBackColor = True
        '
        'Char1IntroImgTxt
        '
        Me.Char1IntroImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1IntroImgTxt.Location = New System.Drawing.Point(99, 15)
        Me.Char1IntroImgTxt.Name = "Char1IntroImgTxt"
        Me.Char1IntroImgTxt.ReadOnly = True
        Me.Char1IntroImgTxt.Size = New System.Drawing.Size(72, 19)
        Me.Char1IntroImgTxt.TabIndex = 1
        '
        'CharSelectBtnField
        '
        Me.CharSelectBtnField.Controls.Add(Me.Char3Field)
        Me.CharSelectBtnField.Controls.Add(Me.Char2Field)
        Me.CharSelectBtnField.Controls.Add(Me.Char1Field)
        Me.CharSelectBtnField.Location = New System.Drawing.Point(9, 236)
        Me.CharSelectBtnField.Name = "CharSelectBtnField"
        Me.CharSelectBtnField.Size = New System.Drawing.Size(244, 453)
        Me.CharSelectBtnField.TabIndex = 2
        Me.CharSelectBtnField.TabStop = False
        Me.CharSelectBtnField.Text = "キャラクター選択ボタン"
        '
        'Char3Field
        '
        Me.Char3Field.Controls.Add(Me.Char3RolloverSetBtn)
        Me.Char3Field.Controls.Add(Me.Char3RolloverTxt)
        Me.Char3Field.Controls.Add(Me.Char3RolloverLabel)
        Me.Char3Field.Controls.Add(Me.Char3BtnSizeField)
        Me.Char3Field.Controls.Add(Me.Char3BtnPosField)
        Me.Char3Field.Controls.Add(Me.Char3BtnImgSetBtn)
        Me.Char3Field.Controls.Add(Me.Char3BtnImgTxt)
        Me.Char3Field.Controls.Add(Me.Char3BtnImgLabel)
        Me.Char3Field.Location = New System.Drawing.Point(6, 308)
        Me.Char3Field.Name = "Char3Field"
        Me.Char3Field.Size = New System.Drawing.Size(232, 139)
        Me.Char3Field.TabIndex = 2
        Me.Char3Field.TabStop = False
        Me.Char3Field.Text = "キャラクター3"
        '
        'Char3RolloverSetBtn
        '
        Me.Char3RolloverSetBtn.Location = New System.Drawing.Point(177, 37)
        Me.Char3RolloverSetBtn.Name = "Char3RolloverSetBtn"
        Me.Char3RolloverSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3RolloverSetBtn.TabIndex = 5
        Me.Char3RolloverSetBtn.Text = "設定..."
        Me.Char3RolloverSetBtn.UseVisualStyleBackColor = True
        '
        'Char3RolloverTxt
        '
        Me.Char3RolloverTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3RolloverTxt.Location = New System.Drawing.Point(91, 39)
        Me.Char3RolloverTxt.Name = "Char3RolloverTxt"
        Me.Char3RolloverTxt.ReadOnly = True
        Me.Char3RolloverTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char3RolloverTxt.TabIndex = 4
        '
        'Char3RolloverLabel
        '
        Me.Char3RolloverLabel.AutoSize = True
        Me.Char3RolloverLabel.Location = New System.Drawing.Point(10, 42)
        Me.Char3RolloverLabel.Name = "Char3RolloverLabel"
        Me.Char3RolloverLabel.Size = New System.Drawing.Size(79, 12)
        Me.Char3RolloverLabel.TabIndex = 3
        Me.Char3RolloverLabel.Text = "ロールオーバー："
        '
        'Char3BtnSizeField
        '
        Me.Char3BtnSizeField.Controls.Add(Me.CS_InfoLabel2)
        Me.Char3BtnSizeField.Location = New System.Drawing.Point(119, 64)
        Me.Char3BtnSizeField.Name = "Char3BtnSizeField"
        Me.Char3BtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char3BtnSizeField.TabIndex = 7
        Me.Char3BtnSizeField.TabStop = False
        Me.Char3BtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel2
        '
        Me.CS_InfoLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel2.Location = New System.Drawing.Point(6, 18)
        Me.CS_InfoLabel2.Name = "CS_InfoLabel2"
        Me.CS_InfoLabel2.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel2.Size = New System.Drawing.Size(94, 34)
        Me.CS_InfoLabel2.TabIndex = 0
        Me.CS_InfoLabel2.Text = "ゲーム開始ボタンと共通"
        '
        'Char3BtnPosField
        '
        Me.Char3BtnPosField.Controls.Add(Me.Char3BtnTopTxt)
        Me.Char3BtnPosField.Controls.Add(Me.Char3BtnLeftTxt)
        Me.Char3BtnPosField.Controls.Add(Me.Char3BtnTopLabel)
        Me.Char3BtnPosField.Controls.Add(Me.Char3BtnLeftLabel)
        Me.Char3BtnPosField.Location = New System.Drawing.Point(8, 64)
        Me.Char3BtnPosField.Name = "Char3BtnPosField"
        Me.Char3BtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char3BtnPosField.TabIndex = 6
        Me.Char3BtnPosField.TabStop = False
        Me.Char3BtnPosField.Text = "表示位置"
        '
        'Char3BtnTopTxt
        '
        Me.Char3BtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char3BtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char3BtnTopTxt.Name = "Char3BtnTopTxt"
        Me.Char3BtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char3BtnTopTxt.TabIndex = 3
        '
        'Char3BtnLeftTxt
        '
        Me.Char3BtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char3BtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char3BtnLeftTxt.Name = "Char3BtnLeftTxt"
        Me.Char3BtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char3BtnLeftTxt.TabIndex = 1
        '
        'Char3BtnTopLabel
        '
        Me.Char3BtnTopLabel.AutoSize = True
        Me.Char3BtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char3BtnTopLabel.Name = "Char3BtnTopLabel"
        Me.Char3BtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char3BtnTopLabel.TabIndex = 2
        Me.Char3BtnTopLabel.Text = "Y座標："
        '
        'Char3BtnLeftLabel
        '
        Me.Char3BtnLeftLabel.AutoSize = True
        Me.Char3BtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char3BtnLeftLabel.Name = "Char3BtnLeftLabel"
        Me.Char3BtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char3BtnLeftLabel.TabIndex = 0
        Me.Char3BtnLeftLabel.Text = "X座標："
        '
        'Char3BtnImgSetBtn
        '
        Me.Char3BtnImgSetBtn.Location = New System.Drawing.Point(177, 12)
        Me.Char3BtnImgSetBtn.Name = "Char3BtnImgSetBtn"
        Me.Char3BtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char3BtnImgSetBtn.TabIndex = 2
        Me.Char3BtnImgSetBtn.Text = "設定..."
        Me.Char3BtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char3BtnImgTxt
        '
        Me.Char3BtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char3BtnImgTxt.Location = New System.Drawing.Point(91, 16)
        Me.Char3BtnImgTxt.Name = "Char3BtnImgTxt"
        Me.Char3BtnImgTxt.ReadOnly = True
        Me.Char3BtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char3BtnImgTxt.TabIndex = 1
        '
        'Char3BtnImgLabel
        '
        Me.Char3BtnImgLabel.AutoSize = True
        Me.Char3BtnImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.Char3BtnImgLabel.Name = "Char3BtnImgLabel"
        Me.Char3BtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char3BtnImgLabel.TabIndex = 0
        Me.Char3BtnImgLabel.Text = "ボタンイメージ："
        '
        'Char2Field
        '
        Me.Char2Field.Controls.Add(Me.Char2RolloverSetBtn)
        Me.Char2Field.Controls.Add(Me.Char2RolloverTxt)
        Me.Char2Field.Controls.Add(Me.Char2RolloverLabel)
        Me.Char2Field.Controls.Add(Me.Char2BtnSizeField)
        Me.Char2Field.Controls.Add(Me.Char2BtnPosField)
        Me.Char2Field.Controls.Add(Me.Char2BtnImgSetBtn)
        Me.Char2Field.Controls.Add(Me.Char2BtnImgTxt)
        Me.Char2Field.Controls.Add(Me.Char2BtnImgLabel)
        Me.Char2Field.Location = New System.Drawing.Point(6, 163)
        Me.Char2Field.Name = "Char2Field"
        Me.Char2Field.Size = New System.Drawing.Size(232, 139)
        Me.Char2Field.TabIndex = 1
        Me.Char2Field.TabStop = False
        Me.Char2Field.Text = "キャラクター2"
        '
        'Char2RolloverSetBtn
        '
        Me.Char2RolloverSetBtn.Location = New System.Drawing.Point(177, 37)
        Me.Char2RolloverSetBtn.Name = "Char2RolloverSetBtn"
        Me.Char2RolloverSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2RolloverSetBtn.TabIndex = 5
        Me.Char2RolloverSetBtn.Text = "設定..."
        Me.Char2RolloverSetBtn.UseVisualStyleBackColor = True
        '
        'Char2RolloverTxt
        '
        Me.Char2RolloverTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2RolloverTxt.Location = New System.Drawing.Point(91, 39)
        Me.Char2RolloverTxt.Name = "Char2RolloverTxt"
        Me.Char2RolloverTxt.ReadOnly = True
        Me.Char2RolloverTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char2RolloverTxt.TabIndex = 4
        '
        'Char2RolloverLabel
        '
        Me.Char2RolloverLabel.AutoSize = True
        Me.Char2RolloverLabel.Location = New System.Drawing.Point(10, 42)
        Me.Char2RolloverLabel.Name = "Char2RolloverLabel"
        Me.Char2RolloverLabel.Size = New System.Drawing.Size(79, 12)
        Me.Char2RolloverLabel.TabIndex = 3
        Me.Char2RolloverLabel.Text = "ロールオーバー："
        '
        'Char2BtnSizeField
        '
        Me.Char2BtnSizeField.Controls.Add(Me.CS_InfoLabel1)
        Me.Char2BtnSizeField.Location = New System.Drawing.Point(119, 64)
        Me.Char2BtnSizeField.Name = "Char2BtnSizeField"
        Me.Char2BtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char2BtnSizeField.TabIndex = 7
        Me.Char2BtnSizeField.TabStop = False
        Me.Char2BtnSizeField.Text = "表示サイズ"
        '
        'CS_InfoLabel1
        '
        Me.CS_InfoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CS_InfoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CS_InfoLabel1.Location = New System.Drawing.Point(6, 18)
        Me.CS_InfoLabel1.Name = "CS_InfoLabel1"
        Me.CS_InfoLabel1.Padding = New System.Windows.Forms.Padding(3)
        Me.CS_InfoLabel1.Size = New System.Drawing.Size(94, 34)
        Me.CS_InfoLabel1.TabIndex = 0
        Me.CS_InfoLabel1.Text = "ゲーム開始ボタンと共通"
        '
        'Char2BtnPosField
        '
        Me.Char2BtnPosField.Controls.Add(Me.Char2BtnTopTxt)
        Me.Char2BtnPosField.Controls.Add(Me.Char2BtnLeftTxt)
        Me.Char2BtnPosField.Controls.Add(Me.Char2BtnTopLabel)
        Me.Char2BtnPosField.Controls.Add(Me.Char2BtnLeftLabel)
        Me.Char2BtnPosField.Location = New System.Drawing.Point(8, 64)
        Me.Char2BtnPosField.Name = "Char2BtnPosField"
        Me.Char2BtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char2BtnPosField.TabIndex = 6
        Me.Char2BtnPosField.TabStop = False
        Me.Char2BtnPosField.Text = "表示位置"
        '
        'Char2BtnTopTxt
        '
        Me.Char2BtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char2BtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char2BtnTopTxt.Name = "Char2BtnTopTxt"
        Me.Char2BtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char2BtnTopTxt.TabIndex = 3
        '
        'Char2BtnLeftTxt
        '
        Me.Char2BtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char2BtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char2BtnLeftTxt.Name = "Char2BtnLeftTxt"
        Me.Char2BtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char2BtnLeftTxt.TabIndex = 1
        '
        'Char2BtnTopLabel
        '
        Me.Char2BtnTopLabel.AutoSize = True
        Me.Char2BtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char2BtnTopLabel.Name = "Char2BtnTopLabel"
        Me.Char2BtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char2BtnTopLabel.TabIndex = 2
        Me.Char2BtnTopLabel.Text = "Y座標："
        '
        'Char2BtnLeftLabel
        '
        Me.Char2BtnLeftLabel.AutoSize = True
        Me.Char2BtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char2BtnLeftLabel.Name = "Char2BtnLeftLabel"
        Me.Char2BtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char2BtnLeftLabel.TabIndex = 0
        Me.Char2BtnLeftLabel.Text = "X座標："
        '
        'Char2BtnImgSetBtn
        '
        Me.Char2BtnImgSetBtn.Location = New System.Drawing.Point(177, 12)
        Me.Char2BtnImgSetBtn.Name = "Char2BtnImgSetBtn"
        Me.Char2BtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char2BtnImgSetBtn.TabIndex = 2
        Me.Char2BtnImgSetBtn.Text = "設定..."
        Me.Char2BtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char2BtnImgTxt
        '
        Me.Char2BtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char2BtnImgTxt.Location = New System.Drawing.Point(91, 16)
        Me.Char2BtnImgTxt.Name = "Char2BtnImgTxt"
        Me.Char2BtnImgTxt.ReadOnly = True
        Me.Char2BtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char2BtnImgTxt.TabIndex = 1
        '
        'Char2BtnImgLabel
        '
        Me.Char2BtnImgLabel.AutoSize = True
        Me.Char2BtnImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.Char2BtnImgLabel.Name = "Char2BtnImgLabel"
        Me.Char2BtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char2BtnImgLabel.TabIndex = 0
        Me.Char2BtnImgLabel.Text = "ボタンイメージ："
        '
        'Char1Field
        '
        Me.Char1Field.Controls.Add(Me.Char1RolloverSetBtn)
        Me.Char1Field.Controls.Add(Me.Char1RolloverTxt)
        Me.Char1Field.Controls.Add(Me.Char1RolloverLabel)
        Me.Char1Field.Controls.Add(Me.Char1BtnSizeField)
        Me.Char1Field.Controls.Add(Me.Char1BtnPosField)
        Me.Char1Field.Controls.Add(Me.Char1BtnImgSetBtn)
        Me.Char1Field.Controls.Add(Me.Char1BtnImgTxt)
        Me.Char1Field.Controls.Add(Me.Char1BtnImgLabel)
        Me.Char1Field.Location = New System.Drawing.Point(6, 18)
        Me.Char1Field.Name = "Char1Field"
        Me.Char1Field.Size = New System.Drawing.Size(232, 139)
        Me.Char1Field.TabIndex = 0
        Me.Char1Field.TabStop = False
        Me.Char1Field.Text = "キャラクター1"
        '
        'Char1RolloverSetBtn
        '
        Me.Char1RolloverSetBtn.Location = New System.Drawing.Point(177, 37)
        Me.Char1RolloverSetBtn.Name = "Char1RolloverSetBtn"
        Me.Char1RolloverSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1RolloverSetBtn.TabIndex = 5
        Me.Char1RolloverSetBtn.Text = "設定..."
        Me.Char1RolloverSetBtn.UseVisualStyleBackColor = True
        '
        'Char1RolloverTxt
        '
        Me.Char1RolloverTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1RolloverTxt.Location = New System.Drawing.Point(91, 39)
        Me.Char1RolloverTxt.Name = "Char1RolloverTxt"
        Me.Char1RolloverTxt.ReadOnly = True
        Me.Char1RolloverTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char1RolloverTxt.TabIndex = 4
        '
        'Char1RolloverLabel
        '
        Me.Char1RolloverLabel.AutoSize = True
        Me.Char1RolloverLabel.Location = New System.Drawing.Point(10, 42)
        Me.Char1RolloverLabel.Name = "Char1RolloverLabel"
        Me.Char1RolloverLabel.Size = New System.Drawing.Size(79, 12)
        Me.Char1RolloverLabel.TabIndex = 3
        Me.Char1RolloverLabel.Text = "ロールオーバー："
        '
        'Char1BtnSizeField
        '
        Me.Char1BtnSizeField.Controls.Add(Me.CS_BtnHeightTxt)
        Me.Char1BtnSizeField.Controls.Add(Me.CS_BtnWidthTxt)
        Me.Char1BtnSizeField.Controls.Add(Me.CS_BtnHeightLabel)
        Me.Char1BtnSizeField.Controls.Add(Me.CS_BtnWidthLabel)
        Me.Char1BtnSizeField.Location = New System.Drawing.Point(119, 64)
        Me.Char1BtnSizeField.Name = "Char1BtnSizeField"
        Me.Char1BtnSizeField.Size = New System.Drawing.Size(105, 68)
        Me.Char1BtnSizeField.TabIndex = 7
        Me.Char1BtnSizeField.TabStop = False
        Me.Char1BtnSizeField.Text = "表示サイズ"
        '
        'CS_BtnHeightTxt
        '
        Me.CS_BtnHeightTxt.Location = New System.Drawing.Point(47, 41)
        Me.CS_BtnHeightTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.CS_BtnHeightTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CS_BtnHeightTxt.Name = "CS_BtnHeightTxt"
        Me.CS_BtnHeightTxt.Size = New System.Drawing.Size(48, 19)
        Me.CS_BtnHeightTxt.TabIndex = 3
        Me.CS_BtnHeightTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CS_BtnWidthTxt
        '
        Me.CS_BtnWidthTxt.Location = New System.Drawing.Point(47, 18)
        Me.CS_BtnWidthTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.CS_BtnWidthTxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CS_BtnWidthTxt.Name = "CS_BtnWidthTxt"
        Me.CS_BtnWidthTxt.Size = New System.Drawing.Size(48, 19)
        Me.CS_BtnWidthTxt.TabIndex = 1
        Me.CS_BtnWidthTxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CS_BtnHeightLabel
        '
        Me.CS_BtnHeightLabel.AutoSize = True
        Me.CS_BtnHeightLabel.Location = New System.Drawing.Point(11, 43)
        Me.CS_BtnHeightLabel.Name = "CS_BtnHeightLabel"
        Me.CS_BtnHeightLabel.Size = New System.Drawing.Size(31, 12)
        Me.CS_BtnHeightLabel.TabIndex = 2
        Me.CS_BtnHeightLabel.Text = "高さ："
        '
        'CS_BtnWidthLabel
        '
        Me.CS_BtnWidthLabel.AutoSize = True
        Me.CS_BtnWidthLabel.Location = New System.Drawing.Point(8, 21)
        Me.CS_BtnWidthLabel.Name = "CS_BtnWidthLabel"
        Me.CS_BtnWidthLabel.Size = New System.Drawing.Size(35, 12)
        Me.CS_BtnWidthLabel.TabIndex = 0
        Me.CS_BtnWidthLabel.Text = "横幅："
        '
        'Char1BtnPosField
        '
        Me.Char1BtnPosField.Controls.Add(Me.Char1BtnTopTxt)
        Me.Char1BtnPosField.Controls.Add(Me.Char1BtnLeftTxt)
        Me.Char1BtnPosField.Controls.Add(Me.Char1BtnTopLabel)
        Me.Char1BtnPosField.Controls.Add(Me.Char1BtnLeftLabel)
        Me.Char1BtnPosField.Location = New System.Drawing.Point(8, 64)
        Me.Char1BtnPosField.Name = "Char1BtnPosField"
        Me.Char1BtnPosField.Size = New System.Drawing.Size(105, 68)
        Me.Char1BtnPosField.TabIndex = 6
        Me.Char1BtnPosField.TabStop = False
        Me.Char1BtnPosField.Text = "表示位置"
        '
        'Char1BtnTopTxt
        '
        Me.Char1BtnTopTxt.Location = New System.Drawing.Point(47, 41)
        Me.Char1BtnTopTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char1BtnTopTxt.Name = "Char1BtnTopTxt"
        Me.Char1BtnTopTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char1BtnTopTxt.TabIndex = 3
        '
        'Char1BtnLeftTxt
        '
        Me.Char1BtnLeftTxt.Location = New System.Drawing.Point(47, 18)
        Me.Char1BtnLeftTxt.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.Char1BtnLeftTxt.Name = "Char1BtnLeftTxt"
        Me.Char1BtnLeftTxt.Size = New System.Drawing.Size(48, 19)
        Me.Char1BtnLeftTxt.TabIndex = 1
        '
        'Char1BtnTopLabel
        '
        Me.Char1BtnTopLabel.AutoSize = True
        Me.Char1BtnTopLabel.Location = New System.Drawing.Point(6, 43)
        Me.Char1BtnTopLabel.Name = "Char1BtnTopLabel"
        Me.Char1BtnTopLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char1BtnTopLabel.TabIndex = 2
        Me.Char1BtnTopLabel.Text = "Y座標："
        '
        'Char1BtnLeftLabel
        '
        Me.Char1BtnLeftLabel.AutoSize = True
        Me.Char1BtnLeftLabel.Location = New System.Drawing.Point(6, 21)
        Me.Char1BtnLeftLabel.Name = "Char1BtnLeftLabel"
        Me.Char1BtnLeftLabel.Size = New System.Drawing.Size(42, 12)
        Me.Char1BtnLeftLabel.TabIndex = 0
        Me.Char1BtnLeftLabel.Text = "X座標："
        '
        'Char1BtnImgSetBtn
        '
        Me.Char1BtnImgSetBtn.Location = New System.Drawing.Point(177, 12)
        Me.Char1BtnImgSetBtn.Name = "Char1BtnImgSetBtn"
        Me.Char1BtnImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Char1BtnImgSetBtn.TabIndex = 2
        Me.Char1BtnImgSetBtn.Text = "設定..."
        Me.Char1BtnImgSetBtn.UseVisualStyleBackColor = True
        '
        'Char1BtnImgTxt
        '
        Me.Char1BtnImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Char1BtnImgTxt.Location = New System.Drawing.Point(91, 16)
        Me.Char1BtnImgTxt.Name = "Char1BtnImgTxt"
        Me.Char1BtnImgTxt.ReadOnly = True
        Me.Char1BtnImgTxt.Size = New System.Drawing.Size(80, 19)
        Me.Char1BtnImgTxt.TabIndex = 1
        '
        'Char1BtnImgLabel
        '
        Me.Char1BtnImgLabel.AutoSize = True
        Me.Char1BtnImgLabel.Location = New System.Drawing.Point(10, 19)
        Me.Char1BtnImgLabel.Name = "Char1BtnImgLabel"
        Me.Char1BtnImgLabel.Size = New System.Drawing.Size(75, 12)
        Me.Char1BtnImgLabel.TabIndex = 0
        Me.Char1BtnImgLabel.Text = "ボタンイメージ："
        '
        'MainFormPage
        '
        Me.MainFormPage.Controls.Add(Me.MainFormTab)
        Me.MainFormPage.Location = New System.Drawing.Point(4, 22)
        Me.MainFormPage.Name = "MainFormPage"
        Me.MainFormPage.Size = New System.Drawing.Size(796, 536)
        Me.MainFormPage.TabIndex = 2
        Me.MainFormPage.Text = "ゲーム画面"
        Me.MainFormPage.UseVisualStyleBackColor = True
        '
        'MainFormTab
        '
        Me.MainFormTab.Controls.Add(Me.MF_CommonDesignPage)
        Me.MainFormTab.Controls.Add(Me.MF_Char1Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char2Page)
        Me.MainFormTab.Controls.Add(Me.MF_Char3Page)
        Me.MainFormTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFormTab.Location = New System.Drawing.Point(0, 0)
        Me.MainFormTab.Name = "MainFormTab"
        Me.MainFormTab.SelectedIndex = 0
        Me.MainFormTab.Size = New System.Drawing.Size(796, 536)
        Me.MainFormTab.TabIndex = 0
        Me.MainFormTab.Tag = ""
        '
        'MF_CommonDesignPage
        '
        Me.MF_CommonDesignPage.Controls.Add(Me.MC_SplitContainer)
        Me.MF_CommonDesignPage.Location = New System.Drawing.Point(4, 22)
        Me.MF_CommonDesignPage.Name = "MF_CommonDesignPage"
        Me.MF_CommonDesignPage.Size = New System.Drawing.Size(788, 510)
        Me.MF_CommonDesignPage.TabIndex = 3
        Me.MF_CommonDesignPage.Text = "共通デザイン"
        Me.MF_CommonDesignPage.UseVisualStyleBackColor = True
        '
        'MC_SplitContainer
        '
        Me.MC_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MC_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MC_SplitContainer.Name = "MC_SplitContainer"
        '
        'MC_SplitContainer.Panel1
        '
        Me.MC_SplitContainer.Panel1.Controls.Add(Me.MC_ImageField)
        '
        'MC_SplitContainer.Panel2
        '
        Me.MC_SplitContainer.Panel2.Controls.Add(Me.MC_PropertyField)
        Me.MC_SplitContainer.Size = New System.Drawing.Size(788, 510)
        Me.MC_SplitContainer.SplitterDistance = 505
        Me.MC_SplitContainer.TabIndex = 6
        '
        'MC_ImageField
        '
        Me.MC_ImageField.Controls.Add(Me.MC_ImgFieldPanel)
        Me.MC_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.MC_ImageField.Name = "MC_ImageField"
        Me.MC_ImageField.Size = New System.Drawing.Size(505, 510)
        Me.MC_ImageField.TabIndex = 0
        Me.MC_ImageField.TabStop = False
        Me.MC_ImageField.Text = "イメージ"
        '
        'MC_ImgFieldPanel
        '
        Me.MC_ImgFieldPanel.AutoScroll = True
        Me.MC_ImgFieldPanel.Controls.Add(Me.MC_ImagePanel)
        Me.MC_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC_ImgFieldPanel.Name = "MC_ImgFieldPanel"
        Me.MC_ImgFieldPanel.Size = New System.Drawing.Size(499, 492)
        Me.MC_ImgFieldPanel.TabIndex = 0
        '
        'MC_ImagePanel
        '
        Me.MC_ImagePanel.AutoScroll = True
        Me.MC_ImagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifeCountPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifeCountPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_TempPaperPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_TempScissorsPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_TempRockPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_MsgWndPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_FramePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_ComChoicePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PaperPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_ScissorsPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic5)
        Me.MC_ImagePanel.Controls.Add(Me.MC_RockPic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic4)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic3)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic2)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic1)
        Me.MC_ImagePanel.Controls.Add(Me.MC_CLifePic0)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic5)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic4)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic3)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic2)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic1)
        Me.MC_ImagePanel.Controls.Add(Me.MC_PLifePic0)
        Me.MC_ImagePanel.Controls.Add(Me.MC_FacePic)
        Me.MC_ImagePanel.Controls.Add(Me.MC_MainPic)
        Me.MC_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC_ImagePanel.Name = "MC_ImagePanel"
        Me.MC_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC_ImagePanel.TabIndex = 0
        '
        'MC_CLifePic
        '
        Me.MC_CLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_CLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_CLifePic.Location = New System.Drawing.Point(450, 9)
        Me.MC_CLifePic.Name = "MC_CLifePic"
        Me.MC_CLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC_CLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_CLifePic.TabIndex = 172
        Me.MC_CLifePic.TabStop = False
        Me.MC_CLifePic.Visible = False
        '
        'MC_PLifePic
        '
        Me.MC_PLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC_PLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_PLifePic.Location = New System.Drawing.Point(12, 9)
        Me.MC_PLifePic.Name = "MC_PLifePic"
        Me.MC_PLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC_PLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_PLifePic.TabIndex = 171
        Me.MC_PLifePic.TabStop = False
        Me.MC_PLifePic.Visible = False
        '
        'MC_CLifeCountPic
        '
        Me.MC_CLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_CLifeCountPic.Location = New System.Drawing.Point(414, 9)
        Me.MC_CLifeCountPic.Name = "MC_CLifeCountPic"
        Me.MC_CLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC_CLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_CLifeCountPic.TabIndex = 170
        Me.MC_CLifeCountPic.TabStop = False
        Me.MC_CLifeCountPic.Visible = False
        '
        'MC_PLifeCountPic
        '
        Me.MC_PLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_PLifeCountPic.Location = New System.Drawing.Point(30, 9)
        Me.MC_PLifeCountPic.Name = "MC_PLifeCountPic"
        Me.MC_PLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC_PLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_PLifeCountPic.TabIndex = 169
        Me.MC_PLifeCountPic.TabStop = False
        Me.MC_PLifeCountPic.Visible = False
        '
        'MC_TempPaperPic
        '
        Me.MC_TempPaperPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_TempPaperPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_TempPaperPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC_TempPaperPic.Location = New System.Drawing.Point(160, 304)
        Me.MC_TempPaperPic.Name = "MC_TempPaperPic"
        Me.MC_TempPaperPic.Size = New System.Drawing.Size(55, 55)
        Me.MC_TempPaperPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_TempPaperPic.TabIndex = 122
        Me.MC_TempPaperPic.TabStop = False
        Me.MC_TempPaperPic.Tag = ""
        Me.MC_TempPaperPic.Visible = False
        '
        'MC_TempScissorsPic
        '
        Me.MC_TempScissorsPic.BackColor = System.Drawing.Color.Transparent
        Me.MC_TempScissorsPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC_TempScissorsPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC_TempScissorsPic.Location = New System.Drawing.Point(99, 304)
        Me.MC_TempScissorsPic.Name = "MC_TempScissorsPic"
        Me.MC_TempScissorsPic.Size = New System.Drawing.Size(55, 55)
        Me.MC_TempScissorsPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC_TempScissorsPic.TabIndex = 121
    End Sub
End Class
