Partial Public Class EventPrevForm

    ''' <summary>
    ''' Lays the choices out one a line from the message window's margin, keeping each one's point
    ''' and size for MsgWndPic_MouseMove, and draws them with the highlight on ChoiceSelectNo.
    ''' </summary>
    Private Sub DrawSelectStr()
        Dim Count As Integer = SelectStr.GetLength(0)
        ReDim SelectStrSize(Count - 1)
        ReDim SelectStrPoint(Count - 1)
        Dim y As Integer = md_MsgWnd.MW_Margin
        Using g As Graphics = MsgWndPic.CreateGraphics()
            For i As Integer = 0 To Count - 1
                SelectStrSize(i) = TextRenderer.MeasureText(g, SelectStr(i, 0), md_MsgWnd.fnt, Nothing, TextFormatFlags.NoPrefix)
                SelectStrPoint(i) = New Point(md_MsgWnd.MW_Margin, y)
                y += SelectStrSize(i).Height + 2
            Next
        End Using
        DrawSelectStrRect()
    End Sub

End Class
