<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventPrevForm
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EventPrevForm))
        Me.MsgWndPic = New System.Windows.Forms.PictureBox()
        Me.FacePic = New System.Windows.Forms.PictureBox()
        Me.MainPic = New System.Windows.Forms.PictureBox()
        Me.RightStandPic = New System.Windows.Forms.PictureBox()
        Me.LeftStandPic = New System.Windows.Forms.PictureBox()
        Me.CenterStandPic = New System.Windows.Forms.PictureBox()
        Me.TempMainPic = New System.Windows.Forms.PictureBox()
        Me.SelectEffectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ExeEventScript = New System.Windows.Forms.ListBox()
        Me.ResourceCheckTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.MsgWndPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightStandPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftStandPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterStandPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempMainPic, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.MsgWndPic.TabIndex = 2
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
        Me.FacePic.TabIndex = 4
        Me.FacePic.TabStop = False
        Me.FacePic.Visible = False
        '
        'MainPic
        '
        Me.MainPic.BackColor = System.Drawing.Color.Transparent
        Me.MainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPic.Location = New System.Drawing.Point(0, 0)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(479, 480)
        Me.MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPic.TabIndex = 10
        Me.MainPic.TabStop = False
        '
        'RightStandPic
        '
        Me.RightStandPic.BackColor = System.Drawing.Color.Transparent
        Me.RightStandPic.Location = New System.Drawing.Point(81, 12)
        Me.RightStandPic.Name = "RightStandPic"
        Me.RightStandPic.Size = New System.Drawing.Size(30, 30)
        Me.RightStandPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RightStandPic.TabIndex = 142
        Me.RightStandPic.TabStop = False
        Me.RightStandPic.Visible = False
        '
        'LeftStandPic
        '
        Me.LeftStandPic.BackColor = System.Drawing.Color.Transparent
        Me.LeftStandPic.Location = New System.Drawing.Point(45, 12)
        Me.LeftStandPic.Name = "LeftStandPic"
        Me.LeftStandPic.Size = New System.Drawing.Size(30, 30)
        Me.LeftStandPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LeftStandPic.TabIndex = 141
        Me.LeftStandPic.TabStop = False
        Me.LeftStandPic.Visible = False
        '
        'CenterStandPic
        '
        Me.CenterStandPic.BackColor = System.Drawing.Color.Transparent
        Me.CenterStandPic.Location = New System.Drawing.Point(9, 12)
        Me.CenterStandPic.Name = "CenterStandPic"
        Me.CenterStandPic.Size = New System.Drawing.Size(30, 30)
        Me.CenterStandPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CenterStandPic.TabIndex = 140
        Me.CenterStandPic.TabStop = False
        Me.CenterStandPic.Visible = False
        '
        'TempMainPic
        '
        Me.TempMainPic.BackColor = System.Drawing.Color.Transparent
        Me.TempMainPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempMainPic.Location = New System.Drawing.Point(0, 0)
        Me.TempMainPic.Name = "TempMainPic"
        Me.TempMainPic.Size = New System.Drawing.Size(479, 480)
        Me.TempMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempMainPic.TabIndex = 143
        Me.TempMainPic.TabStop = False
        Me.TempMainPic.Visible = False
        '
        'SelectEffectTimer
        '
        '
        'ExeEventScript
        '
        Me.ExeEventScript.FormattingEnabled = True
        Me.ExeEventScript.ItemHeight = 12
        Me.ExeEventScript.Location = New System.Drawing.Point(117, 12)
        Me.ExeEventScript.Name = "ExeEventScript"
        Me.ExeEventScript.Size = New System.Drawing.Size(67, 16)
        Me.ExeEventScript.TabIndex = 144
        Me.ExeEventScript.Visible = False
        '
        'ResourceCheckTimer
        '
        '
        'EventPrevForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(479, 480)
        Me.Controls.Add(Me.ExeEventScript)
        Me.Controls.Add(Me.FacePic)
        Me.Controls.Add(Me.MsgWndPic)
        Me.Controls.Add(Me.RightStandPic)
        Me.Controls.Add(Me.LeftStandPic)
        Me.Controls.Add(Me.CenterStandPic)
        Me.Controls.Add(Me.TempMainPic)
        Me.Controls.Add(Me.MainPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "EventPrevForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "無題"
        CType(Me.MsgWndPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightStandPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftStandPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterStandPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempMainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MsgWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents FacePic As System.Windows.Forms.PictureBox
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents RightStandPic As System.Windows.Forms.PictureBox
    Friend WithEvents LeftStandPic As System.Windows.Forms.PictureBox
    Friend WithEvents CenterStandPic As System.Windows.Forms.PictureBox
    Friend WithEvents TempMainPic As System.Windows.Forms.PictureBox
    Friend WithEvents SelectEffectTimer As System.Windows.Forms.Timer
    Friend WithEvents ExeEventScript As System.Windows.Forms.ListBox
    Friend WithEvents ResourceCheckTimer As System.Windows.Forms.Timer
End Class
