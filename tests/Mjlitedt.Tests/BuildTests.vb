''' <summary>
''' Building the game: a build into a folder through the ビルド menu, whose files decrypt
''' to the project's values; then EventErrorCheck's rules for routes and choices.
''' </summary>
Public Class BuildTests
    Implements IDisposable

    ' The project and the message boxes as they were, put back after each test so that a later
    ' close does not ask about an unsaved project.
    Private ReadOnly OldProject As ProjectSetting = StartMainForm().ps
    Private ReadOnly OldMessage As Func(Of String, String, MessageBoxButtons, MessageBoxIcon, DialogResult) = StartMainForm().MessageFunc

    Public Sub Dispose() Implements IDisposable.Dispose
        StartMainForm().ps = OldProject
        StartMainForm().MessageFunc = OldMessage
    End Sub

    ''' <summary>A fresh project; character 1's event 1 (used) holds the labels A and B.</summary>
    Private Function NewProject() As MainForm
        Dim f As MainForm = StartMainForm()
        CallPrivate(f, "ProjectDataResetting")
        f.ps.Event1(0) = 2
        f.ps.EventScript1(0) = "<label A>$$【クリック待ち】//$$</label A>$$<label B>$$</label B>$$"
        Return f
    End Function

    Private Function Decrypt(ByVal f As MainForm, ByVal file As String) As Byte()
        Dim dir As String = NewTempDir()
        Crypto.Decryption(file, dir, "plain", CStr(GetPrivate(f, "CryptoKey")))
        Return IO.File.ReadAllBytes(Path.Combine(dir, "plain"))
    End Function

    Private Function DecryptText(ByVal f As MainForm, ByVal file As String) As String
        Return Text.Encoding.UTF8.GetString(Decrypt(f, file))
    End Function

    ''' <summary>Answers the folder dialog with dir and every message box with reply, noting their texts.</summary>
    Private Function Answer(ByVal f As MainForm, ByVal dir As String, ByVal reply As DialogResult) As List(Of String)
        Dim shown As New List(Of String)
        f.ShowDialogFunc = Function(d)
                               CType(d, FolderBrowserDialog).SelectedPath = dir
                               Return DialogResult.OK
                           End Function
        f.MessageFunc = Function(t, c, b, i)
                            shown.Add(t)
                            Return reply
                        End Function
        Return shown
    End Function

    <Fact>
    Public Sub BuildWritesGameThatDecryptsToProject()
        Dim f As MainForm = NewProject()
        Dim pics As String = NewTempDir()
        Dim out As String = NewTempDir()
        f.ps.TittleText = "じゃんけん大会"
        f.ps.TittleImg = MakePicture(pics, "title.png", Color.Red)
        f.ps.MainImg(0) = MakePicture(pics, "main.png", Color.Blue)
        f.ps.EventScript1(0) = "<label A>$$【グラフィック表示】//" & MakePicture(pics, "ev.png", Color.Green) & "$$</label A>$$"
        ' A file left by an earlier build goes.
        MakePicture(Path.Combine(out, "Data", "Img"), "old.png", Color.Black)
        Dim shown As List(Of String) = Answer(f, out, DialogResult.OK)
        Click(f, "ビルド開始UToolStripMenuItem_Click")

        Assert.Equal({"ビルドが完了しました"}, shown)
        Assert.True(IO.File.Exists(Path.Combine(out, "Mjlite.exe")))
        Dim data As String = Path.Combine(out, "Data")
        Dim settings As String = DecryptText(f, Path.Combine(data, "GameSetting.dat"))
        Assert.Contains("tittle_txt;じゃんけん大会", settings)
        Assert.Contains("tittle_img;title", settings)
        Assert.Contains("starting_img;main", settings)
        Assert.Contains("event1;2", settings)
        Assert.Contains("<event #e_event1>", DecryptText(f, Path.Combine(data, "EventScript.dat")))
        Assert.Contains("<MsgSpeed>50</MsgSpeed>", DecryptText(f, Path.Combine(data, "UserSetting.dat")))
        For Each name As String In {"title.png", "main.png", "ev.png"}
            Assert.Equal(IO.File.ReadAllBytes(Path.Combine(pics, name)), Decrypt(f, Path.Combine(data, "Img", name)))
        Next
        Assert.Equal({"ev.png", "main.png", "title.png"}, Directory.GetFiles(Path.Combine(data, "Img")).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
        Assert.False(Directory.Exists(Path.Combine(data, "Voice")))
    End Sub

    <Fact>
    Public Sub BrokenRouteIsReportedAndTheUserMayStop()
        Dim f As MainForm = NewProject()
        Dim out As String = NewTempDir()
        f.ps.RouteSetting(0)(1) = "<イベント1\A :C>,<>"
        Dim shown As List(Of String) = Answer(f, out, DialogResult.No)
        CallPrivate(f, "Build")
        Assert.Single(shown)
        Assert.StartsWith("キャラ1のイベント1：分岐先のラベル（C）がありません", shown(0))
        Assert.Empty(Directory.GetFileSystemEntries(out))
    End Sub

    Private Function Check(ByVal f As MainForm) As String
        Return CStr(CallPrivate(f, "EventErrorCheck"))
    End Function

    <Fact>
    Public Sub RoutesNeedTheirLabels()
        Dim f As MainForm = NewProject()
        Assert.Equal("", Check(f))
        ' Opening (list position 0) used, with routes into its labels on the labels of event 1.
        f.ps.Opening(0) = True
        f.ps.OpeningScript(0) = "<label S>$$</label S>$$"
        f.ps.RouteSetting(0)(0) = "<イベント1\A :S>,<イベント1\A And イベント1\B :S>,<イベント1\A Or イベント1\B :S>,<>"
        Assert.Equal("", Check(f))
        f.ps.RouteSetting(0)(0) = "<イベント1\A And イベント1\X :T>,<イベント2\A :S>,<>"
        Assert.Equal("キャラ1のオープニング：分岐先のラベル（T）がありません" & vbCrLf &
                     "キャラ1のオープニング：分岐条件のラベル（イベント1\X）がありません" & vbCrLf &
                     "キャラ1のオープニング：分岐条件のラベル（イベント2\A）がありません", Check(f))
        ' An event the build does not write is not checked; the ending always is.
        f.ps.Opening(0) = False
        Assert.Equal("", Check(f))
        f.ps.RouteSetting(0)(7) = "<イベント1\B :E>,<>"
        Assert.Equal("キャラ1のエンディング：分岐先のラベル（E）がありません", Check(f))
    End Sub

    <Fact>
    Public Sub ChoicesNeedTheirLabels()
        Dim f As MainForm = NewProject()
        f.ps.EventScript1(0) &= "【選択肢表示】//<""はい"":A>,<""いいえ"":B>$$"
        Assert.Equal("", Check(f))
        f.ps.EventScript1(0) &= "【選択肢表示】//<""もう一度"":Z>$$"
        Assert.Equal("キャラ1のイベント1：選択肢のラベル（Z）がありません", Check(f))
        f.ps.Event1(0) = -1
        Assert.Equal("", Check(f))
    End Sub

End Class
