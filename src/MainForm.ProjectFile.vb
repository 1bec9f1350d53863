' Handles the project file menu commands. Loading and saving both fill or write ps, and then set
' aps.CurrentPrjFilePath. Every path that opens, resets or saves finishes by storing
' GetProjectData in DefaultData, so that snapshot becomes the new unchanged state. Overwrite save
' depends on the stored path: when it is empty, the save goes through the dialog instead.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "プロジェクトファイル"
    Private Sub 新規作成NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripMenuItem.Click
        NewCreate()
    End Sub

    Private Sub 開くOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripMenuItem.Click
        開くOToolStripButton_Click(sender, e)
    End Sub

    Private Sub 上書き保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存SToolStripMenuItem.Click
        OverWriteSave()
    End Sub

    Private Sub 名前を付けて保存AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存AToolStripMenuItem.Click
        SaveAs()
    End Sub

    '閉じる時の確認はFormClosingで行う
    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts a fresh project with no file, asking first when the current one is unsaved.
    ''' </summary>
    Private Sub NewCreate()
        ' Cleared first so the prompt below depends only on what CheckFileUpdating reports now,
        ' not on an earlier value.
        UnsavedChangesFlag = False
        CheckFileUpdating()

        If UnsavedChangesFlag = True Then
            ' Any answer other than Yes returns before the current project is reset.
            If MessageFunc("作業中のプロジェクトは保存されていません" + vbCrLf + "新規作成しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        End If

        ProjectDataResetting()
        InterfaceSetting()
        DefaultData = GetProjectData()
    End Sub

    ''' <summary>
    ''' Reads the chosen .prj into ps and shows it on every tab; its path and folder are remembered.
    ''' </summary>
    Private Sub ProjectOpen()
        ' A cancelled dialog returns before ps or either stored path changes.
        If ShowDialogFunc(OpenProjectFileDialog) <> DialogResult.OK Then Exit Sub

        XmlSerialize.P_DeSerialize(OpenProjectFileDialog.FileName, ps)
        aps.CurrentPrjFilePath = OpenProjectFileDialog.FileName
        ' The folder is taken from the same chosen file name.
        aps.CurrentRefFolderPath = Path.GetDirectoryName(OpenProjectFileDialog.FileName)
        InterfaceSetting()
        DefaultData = GetProjectData()
    End Sub

    '上書き保存(ファイルが無ければ名前を付けて保存)
    Private Sub OverWriteSave()
        If aps.CurrentPrjFilePath = "" Then
            SaveAs()
        Else
            ProjectSave(aps.CurrentPrjFilePath)
        End If
    End Sub

    Private Sub SaveAs()
        If ShowDialogFunc(SaveProjectFileDialog) = DialogResult.OK Then
            ProjectSave(SaveProjectFileDialog.FileName)
        End If
    End Sub

    '保存したデータを未変更の基準にする
    Private Sub ProjectSave(ByVal FilePath As String)
        XmlSerialize.P_Serialize(FilePath, ps)
        ' Storing the path makes later overwrite saves go to this file without a dialog.
        aps.CurrentPrjFilePath = FilePath
        DefaultData = GetProjectData()
    End Sub
#End Region

End Class
