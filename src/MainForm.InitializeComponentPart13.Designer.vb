Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'MC3_ImagePanel
        '
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic3)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic2)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic1)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_PLifePic0)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_FacePic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_MsgWndPic)
        Me.MC3_ImagePanel.Controls.Add(Me.MC3_MainPic)
        Me.MC3_ImagePanel.Location = New System.Drawing.Point(10, 3)
        Me.MC3_ImagePanel.Name = "MC3_ImagePanel"
        Me.MC3_ImagePanel.Size = New System.Drawing.Size(480, 480)
        Me.MC3_ImagePanel.TabIndex = 0
        '
        'MC3_CLifePic
        '
        Me.MC3_CLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic.Location = New System.Drawing.Point(450, 9)
        Me.MC3_CLifePic.Name = "MC3_CLifePic"
        Me.MC3_CLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC3_CLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic.TabIndex = 177
        Me.MC3_CLifePic.TabStop = False
        Me.MC3_CLifePic.Visible = False
        '
        'MC3_PLifePic
        '
        Me.MC3_PLifePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic.Location = New System.Drawing.Point(12, 9)
        Me.MC3_PLifePic.Name = "MC3_PLifePic"
        Me.MC3_PLifePic.Size = New System.Drawing.Size(18, 18)
        Me.MC3_PLifePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic.TabIndex = 176
        Me.MC3_PLifePic.TabStop = False
        Me.MC3_PLifePic.Visible = False
        '
        'MC3_CLifeCountPic
        '
        Me.MC3_CLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifeCountPic.Location = New System.Drawing.Point(414, 9)
        Me.MC3_CLifeCountPic.Name = "MC3_CLifeCountPic"
        Me.MC3_CLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC3_CLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifeCountPic.TabIndex = 175
        Me.MC3_CLifeCountPic.TabStop = False
        Me.MC3_CLifeCountPic.Visible = False
        '
        'MC3_PLifeCountPic
        '
        Me.MC3_PLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifeCountPic.Location = New System.Drawing.Point(30, 9)
        Me.MC3_PLifeCountPic.Name = "MC3_PLifeCountPic"
        Me.MC3_PLifeCountPic.Size = New System.Drawing.Size(36, 18)
        Me.MC3_PLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifeCountPic.TabIndex = 174
        Me.MC3_PLifeCountPic.TabStop = False
        Me.MC3_PLifeCountPic.Visible = False
        '
        'MC3_TempFacePic
        '
        Me.MC3_TempFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempFacePic.Location = New System.Drawing.Point(392, 374)
        Me.MC3_TempFacePic.Name = "MC3_TempFacePic"
        Me.MC3_TempFacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC3_TempFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempFacePic.TabIndex = 145
        Me.MC3_TempFacePic.TabStop = False
        Me.MC3_TempFacePic.Tag = "0"
        Me.MC3_TempFacePic.Visible = False
        '
        'MC3_TempCLifePic5
        '
        Me.MC3_TempCLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempCLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempCLifePic5.Location = New System.Drawing.Point(441, 248)
        Me.MC3_TempCLifePic5.Name = "MC3_TempCLifePic5"
        Me.MC3_TempCLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempCLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempCLifePic5.TabIndex = 144
        Me.MC3_TempCLifePic5.TabStop = False
        Me.MC3_TempCLifePic5.Tag = "0"
        Me.MC3_TempCLifePic5.Visible = False
        '
        'MC3_TempCLifePic4
        '
        Me.MC3_TempCLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempCLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempCLifePic4.Location = New System.Drawing.Point(441, 200)
        Me.MC3_TempCLifePic4.Name = "MC3_TempCLifePic4"
        Me.MC3_TempCLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempCLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempCLifePic4.TabIndex = 143
        Me.MC3_TempCLifePic4.TabStop = False
        Me.MC3_TempCLifePic4.Tag = "0"
        Me.MC3_TempCLifePic4.Visible = False
        '
        'MC3_TempCLifePic3
        '
        Me.MC3_TempCLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempCLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempCLifePic3.Location = New System.Drawing.Point(441, 151)
        Me.MC3_TempCLifePic3.Name = "MC3_TempCLifePic3"
        Me.MC3_TempCLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempCLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempCLifePic3.TabIndex = 142
        Me.MC3_TempCLifePic3.TabStop = False
        Me.MC3_TempCLifePic3.Tag = "0"
        Me.MC3_TempCLifePic3.Visible = False
        '
        'MC3_TempCLifePic2
        '
        Me.MC3_TempCLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempCLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempCLifePic2.Location = New System.Drawing.Point(441, 101)
        Me.MC3_TempCLifePic2.Name = "MC3_TempCLifePic2"
        Me.MC3_TempCLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempCLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempCLifePic2.TabIndex = 141
        Me.MC3_TempCLifePic2.TabStop = False
        Me.MC3_TempCLifePic2.Tag = "0"
        Me.MC3_TempCLifePic2.Visible = False
        '
        'MC3_TempCLifePic1
        '
        Me.MC3_TempCLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempCLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempCLifePic1.Location = New System.Drawing.Point(441, 52)
        Me.MC3_TempCLifePic1.Name = "MC3_TempCLifePic1"
        Me.MC3_TempCLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempCLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempCLifePic1.TabIndex = 140
        Me.MC3_TempCLifePic1.TabStop = False
        Me.MC3_TempCLifePic1.Tag = "0"
        Me.MC3_TempCLifePic1.Visible = False
        '
        'MC3_TempCLifePic0
        '
        Me.MC3_TempCLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempCLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempCLifePic0.Location = New System.Drawing.Point(441, 4)
        Me.MC3_TempCLifePic0.Name = "MC3_TempCLifePic0"
        Me.MC3_TempCLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempCLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempCLifePic0.TabIndex = 139
        Me.MC3_TempCLifePic0.TabStop = False
        Me.MC3_TempCLifePic0.Tag = "0"
        Me.MC3_TempCLifePic0.Visible = False
        '
        'MC3_TempPLifePic5
        '
        Me.MC3_TempPLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempPLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempPLifePic5.Location = New System.Drawing.Point(23, 248)
        Me.MC3_TempPLifePic5.Name = "MC3_TempPLifePic5"
        Me.MC3_TempPLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempPLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempPLifePic5.TabIndex = 138
        Me.MC3_TempPLifePic5.TabStop = False
        Me.MC3_TempPLifePic5.Tag = "0"
        Me.MC3_TempPLifePic5.Visible = False
        '
        'MC3_TempPLifePic4
        '
        Me.MC3_TempPLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempPLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempPLifePic4.Location = New System.Drawing.Point(23, 200)
        Me.MC3_TempPLifePic4.Name = "MC3_TempPLifePic4"
        Me.MC3_TempPLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempPLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempPLifePic4.TabIndex = 137
        Me.MC3_TempPLifePic4.TabStop = False
        Me.MC3_TempPLifePic4.Tag = "0"
        Me.MC3_TempPLifePic4.Visible = False
        '
        'MC3_TempPLifePic3
        '
        Me.MC3_TempPLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempPLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempPLifePic3.Location = New System.Drawing.Point(23, 151)
        Me.MC3_TempPLifePic3.Name = "MC3_TempPLifePic3"
        Me.MC3_TempPLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempPLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempPLifePic3.TabIndex = 136
        Me.MC3_TempPLifePic3.TabStop = False
        Me.MC3_TempPLifePic3.Tag = "0"
        Me.MC3_TempPLifePic3.Visible = False
        '
        'MC3_TempPLifePic2
        '
        Me.MC3_TempPLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempPLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempPLifePic2.Location = New System.Drawing.Point(23, 101)
        Me.MC3_TempPLifePic2.Name = "MC3_TempPLifePic2"
        Me.MC3_TempPLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempPLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempPLifePic2.TabIndex = 135
        Me.MC3_TempPLifePic2.TabStop = False
        Me.MC3_TempPLifePic2.Tag = "0"
        Me.MC3_TempPLifePic2.Visible = False
        '
        'MC3_TempPLifePic1
        '
        Me.MC3_TempPLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempPLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempPLifePic1.Location = New System.Drawing.Point(23, 52)
        Me.MC3_TempPLifePic1.Name = "MC3_TempPLifePic1"
        Me.MC3_TempPLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempPLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempPLifePic1.TabIndex = 134
        Me.MC3_TempPLifePic1.TabStop = False
        Me.MC3_TempPLifePic1.Tag = "0"
        Me.MC3_TempPLifePic1.Visible = False
        '
        'MC3_TempPLifePic0
        '
        Me.MC3_TempPLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempPLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempPLifePic0.Location = New System.Drawing.Point(23, 4)
        Me.MC3_TempPLifePic0.Name = "MC3_TempPLifePic0"
        Me.MC3_TempPLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC3_TempPLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempPLifePic0.TabIndex = 133
        Me.MC3_TempPLifePic0.TabStop = False
        Me.MC3_TempPLifePic0.Tag = "0"
        Me.MC3_TempPLifePic0.Visible = False
        '
        'MC3_TempMainPic
        '
        Me.MC3_TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_TempMainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_TempMainPic.Location = New System.Drawing.Point(3, 3)
        Me.MC3_TempMainPic.Name = "MC3_TempMainPic"
        Me.MC3_TempMainPic.Size = New System.Drawing.Size(30, 30)
        Me.MC3_TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_TempMainPic.TabIndex = 119
        Me.MC3_TempMainPic.TabStop = False
        Me.MC3_TempMainPic.Visible = False
        '
        'MC3_ComChoicePic
        '
        Me.MC3_ComChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_ComChoicePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_ComChoicePic.Location = New System.Drawing.Point(383, 301)
        Me.MC3_ComChoicePic.Name = "MC3_ComChoicePic"
        Me.MC3_ComChoicePic.Size = New System.Drawing.Size(70, 70)
        Me.MC3_ComChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_ComChoicePic.TabIndex = 105
        Me.MC3_ComChoicePic.TabStop = False
        Me.MC3_ComChoicePic.Tag = "2"
        '
        'MC3_PaperPic
        '
        Me.MC3_PaperPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PaperPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PaperPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC3_PaperPic.Location = New System.Drawing.Point(152, 316)
        Me.MC3_PaperPic.Name = "MC3_PaperPic"
        Me.MC3_PaperPic.Size = New System.Drawing.Size(55, 55)
        Me.MC3_PaperPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PaperPic.TabIndex = 101
        Me.MC3_PaperPic.TabStop = False
        Me.MC3_PaperPic.Tag = "2"
        '
        'MC3_ScissorsPic
        '
        Me.MC3_ScissorsPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_ScissorsPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_ScissorsPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC3_ScissorsPic.Location = New System.Drawing.Point(90, 316)
        Me.MC3_ScissorsPic.Name = "MC3_ScissorsPic"
        Me.MC3_ScissorsPic.Size = New System.Drawing.Size(55, 55)
        Me.MC3_ScissorsPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_ScissorsPic.TabIndex = 100
        Me.MC3_ScissorsPic.TabStop = False
        Me.MC3_ScissorsPic.Tag = "2"
        '
        'MC3_CLifePic5
        '
        Me.MC3_CLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic5.Location = New System.Drawing.Point(432, 254)
        Me.MC3_CLifePic5.Name = "MC3_CLifePic5"
        Me.MC3_CLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC3_CLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic5.TabIndex = 99
        Me.MC3_CLifePic5.TabStop = False
        Me.MC3_CLifePic5.Tag = "2"
        '
        'MC3_RockPic
        '
        Me.MC3_RockPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_RockPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_RockPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC3_RockPic.Location = New System.Drawing.Point(28, 316)
        Me.MC3_RockPic.Name = "MC3_RockPic"
        Me.MC3_RockPic.Size = New System.Drawing.Size(55, 55)
        Me.MC3_RockPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_RockPic.TabIndex = 98
        Me.MC3_RockPic.TabStop = False
        Me.MC3_RockPic.Tag = "2"
        '
        'MC3_CLifePic4
        '
        Me.MC3_CLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic4.Location = New System.Drawing.Point(432, 205)
        Me.MC3_CLifePic4.Name = "MC3_CLifePic4"
        Me.MC3_CLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC3_CLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic4.TabIndex = 97
        Me.MC3_CLifePic4.TabStop = False
        Me.MC3_CLifePic4.Tag = "2"
        '
        'MC3_CLifePic3
        '
        Me.MC3_CLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic3.Location = New System.Drawing.Point(432, 156)
        Me.MC3_CLifePic3.Name = "MC3_CLifePic3"
        Me.MC3_CLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC3_CLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic3.TabIndex = 96
        Me.MC3_CLifePic3.TabStop = False
        Me.MC3_CLifePic3.Tag = "2"
        '
        'MC3_CLifePic2
        '
        Me.MC3_CLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic2.Location = New System.Drawing.Point(432, 107)
        Me.MC3_CLifePic2.Name = "MC3_CLifePic2"
        Me.MC3_CLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC3_CLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic2.TabIndex = 95
        Me.MC3_CLifePic2.TabStop = False
        Me.MC3_CLifePic2.Tag = "2"
        '
        'MC3_CLifePic1
        '
        Me.MC3_CLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic1.Location = New System.Drawing.Point(432, 58)
        Me.MC3_CLifePic1.Name = "MC3_CLifePic1"
        Me.MC3_CLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC3_CLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic1.TabIndex = 94
        Me.MC3_CLifePic1.TabStop = False
        Me.MC3_CLifePic1.Tag = "2"
        '
        'MC3_CLifePic0
        '
        Me.MC3_CLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC3_CLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_CLifePic0.Location = New System.Drawing.Point(432, 9)
        Me.MC3_CLifePic0.Name = "MC3_CLifePic0"
        Me.MC3_CLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC3_CLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_CLifePic0.TabIndex = 93
        Me.MC3_CLifePic0.TabStop = False
        Me.MC3_CLifePic0.Tag = "2"
        '
        'MC3_PLifePic5
        '
        Me.MC3_PLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic5.Location = New System.Drawing.Point(12, 254)
        Me.MC3_PLifePic5.Name = "MC3_PLifePic5"
        Me.MC3_PLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.MC3_PLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic5.TabIndex = 92
        Me.MC3_PLifePic5.TabStop = False
        Me.MC3_PLifePic5.Tag = "2"
        '
        'MC3_PLifePic4
        '
        Me.MC3_PLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic4.Location = New System.Drawing.Point(12, 205)
        Me.MC3_PLifePic4.Name = "MC3_PLifePic4"
        Me.MC3_PLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.MC3_PLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic4.TabIndex = 91
        Me.MC3_PLifePic4.TabStop = False
        Me.MC3_PLifePic4.Tag = "2"
        '
        'MC3_PLifePic3
        '
        Me.MC3_PLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic3.Location = New System.Drawing.Point(12, 156)
        Me.MC3_PLifePic3.Name = "MC3_PLifePic3"
        Me.MC3_PLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.MC3_PLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic3.TabIndex = 90
        Me.MC3_PLifePic3.TabStop = False
        Me.MC3_PLifePic3.Tag = "2"
        '
        'MC3_PLifePic2
        '
        Me.MC3_PLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic2.Location = New System.Drawing.Point(12, 107)
        Me.MC3_PLifePic2.Name = "MC3_PLifePic2"
        Me.MC3_PLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.MC3_PLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic2.TabIndex = 89
        Me.MC3_PLifePic2.TabStop = False
        Me.MC3_PLifePic2.Tag = "2"
        '
        'MC3_PLifePic1
        '
        Me.MC3_PLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic1.Location = New System.Drawing.Point(12, 58)
        Me.MC3_PLifePic1.Name = "MC3_PLifePic1"
        Me.MC3_PLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.MC3_PLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic1.TabIndex = 88
        Me.MC3_PLifePic1.TabStop = False
        Me.MC3_PLifePic1.Tag = "2"
        '
        'MC3_PLifePic0
        '
        Me.MC3_PLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.MC3_PLifePic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_PLifePic0.Location = New System.Drawing.Point(12, 9)
        Me.MC3_PLifePic0.Name = "MC3_PLifePic0"
        Me.MC3_PLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.MC3_PLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_PLifePic0.TabIndex = 87
        Me.MC3_PLifePic0.TabStop = False
        Me.MC3_PLifePic0.Tag = "2"
        '
        'MC3_FacePic
        '
        Me.MC3_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_FacePic.Location = New System.Drawing.Point(383, 383)
        Me.MC3_FacePic.Name = "MC3_FacePic"
        Me.MC3_FacePic.Size = New System.Drawing.Size(85, 85)
        Me.MC3_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_FacePic.TabIndex = 83
        Me.MC3_FacePic.TabStop = False
        Me.MC3_FacePic.Tag = "2"
        '
        'MC3_MsgWndPic
        '
        Me.MC3_MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MC3_MsgWndPic.Name = "MC3_MsgWndPic"
        Me.MC3_MsgWndPic.Size = New System.Drawing.Size(363, 85)
        Me.MC3_MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_MsgWndPic.TabIndex = 82
        Me.MC3_MsgWndPic.TabStop = False
        Me.MC3_MsgWndPic.Tag = "2"
        '
        'MC3_MainPic
        '
        Me.MC3_MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MC3_MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3_MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MC3_MainPic.Name = "MC3_MainPic"
        Me.MC3_MainPic.Size = New System.Drawing.Size(480, 480)
        Me.MC3_MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MC3_MainPic.TabIndex = 118
        Me.MC3_MainPic.TabStop = False
        Me.MC3_MainPic.Tag = "2"
        '
        'MC3_PropertyField
        '
        Me.MC3_PropertyField.Controls.Add(Me.MC3_PropertyPanel)
        Me.MC3_PropertyField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_PropertyField.Location = New System.Drawing.Point(0, 0)
        Me.MC3_PropertyField.Name = "MC3_PropertyField"
        Me.MC3_PropertyField.Size = New System.Drawing.Size(279, 510)
        Me.MC3_PropertyField.TabIndex = 0
        Me.MC3_PropertyField.TabStop = False
        Me.MC3_PropertyField.Text = "プロパティ"
        '
        'MC3_PropertyPanel
        '
        Me.MC3_PropertyPanel.AutoScroll = True
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_DrawImgField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_CWImgField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_PWImgField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_PrevField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_MoreEventImgField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_BGMField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_EventSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_TurnsImgField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_COMSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_PlayerSettingField)
        Me.MC3_PropertyPanel.Controls.Add(Me.MC3_BasicSettingField)
        Me.MC3_PropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MC3_PropertyPanel.Location = New System.Drawing.Point(3, 15)
        Me.MC3_PropertyPanel.Name = "MC3_PropertyPanel"
        Me.MC3_PropertyPanel.Size = New System.Drawing.Size(273, 492)
        Me.MC3_PropertyPanel.TabIndex = 0
        '
        'MC3_DrawImgField
        '
        Me.MC3_DrawImgField.Controls.Add(Me.MC3_DrawFaceImgSetBtn)
        Me.MC3_DrawImgField.Controls.Add(Me.MC3_DrawFaceImgTxt)
        Me.MC3_DrawImgField.Controls.Add(Me.MC3_DrawFaceImgLabel)
        Me.MC3_DrawImgField.Controls.Add(Me.MC3_DrawImgSetBtn)
        Me.MC3_DrawImgField.Controls.Add(Me.MC3_DrawImgTxt)
        Me.MC3_DrawImgField.Controls.Add(Me.MC3_DrawImgLabel)
        Me.MC3_DrawImgField.Location = New System.Drawing.Point(6, 750)
        Me.MC3_DrawImgField.Name = "MC3_DrawImgField"
        Me.MC3_DrawImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC3_DrawImgField.TabIndex = 5
        Me.MC3_DrawImgField.TabStop = False
        Me.MC3_DrawImgField.Text = "引き分けイメージ"
        '
        'MC3_DrawFaceImgSetBtn
        '
        Me.MC3_DrawFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC3_DrawFaceImgSetBtn.Name = "MC3_DrawFaceImgSetBtn"
        Me.MC3_DrawFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_DrawFaceImgSetBtn.TabIndex = 5
        Me.MC3_DrawFaceImgSetBtn.Tag = "2"
        Me.MC3_DrawFaceImgSetBtn.Text = "設定..."
        Me.MC3_DrawFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_DrawFaceImgTxt
        '
        Me.MC3_DrawFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_DrawFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC3_DrawFaceImgTxt.Name = "MC3_DrawFaceImgTxt"
        Me.MC3_DrawFaceImgTxt.ReadOnly = True
        Me.MC3_DrawFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC3_DrawFaceImgTxt.TabIndex = 4
        Me.MC3_DrawFaceImgTxt.Tag = "2"
        '
        'MC3_DrawFaceImgLabel
        '
        Me.MC3_DrawFaceImgLabel.AutoSize = True
        Me.MC3_DrawFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_DrawFaceImgLabel.Name = "MC3_DrawFaceImgLabel"
        Me.MC3_DrawFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_DrawFaceImgLabel.TabIndex = 3
        Me.MC3_DrawFaceImgLabel.Text = "フェイス："
        '
        'MC3_DrawImgSetBtn
        '
        Me.MC3_DrawImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC3_DrawImgSetBtn.Name = "MC3_DrawImgSetBtn"
        Me.MC3_DrawImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_DrawImgSetBtn.TabIndex = 2
        Me.MC3_DrawImgSetBtn.Tag = "2"
        Me.MC3_DrawImgSetBtn.Text = "設定..."
        Me.MC3_DrawImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_DrawImgTxt
        '
        Me.MC3_DrawImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_DrawImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC3_DrawImgTxt.Name = "MC3_DrawImgTxt"
        Me.MC3_DrawImgTxt.ReadOnly = True
        Me.MC3_DrawImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC3_DrawImgTxt.TabIndex = 1
        Me.MC3_DrawImgTxt.Tag = "2"
        '
        'MC3_DrawImgLabel
        '
        Me.MC3_DrawImgLabel.AutoSize = True
        Me.MC3_DrawImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_DrawImgLabel.Name = "MC3_DrawImgLabel"
        Me.MC3_DrawImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_DrawImgLabel.TabIndex = 0
        Me.MC3_DrawImgLabel.Text = "メイン："
        '
        'MC3_CWImgField
        '
        Me.MC3_CWImgField.Controls.Add(Me.MC3_CWFaceImgSetBtn)
        Me.MC3_CWImgField.Controls.Add(Me.MC3_CWFaceImgTxt)
        Me.MC3_CWImgField.Controls.Add(Me.MC3_CWFaceImgLabel)
        Me.MC3_CWImgField.Controls.Add(Me.MC3_CWImgSetBtn)
        Me.MC3_CWImgField.Controls.Add(Me.MC3_CWImgTxt)
        Me.MC3_CWImgField.Controls.Add(Me.MC3_CWImgLabel)
        Me.MC3_CWImgField.Location = New System.Drawing.Point(6, 670)
        Me.MC3_CWImgField.Name = "MC3_CWImgField"
        Me.MC3_CWImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC3_CWImgField.TabIndex = 4
        Me.MC3_CWImgField.TabStop = False
        Me.MC3_CWImgField.Text = "プレイヤー負けイメージ"
        '
        'MC3_CWFaceImgSetBtn
        '
        Me.MC3_CWFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC3_CWFaceImgSetBtn.Name = "MC3_CWFaceImgSetBtn"
        Me.MC3_CWFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CWFaceImgSetBtn.TabIndex = 5
        Me.MC3_CWFaceImgSetBtn.Tag = "2"
        Me.MC3_CWFaceImgSetBtn.Text = "設定..."
        Me.MC3_CWFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CWFaceImgTxt
        '
        Me.MC3_CWFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CWFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC3_CWFaceImgTxt.Name = "MC3_CWFaceImgTxt"
        Me.MC3_CWFaceImgTxt.ReadOnly = True
        Me.MC3_CWFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC3_CWFaceImgTxt.TabIndex = 4
        Me.MC3_CWFaceImgTxt.Tag = "2"
        '
        'MC3_CWFaceImgLabel
        '
        Me.MC3_CWFaceImgLabel.AutoSize = True
        Me.MC3_CWFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_CWFaceImgLabel.Name = "MC3_CWFaceImgLabel"
        Me.MC3_CWFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_CWFaceImgLabel.TabIndex = 3
        Me.MC3_CWFaceImgLabel.Text = "フェイス："
        '
        'MC3_CWImgSetBtn
        '
        Me.MC3_CWImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC3_CWImgSetBtn.Name = "MC3_CWImgSetBtn"
        Me.MC3_CWImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_CWImgSetBtn.TabIndex = 2
        Me.MC3_CWImgSetBtn.Tag = "2"
        Me.MC3_CWImgSetBtn.Text = "設定..."
        Me.MC3_CWImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_CWImgTxt
        '
        Me.MC3_CWImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_CWImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC3_CWImgTxt.Name = "MC3_CWImgTxt"
        Me.MC3_CWImgTxt.ReadOnly = True
        Me.MC3_CWImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC3_CWImgTxt.TabIndex = 1
        Me.MC3_CWImgTxt.Tag = "2"
        '
        'MC3_CWImgLabel
        '
        Me.MC3_CWImgLabel.AutoSize = True
        Me.MC3_CWImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_CWImgLabel.Name = "MC3_CWImgLabel"
        Me.MC3_CWImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_CWImgLabel.TabIndex = 0
        Me.MC3_CWImgLabel.Text = "メイン："
        '
        'MC3_PWImgField
        '
        Me.MC3_PWImgField.Controls.Add(Me.MC3_PWFaceImgSetBtn)
        Me.MC3_PWImgField.Controls.Add(Me.MC3_PWFaceImgTxt)
        Me.MC3_PWImgField.Controls.Add(Me.MC3_PWFaceImgLabel)
        Me.MC3_PWImgField.Controls.Add(Me.MC3_PWImgSetBtn)
        Me.MC3_PWImgField.Controls.Add(Me.MC3_PWImgTxt)
        Me.MC3_PWImgField.Controls.Add(Me.MC3_PWImgLabel)
        Me.MC3_PWImgField.Location = New System.Drawing.Point(6, 590)
        Me.MC3_PWImgField.Name = "MC3_PWImgField"
        Me.MC3_PWImgField.Size = New System.Drawing.Size(244, 74)
        Me.MC3_PWImgField.TabIndex = 3
        Me.MC3_PWImgField.TabStop = False
        Me.MC3_PWImgField.Text = "プレイヤー勝ちイメージ"
        '
        'MC3_PWFaceImgSetBtn
        '
        Me.MC3_PWFaceImgSetBtn.Location = New System.Drawing.Point(183, 43)
        Me.MC3_PWFaceImgSetBtn.Name = "MC3_PWFaceImgSetBtn"
        Me.MC3_PWFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PWFaceImgSetBtn.TabIndex = 5
        Me.MC3_PWFaceImgSetBtn.Tag = "2"
        Me.MC3_PWFaceImgSetBtn.Text = "設定..."
        Me.MC3_PWFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PWFaceImgTxt
        '
        Me.MC3_PWFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PWFaceImgTxt.Location = New System.Drawing.Point(65, 45)
        Me.MC3_PWFaceImgTxt.Name = "MC3_PWFaceImgTxt"
        Me.MC3_PWFaceImgTxt.ReadOnly = True
        Me.MC3_PWFaceImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC3_PWFaceImgTxt.TabIndex = 4
        Me.MC3_PWFaceImgTxt.Tag = "2"
        '
        'MC3_PWFaceImgLabel
        '
        Me.MC3_PWFaceImgLabel.AutoSize = True
        Me.MC3_PWFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_PWFaceImgLabel.Name = "MC3_PWFaceImgLabel"
        Me.MC3_PWFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_PWFaceImgLabel.TabIndex = 3
        Me.MC3_PWFaceImgLabel.Text = "フェイス："
        '
        'MC3_PWImgSetBtn
        '
        Me.MC3_PWImgSetBtn.Location = New System.Drawing.Point(183, 18)
        Me.MC3_PWImgSetBtn.Name = "MC3_PWImgSetBtn"
        Me.MC3_PWImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_PWImgSetBtn.TabIndex = 2
        Me.MC3_PWImgSetBtn.Tag = "2"
        Me.MC3_PWImgSetBtn.Text = "設定..."
        Me.MC3_PWImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_PWImgTxt
        '
        Me.MC3_PWImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_PWImgTxt.Location = New System.Drawing.Point(65, 20)
        Me.MC3_PWImgTxt.Name = "MC3_PWImgTxt"
        Me.MC3_PWImgTxt.ReadOnly = True
        Me.MC3_PWImgTxt.Size = New System.Drawing.Size(112, 19)
        Me.MC3_PWImgTxt.TabIndex = 1
        Me.MC3_PWImgTxt.Tag = "2"
        '
        'MC3_PWImgLabel
        '
        Me.MC3_PWImgLabel.AutoSize = True
        Me.MC3_PWImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_PWImgLabel.Name = "MC3_PWImgLabel"
        Me.MC3_PWImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_PWImgLabel.TabIndex = 0
        Me.MC3_PWImgLabel.Text = "メイン："
        '
        'MC3_PrevField
        '
        Me.MC3_PrevField.Controls.Add(Me.MC3_InfoLabel)
        Me.MC3_PrevField.Controls.Add(Me.MC3_PrevBtn)
        Me.MC3_PrevField.Location = New System.Drawing.Point(6, 1840)
        Me.MC3_PrevField.Name = "MC3_PrevField"
        Me.MC3_PrevField.Size = New System.Drawing.Size(244, 60)
        Me.MC3_PrevField.TabIndex = 10
        Me.MC3_PrevField.TabStop = False
        Me.MC3_PrevField.Text = "ゲームプレビュー"
        '
        'MC3_InfoLabel
        '
        Me.MC3_InfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.MC3_InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MC3_InfoLabel.Location = New System.Drawing.Point(109, 15)
        Me.MC3_InfoLabel.Name = "MC3_InfoLabel"
        Me.MC3_InfoLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.MC3_InfoLabel.Size = New System.Drawing.Size(122, 34)
        Me.MC3_InfoLabel.TabIndex = 1
        Me.MC3_InfoLabel.Text = "イベント（泣きの一回を除く）は発生しません"
        '
        'MC3_PrevBtn
        '
        Me.MC3_PrevBtn.Location = New System.Drawing.Point(19, 22)
        Me.MC3_PrevBtn.Name = "MC3_PrevBtn"
        Me.MC3_PrevBtn.Size = New System.Drawing.Size(72, 23)
        Me.MC3_PrevBtn.TabIndex = 0
        Me.MC3_PrevBtn.Tag = "2"
        Me.MC3_PrevBtn.Text = "プレビュー"
        Me.MC3_PrevBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreEventImgField
        '
        Me.MC3_MoreEventImgField.Controls.Add(Me.MC3_MoreNoField)
        Me.MC3_MoreEventImgField.Controls.Add(Me.MC3_MoreYesField)
        Me.MC3_MoreEventImgField.Controls.Add(Me.MC3_MoreQuestionField)
        Me.MC3_MoreEventImgField.Location = New System.Drawing.Point(6, 1497)
        Me.MC3_MoreEventImgField.Name = "MC3_MoreEventImgField"
        Me.MC3_MoreEventImgField.Size = New System.Drawing.Size(244, 260)
        Me.MC3_MoreEventImgField.TabIndex = 8
        Me.MC3_MoreEventImgField.TabStop = False
        Me.MC3_MoreEventImgField.Text = "泣きの一回イベント用イメージ"
        '
        'MC3_MoreNoField
        '
        Me.MC3_MoreNoField.Controls.Add(Me.MC3_MoreNoFaceImgSetBtn)
        Me.MC3_MoreNoField.Controls.Add(Me.MC3_MoreNoFaceImgTxt)
        Me.MC3_MoreNoField.Controls.Add(Me.MC3_MoreNoFaceImgLabel)
        Me.MC3_MoreNoField.Controls.Add(Me.MC3_MoreNoImgSetBtn)
        Me.MC3_MoreNoField.Controls.Add(Me.MC3_MoreNoImgTxt)
        Me.MC3_MoreNoField.Controls.Add(Me.MC3_MoreNoImgLabel)
        Me.MC3_MoreNoField.Location = New System.Drawing.Point(7, 180)
        Me.MC3_MoreNoField.Name = "MC3_MoreNoField"
        Me.MC3_MoreNoField.Size = New System.Drawing.Size(230, 74)
        Me.MC3_MoreNoField.TabIndex = 2
        Me.MC3_MoreNoField.TabStop = False
        Me.MC3_MoreNoField.Text = "受けない"
        '
        'MC3_MoreNoFaceImgSetBtn
        '
        Me.MC3_MoreNoFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC3_MoreNoFaceImgSetBtn.Name = "MC3_MoreNoFaceImgSetBtn"
        Me.MC3_MoreNoFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreNoFaceImgSetBtn.TabIndex = 5
        Me.MC3_MoreNoFaceImgSetBtn.Tag = "2"
        Me.MC3_MoreNoFaceImgSetBtn.Text = "設定..."
        Me.MC3_MoreNoFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreNoFaceImgTxt
        '
        Me.MC3_MoreNoFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreNoFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_MoreNoFaceImgTxt.Name = "MC3_MoreNoFaceImgTxt"
        Me.MC3_MoreNoFaceImgTxt.ReadOnly = True
        Me.MC3_MoreNoFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MoreNoFaceImgTxt.TabIndex = 4
        Me.MC3_MoreNoFaceImgTxt.Tag = "2"
        '
        'MC3_MoreNoFaceImgLabel
        '
        Me.MC3_MoreNoFaceImgLabel.AutoSize = True
        Me.MC3_MoreNoFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_MoreNoFaceImgLabel.Name = "MC3_MoreNoFaceImgLabel"
        Me.MC3_MoreNoFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_MoreNoFaceImgLabel.TabIndex = 3
        Me.MC3_MoreNoFaceImgLabel.Text = "フェイス："
        '
        'MC3_MoreNoImgSetBtn
        '
        Me.MC3_MoreNoImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC3_MoreNoImgSetBtn.Name = "MC3_MoreNoImgSetBtn"
        Me.MC3_MoreNoImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreNoImgSetBtn.TabIndex = 2
        Me.MC3_MoreNoImgSetBtn.Tag = "2"
        Me.MC3_MoreNoImgSetBtn.Text = "設定..."
        Me.MC3_MoreNoImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreNoImgTxt
        '
        Me.MC3_MoreNoImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreNoImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_MoreNoImgTxt.Name = "MC3_MoreNoImgTxt"
        Me.MC3_MoreNoImgTxt.ReadOnly = True
        Me.MC3_MoreNoImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MoreNoImgTxt.TabIndex = 1
        Me.MC3_MoreNoImgTxt.Tag = "2"
        '
        'MC3_MoreNoImgLabel
        '
        Me.MC3_MoreNoImgLabel.AutoSize = True
        Me.MC3_MoreNoImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_MoreNoImgLabel.Name = "MC3_MoreNoImgLabel"
        Me.MC3_MoreNoImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_MoreNoImgLabel.TabIndex = 0
        Me.MC3_MoreNoImgLabel.Text = "メイン："
        '
        'MC3_MoreYesField
        '
        Me.MC3_MoreYesField.Controls.Add(Me.MC3_MoreYesFaceImgSetBtn)
        Me.MC3_MoreYesField.Controls.Add(Me.MC3_MoreYesFaceImgTxt)
        Me.MC3_MoreYesField.Controls.Add(Me.MC3_MoreYesFaceImgLabel)
        Me.MC3_MoreYesField.Controls.Add(Me.MC3_MoreYesImgSetBtn)
        Me.MC3_MoreYesField.Controls.Add(Me.MC3_MoreYesImgTxt)
        Me.MC3_MoreYesField.Controls.Add(Me.MC3_MoreYesImgLabel)
        Me.MC3_MoreYesField.Location = New System.Drawing.Point(7, 100)
        Me.MC3_MoreYesField.Name = "MC3_MoreYesField"
        Me.MC3_MoreYesField.Size = New System.Drawing.Size(230, 74)
        Me.MC3_MoreYesField.TabIndex = 1
        Me.MC3_MoreYesField.TabStop = False
        Me.MC3_MoreYesField.Text = "受ける"
        '
        'MC3_MoreYesFaceImgSetBtn
        '
        Me.MC3_MoreYesFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC3_MoreYesFaceImgSetBtn.Name = "MC3_MoreYesFaceImgSetBtn"
        Me.MC3_MoreYesFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreYesFaceImgSetBtn.TabIndex = 5
        Me.MC3_MoreYesFaceImgSetBtn.Tag = "2"
        Me.MC3_MoreYesFaceImgSetBtn.Text = "設定..."
        Me.MC3_MoreYesFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreYesFaceImgTxt
        '
        Me.MC3_MoreYesFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreYesFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_MoreYesFaceImgTxt.Name = "MC3_MoreYesFaceImgTxt"
        Me.MC3_MoreYesFaceImgTxt.ReadOnly = True
        Me.MC3_MoreYesFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MoreYesFaceImgTxt.TabIndex = 4
        Me.MC3_MoreYesFaceImgTxt.Tag = "2"
        '
        'MC3_MoreYesFaceImgLabel
        '
        Me.MC3_MoreYesFaceImgLabel.AutoSize = True
        Me.MC3_MoreYesFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_MoreYesFaceImgLabel.Name = "MC3_MoreYesFaceImgLabel"
        Me.MC3_MoreYesFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_MoreYesFaceImgLabel.TabIndex = 3
        Me.MC3_MoreYesFaceImgLabel.Text = "フェイス："
        '
        'MC3_MoreYesImgSetBtn
        '
        Me.MC3_MoreYesImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC3_MoreYesImgSetBtn.Name = "MC3_MoreYesImgSetBtn"
        Me.MC3_MoreYesImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreYesImgSetBtn.TabIndex = 2
        Me.MC3_MoreYesImgSetBtn.Tag = "2"
        Me.MC3_MoreYesImgSetBtn.Text = "設定..."
        Me.MC3_MoreYesImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreYesImgTxt
        '
        Me.MC3_MoreYesImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreYesImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_MoreYesImgTxt.Name = "MC3_MoreYesImgTxt"
        Me.MC3_MoreYesImgTxt.ReadOnly = True
        Me.MC3_MoreYesImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MoreYesImgTxt.TabIndex = 1
        Me.MC3_MoreYesImgTxt.Tag = "2"
        '
        'MC3_MoreYesImgLabel
        '
        Me.MC3_MoreYesImgLabel.AutoSize = True
        Me.MC3_MoreYesImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_MoreYesImgLabel.Name = "MC3_MoreYesImgLabel"
        Me.MC3_MoreYesImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_MoreYesImgLabel.TabIndex = 0
        Me.MC3_MoreYesImgLabel.Text = "メイン："
        '
        'MC3_MoreQuestionField
        '
        Me.MC3_MoreQuestionField.Controls.Add(Me.MC3_MoreEventFaceImgSetBtn)
        Me.MC3_MoreQuestionField.Controls.Add(Me.MC3_MoreEventFaceImgTxt)
        Me.MC3_MoreQuestionField.Controls.Add(Me.MC3_MoreEventFaceImgLabel)
        Me.MC3_MoreQuestionField.Controls.Add(Me.MC3_MoreEventImgSetBtn)
        Me.MC3_MoreQuestionField.Controls.Add(Me.MC3_MoreEventImgTxt)
        Me.MC3_MoreQuestionField.Controls.Add(Me.MC3_MoreEventImgLabel)
        Me.MC3_MoreQuestionField.Location = New System.Drawing.Point(7, 20)
        Me.MC3_MoreQuestionField.Name = "MC3_MoreQuestionField"
        Me.MC3_MoreQuestionField.Size = New System.Drawing.Size(230, 74)
        Me.MC3_MoreQuestionField.TabIndex = 0
        Me.MC3_MoreQuestionField.TabStop = False
        Me.MC3_MoreQuestionField.Text = "勝負を受けますか？"
        '
        'MC3_MoreEventFaceImgSetBtn
        '
        Me.MC3_MoreEventFaceImgSetBtn.Location = New System.Drawing.Point(173, 43)
        Me.MC3_MoreEventFaceImgSetBtn.Name = "MC3_MoreEventFaceImgSetBtn"
        Me.MC3_MoreEventFaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreEventFaceImgSetBtn.TabIndex = 5
        Me.MC3_MoreEventFaceImgSetBtn.Tag = "2"
        Me.MC3_MoreEventFaceImgSetBtn.Text = "設定..."
        Me.MC3_MoreEventFaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreEventFaceImgTxt
        '
        Me.MC3_MoreEventFaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreEventFaceImgTxt.Location = New System.Drawing.Point(63, 45)
        Me.MC3_MoreEventFaceImgTxt.Name = "MC3_MoreEventFaceImgTxt"
        Me.MC3_MoreEventFaceImgTxt.ReadOnly = True
        Me.MC3_MoreEventFaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MoreEventFaceImgTxt.TabIndex = 4
        Me.MC3_MoreEventFaceImgTxt.Tag = "2"
        '
        'MC3_MoreEventFaceImgLabel
        '
        Me.MC3_MoreEventFaceImgLabel.AutoSize = True
        Me.MC3_MoreEventFaceImgLabel.Location = New System.Drawing.Point(15, 48)
        Me.MC3_MoreEventFaceImgLabel.Name = "MC3_MoreEventFaceImgLabel"
        Me.MC3_MoreEventFaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.MC3_MoreEventFaceImgLabel.TabIndex = 3
        Me.MC3_MoreEventFaceImgLabel.Text = "フェイス："
        '
        'MC3_MoreEventImgSetBtn
        '
        Me.MC3_MoreEventImgSetBtn.Location = New System.Drawing.Point(173, 18)
        Me.MC3_MoreEventImgSetBtn.Name = "MC3_MoreEventImgSetBtn"
        Me.MC3_MoreEventImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MC3_MoreEventImgSetBtn.TabIndex = 2
        Me.MC3_MoreEventImgSetBtn.Tag = "2"
        Me.MC3_MoreEventImgSetBtn.Text = "設定..."
        Me.MC3_MoreEventImgSetBtn.UseVisualStyleBackColor = True
        '
        'MC3_MoreEventImgTxt
        '
        Me.MC3_MoreEventImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MC3_MoreEventImgTxt.Location = New System.Drawing.Point(63, 20)
        Me.MC3_MoreEventImgTxt.Name = "MC3_MoreEventImgTxt"
        Me.MC3_MoreEventImgTxt.ReadOnly = True
        Me.MC3_MoreEventImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MC3_MoreEventImgTxt.TabIndex = 1
        Me.MC3_MoreEventImgTxt.Tag = "2"
        '
        'MC3_MoreEventImgLabel
        '
        Me.MC3_MoreEventImgLabel.AutoSize = True
        Me.MC3_MoreEventImgLabel.Location = New System.Drawing.Point(15, 23)
        Me.MC3_MoreEventImgLabel.Name = "MC3_MoreEventImgLabel"
        Me.MC3_MoreEventImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MC3_MoreEventImgLabel.TabIndex = 0

    End Sub

End Class
