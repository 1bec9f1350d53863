<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GamePrevForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GamePrevForm))
        Me.MsgWndPic = New System.Windows.Forms.PictureBox
        Me.FacePic = New System.Windows.Forms.PictureBox
        Me.RandamDrawTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PlayerLifePic0 = New System.Windows.Forms.PictureBox
        Me.PlayerLifePic1 = New System.Windows.Forms.PictureBox
        Me.PlayerLifePic2 = New System.Windows.Forms.PictureBox
        Me.PlayerLifePic3 = New System.Windows.Forms.PictureBox
        Me.PlayerLifePic4 = New System.Windows.Forms.PictureBox
        Me.PlayerLifePic5 = New System.Windows.Forms.PictureBox
        Me.ComLifePic0 = New System.Windows.Forms.PictureBox
        Me.ComLifePic1 = New System.Windows.Forms.PictureBox
        Me.ComLifePic2 = New System.Windows.Forms.PictureBox
        Me.ComLifePic3 = New System.Windows.Forms.PictureBox
        Me.ComLifePic4 = New System.Windows.Forms.PictureBox
        Me.PlayerChoicePic0 = New System.Windows.Forms.PictureBox
        Me.ComLifePic5 = New System.Windows.Forms.PictureBox
        Me.PlayerChoicePic1 = New System.Windows.Forms.PictureBox
        Me.PlayerChoicePic2 = New System.Windows.Forms.PictureBox
        Me.NoChoicePic0 = New System.Windows.Forms.PictureBox
        Me.NoChoicePic1 = New System.Windows.Forms.PictureBox
        Me.NoChoicePic2 = New System.Windows.Forms.PictureBox
        Me.ComChoicePic = New System.Windows.Forms.PictureBox
        Me.LeftChoicePic = New System.Windows.Forms.PictureBox
        Me.RightChoicePic = New System.Windows.Forms.PictureBox
        Me.LR_ComChoicePic = New System.Windows.Forms.PictureBox
        Me.TurnsLeftPic = New System.Windows.Forms.PictureBox
        Me.TurnsRightPic = New System.Windows.Forms.PictureBox
        Me.P_LeftFacePic = New System.Windows.Forms.PictureBox
        Me.P_RightFacePic = New System.Windows.Forms.PictureBox
        Me.C_CenterFacePic = New System.Windows.Forms.PictureBox
        Me.C_RightFacePic = New System.Windows.Forms.PictureBox
        Me.C_LeftFacePic = New System.Windows.Forms.PictureBox
        Me.LR_RandamDrawTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainPic = New System.Windows.Forms.PictureBox
        Me.LaterWndPic = New System.Windows.Forms.PictureBox
        Me.LimitTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MoreYesTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MoreNoTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MoreWndPic = New System.Windows.Forms.PictureBox
        Me.MoreEffectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ResourceCheckTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MorePic = New System.Windows.Forms.PictureBox
        Me.PW_FacePic = New System.Windows.Forms.PictureBox
        Me.CW_FacePic = New System.Windows.Forms.PictureBox
        Me.DrawFacePic = New System.Windows.Forms.PictureBox
        Me.MoreFacePic = New System.Windows.Forms.PictureBox
        Me.MoreYesFacePic = New System.Windows.Forms.PictureBox
        Me.MoreNoFacePic = New System.Windows.Forms.PictureBox
        Me.MoreYesPic = New System.Windows.Forms.PictureBox
        Me.MoreNoPic = New System.Windows.Forms.PictureBox
        Me.ComChoiceTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PW_Pic = New System.Windows.Forms.PictureBox
        Me.CW_Pic = New System.Windows.Forms.PictureBox
        Me.DrawPic = New System.Windows.Forms.PictureBox
        Me.PLifeCountPic = New System.Windows.Forms.PictureBox
        Me.CLifeCountPic = New System.Windows.Forms.PictureBox
        CType(Me.MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLifePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLifePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLifePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLifePic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLifePic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerChoicePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLifePic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerChoicePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerChoicePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoChoicePic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoChoicePic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoChoicePic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LR_ComChoicePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurnsLeftPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurnsRightPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_LeftFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_RightFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_CenterFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_RightFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_LeftFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaterWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoreWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MorePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PW_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CW_FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrawFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoreFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoreYesFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoreNoFacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoreYesPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoreNoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PW_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CW_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrawPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLifeCountPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MsgWndPic
        '
        Me.MsgWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MsgWndPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MsgWndPic.Location = New System.Drawing.Point(12, 383)
        Me.MsgWndPic.Name = "MsgWndPic"
        Me.MsgWndPic.Size = New System.Drawing.Size(357, 85)
        Me.MsgWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MsgWndPic.TabIndex = 0
        Me.MsgWndPic.TabStop = False
        '
        'FacePic
        '
        Me.FacePic.BackColor = System.Drawing.Color.Transparent
        Me.FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FacePic.Location = New System.Drawing.Point(377, 383)
        Me.FacePic.Name = "FacePic"
        Me.FacePic.Size = New System.Drawing.Size(85, 85)
        Me.FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FacePic.TabIndex = 2
        Me.FacePic.TabStop = False
        Me.FacePic.Visible = False
        '
        'RandamDrawTimer
        '
        '
        'PlayerLifePic0
        '
        Me.PlayerLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.PlayerLifePic0.Location = New System.Drawing.Point(12, 9)
        Me.PlayerLifePic0.Name = "PlayerLifePic0"
        Me.PlayerLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.PlayerLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLifePic0.TabIndex = 30
        Me.PlayerLifePic0.TabStop = False
        Me.PlayerLifePic0.Visible = False
        '
        'PlayerLifePic1
        '
        Me.PlayerLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.PlayerLifePic1.Location = New System.Drawing.Point(12, 57)
        Me.PlayerLifePic1.Name = "PlayerLifePic1"
        Me.PlayerLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.PlayerLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLifePic1.TabIndex = 31
        Me.PlayerLifePic1.TabStop = False
        Me.PlayerLifePic1.Visible = False
        '
        'PlayerLifePic2
        '
        Me.PlayerLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.PlayerLifePic2.Location = New System.Drawing.Point(12, 106)
        Me.PlayerLifePic2.Name = "PlayerLifePic2"
        Me.PlayerLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.PlayerLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLifePic2.TabIndex = 32
        Me.PlayerLifePic2.TabStop = False
        Me.PlayerLifePic2.Visible = False
        '
        'PlayerLifePic3
        '
        Me.PlayerLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.PlayerLifePic3.Location = New System.Drawing.Point(12, 156)
        Me.PlayerLifePic3.Name = "PlayerLifePic3"
        Me.PlayerLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.PlayerLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLifePic3.TabIndex = 33
        Me.PlayerLifePic3.TabStop = False
        Me.PlayerLifePic3.Visible = False
        '
        'PlayerLifePic4
        '
        Me.PlayerLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.PlayerLifePic4.Location = New System.Drawing.Point(12, 205)
        Me.PlayerLifePic4.Name = "PlayerLifePic4"
        Me.PlayerLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.PlayerLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLifePic4.TabIndex = 34
        Me.PlayerLifePic4.TabStop = False
        Me.PlayerLifePic4.Visible = False
        '
        'PlayerLifePic5
        '
        Me.PlayerLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.PlayerLifePic5.Location = New System.Drawing.Point(12, 253)
        Me.PlayerLifePic5.Name = "PlayerLifePic5"
        Me.PlayerLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.PlayerLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerLifePic5.TabIndex = 35
        Me.PlayerLifePic5.TabStop = False
        Me.PlayerLifePic5.Visible = False
        '
        'ComLifePic0
        '
        Me.ComLifePic0.BackColor = System.Drawing.Color.Transparent
        Me.ComLifePic0.Location = New System.Drawing.Point(431, 9)
        Me.ComLifePic0.Name = "ComLifePic0"
        Me.ComLifePic0.Size = New System.Drawing.Size(36, 36)
        Me.ComLifePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLifePic0.TabIndex = 36
        Me.ComLifePic0.TabStop = False
        Me.ComLifePic0.Visible = False
        '
        'ComLifePic1
        '
        Me.ComLifePic1.BackColor = System.Drawing.Color.Transparent
        Me.ComLifePic1.Location = New System.Drawing.Point(431, 57)
        Me.ComLifePic1.Name = "ComLifePic1"
        Me.ComLifePic1.Size = New System.Drawing.Size(36, 36)
        Me.ComLifePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLifePic1.TabIndex = 37
        Me.ComLifePic1.TabStop = False
        Me.ComLifePic1.Visible = False
        '
        'ComLifePic2
        '
        Me.ComLifePic2.BackColor = System.Drawing.Color.Transparent
        Me.ComLifePic2.Location = New System.Drawing.Point(431, 106)
        Me.ComLifePic2.Name = "ComLifePic2"
        Me.ComLifePic2.Size = New System.Drawing.Size(36, 36)
        Me.ComLifePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLifePic2.TabIndex = 38
        Me.ComLifePic2.TabStop = False
        Me.ComLifePic2.Visible = False
        '
        'ComLifePic3
        '
        Me.ComLifePic3.BackColor = System.Drawing.Color.Transparent
        Me.ComLifePic3.Location = New System.Drawing.Point(431, 156)
        Me.ComLifePic3.Name = "ComLifePic3"
        Me.ComLifePic3.Size = New System.Drawing.Size(36, 36)
        Me.ComLifePic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLifePic3.TabIndex = 39
        Me.ComLifePic3.TabStop = False
        Me.ComLifePic3.Visible = False
        '
        'ComLifePic4
        '
        Me.ComLifePic4.BackColor = System.Drawing.Color.Transparent
        Me.ComLifePic4.Location = New System.Drawing.Point(431, 205)
        Me.ComLifePic4.Name = "ComLifePic4"
        Me.ComLifePic4.Size = New System.Drawing.Size(36, 36)
        Me.ComLifePic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLifePic4.TabIndex = 40
        Me.ComLifePic4.TabStop = False
        Me.ComLifePic4.Visible = False
        '
        'PlayerChoicePic0
        '
        Me.PlayerChoicePic0.BackColor = System.Drawing.Color.Transparent
        Me.PlayerChoicePic0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerChoicePic0.Location = New System.Drawing.Point(28, 316)
        Me.PlayerChoicePic0.Name = "PlayerChoicePic0"
        Me.PlayerChoicePic0.Size = New System.Drawing.Size(55, 55)
        Me.PlayerChoicePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerChoicePic0.TabIndex = 41
        Me.PlayerChoicePic0.TabStop = False
        Me.PlayerChoicePic0.Tag = "0"
        '
        'ComLifePic5
        '
        Me.ComLifePic5.BackColor = System.Drawing.Color.Transparent
        Me.ComLifePic5.Location = New System.Drawing.Point(431, 253)
        Me.ComLifePic5.Name = "ComLifePic5"
        Me.ComLifePic5.Size = New System.Drawing.Size(36, 36)
        Me.ComLifePic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComLifePic5.TabIndex = 42
        Me.ComLifePic5.TabStop = False
        Me.ComLifePic5.Visible = False
        '
        'PlayerChoicePic1
        '
        Me.PlayerChoicePic1.BackColor = System.Drawing.Color.Transparent
        Me.PlayerChoicePic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerChoicePic1.Location = New System.Drawing.Point(90, 316)
        Me.PlayerChoicePic1.Name = "PlayerChoicePic1"
        Me.PlayerChoicePic1.Size = New System.Drawing.Size(55, 55)
        Me.PlayerChoicePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerChoicePic1.TabIndex = 43
        Me.PlayerChoicePic1.TabStop = False
        Me.PlayerChoicePic1.Tag = "1"
        '
        'PlayerChoicePic2
        '
        Me.PlayerChoicePic2.BackColor = System.Drawing.Color.Transparent
        Me.PlayerChoicePic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerChoicePic2.Location = New System.Drawing.Point(151, 316)
        Me.PlayerChoicePic2.Name = "PlayerChoicePic2"
        Me.PlayerChoicePic2.Size = New System.Drawing.Size(55, 55)
        Me.PlayerChoicePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerChoicePic2.TabIndex = 44
        Me.PlayerChoicePic2.TabStop = False
        Me.PlayerChoicePic2.Tag = "2"
        '
        'NoChoicePic0
        '
        Me.NoChoicePic0.BackColor = System.Drawing.Color.Transparent
        Me.NoChoicePic0.Location = New System.Drawing.Point(28, 316)
        Me.NoChoicePic0.Name = "NoChoicePic0"
        Me.NoChoicePic0.Size = New System.Drawing.Size(55, 55)
        Me.NoChoicePic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NoChoicePic0.TabIndex = 46
        Me.NoChoicePic0.TabStop = False
        Me.NoChoicePic0.Visible = False
        '
        'NoChoicePic1
        '
        Me.NoChoicePic1.BackColor = System.Drawing.Color.Transparent
        Me.NoChoicePic1.Location = New System.Drawing.Point(90, 316)
        Me.NoChoicePic1.Name = "NoChoicePic1"
        Me.NoChoicePic1.Size = New System.Drawing.Size(55, 55)
        Me.NoChoicePic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NoChoicePic1.TabIndex = 47
        Me.NoChoicePic1.TabStop = False
        Me.NoChoicePic1.Visible = False
        '
        'NoChoicePic2
        '
        Me.NoChoicePic2.BackColor = System.Drawing.Color.Transparent
        Me.NoChoicePic2.Location = New System.Drawing.Point(151, 316)
        Me.NoChoicePic2.Name = "NoChoicePic2"
        Me.NoChoicePic2.Size = New System.Drawing.Size(55, 55)
        Me.NoChoicePic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NoChoicePic2.TabIndex = 48
        Me.NoChoicePic2.TabStop = False
        Me.NoChoicePic2.Visible = False
        '
        'ComChoicePic
        '
        Me.ComChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.ComChoicePic.Location = New System.Drawing.Point(387, 301)
        Me.ComChoicePic.Name = "ComChoicePic"
        Me.ComChoicePic.Size = New System.Drawing.Size(70, 70)
        Me.ComChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ComChoicePic.TabIndex = 64
        Me.ComChoicePic.TabStop = False
        '
        'LeftChoicePic
        '
        Me.LeftChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.LeftChoicePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftChoicePic.Location = New System.Drawing.Point(174, 316)
        Me.LeftChoicePic.Name = "LeftChoicePic"
        Me.LeftChoicePic.Size = New System.Drawing.Size(55, 55)
        Me.LeftChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LeftChoicePic.TabIndex = 67
        Me.LeftChoicePic.TabStop = False
        Me.LeftChoicePic.Tag = "0"
        Me.LeftChoicePic.Visible = False
        '
        'RightChoicePic
        '
        Me.RightChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.RightChoicePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightChoicePic.Location = New System.Drawing.Point(254, 316)
        Me.RightChoicePic.Name = "RightChoicePic"
        Me.RightChoicePic.Size = New System.Drawing.Size(55, 55)
        Me.RightChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RightChoicePic.TabIndex = 68
        Me.RightChoicePic.TabStop = False
        Me.RightChoicePic.Tag = "1"
        Me.RightChoicePic.Visible = False
        '
        'LR_ComChoicePic
        '
        Me.LR_ComChoicePic.BackColor = System.Drawing.Color.Transparent
        Me.LR_ComChoicePic.Location = New System.Drawing.Point(187, 189)
        Me.LR_ComChoicePic.Name = "LR_ComChoicePic"
        Me.LR_ComChoicePic.Size = New System.Drawing.Size(110, 110)
        Me.LR_ComChoicePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LR_ComChoicePic.TabIndex = 71
        Me.LR_ComChoicePic.TabStop = False
        Me.LR_ComChoicePic.Visible = False
        '
        'TurnsLeftPic
        '
        Me.TurnsLeftPic.BackColor = System.Drawing.Color.Transparent
        Me.TurnsLeftPic.Location = New System.Drawing.Point(266, 25)
        Me.TurnsLeftPic.Name = "TurnsLeftPic"
        Me.TurnsLeftPic.Size = New System.Drawing.Size(55, 55)
        Me.TurnsLeftPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TurnsLeftPic.TabIndex = 72
        Me.TurnsLeftPic.TabStop = False
        Me.TurnsLeftPic.Tag = ""
        Me.TurnsLeftPic.Visible = False
        '
        'TurnsRightPic
        '
        Me.TurnsRightPic.BackColor = System.Drawing.Color.Transparent
        Me.TurnsRightPic.Location = New System.Drawing.Point(277, 38)
        Me.TurnsRightPic.Name = "TurnsRightPic"
        Me.TurnsRightPic.Size = New System.Drawing.Size(55, 55)
        Me.TurnsRightPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TurnsRightPic.TabIndex = 73
        Me.TurnsRightPic.TabStop = False
        Me.TurnsRightPic.Tag = ""
        Me.TurnsRightPic.Visible = False
        '
        'P_LeftFacePic
        '
        Me.P_LeftFacePic.BackColor = System.Drawing.Color.Transparent
        Me.P_LeftFacePic.Location = New System.Drawing.Point(338, 25)
        Me.P_LeftFacePic.Name = "P_LeftFacePic"
        Me.P_LeftFacePic.Size = New System.Drawing.Size(55, 55)
        Me.P_LeftFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P_LeftFacePic.TabIndex = 74
        Me.P_LeftFacePic.TabStop = False
        Me.P_LeftFacePic.Tag = ""
        Me.P_LeftFacePic.Visible = False
        '
        'P_RightFacePic
        '
        Me.P_RightFacePic.BackColor = System.Drawing.Color.Transparent
        Me.P_RightFacePic.Location = New System.Drawing.Point(348, 38)
        Me.P_RightFacePic.Name = "P_RightFacePic"
        Me.P_RightFacePic.Size = New System.Drawing.Size(55, 55)
        Me.P_RightFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P_RightFacePic.TabIndex = 75
        Me.P_RightFacePic.TabStop = False
        Me.P_RightFacePic.Tag = ""
        Me.P_RightFacePic.Visible = False
        '
        'C_CenterFacePic
        '
        Me.C_CenterFacePic.BackColor = System.Drawing.Color.Transparent
        Me.C_CenterFacePic.Location = New System.Drawing.Point(151, 38)
        Me.C_CenterFacePic.Name = "C_CenterFacePic"
        Me.C_CenterFacePic.Size = New System.Drawing.Size(90, 90)
        Me.C_CenterFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C_CenterFacePic.TabIndex = 76
        Me.C_CenterFacePic.TabStop = False
        Me.C_CenterFacePic.Visible = False
        '
        'C_RightFacePic
        '
        Me.C_RightFacePic.BackColor = System.Drawing.Color.Transparent
        Me.C_RightFacePic.Location = New System.Drawing.Point(141, 25)
        Me.C_RightFacePic.Name = "C_RightFacePic"
        Me.C_RightFacePic.Size = New System.Drawing.Size(90, 90)
        Me.C_RightFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C_RightFacePic.TabIndex = 77
        Me.C_RightFacePic.TabStop = False
        Me.C_RightFacePic.Visible = False
        '
        'C_LeftFacePic
        '
        Me.C_LeftFacePic.BackColor = System.Drawing.Color.Transparent
        Me.C_LeftFacePic.Location = New System.Drawing.Point(127, 12)
        Me.C_LeftFacePic.Name = "C_LeftFacePic"
        Me.C_LeftFacePic.Size = New System.Drawing.Size(90, 90)
        Me.C_LeftFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C_LeftFacePic.TabIndex = 78
        Me.C_LeftFacePic.TabStop = False
        Me.C_LeftFacePic.Visible = False
        '
        'LR_RandamDrawTimer
        '
        '
        'MainPic
        '
        Me.MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(479, 480)
        Me.MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPic.TabIndex = 79
        Me.MainPic.TabStop = False
        '
        'LaterWndPic
        '
        Me.LaterWndPic.BackColor = System.Drawing.Color.Transparent
        Me.LaterWndPic.Location = New System.Drawing.Point(127, 241)
        Me.LaterWndPic.Name = "LaterWndPic"
        Me.LaterWndPic.Size = New System.Drawing.Size(230, 52)
        Me.LaterWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LaterWndPic.TabIndex = 80
        Me.LaterWndPic.TabStop = False
        Me.LaterWndPic.Visible = False
        '
        'LimitTimer
        '
        '
        'MoreYesTimer
        '
        Me.MoreYesTimer.Interval = 1000
        '
        'MoreNoTimer
        '
        Me.MoreNoTimer.Interval = 1000
        '
        'MoreWndPic
        '
        Me.MoreWndPic.BackColor = System.Drawing.Color.Transparent
        Me.MoreWndPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoreWndPic.Location = New System.Drawing.Point(127, 134)
        Me.MoreWndPic.Name = "MoreWndPic"
        Me.MoreWndPic.Size = New System.Drawing.Size(230, 86)
        Me.MoreWndPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoreWndPic.TabIndex = 82
        Me.MoreWndPic.TabStop = False
        Me.MoreWndPic.Visible = False
        '
        'MoreEffectTimer
        '
        '
        'ResourceCheckTimer
        '
        '
        'MorePic
        '
        Me.MorePic.BackColor = System.Drawing.Color.Transparent
        Me.MorePic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MorePic.Location = New System.Drawing.Point(0, 0)
        Me.MorePic.Name = "MorePic"
        Me.MorePic.Size = New System.Drawing.Size(479, 480)
        Me.MorePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MorePic.TabIndex = 83
        Me.MorePic.TabStop = False
        Me.MorePic.Visible = False
        '
        'PW_FacePic
        '
        Me.PW_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.PW_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PW_FacePic.Location = New System.Drawing.Point(54, 51)
        Me.PW_FacePic.Name = "PW_FacePic"
        Me.PW_FacePic.Size = New System.Drawing.Size(30, 30)
        Me.PW_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PW_FacePic.TabIndex = 207
        Me.PW_FacePic.TabStop = False
        Me.PW_FacePic.Visible = False
        '
        'CW_FacePic
        '
        Me.CW_FacePic.BackColor = System.Drawing.Color.Transparent
        Me.CW_FacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CW_FacePic.Location = New System.Drawing.Point(54, 87)
        Me.CW_FacePic.Name = "CW_FacePic"
        Me.CW_FacePic.Size = New System.Drawing.Size(30, 30)
        Me.CW_FacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CW_FacePic.TabIndex = 208
        Me.CW_FacePic.TabStop = False
        Me.CW_FacePic.Visible = False
        '
        'DrawFacePic
        '
        Me.DrawFacePic.BackColor = System.Drawing.Color.Transparent
        Me.DrawFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DrawFacePic.Location = New System.Drawing.Point(54, 123)
        Me.DrawFacePic.Name = "DrawFacePic"
        Me.DrawFacePic.Size = New System.Drawing.Size(30, 30)
        Me.DrawFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DrawFacePic.TabIndex = 209
        Me.DrawFacePic.TabStop = False
        Me.DrawFacePic.Visible = False
        '
        'MoreFacePic
        '
        Me.MoreFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MoreFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoreFacePic.Location = New System.Drawing.Point(54, 159)
        Me.MoreFacePic.Name = "MoreFacePic"
        Me.MoreFacePic.Size = New System.Drawing.Size(30, 30)
        Me.MoreFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoreFacePic.TabIndex = 210
        Me.MoreFacePic.TabStop = False
        Me.MoreFacePic.Visible = False
        '
        'MoreYesFacePic
        '
        Me.MoreYesFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MoreYesFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoreYesFacePic.Location = New System.Drawing.Point(54, 195)
        Me.MoreYesFacePic.Name = "MoreYesFacePic"
        Me.MoreYesFacePic.Size = New System.Drawing.Size(30, 30)
        Me.MoreYesFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoreYesFacePic.TabIndex = 211
        Me.MoreYesFacePic.TabStop = False
        Me.MoreYesFacePic.Visible = False
        '
        'MoreNoFacePic
        '
        Me.MoreNoFacePic.BackColor = System.Drawing.Color.Transparent
        Me.MoreNoFacePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoreNoFacePic.Location = New System.Drawing.Point(54, 231)
        Me.MoreNoFacePic.Name = "MoreNoFacePic"
        Me.MoreNoFacePic.Size = New System.Drawing.Size(30, 30)
        Me.MoreNoFacePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoreNoFacePic.TabIndex = 212
        Me.MoreNoFacePic.TabStop = False
        Me.MoreNoFacePic.Visible = False
        '
        'MoreYesPic
        '
        Me.MoreYesPic.BackColor = System.Drawing.Color.Transparent
        Me.MoreYesPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoreYesPic.Location = New System.Drawing.Point(0, 0)
        Me.MoreYesPic.Name = "MoreYesPic"
        Me.MoreYesPic.Size = New System.Drawing.Size(479, 480)
        Me.MoreYesPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoreYesPic.TabIndex = 213
        Me.MoreYesPic.TabStop = False
        Me.MoreYesPic.Visible = False
        '
        'MoreNoPic
        '
        Me.MoreNoPic.BackColor = System.Drawing.Color.Transparent
        Me.MoreNoPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoreNoPic.Location = New System.Drawing.Point(0, 0)
        Me.MoreNoPic.Name = "MoreNoPic"
        Me.MoreNoPic.Size = New System.Drawing.Size(479, 480)
        Me.MoreNoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoreNoPic.TabIndex = 214
        Me.MoreNoPic.TabStop = False
        Me.MoreNoPic.Visible = False
        '
        'ComChoiceTimer
        '
        '
        'PW_Pic
        '
        Me.PW_Pic.BackColor = System.Drawing.Color.Transparent
        Me.PW_Pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PW_Pic.Location = New System.Drawing.Point(0, 0)
        Me.PW_Pic.Name = "PW_Pic"
        Me.PW_Pic.Size = New System.Drawing.Size(479, 480)
        Me.PW_Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PW_Pic.TabIndex = 215
        Me.PW_Pic.TabStop = False
        Me.PW_Pic.Visible = False
        '
        'CW_Pic
        '
        Me.CW_Pic.BackColor = System.Drawing.Color.Transparent
        Me.CW_Pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CW_Pic.Location = New System.Drawing.Point(0, 0)
        Me.CW_Pic.Name = "CW_Pic"
        Me.CW_Pic.Size = New System.Drawing.Size(479, 480)
        Me.CW_Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CW_Pic.TabIndex = 216
        Me.CW_Pic.TabStop = False
        Me.CW_Pic.Visible = False
        '
        'DrawPic
        '
        Me.DrawPic.BackColor = System.Drawing.Color.Transparent
        Me.DrawPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DrawPic.Location = New System.Drawing.Point(0, 0)
        Me.DrawPic.Name = "DrawPic"
        Me.DrawPic.Size = New System.Drawing.Size(479, 480)
        Me.DrawPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DrawPic.TabIndex = 217
        Me.DrawPic.TabStop = False
        Me.DrawPic.Visible = False
        '
        'PLifeCountPic
        '
        Me.PLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.PLifeCountPic.Location = New System.Drawing.Point(54, 9)
        Me.PLifeCountPic.Name = "PLifeCountPic"
        Me.PLifeCountPic.Size = New System.Drawing.Size(36, 36)
        Me.PLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PLifeCountPic.TabIndex = 218
        Me.PLifeCountPic.TabStop = False
        Me.PLifeCountPic.Visible = False
        '
        'CLifeCountPic
        '
        Me.CLifeCountPic.BackColor = System.Drawing.Color.Transparent
        Me.CLifeCountPic.Location = New System.Drawing.Point(389, 9)
        Me.CLifeCountPic.Name = "CLifeCountPic"
        Me.CLifeCountPic.Size = New System.Drawing.Size(36, 36)
        Me.CLifeCountPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CLifeCountPic.TabIndex = 219
        Me.CLifeCountPic.TabStop = False
        Me.CLifeCountPic.Visible = False
        '
        'GamePrevForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(479, 480)
        Me.Controls.Add(Me.CLifeCountPic)
        Me.Controls.Add(Me.PLifeCountPic)
        Me.Controls.Add(Me.MoreNoFacePic)
        Me.Controls.Add(Me.MoreYesFacePic)
        Me.Controls.Add(Me.MoreFacePic)
        Me.Controls.Add(Me.DrawFacePic)
        Me.Controls.Add(Me.CW_FacePic)
        Me.Controls.Add(Me.PW_FacePic)
        Me.Controls.Add(Me.LR_ComChoicePic)
        Me.Controls.Add(Me.MoreWndPic)
        Me.Controls.Add(Me.LaterWndPic)
        Me.Controls.Add(Me.C_LeftFacePic)
        Me.Controls.Add(Me.C_RightFacePic)
        Me.Controls.Add(Me.C_CenterFacePic)
        Me.Controls.Add(Me.P_LeftFacePic)
        Me.Controls.Add(Me.TurnsLeftPic)
        Me.Controls.Add(Me.RightChoicePic)
        Me.Controls.Add(Me.LeftChoicePic)
        Me.Controls.Add(Me.ComChoicePic)
        Me.Controls.Add(Me.NoChoicePic2)
        Me.Controls.Add(Me.NoChoicePic1)
        Me.Controls.Add(Me.NoChoicePic0)
        Me.Controls.Add(Me.PlayerChoicePic2)
        Me.Controls.Add(Me.PlayerChoicePic1)
        Me.Controls.Add(Me.ComLifePic5)
        Me.Controls.Add(Me.PlayerChoicePic0)
        Me.Controls.Add(Me.ComLifePic4)
        Me.Controls.Add(Me.ComLifePic3)
        Me.Controls.Add(Me.ComLifePic2)
        Me.Controls.Add(Me.ComLifePic1)
        Me.Controls.Add(Me.ComLifePic0)
        Me.Controls.Add(Me.PlayerLifePic5)
        Me.Controls.Add(Me.PlayerLifePic4)
        Me.Controls.Add(Me.PlayerLifePic3)
        Me.Controls.Add(Me.PlayerLifePic2)
        Me.Controls.Add(Me.PlayerLifePic1)
        Me.Controls.Add(Me.PlayerLifePic0)
        Me.Controls.Add(Me.FacePic)
        Me.Controls.Add(Me.MsgWndPic)
        Me.Controls.Add(Me.TurnsRightPic)
        Me.Controls.Add(Me.P_RightFacePic)
        Me.Controls.Add(Me.MainPic)
        Me.Controls.Add(Me.MorePic)
        Me.Controls.Add(Me.MoreYesPic)
        Me.Controls.Add(Me.MoreNoPic)
        Me.Controls.Add(Me.PW_Pic)
        Me.Controls.Add(Me.CW_Pic)
        Me.Controls.Add(Me.DrawPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GamePrevForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "無題"
        CType(Me.MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLifePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLifePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLifePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLifePic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLifePic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerChoicePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLifePic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerChoicePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerChoicePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoChoicePic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoChoicePic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoChoicePic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LR_ComChoicePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurnsLeftPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurnsRightPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_LeftFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_RightFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_CenterFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_RightFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_LeftFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaterWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoreWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MorePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PW_FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CW_FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrawFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoreFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoreYesFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoreNoFacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoreYesPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoreNoPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PW_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CW_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrawPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLifeCountPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MsgWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents FacePic As System.Windows.Forms.PictureBox
    Friend WithEvents RandamDrawTimer As System.Windows.Forms.Timer
    Friend WithEvents PlayerLifePic0 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerLifePic1 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerLifePic2 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerLifePic3 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerLifePic4 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerLifePic5 As System.Windows.Forms.PictureBox
    Friend WithEvents ComLifePic0 As System.Windows.Forms.PictureBox
    Friend WithEvents ComLifePic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComLifePic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ComLifePic3 As System.Windows.Forms.PictureBox
    Friend WithEvents ComLifePic4 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerChoicePic0 As System.Windows.Forms.PictureBox
    Friend WithEvents ComLifePic5 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerChoicePic1 As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerChoicePic2 As System.Windows.Forms.PictureBox
    Friend WithEvents NoChoicePic0 As System.Windows.Forms.PictureBox
    Friend WithEvents NoChoicePic1 As System.Windows.Forms.PictureBox
    Friend WithEvents NoChoicePic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ComChoicePic As System.Windows.Forms.PictureBox
    Friend WithEvents LeftChoicePic As System.Windows.Forms.PictureBox
    Friend WithEvents RightChoicePic As System.Windows.Forms.PictureBox
    Friend WithEvents LR_ComChoicePic As System.Windows.Forms.PictureBox
    Friend WithEvents TurnsLeftPic As System.Windows.Forms.PictureBox
    Friend WithEvents TurnsRightPic As System.Windows.Forms.PictureBox
    Friend WithEvents P_LeftFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents P_RightFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents C_CenterFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents C_RightFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents C_LeftFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents LR_RandamDrawTimer As System.Windows.Forms.Timer
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents LaterWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents LimitTimer As System.Windows.Forms.Timer
    Friend WithEvents MoreYesTimer As System.Windows.Forms.Timer
    Friend WithEvents MoreNoTimer As System.Windows.Forms.Timer
    Friend WithEvents MoreWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MoreEffectTimer As System.Windows.Forms.Timer
    Friend WithEvents ResourceCheckTimer As System.Windows.Forms.Timer
    Friend WithEvents MorePic As System.Windows.Forms.PictureBox
    Friend WithEvents PW_FacePic As System.Windows.Forms.PictureBox
    Friend WithEvents CW_FacePic As System.Windows.Forms.PictureBox
    Friend WithEvents DrawFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MoreFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MoreYesFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MoreNoFacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MoreYesPic As System.Windows.Forms.PictureBox
    Friend WithEvents MoreNoPic As System.Windows.Forms.PictureBox
    Friend WithEvents ComChoiceTimer As System.Windows.Forms.Timer
    Friend WithEvents PW_Pic As System.Windows.Forms.PictureBox
    Friend WithEvents CW_Pic As System.Windows.Forms.PictureBox
    Friend WithEvents DrawPic As System.Windows.Forms.PictureBox
    Friend WithEvents PLifeCountPic As System.Windows.Forms.PictureBox
    Friend WithEvents CLifeCountPic As System.Windows.Forms.PictureBox
End Class
