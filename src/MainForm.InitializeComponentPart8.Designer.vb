Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'MC1_ImagePanel
        '
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic3)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic2)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic1)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_CLifePic0)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic5)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic4)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic3)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic2)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic1)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_PLifePic0)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_FacePic)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_MsgWndPic)
        Me.MC1_ImagePanel.Controls.Add(Me.MC1_MainPic)
        Me.MC1_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC1_ImagePanel.Name = "MC1_ImagePanel"
        Me.MC1_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC1_ImagePanel.TabIndex = 0
        '
        'MC1_CLifePic
        '
        Me.MC1_CLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic.Location = New System.Drawing.Point(450, 9)
        Me.MC1_CLifePic.Name = "MC1_CLifePic"
        Me.MC1_CLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC1_CLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic.TabIndex = 173
        Me.MC1_CLifePic.TabStop = False
        Me.MC1_CLifePic.Visible = False
        '
        'MC1_PLifePic
        '
        Me.MC1_PLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic.Location = New System.Drawing.Point(12, 9)
        Me.MC1_PLifePic.Name = "MC1_PLifePic"
        Me.MC1_PLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC1_PLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic.TabIndex = 172
        Me.MC1_PLifePic.TabStop = False
        Me.MC1_PLifePic.Visible = False
        '
        'MC1_CLifeCountPic
        '
        Me.MC1_CLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifeCountPic.Location = New System.Drawing.Point(414, 9)
        Me.MC1_CLifeCountPic.Name = "MC1_CLifeCountPic"
        Me.MC1_CLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC1_CLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifeCountPic.TabIndex = 171
        Me.MC1_CLifeCountPic.TabStop = False
        Me.MC1_CLifeCountPic.Visible = False
        '
        'MC1_PLifeCountPic
        '
        Me.MC1_PLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifeCountPic.Location = New System.Drawing.Point(30, 9)
        Me.MC1_PLifeCountPic.Name = "MC1_PLifeCountPic"
        Me.MC1_PLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC1_PLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifeCountPic.TabIndex = 170
        Me.MC1_PLifeCountPic.TabStop = False
        Me.MC1_PLifeCountPic.Visible = False
        '
        'MC1_TempFacePic
        '
        Me.MC1_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempFacePic.Location = New System.Drawing.Point(392, 374)
        Me.MC1_TempFacePic.Name = "MC1_TempFacePic"
        Me.MC1_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC1_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempFacePic.TabIndex = 132
        Me.MC1_TempFacePic.TabStop = False
        Me.MC1_TempFacePic.Tag = "0"
        Me.MC1_TempFacePic.Visible = False
        '
        'MC1_TempCLifePic5
        '
        Me.MC1_TempCLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempCLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempCLifePic5.Location = New System.Drawing.Point(441, 248)
        Me.MC1_TempCLifePic5.Name = "MC1_TempCLifePic5"
        Me.MC1_TempCLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempCLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempCLifePic5.TabIndex = 131
        Me.MC1_TempCLifePic5.TabStop = False
        Me.MC1_TempCLifePic5.Tag = "0"
        Me.MC1_TempCLifePic5.Visible = False
        '
        'MC1_TempCLifePic4
        '
        Me.MC1_TempCLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempCLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempCLifePic4.Location = New System.Drawing.Point(441, 200)
        Me.MC1_TempCLifePic4.Name = "MC1_TempCLifePic4"
        Me.MC1_TempCLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempCLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempCLifePic4.TabIndex = 130
        Me.MC1_TempCLifePic4.TabStop = False
        Me.MC1_TempCLifePic4.Tag = "0"
        Me.MC1_TempCLifePic4.Visible = False
        '
        'MC1_TempCLifePic3
        '
        Me.MC1_TempCLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempCLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempCLifePic3.Location = New System.Drawing.Point(441, 151)
        Me.MC1_TempCLifePic3.Name = "MC1_TempCLifePic3"
        Me.MC1_TempCLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempCLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempCLifePic3.TabIndex = 129
        Me.MC1_TempCLifePic3.TabStop = False
        Me.MC1_TempCLifePic3.Tag = "0"
        Me.MC1_TempCLifePic3.Visible = False
        '
        'MC1_TempCLifePic2
        '
        Me.MC1_TempCLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempCLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempCLifePic2.Location = New System.Drawing.Point(441, 101)
        Me.MC1_TempCLifePic2.Name = "MC1_TempCLifePic2"
        Me.MC1_TempCLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempCLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempCLifePic2.TabIndex = 128
        Me.MC1_TempCLifePic2.TabStop = False
        Me.MC1_TempCLifePic2.Tag = "0"
        Me.MC1_TempCLifePic2.Visible = False
        '
        'MC1_TempCLifePic1
        '
        Me.MC1_TempCLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempCLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempCLifePic1.Location = New System.Drawing.Point(441, 52)
        Me.MC1_TempCLifePic1.Name = "MC1_TempCLifePic1"
        Me.MC1_TempCLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempCLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempCLifePic1.TabIndex = 127
        Me.MC1_TempCLifePic1.TabStop = False
        Me.MC1_TempCLifePic1.Tag = "0"
        Me.MC1_TempCLifePic1.Visible = False
        '
        'MC1_TempCLifePic0
        '
        Me.MC1_TempCLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempCLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempCLifePic0.Location = New System.Drawing.Point(441, 4)
        Me.MC1_TempCLifePic0.Name = "MC1_TempCLifePic0"
        Me.MC1_TempCLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempCLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempCLifePic0.TabIndex = 126
        Me.MC1_TempCLifePic0.TabStop = False
        Me.MC1_TempCLifePic0.Tag = "0"
        Me.MC1_TempCLifePic0.Visible = False
        '
        'MC1_TempPLifePic5
        '
        Me.MC1_TempPLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempPLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempPLifePic5.Location = New System.Drawing.Point(23, 248)
        Me.MC1_TempPLifePic5.Name = "MC1_TempPLifePic5"
        Me.MC1_TempPLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempPLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempPLifePic5.TabIndex = 125
        Me.MC1_TempPLifePic5.TabStop = False
        Me.MC1_TempPLifePic5.Tag = "0"
        Me.MC1_TempPLifePic5.Visible = False
        '
        'MC1_TempPLifePic4
        '
        Me.MC1_TempPLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempPLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempPLifePic4.Location = New System.Drawing.Point(23, 200)
        Me.MC1_TempPLifePic4.Name = "MC1_TempPLifePic4"
        Me.MC1_TempPLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempPLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempPLifePic4.TabIndex = 124
        Me.MC1_TempPLifePic4.TabStop = False
        Me.MC1_TempPLifePic4.Tag = "0"
        Me.MC1_TempPLifePic4.Visible = False
        '
        'MC1_TempPLifePic3
        '
        Me.MC1_TempPLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempPLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempPLifePic3.Location = New System.Drawing.Point(23, 151)
        Me.MC1_TempPLifePic3.Name = "MC1_TempPLifePic3"
        Me.MC1_TempPLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempPLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempPLifePic3.TabIndex = 123
        Me.MC1_TempPLifePic3.TabStop = False
        Me.MC1_TempPLifePic3.Tag = "0"
        Me.MC1_TempPLifePic3.Visible = False
        '
        'MC1_TempPLifePic2
        '
        Me.MC1_TempPLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempPLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempPLifePic2.Location = New System.Drawing.Point(23, 101)
        Me.MC1_TempPLifePic2.Name = "MC1_TempPLifePic2"
        Me.MC1_TempPLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempPLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempPLifePic2.TabIndex = 122
        Me.MC1_TempPLifePic2.TabStop = False
        Me.MC1_TempPLifePic2.Tag = "0"
        Me.MC1_TempPLifePic2.Visible = False
        '
        'MC1_TempPLifePic1
        '
        Me.MC1_TempPLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempPLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempPLifePic1.Location = New System.Drawing.Point(23, 52)
        Me.MC1_TempPLifePic1.Name = "MC1_TempPLifePic1"
        Me.MC1_TempPLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempPLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempPLifePic1.TabIndex = 121
        Me.MC1_TempPLifePic1.TabStop = False
        Me.MC1_TempPLifePic1.Tag = "0"
        Me.MC1_TempPLifePic1.Visible = False
        '
        'MC1_TempPLifePic0
        '
        Me.MC1_TempPLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempPLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempPLifePic0.Location = New System.Drawing.Point(23, 4)
        Me.MC1_TempPLifePic0.Name = "MC1_TempPLifePic0"
        Me.MC1_TempPLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC1_TempPLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempPLifePic0.TabIndex = 120
        Me.MC1_TempPLifePic0.TabStop = False
        Me.MC1_TempPLifePic0.Tag = "0"
        Me.MC1_TempPLifePic0.Visible = False
        '
        'MC1_TempMainPic
        '
        Me.MC1_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_TempMainPic.Location = New System.Drawing.Point(3, 3)
        Me.MC1_TempMainPic.Name = "MC1_TempMainPic"
        Me.MC1_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC1_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_TempMainPic.TabIndex = 119
        Me.MC1_TempMainPic.TabStop = False
        Me.MC1_TempMainPic.Visible = False
        '
        'MC1_ComChoicePic
        '
        Me.MC1_ComChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_ComChoicePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_ComChoicePic.Location = New System.Drawing.Point(383, 301)
        Me.MC1_ComChoicePic.Name = "MC1_ComChoicePic"
        Me.MC1_ComChoicePic.Size = New System.Drawing.Size(70, 70)
        Me.MC1_ComChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_ComChoicePic.TabIndex = 105
        Me.MC1_ComChoicePic.TabStop = False
        Me.MC1_ComChoicePic.Tag = "0"
        '
        'MC1_PaperPic
        '
        Me.MC1_PaperPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PaperPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PaperPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC1_PaperPic.Location = New System.Drawing.Point(152, 316)
        Me.MC1_PaperPic.Name = "MC1_PaperPic"
        Me.MC1_PaperPic.Size = New System.Drawing.Size(55, 55)
        Me.MC1_PaperPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PaperPic.TabIndex = 101
        Me.MC1_PaperPic.TabStop = False
        Me.MC1_PaperPic.Tag = "0"
        '
        'MC1_ScissorsPic
        '
        Me.MC1_ScissorsPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_ScissorsPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_ScissorsPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC1_ScissorsPic.Location = New System.Drawing.Point(90, 316)
        Me.MC1_ScissorsPic.Name = "MC1_ScissorsPic"
        Me.MC1_ScissorsPic.Size = New System.Drawing.Size(55, 55)
        Me.MC1_ScissorsPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_ScissorsPic.TabIndex = 100
        Me.MC1_ScissorsPic.TabStop = False
        Me.MC1_ScissorsPic.Tag = "0"
        '
        'MC1_CLifePic5
        '
        Me.MC1_CLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic5.Location = New System.Drawing.Point(432, 254)
        Me.MC1_CLifePic5.Name = "MC1_CLifePic5"
        Me.MC1_CLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC1_CLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic5.TabIndex = 99
        Me.MC1_CLifePic5.TabStop = False
        Me.MC1_CLifePic5.Tag = "0"
        '
        'MC1_RockPic
        '
        Me.MC1_RockPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_RockPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_RockPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC1_RockPic.Location = New System.Drawing.Point(28, 316)
        Me.MC1_RockPic.Name = "MC1_RockPic"
        Me.MC1_RockPic.Size = New System.Drawing.Size(55, 55)
        Me.MC1_RockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_RockPic.TabIndex = 98
        Me.MC1_RockPic.TabStop = False
        Me.MC1_RockPic.Tag = "0"
        '
        'MC1_CLifePic4
        '
        Me.MC1_CLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic4.Location = New System.Drawing.Point(432, 205)
        Me.MC1_CLifePic4.Name = "MC1_CLifePic4"
        Me.MC1_CLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC1_CLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic4.TabIndex = 97
        Me.MC1_CLifePic4.TabStop = False
        Me.MC1_CLifePic4.Tag = "0"
        '
        'MC1_CLifePic3
        '
        Me.MC1_CLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic3.Location = New System.Drawing.Point(432, 156)
        Me.MC1_CLifePic3.Name = "MC1_CLifePic3"
        Me.MC1_CLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC1_CLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic3.TabIndex = 96
        Me.MC1_CLifePic3.TabStop = False
        Me.MC1_CLifePic3.Tag = "0"
        '
        'MC1_CLifePic2
        '
        Me.MC1_CLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic2.Location = New System.Drawing.Point(432, 107)
        Me.MC1_CLifePic2.Name = "MC1_CLifePic2"
        Me.MC1_CLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC1_CLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic2.TabIndex = 95
        Me.MC1_CLifePic2.TabStop = False
        Me.MC1_CLifePic2.Tag = "0"
        '
        'MC1_CLifePic1
        '
        Me.MC1_CLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic1.Location = New System.Drawing.Point(432, 58)
        Me.MC1_CLifePic1.Name = "MC1_CLifePic1"
        Me.MC1_CLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC1_CLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic1.TabIndex = 94
        Me.MC1_CLifePic1.TabStop = False
        Me.MC1_CLifePic1.Tag = "0"
        '
        'MC1_CLifePic0
        '
        Me.MC1_CLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC1_CLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_CLifePic0.Location = New System.Drawing.Point(432, 9)
        Me.MC1_CLifePic0.Name = "MC1_CLifePic0"
        Me.MC1_CLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC1_CLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_CLifePic0.TabIndex = 93
        Me.MC1_CLifePic0.TabStop = False
        Me.MC1_CLifePic0.Tag = "0"
        '
        'MC1_PLifePic5
        '
        Me.MC1_PLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic5.Location = New System.Drawing.Point(12, 254)
        Me.MC1_PLifePic5.Name = "MC1_PLifePic5"
        Me.MC1_PLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC1_PLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic5.TabIndex = 92
        Me.MC1_PLifePic5.TabStop = False
        Me.MC1_PLifePic5.Tag = "0"
        '
        'MC1_PLifePic4
        '
        Me.MC1_PLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic4.Location = New System.Drawing.Point(12, 205)
        Me.MC1_PLifePic4.Name = "MC1_PLifePic4"
        Me.MC1_PLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC1_PLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic4.TabIndex = 91
        Me.MC1_PLifePic4.TabStop = False
        Me.MC1_PLifePic4.Tag = "0"
        '
        'MC1_PLifePic3
        '
        Me.MC1_PLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic3.Location = New System.Drawing.Point(12, 156)
        Me.MC1_PLifePic3.Name = "MC1_PLifePic3"
        Me.MC1_PLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC1_PLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic3.TabIndex = 90
        Me.MC1_PLifePic3.TabStop = False
        Me.MC1_PLifePic3.Tag = "0"
        '
        'MC1_PLifePic2
        '
        Me.MC1_PLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic2.Location = New System.Drawing.Point(12, 107)
        Me.MC1_PLifePic2.Name = "MC1_PLifePic2"
        Me.MC1_PLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC1_PLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic2.TabIndex = 89
        Me.MC1_PLifePic2.TabStop = False
        Me.MC1_PLifePic2.Tag = "0"
        '
        'MC1_PLifePic1
        '
        Me.MC1_PLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic1.Location = New System.Drawing.Point(12, 58)
        Me.MC1_PLifePic1.Name = "MC1_PLifePic1"
        Me.MC1_PLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC1_PLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic1.TabIndex = 88
        Me.MC1_PLifePic1.TabStop = False
        Me.MC1_PLifePic1.Tag = "0"
        '
        'MC1_PLifePic0
        '
        Me.MC1_PLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC1_PLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_PLifePic0.Location = New System.Drawing.Point(12, 9)
        Me.MC1_PLifePic0.Name = "MC1_PLifePic0"
        Me.MC1_PLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC1_PLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_PLifePic0.TabIndex = 87
        Me.MC1_PLifePic0.TabStop = False
        Me.MC1_PLifePic0.Tag = "0"
        '
        'MC1_FacePic
        '
        Me.MC1_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC1_FacePic.Name = "MC1_FacePic"
        Me.MC1_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC1_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_FacePic.TabIndex = 83
        Me.MC1_FacePic.TabStop = False
        Me.MC1_FacePic.Tag = "0"
        '
        'MC1_MsgWndPic
        '
        Me.MC1_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC1_MsgWndPic.Name = "MC1_MsgWndPic"
        Me.MC1_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC1_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_MsgWndPic.TabIndex = 82
        Me.MC1_MsgWndPic.TabStop = False
        Me.MC1_MsgWndPic.Tag = "0"
        '
        'MC1_MainPic
        '
        Me.MC1_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC1_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC1_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC1_MainPic.Name = "MC1_MainPic"
        Me.MC1_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC1_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC1_MainPic.TabIndex = 118
        Me.MC1_MainPic.TabStop = False
        Me.MC1_MainPic.Tag = "0"
        '
        'MC1_PropertyField
        '
        Me.MC1_PropertyField.Controls.Add(Me.MC1_PropertyPanel)
        Me.MC1_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC1_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC1_PropertyField.Name = "MC1_PropertyField"
        Me.MC1_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC1_PropertyField.TabIndex = 0
        Me.MC1_PropertyField.TabStop = False
        Me.MC1_PropertyField.Text = "プロパティ"
        '
        'MC1_PropertyPanel
        '
        Me.MC1_PropertyPanel.AutoScroll = True
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_DrawImgField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_PrevField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_CWImgField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_MoreEventImgField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_PWImgField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_BGMField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_EventSettingField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_TurnsImgField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_COMSettingField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_PlayerSettingField)
        Me.MC1_PropertyPanel.Controls.Add(Me.MC1_BasicSettingField)
        Me.MC1_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC1_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC1_PropertyPanel.Name = "MC1_PropertyPanel"
        Me.MC1_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC1_PropertyPanel.TabIndex = 0
        '
        'MC1_DrawImgField
        '
        Me.MC1_DrawImgField.Controls.Add(Me.MC1_DrawFaceImgSetBtn)
        Me.MC1_DrawImgField.Controls.Add(Me.MC1_DrawFaceImgTxt)
        Me.MC1_DrawImgField.Controls.Add(Me.MC1_DrawFaceImgLabel)
        Me.MC1_DrawImgField.Controls.Add(Me.MC1_DrawImgSetBtn)
        Me.MC1_DrawImgField.Controls.Add(Me.MC1_DrawImgTxt)
        Me.MC1_DrawImgField.Controls.Add(Me.MC1_DrawImgLabel)
        Me.MC1_DrawImgField.Location = New System.Drawing.Point(6, 750)
        Me.MC1_DrawImgField.Name = "MC1_DrawImgField"
        Me.MC1_DrawImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC1_DrawImgField.TabIndex = 5
        Me.MC1_DrawImgField.TabStop = False
        Me.MC1_DrawImgField.Tag = ""
        Me.MC1_DrawImgField.Text = "引き分けイメージ"
        '
        'MC1_DrawFaceImgSetBtn
        '
        Me.MC1_DrawFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC1_DrawFaceImgSetBtn.Name = "MC1_DrawFaceImgSetBtn"
        Me.MC1_DrawFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_DrawFaceImgSetBtn.TabIndex = 5
        Me.MC1_DrawFaceImgSetBtn.Tag = "0"
        Me.MC1_DrawFaceImgSetBtn.Text = "設定..."
        Me.MC1_DrawFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_DrawFaceImgTxt
        '
        Me.MC1_DrawFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_DrawFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC1_DrawFaceImgTxt.Name = "MC1_DrawFaceImgTxt"
        Me.MC1_DrawFaceImgTxt.ReadOnly = True
        Me.MC1_DrawFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC1_DrawFaceImgTxt.TabIndex = 4
        Me.MC1_DrawFaceImgTxt.Tag = "0"
        '
        'MC1_DrawFaceImgLabel
        '
        Me.MC1_DrawFaceImgLabel.AutoSize = True
        Me.MC1_DrawFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_DrawFaceImgLabel.Name = "MC1_DrawFaceImgLabel"
        Me.MC1_DrawFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_DrawFaceImgLabel.TabIndex = 3
        Me.MC1_DrawFaceImgLabel.Tag = ""
        Me.MC1_DrawFaceImgLabel.Text = "フェイス："
        '
        'MC1_DrawImgSetBtn
        '
        Me.MC1_DrawImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC1_DrawImgSetBtn.Name = "MC1_DrawImgSetBtn"
        Me.MC1_DrawImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_DrawImgSetBtn.TabIndex = 2
        Me.MC1_DrawImgSetBtn.Tag = "0"
        Me.MC1_DrawImgSetBtn.Text = "設定..."
        Me.MC1_DrawImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_DrawImgTxt
        '
        Me.MC1_DrawImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_DrawImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC1_DrawImgTxt.Name = "MC1_DrawImgTxt"
        Me.MC1_DrawImgTxt.ReadOnly = True
        Me.MC1_DrawImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC1_DrawImgTxt.TabIndex = 1
        Me.MC1_DrawImgTxt.Tag = "0"
        '
        'MC1_DrawImgLabel
        '
        Me.MC1_DrawImgLabel.AutoSize = True
        Me.MC1_DrawImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_DrawImgLabel.Name = "MC1_DrawImgLabel"
        Me.MC1_DrawImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_DrawImgLabel.TabIndex = 0
        Me.MC1_DrawImgLabel.Text = "メイン："
        '
        'MC1_PrevField
        '
        Me.MC1_PrevField.Controls.Add(Me.MC1_InfoLabel)
        Me.MC1_PrevField.Controls.Add(Me.MC1_PrevBtn)
        Me.MC1_PrevField.Location = New System.Drawing.Point(6, 1840)
        Me.MC1_PrevField.Name = "MC1_PrevField"
        Me.MC1_PrevField.Size = New System.Drawing.Size(244, 60)
        Me.MC1_PrevField.TabIndex = 10
        Me.MC1_PrevField.TabStop = False
        Me.MC1_PrevField.Text = "ゲームプレビュー"
        '
        'MC1_InfoLabel
        '
        Me.MC1_InfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.MC1_InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MC1_InfoLabel.Location = New System.Drawing.Point(109, 15)
        Me.MC1_InfoLabel.Name = "MC1_InfoLabel"
        Me.MC1_InfoLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.MC1_InfoLabel.Size = New System.Drawing.Size(122, 34)
        Me.MC1_InfoLabel.TabIndex = 1
        Me.MC1_InfoLabel.Text = "イベント（泣きの一回を除く）は発生しません"
        '
        'MC1_PrevBtn
        '
        Me.MC1_PrevBtn.Location = New System.Drawing.Point(19, 22)
        Me.MC1_PrevBtn.Name = "MC1_PrevBtn"
        Me.MC1_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC1_PrevBtn.TabIndex = 0
        Me.MC1_PrevBtn.Tag = "0"
        Me.MC1_PrevBtn.Text = "プレビュー"
        Me.MC1_PrevBtn.UseVisualStyleBackColor = True
        '
        'MC1_CWImgField
        '
        Me.MC1_CWImgField.Controls.Add(Me.MC1_CWFaceImgSetBtn)
        Me.MC1_CWImgField.Controls.Add(Me.MC1_CWFaceImgTxt)
        Me.MC1_CWImgField.Controls.Add(Me.MC1_CWFaceImgLabel)
        Me.MC1_CWImgField.Controls.Add(Me.MC1_CWImgSetBtn)
        Me.MC1_CWImgField.Controls.Add(Me.MC1_CWImgTxt)
        Me.MC1_CWImgField.Controls.Add(Me.MC1_CWImgLabel)
        Me.MC1_CWImgField.Location = New System.Drawing.Point(6, 670)
        Me.MC1_CWImgField.Name = "MC1_CWImgField"
        Me.MC1_CWImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC1_CWImgField.TabIndex = 4
        Me.MC1_CWImgField.TabStop = False
        Me.MC1_CWImgField.Text = "プレイヤー負けイメージ"
        '
        'MC1_CWFaceImgSetBtn
        '
        Me.MC1_CWFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC1_CWFaceImgSetBtn.Name = "MC1_CWFaceImgSetBtn"
        Me.MC1_CWFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CWFaceImgSetBtn.TabIndex = 5
        Me.MC1_CWFaceImgSetBtn.Tag = "0"
        Me.MC1_CWFaceImgSetBtn.Text = "設定..."
        Me.MC1_CWFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CWFaceImgTxt
        '
        Me.MC1_CWFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CWFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC1_CWFaceImgTxt.Name = "MC1_CWFaceImgTxt"
        Me.MC1_CWFaceImgTxt.ReadOnly = True
        Me.MC1_CWFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC1_CWFaceImgTxt.TabIndex = 4
        Me.MC1_CWFaceImgTxt.Tag = "0"
        '
        'MC1_CWFaceImgLabel
        '
        Me.MC1_CWFaceImgLabel.AutoSize = True
        Me.MC1_CWFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_CWFaceImgLabel.Name = "MC1_CWFaceImgLabel"
        Me.MC1_CWFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_CWFaceImgLabel.TabIndex = 3
        Me.MC1_CWFaceImgLabel.Tag = ""
        Me.MC1_CWFaceImgLabel.Text = "フェイス："
        '
        'MC1_CWImgSetBtn
        '
        Me.MC1_CWImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC1_CWImgSetBtn.Name = "MC1_CWImgSetBtn"
        Me.MC1_CWImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_CWImgSetBtn.TabIndex = 2
        Me.MC1_CWImgSetBtn.Tag = "0"
        Me.MC1_CWImgSetBtn.Text = "設定..."
        Me.MC1_CWImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_CWImgTxt
        '
        Me.MC1_CWImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_CWImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC1_CWImgTxt.Name = "MC1_CWImgTxt"
        Me.MC1_CWImgTxt.ReadOnly = True
        Me.MC1_CWImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC1_CWImgTxt.TabIndex = 1
        Me.MC1_CWImgTxt.Tag = "0"
        '
        'MC1_CWImgLabel
        '
        Me.MC1_CWImgLabel.AutoSize = True
        Me.MC1_CWImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_CWImgLabel.Name = "MC1_CWImgLabel"
        Me.MC1_CWImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_CWImgLabel.TabIndex = 0
        Me.MC1_CWImgLabel.Text = "メイン："
        '
        'MC1_MoreEventImgField
        '
        Me.MC1_MoreEventImgField.Controls.Add(Me.MC1_MoreNoField)
        Me.MC1_MoreEventImgField.Controls.Add(Me.MC1_MoreYesField)
        Me.MC1_MoreEventImgField.Controls.Add(Me.MC1_MoreQuestionField)
        Me.MC1_MoreEventImgField.Location = New System.Drawing.Point(6, 1497)
        Me.MC1_MoreEventImgField.Name = "MC1_MoreEventImgField"
        Me.MC1_MoreEventImgField.Size = New System.Drawing.Size(244, 260)
        Me.MC1_MoreEventImgField.TabIndex = 8
        Me.MC1_MoreEventImgField.TabStop = False
        Me.MC1_MoreEventImgField.Text = "泣きの一回イベント用イメージ"
        '
        'MC1_MoreNoField
        '
        Me.MC1_MoreNoField.Controls.Add(Me.MC1_MoreNoFaceImgSetBtn)
        Me.MC1_MoreNoField.Controls.Add(Me.MC1_MoreNoFaceImgTxt)
        Me.MC1_MoreNoField.Controls.Add(Me.MC1_MoreNoFaceImgLabel)
        Me.MC1_MoreNoField.Controls.Add(Me.MC1_MoreNoImgSetBtn)
        Me.MC1_MoreNoField.Controls.Add(Me.MC1_MoreNoImgTxt)
        Me.MC1_MoreNoField.Controls.Add(Me.MC1_MoreNoImgLabel)
        Me.MC1_MoreNoField.Location = New System.Drawing.Point(7, 180)
        Me.MC1_MoreNoField.Name = "MC1_MoreNoField"
        Me.MC1_MoreNoField.Size = New System.Drawing.Size(230, 74)
        Me.MC1_MoreNoField.TabIndex = 2
        Me.MC1_MoreNoField.TabStop = False
        Me.MC1_MoreNoField.Text = "受けない"
        '
        'MC1_MoreNoFaceImgSetBtn
        '
        Me.MC1_MoreNoFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC1_MoreNoFaceImgSetBtn.Name = "MC1_MoreNoFaceImgSetBtn"
        Me.MC1_MoreNoFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreNoFaceImgSetBtn.TabIndex = 5
        Me.MC1_MoreNoFaceImgSetBtn.Tag = "0"
        Me.MC1_MoreNoFaceImgSetBtn.Text = "設定..."
        Me.MC1_MoreNoFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreNoFaceImgTxt
        '
        Me.MC1_MoreNoFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreNoFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_MoreNoFaceImgTxt.Name = "MC1_MoreNoFaceImgTxt"
        Me.MC1_MoreNoFaceImgTxt.ReadOnly = True
        Me.MC1_MoreNoFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MoreNoFaceImgTxt.TabIndex = 4
        Me.MC1_MoreNoFaceImgTxt.Tag = "0"
        '
        'MC1_MoreNoFaceImgLabel
        '
        Me.MC1_MoreNoFaceImgLabel.AutoSize = True
        Me.MC1_MoreNoFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_MoreNoFaceImgLabel.Name = "MC1_MoreNoFaceImgLabel"
        Me.MC1_MoreNoFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_MoreNoFaceImgLabel.TabIndex = 3
        Me.MC1_MoreNoFaceImgLabel.Text = "フェイス："
        '
        'MC1_MoreNoImgSetBtn
        '
        Me.MC1_MoreNoImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC1_MoreNoImgSetBtn.Name = "MC1_MoreNoImgSetBtn"
        Me.MC1_MoreNoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreNoImgSetBtn.TabIndex = 2
        Me.MC1_MoreNoImgSetBtn.Tag = "0"
        Me.MC1_MoreNoImgSetBtn.Text = "設定..."
        Me.MC1_MoreNoImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreNoImgTxt
        '
        Me.MC1_MoreNoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreNoImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_MoreNoImgTxt.Name = "MC1_MoreNoImgTxt"
        Me.MC1_MoreNoImgTxt.ReadOnly = True
        Me.MC1_MoreNoImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MoreNoImgTxt.TabIndex = 1
        Me.MC1_MoreNoImgTxt.Tag = "0"
        '
        'MC1_MoreNoImgLabel
        '
        Me.MC1_MoreNoImgLabel.AutoSize = True
        Me.MC1_MoreNoImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_MoreNoImgLabel.Name = "MC1_MoreNoImgLabel"
        Me.MC1_MoreNoImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_MoreNoImgLabel.TabIndex = 0
        Me.MC1_MoreNoImgLabel.Text = "メイン："
        '
        'MC1_MoreYesField
        '
        Me.MC1_MoreYesField.Controls.Add(Me.MC1_MoreYesFaceImgSetBtn)
        Me.MC1_MoreYesField.Controls.Add(Me.MC1_MoreYesFaceImgTxt)
        Me.MC1_MoreYesField.Controls.Add(Me.MC1_MoreYesFaceImgLabel)
        Me.MC1_MoreYesField.Controls.Add(Me.MC1_MoreYesImgSetBtn)
        Me.MC1_MoreYesField.Controls.Add(Me.MC1_MoreYesImgTxt)
        Me.MC1_MoreYesField.Controls.Add(Me.MC1_MoreYesImgLabel)
        Me.MC1_MoreYesField.Location = New System.Drawing.Point(7, 100)
        Me.MC1_MoreYesField.Name = "MC1_MoreYesField"
        Me.MC1_MoreYesField.Size = New System.Drawing.Size(230, 74)
        Me.MC1_MoreYesField.TabIndex = 1
        Me.MC1_MoreYesField.TabStop = False
        Me.MC1_MoreYesField.Text = "受ける"
        '
        'MC1_MoreYesFaceImgSetBtn
        '
        Me.MC1_MoreYesFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC1_MoreYesFaceImgSetBtn.Name = "MC1_MoreYesFaceImgSetBtn"
        Me.MC1_MoreYesFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreYesFaceImgSetBtn.TabIndex = 5
        Me.MC1_MoreYesFaceImgSetBtn.Tag = "0"
        Me.MC1_MoreYesFaceImgSetBtn.Text = "設定..."
        Me.MC1_MoreYesFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreYesFaceImgTxt
        '
        Me.MC1_MoreYesFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreYesFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_MoreYesFaceImgTxt.Name = "MC1_MoreYesFaceImgTxt"
        Me.MC1_MoreYesFaceImgTxt.ReadOnly = True
        Me.MC1_MoreYesFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MoreYesFaceImgTxt.TabIndex = 4
        Me.MC1_MoreYesFaceImgTxt.Tag = "0"
        '
        'MC1_MoreYesFaceImgLabel
        '
        Me.MC1_MoreYesFaceImgLabel.AutoSize = True
        Me.MC1_MoreYesFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_MoreYesFaceImgLabel.Name = "MC1_MoreYesFaceImgLabel"
        Me.MC1_MoreYesFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_MoreYesFaceImgLabel.TabIndex = 3
        Me.MC1_MoreYesFaceImgLabel.Text = "フェイス："
        '
        'MC1_MoreYesImgSetBtn
        '
        Me.MC1_MoreYesImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC1_MoreYesImgSetBtn.Name = "MC1_MoreYesImgSetBtn"
        Me.MC1_MoreYesImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreYesImgSetBtn.TabIndex = 2
        Me.MC1_MoreYesImgSetBtn.Tag = "0"
        Me.MC1_MoreYesImgSetBtn.Text = "設定..."
        Me.MC1_MoreYesImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreYesImgTxt
        '
        Me.MC1_MoreYesImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreYesImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_MoreYesImgTxt.Name = "MC1_MoreYesImgTxt"
        Me.MC1_MoreYesImgTxt.ReadOnly = True
        Me.MC1_MoreYesImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MoreYesImgTxt.TabIndex = 1
        Me.MC1_MoreYesImgTxt.Tag = "0"
        '
        'MC1_MoreYesImgLabel
        '
        Me.MC1_MoreYesImgLabel.AutoSize = True
        Me.MC1_MoreYesImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_MoreYesImgLabel.Name = "MC1_MoreYesImgLabel"
        Me.MC1_MoreYesImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_MoreYesImgLabel.TabIndex = 0
        Me.MC1_MoreYesImgLabel.Text = "メイン："
        '
        'MC1_MoreQuestionField
        '
        Me.MC1_MoreQuestionField.Controls.Add(Me.MC1_MoreEventFaceImgSetBtn)
        Me.MC1_MoreQuestionField.Controls.Add(Me.MC1_MoreEventFaceImgTxt)
        Me.MC1_MoreQuestionField.Controls.Add(Me.MC1_MoreEventFaceImgLabel)
        Me.MC1_MoreQuestionField.Controls.Add(Me.MC1_MoreEventImgSetBtn)
        Me.MC1_MoreQuestionField.Controls.Add(Me.MC1_MoreEventImgTxt)
        Me.MC1_MoreQuestionField.Controls.Add(Me.MC1_MoreEventImgLabel)
        Me.MC1_MoreQuestionField.Location = New System.Drawing.Point(7, 20)
        Me.MC1_MoreQuestionField.Name = "MC1_MoreQuestionField"
        Me.MC1_MoreQuestionField.Size = New System.Drawing.Size(230, 74)
        Me.MC1_MoreQuestionField.TabIndex = 0
        Me.MC1_MoreQuestionField.TabStop = False
        Me.MC1_MoreQuestionField.Text = "勝負を受けますか？"
        '
        'MC1_MoreEventFaceImgSetBtn
        '
        Me.MC1_MoreEventFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC1_MoreEventFaceImgSetBtn.Name = "MC1_MoreEventFaceImgSetBtn"
        Me.MC1_MoreEventFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreEventFaceImgSetBtn.TabIndex = 5
        Me.MC1_MoreEventFaceImgSetBtn.Tag = "0"
        Me.MC1_MoreEventFaceImgSetBtn.Text = "設定..."
        Me.MC1_MoreEventFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreEventFaceImgTxt
        '
        Me.MC1_MoreEventFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreEventFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC1_MoreEventFaceImgTxt.Name = "MC1_MoreEventFaceImgTxt"
        Me.MC1_MoreEventFaceImgTxt.ReadOnly = True
        Me.MC1_MoreEventFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MoreEventFaceImgTxt.TabIndex = 4
        Me.MC1_MoreEventFaceImgTxt.Tag = "0"
        '
        'MC1_MoreEventFaceImgLabel
        '
        Me.MC1_MoreEventFaceImgLabel.AutoSize = True
        Me.MC1_MoreEventFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_MoreEventFaceImgLabel.Name = "MC1_MoreEventFaceImgLabel"
        Me.MC1_MoreEventFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_MoreEventFaceImgLabel.TabIndex = 3
        Me.MC1_MoreEventFaceImgLabel.Text = "フェイス："
        '
        'MC1_MoreEventImgSetBtn
        '
        Me.MC1_MoreEventImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC1_MoreEventImgSetBtn.Name = "MC1_MoreEventImgSetBtn"
        Me.MC1_MoreEventImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_MoreEventImgSetBtn.TabIndex = 2
        Me.MC1_MoreEventImgSetBtn.Tag = "0"
        Me.MC1_MoreEventImgSetBtn.Text = "設定..."
        Me.MC1_MoreEventImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_MoreEventImgTxt
        '
        Me.MC1_MoreEventImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_MoreEventImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC1_MoreEventImgTxt.Name = "MC1_MoreEventImgTxt"
        Me.MC1_MoreEventImgTxt.ReadOnly = True
        Me.MC1_MoreEventImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC1_MoreEventImgTxt.TabIndex = 1
        Me.MC1_MoreEventImgTxt.Tag = "0"
        '
        'MC1_MoreEventImgLabel
        '
        Me.MC1_MoreEventImgLabel.AutoSize = True
        Me.MC1_MoreEventImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC1_MoreEventImgLabel.Name = "MC1_MoreEventImgLabel"
        Me.MC1_MoreEventImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC1_MoreEventImgLabel.TabIndex = 0
        Me.MC1_MoreEventImgLabel.Text = "メイン："
        '
        'MC1_PWImgField
        '
        Me.MC1_PWImgField.Controls.Add(Me.MC1_PWFaceImgSetBtn)
        Me.MC1_PWImgField.Controls.Add(Me.MC1_PWFaceImgTxt)
        Me.MC1_PWImgField.Controls.Add(Me.MC1_PWFaceImgLabel)
        Me.MC1_PWImgField.Controls.Add(Me.MC1_PWImgSetBtn)
        Me.MC1_PWImgField.Controls.Add(Me.MC1_PWImgTxt)
        Me.MC1_PWImgField.Controls.Add(Me.MC1_PWImgLabel)
        Me.MC1_PWImgField.Location = New System.Drawing.Point(6, 590)
        Me.MC1_PWImgField.Name = "MC1_PWImgField"
        Me.MC1_PWImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC1_PWImgField.TabIndex = 3
        Me.MC1_PWImgField.TabStop = False
        Me.MC1_PWImgField.Text = "プレイヤー勝ちイメージ"
        '
        'MC1_PWFaceImgSetBtn
        '
        Me.MC1_PWFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC1_PWFaceImgSetBtn.Name = "MC1_PWFaceImgSetBtn"
        Me.MC1_PWFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PWFaceImgSetBtn.TabIndex = 5
        Me.MC1_PWFaceImgSetBtn.Tag = "0"
        Me.MC1_PWFaceImgSetBtn.Text = "設定..."
        Me.MC1_PWFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PWFaceImgTxt
        '
        Me.MC1_PWFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PWFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC1_PWFaceImgTxt.Name = "MC1_PWFaceImgTxt"
        Me.MC1_PWFaceImgTxt.ReadOnly = True
        Me.MC1_PWFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC1_PWFaceImgTxt.TabIndex = 4
        Me.MC1_PWFaceImgTxt.Tag = "0"
        '
        'MC1_PWFaceImgLabel
        '
        Me.MC1_PWFaceImgLabel.AutoSize = True
        Me.MC1_PWFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC1_PWFaceImgLabel.Name = "MC1_PWFaceImgLabel"
        Me.MC1_PWFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC1_PWFaceImgLabel.TabIndex = 3
        Me.MC1_PWFaceImgLabel.Tag = ""
        Me.MC1_PWFaceImgLabel.Text = "フェイス："
        '
        'MC1_PWImgSetBtn
        '
        Me.MC1_PWImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC1_PWImgSetBtn.Name = "MC1_PWImgSetBtn"
        Me.MC1_PWImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC1_PWImgSetBtn.TabIndex = 2
        Me.MC1_PWImgSetBtn.Tag = "0"
        Me.MC1_PWImgSetBtn.Text = "設定..."
        Me.MC1_PWImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC1_PWImgTxt
        '
        Me.MC1_PWImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC1_PWImgTxt.Location = New System.Drawing.Point(65, 20)
    End Sub

End Class
