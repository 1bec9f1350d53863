Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "ビルド"
    Private Sub Build()
    End Sub

    Private Sub BuildFileCopy(ByVal BuildFolderPath As String)
    End Sub

    Private Function EventErrorCheck() As String
        Return ""
    End Function

    Private Sub Encryptions(ByVal FileLine As String, ByVal BuildFolderPath As String)
    End Sub
#End Region

End Class
