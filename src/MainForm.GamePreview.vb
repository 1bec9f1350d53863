Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "ゲームプレビュー"
    ''' <summary>
    ''' The game screen's プレビュー button of a character: plays that character's game with the
    ''' project as it is, in GamePrevForm shown as a dialog.
    ''' </summary>
    Private Sub GamePrevBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As New GamePrevForm(CShort(CharIndexOf(GamePrevBtn, sender)), ps)
        ShowFormFunc(frm)
        frm.Dispose()
    End Sub
#End Region

End Class
