Imports System.Reflection

''' <summary>
''' The project file: save, new and open through the File menu; then the unsaved check
''' that New, Save and the close rest on.
''' </summary>
Public Class ProjectFileTests

    '未保存かどうか(CheckFileUpdatingの答え)
    Private Shared Function Unsaved(ByVal f As MainForm) As Boolean
        f.GetType().GetField("UnsavedChangesFlag", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, False)
        CallPrivate(f, "CheckFileUpdating")
        Return CBool(GetPrivate(f, "UnsavedChangesFlag"))
    End Function

    '新規作成の確認に答え、聞かれた回数を数える
    Private Shared Function AnswerMessages(ByVal f As MainForm, ByVal answer As DialogResult) As List(Of String)
        Dim asked As New List(Of String)
        f.MessageFunc = Function(t, c, b, i)
                            asked.Add(t)
                            Return answer
                        End Function
        Return asked
    End Function

    'プレビュー画像の中央の色
    Private Shared Function Middle(ByVal p As PictureBox) As Integer
        Return CType(p.Image, Bitmap).GetPixel(p.Image.Width \ 2, p.Image.Height \ 2).ToArgb()
    End Function

    <Fact>
    Public Sub SaveNewOpenRoundTrip()
        Dim f As MainForm = StartMainForm()
        AnswerMessages(f, DialogResult.Yes)
        Click(f, "新規作成NToolStripMenuItem_Click")
        Dim dir As String = NewTempDir()
        Dim img As String = MakePicture(dir, "title.png", Color.Red)
        Dim prj As String = Path.Combine(dir, "game.prj")
        f.ps.TittleText = "じゃんけん大会"
        f.ps.TittleImg = img
        CallPrivate(f, "InterfaceSetting")

        ' With no current file, Save asks for one.
        AnswerFileDialogs(f, prj)
        Click(f, "上書き保存SToolStripMenuItem_Click")
        Assert.True(File.Exists(prj))
        Assert.Equal(prj, f.aps.CurrentPrjFilePath)

        ' Saved, so New asks nothing and empties the project.
        Dim asked = AnswerMessages(f, DialogResult.No)
        Click(f, "新規作成NToolStripMenuItem_Click")
        Assert.Empty(asked)
        Assert.Equal("", f.ps.TittleText)
        Assert.Equal("Nothing", f.ps.TittleImg)
        Assert.Equal("", f.aps.CurrentPrjFilePath)
        Assert.NotEqual(Color.Red.ToArgb(), Middle(f.TempTittlePic))

        AnswerFileDialogs(f, prj)
        Click(f, "開くOToolStripMenuItem_Click")
        Assert.Equal("じゃんけん大会", f.ps.TittleText)
        Assert.Equal(img, f.ps.TittleImg)
        Assert.Equal(Color.Red.ToArgb(), Middle(f.TempTittlePic))
        Assert.Equal(prj, f.aps.CurrentPrjFilePath)
        Assert.Equal(dir, f.aps.CurrentRefFolderPath)
        Assert.False(Unsaved(f))
    End Sub

    <Fact>
    Public Sub UnsavedCheckNewQuestionSaveAndExit()
        Dim f As MainForm = StartMainForm()
        AnswerMessages(f, DialogResult.Yes)
        Click(f, "新規作成NToolStripButton_Click")
        Assert.False(Unsaved(f))
        Dim prj As String = Path.Combine(NewTempDir(), "a.prj")
        AnswerFileDialogs(f, prj)
        Click(f, "名前を付けて保存AToolStripMenuItem_Click")
        Assert.False(Unsaved(f))

        ' A change is unsaved; New asks, and No keeps the project.
        f.ps.TittleText = "変更"
        Assert.True(Unsaved(f))
        Dim asked = AnswerMessages(f, DialogResult.No)
        Click(f, "新規作成NToolStripMenuItem_Click")
        Assert.Single(asked)
        Assert.Equal("変更", f.ps.TittleText)

        ' Save writes to the current file without a dialog; then Exit closes without asking.
        f.ShowDialogFunc = Function(d) DialogResult.Cancel
        Click(f, "上書き保存SToolStripMenuItem_Click")
        Assert.False(Unsaved(f))
        Assert.Contains("変更", File.ReadAllText(prj))
        Click(f, "終了XToolStripMenuItem_Click")
        Application.DoEvents()
        Assert.True(f.IsDisposed)
    End Sub

End Class
