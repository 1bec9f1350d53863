Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "プロジェクトファイル"
    Private Sub NewCreate()
    End Sub

    Private Sub ProjectOpen()
    End Sub

    Private Sub OverWriteSave()
    End Sub
#End Region

End Class
