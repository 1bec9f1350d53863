''' <summary>
''' The version dialog of the Help menu: the program's name and version.
''' </summary>
Public Class VerInfoForm
    Inherits System.Windows.Forms.Form

    Private InfoLabel As New Label With {.Left = 12, .Top = 12, .AutoSize = True}
    Private WithEvents OkBtn As New Button With {.Text = "OK", .Left = 197, .Top = 60}

    Public Sub New()
        Me.Text = "バージョン情報"
        Me.ClientSize = New Size(284, 95)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        InfoLabel.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString()
        Me.Controls.AddRange(New Control() {InfoLabel, OkBtn})
    End Sub

    Private Sub OkBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkBtn.Click
        Me.Close()
    End Sub

End Class
