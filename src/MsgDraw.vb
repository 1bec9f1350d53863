''' <summary>
''' Renders message text into a PictureBox over a stretched frame image, either all at once or
''' revealed one character per timer tick. DrawMsgChar converts &lt;br&gt; markers to carriage
''' returns and, when the project's message speed is above zero, starts the timer, whose ticks
''' redraw the growing prefix through DrawMsgStr. DrawMsgStr splits the text into lines, wraps any
''' line wider than the frame by trimming characters, and ends with an ellipsis where text would
''' overflow the bottom. Setting MW_Cancel, which DrawMsgStr also does on overflow, makes the next
''' tick draw the whole text and stop.
''' </summary>
Public Class MsgDraw
    Public WithEvents DrawMsgTimer As New Timer

    Public fnt As Font
    Public FontColor As Color
    Public ShadowOpt As Boolean
    Public ShadowColor As Color
    ''' <summary>
    ''' Padding in pixels between the picture's edges and the text area, on every side.
    ''' </summary>
    Public MW_Margin As Integer
    Private MW_Str As String
    Private MW_Count As Integer
    Public MW_Drawing As Boolean = False
    ''' <summary>
    ''' When set, the next tick ends the reveal by drawing the whole message; DrawMsgStr also sets
    ''' it after truncating with an ellipsis.
    ''' </summary>
    Public MW_Cancel As Boolean
    Private FramePic As Windows.Forms.PictureBox
    Private MsgWndPic As Windows.Forms.PictureBox

    Public Sub New(ByVal MsgWndPic_ As Windows.Forms.PictureBox, ByVal FramePic_ As Windows.Forms.PictureBox)

        DrawMsgTimer.Enabled = False
        MsgWndPic = MsgWndPic_
        FramePic = FramePic_

    End Sub

    ''' <summary>
    ''' MsgSpeed is the tick interval in milliseconds; a value of 0 or less draws the message at
    ''' once.
    ''' </summary>
    Public Sub DrawMsgChar(ByVal s As String)

        If MainForm.ps.MsgSpeed > 0 Then

            MW_Drawing = True
            MW_Cancel = False
            MW_Count = 0
            MW_Str = CarriageReturnConv(s)
            DrawMsgTimer.Interval = MainForm.ps.MsgSpeed
            DrawMsgTimer.Enabled = True
        Else
            DrawMsgStr(CarriageReturnConv(s))
        End If

    End Sub

    Private Sub DrawMsgTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DrawMsgTimer.Tick

        If MW_Cancel = False Then
            ' MW_Count runs from 0 to the full length inclusive, so the first tick draws only the
            ' frame and the last draws the whole string: "ab" is drawn as "", "a" and "ab", and
            ' the fourth tick stops the timer.
            If MW_Count <= MW_Str.Length Then
                DrawMsgStr(MW_Str.Substring(0, MW_Count))
                MW_Count = MW_Count + 1
            Else
                DrawMsgTimer.Enabled = False
                MW_Drawing = False
            End If
        Else
            DrawMsgTimer.Enabled = False
            MW_Drawing = False
            DrawMsgStr(MW_Str)
        End If

    End Sub

    Public Sub DrawMsgStr(ByVal s As String)


        With MsgWndPic

            .Refresh()

            Dim OldImage As Image = .Image
            ' Each call draws on a fresh bitmap matching the picture's current size and disposes
            ' the previous one, so every call repaints from the frame up.
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If OldImage IsNot Nothing Then OldImage.Dispose()
            Dim g As Graphics = Graphics.FromImage(.Image)

            Dim i As Integer
            Dim Size As Size
            Dim MsgStr() As String

            g.DrawImage(FramePic.Image, 0, 0, .Width, .Height)

            '枠
            Dim FrameSize As New Size(.Width - (MW_Margin * 2), .Height - (MW_Margin * 2))
            ' The text area is the picture less MW_Margin on each side; its bottom edge,
            ' FrameSize.Height + MW_Margin, is what the overflow checks compare against.
            Dim DrawPoint As New Point(MW_Margin, MW_Margin)

            ReDim MsgStr(0)

            MsgSplit(s, MsgStr)

            Dim cancel As Boolean = False
            i = 0
            While i < MsgStr.Length And cancel = False
                Size = TextRenderer.MeasureText(g, MsgStr(i), fnt, Nothing, TextFormatFlags.NoPrefix)
                Size.Height = Size.Height + 2
                If Size.Width > FrameSize.Width Then
                    Dim LastCharIndex As Integer
                    Dim StrBuf As String
                    Dim StrBufSize As Size
                    ' Wraps an over-wide line by removing characters from the end until the piece
                    ' fits, drawing that piece, and treating the rest as the line to measure
                    ' again. A piece that cannot fit even one character is drawn as a lone
                    ' ellipsis, and drawing stops.
                    Do Until (Size.Width <= FrameSize.Width)
                        StrBuf = MsgStr(i)
                        StrBufSize = Size
                        LastCharIndex = StrBuf.Length - 1
                        Do Until StrBufSize.Width <= FrameSize.Width Or cancel = True
                            If LastCharIndex > 0 Then
                                StrBuf = StrBuf.Remove(LastCharIndex)
                                StrBufSize = TextRenderer.MeasureText(g, StrBuf, fnt, Nothing, TextFormatFlags.NoPrefix)
                                LastCharIndex = StrBuf.Length - 1
                            Else
                                StrBuf = "…"
                                cancel = True
                            End If
                        Loop
                        If cancel = False Then
                            ' When text remains and a further line would not fit below this one,
                            ' the piece's last character is replaced by an ellipsis and drawing
                            ' ends there.
                            If MsgStr(i).Substring(LastCharIndex + 1).Length > 0 And (DrawPoint.Y + (Size.Height * 2)) > FrameSize.Height + MW_Margin Then
                                StrBuf = StrBuf.Remove(LastCharIndex) & "…"
                                cancel = True
                            End If
                        End If
                        DrawShadowText(g, StrBuf, fnt, New Point(DrawPoint.X + 1, DrawPoint.Y + 1))
                        TextRenderer.DrawText(g, StrBuf, fnt, DrawPoint, FontColor, TextFormatFlags.NoPrefix)
                        If cancel = False Then
                            MsgStr(i) = MsgStr(i).Substring(LastCharIndex + 1)
                            Size = TextRenderer.MeasureText(g, MsgStr(i), fnt, Nothing, TextFormatFlags.NoPrefix)
                            Size.Height = Size.Height + 2
                            DrawPoint.Y = DrawPoint.Y + Size.Height
                        Else
                            MW_Cancel = True
                            Exit Do
                        End If
                    Loop
                    ' An empty remainder measures zero wide and is skipped.
                    If (Size.Width > 0) And cancel = False Then
                        DrawShadowText(g, MsgStr(i), fnt, New Point(DrawPoint.X + 1, DrawPoint.Y + 1))
                        TextRenderer.DrawText(g, MsgStr(i), fnt, DrawPoint, FontColor, TextFormatFlags.NoPrefix)
                        DrawPoint.Y = DrawPoint.Y + Size.Height
                        ' Stops before a following line that would cross the bottom edge; a line
                        ' that exactly reaches it is still drawn.
                        If ((i + 1) < MsgStr.Length) And _
                           (DrawPoint.Y + Size.Height > FrameSize.Height + MW_Margin) Then
                            Exit While
                        End If
                    End If
                Else
                    DrawShadowText(g, MsgStr(i), fnt, New Point(DrawPoint.X + 1, DrawPoint.Y + 1))
                    TextRenderer.DrawText(g, MsgStr(i), fnt, DrawPoint, FontColor, TextFormatFlags.NoPrefix)
                    DrawPoint.Y = DrawPoint.Y + Size.Height
                    If ((i + 1) < MsgStr.Length) And _
                       (DrawPoint.Y + Size.Height > FrameSize.Height + MW_Margin) Then
                        Exit While
                    End If
                End If
                i = i + 1
            End While


            g.Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Replaces each "&lt;br&gt;" with a carriage return, matched case-sensitively:
    ''' "a&lt;br&gt;b&lt;br&gt;" becomes "a", CR, "b", CR.
    ''' </summary>
    Public Function CarriageReturnConv(ByVal MsgLine As String) As String

        Dim CR_Index As Integer
        Dim End_ As Boolean = False
        Do Until End_ = True
            CR_Index = MsgLine.IndexOf("<br>")
            If CR_Index > -1 Then
                MsgLine = MsgLine.Remove(CR_Index) & vbCr & MsgLine.Substring(CR_Index + 4)
            Else
                End_ = True
            End If
        Loop

        Return MsgLine

    End Function

    ''' <summary>
    ''' Splits on carriage returns into TempArray, always leaving at least one element: "a" CR "b"
    ''' gives {"a", "b"}, a trailing CR adds an empty last element, and an empty string gives {""}.
    ''' </summary>
    Private Sub MsgSplit(ByVal s As String, ByRef TempArray() As String)

        Dim CR_Index As Integer
        Dim End_ As Boolean = False
        Dim n As Integer = 0

        ReDim TempArray(n)
        Do Until End_ = True
            CR_Index = s.IndexOf(vbCr)
            If CR_Index > -1 Then
                TempArray(n) = s.Remove(CR_Index)
                s = s.Substring(CR_Index + 1)
                n = n + 1
                ReDim Preserve TempArray(n)
            Else
                TempArray(n) = s
                End_ = True
            End If
        Loop

    End Sub

    ''' <summary>
    ''' The caller passes a point offset by one pixel and draws the main text afterwards, so the
    ''' main text paints over the shadow.
    ''' </summary>
    Private Sub DrawShadowText(ByVal g As Graphics, ByVal s As String, ByVal fnt As Font, ByVal DrawPoint As Point)

        If ShadowOpt Then
            TextRenderer.DrawText(g, s, fnt, DrawPoint, ShadowColor, TextFormatFlags.NoPrefix)
        End If

    End Sub

End Class
