''' <summary>
''' The staff roll preview of the staff roll tab (SR_PrevBtn): a plain window of the screen size
''' that shows the staff roll text over the preview image. The pages are split at "&lt;p&gt;" and
''' their lines at "&lt;br&gt;". Mode 0 scrolls each page from the bottom to the top, the next
''' page coming in as the last one goes out; mode 1 shows each page in the centre for a while.
''' The window closes after the last page, on a click or on Escape.
''' </summary>
Public Class StaffrollPrevForm
    Inherits System.Windows.Forms.Form

    '1回のタイマーで進む量(ドット)と、中央表示の1ページの長さ(タイマーの回数)
    Friend Const ScrollStep As Integer = 2
    Friend Const PageTicks As Integer = 100

    Private WithEvents ScrollTimer As New Timer With {.Interval = 30}
    Private WithEvents BgPic As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.StretchImage}
    Friend Pages() As String
    Friend Mode As Short
    Friend Tick As Integer
    Private Fnt As Font
    Private LineHeight As Integer

    Public Sub New(ByVal Msg As String, ByVal ImgPath As String, ByVal Mode_ As Short, ByVal ScreenSize As Size, ByVal Fnt_ As Font)
        Me.Text = "スタッフロール プレビュー"
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.KeyPreview = True
        Me.ClientSize = ScreenSize
        BgPic.BackColor = Color.Black
        BgPic.Size = ScreenSize
        Me.Controls.Add(BgPic)
        PictureDraw.PrevLoadPicture(BgPic, ImgPath)
        Mode = Mode_
        Fnt = Fnt_
        LineHeight = Fnt.Height + 2
        'ページごとに、前後の改行を除いた行(vbLf区切り)にする
        Pages = Msg.Split({"<p>"}, StringSplitOptions.None)
        For i As Integer = 0 To Pages.Length - 1
            Pages(i) = Pages(i).Replace("<br>", vbLf).Trim(CChar(vbLf))
        Next
    End Sub

    'ページの高さ
    Friend Function PageHeight(ByVal i As Integer) As Integer
        Return Pages(i).Split(CChar(vbLf)).Length * LineHeight
    End Function

    ''' <summary>
    ''' The top of page i now. Mode 0: the first page starts just below the bottom edge and each
    ''' page follows one screen height after the end of the one before. Mode 1: the page shown now
    ''' is centred; the others are out of sight (Integer.MinValue).
    ''' </summary>
    Friend Function PageTop(ByVal i As Integer) As Integer
        If Mode = 1 Then
            If i <> Tick \ PageTicks Then Return Integer.MinValue
            Return (ClientSize.Height - PageHeight(i)) \ 2
        End If
        Dim Top As Integer = ClientSize.Height - Tick * ScrollStep
        For k As Integer = 0 To i - 1
            Top += PageHeight(k) + ClientSize.Height
        Next
        Return Top
    End Function

    '最後のページが終わったかどうか
    Friend Function Finished() As Boolean
        If Mode = 1 Then Return Tick \ PageTicks >= Pages.Length
        Dim Last As Integer = Pages.Length - 1
        Return PageTop(Last) + PageHeight(Last) < 0
    End Function

    Private Sub StaffrollPrevForm_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ScrollTimer.Start()
    End Sub

    Private Sub ScrollTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ScrollTimer.Tick
        Tick += 1
        If Finished() Then
            ScrollTimer.Stop()
            Me.Close()
        Else
            BgPic.Invalidate()
        End If
    End Sub

    '背景画像の上に、各ページの行を中央揃えで描く(影付き)
    Private Sub BgPic_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles BgPic.Paint
        For i As Integer = 0 To Pages.Length - 1
            Dim y As Integer = PageTop(i)
            If y = Integer.MinValue Then Continue For
            For Each s As String In Pages(i).Split(CChar(vbLf))
                Dim x As Integer = (ClientSize.Width - TextRenderer.MeasureText(s, Fnt).Width) \ 2
                TextRenderer.DrawText(e.Graphics, s, Fnt, New Point(x + 1, y + 1), Color.Gray, TextFormatFlags.NoPrefix)
                TextRenderer.DrawText(e.Graphics, s, Fnt, New Point(x, y), Color.White, TextFormatFlags.NoPrefix)
                y += LineHeight
            Next
        Next
    End Sub

    Private Sub BgPic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BgPic.Click
        Me.Close()
    End Sub

    Private Sub StaffrollPrevForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub StaffrollPrevForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ScrollTimer.Stop()
    End Sub

End Class
