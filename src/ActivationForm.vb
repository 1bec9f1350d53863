''' <summary>
''' The licence key dialog that Activation opens. The Lite edition never calls Activation, and no
''' key is accepted here: ActivationFlag stays False whatever is typed.
''' </summary>
Public Class ActivationForm
    Inherits System.Windows.Forms.Form

    Public ActivationFlag As Boolean = False
    Public LicenseKey As String = ""

    Private WithEvents KeyTxt As New TextBox With {.Left = 12, .Top = 12, .Width = 260}
    Private WithEvents OkBtn As New Button With {.Text = "OK", .Left = 197, .Top = 40}

    Public Sub New()
        Me.Text = "ライセンス認証"
        Me.ClientSize = New Size(284, 75)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Controls.AddRange(New Control() {KeyTxt, OkBtn})
    End Sub

    Private Sub OkBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkBtn.Click
        MessageBox.Show("ライセンスキーが正しくありません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Me.Close()
    End Sub

End Class
