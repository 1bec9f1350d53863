''' <summary>
''' The start and the close: the Lite tabs, and the settings written at close and read
''' back at the next start; then the rules the start rests on.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsLiteTabsAndCloseKeepsSettings()
        CloseMainForm()
        If File.Exists(SettingFile) Then File.Delete(SettingFile)
        Dim f As MainForm = StartMainForm()
        Dim tabs = f.DesignTab.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray()
        Assert.Equal({"タイトル画面", "ゲーム画面", "固定台詞", "イベント作成", "ゲームオーバー画面", "スタッフロール"}, tabs)
        Assert.Equal(2, f.MainFormTab.TabPages.Count)
        Assert.Equal(1, f.CharCountCmb.Items.Count)
        Assert.False(f.ActivationFlag)
        ' A first start writes the defaults at once.
        Assert.True(File.Exists(SettingFile))

        f.aps.ImgFilterIndex = 2
        f.aps.CurrentRefFolderPath = "/tmp/pictures"
        f = RestartMainForm()
        Assert.Equal(2, f.aps.ImgFilterIndex)
        Assert.Equal("/tmp/pictures", f.aps.CurrentRefFolderPath)
        ' The plain copy of the settings is gone.
        Assert.False(Directory.Exists(Path.GetTempPath() & "\Mjlite_dt_Temp"))
    End Sub

    <Fact>
    Public Sub CryptoRoundTripAndFailureFlag()
        Dim dir As String = NewTempDir()
        File.WriteAllText(Path.Combine(dir, "plain.txt"), "じゃんけん;1")
        Dim f As MainForm = StartMainForm()
        f.CopyErrorFlag = False
        Crypto.Encryption(Path.Combine(dir, "plain.txt"), dir, "enc.dat", "key", False)
        Assert.NotEqual("じゃんけん;1", File.ReadAllText(Path.Combine(dir, "enc.dat")))
        Crypto.Decryption(Path.Combine(dir, "enc.dat"), dir, "dec.txt", "key")
        Assert.Equal("じゃんけん;1", File.ReadAllText(Path.Combine(dir, "dec.txt")))
        Assert.False(f.CopyErrorFlag)
        ' A resource that is not set is no error and writes nothing.
        Crypto.Encryption("Nothing", dir, "Nothing", "key", True)
        Assert.False(f.CopyErrorFlag)
        Assert.False(File.Exists(Path.Combine(dir, "Nothing")))
        ' A wrong key and a missing file set the flag instead of throwing.
        Crypto.Decryption(Path.Combine(dir, "enc.dat"), dir, "bad.txt", "other")
        Assert.True(f.CopyErrorFlag)
        f.CopyErrorFlag = False
        Crypto.Encryption(Path.Combine(dir, "missing.png"), dir, "missing.png", "key", True)
        Assert.True(f.CopyErrorFlag)
        f.CopyErrorFlag = False
    End Sub

    <Fact>
    Public Sub GetFileNameOnPathsAndNothing()
        Dim f As MainForm = StartMainForm()
        Assert.Equal("title.png", f.GetFileName("C:\game\img\title.png", True))
        Assert.Equal("title", f.GetFileName("/home/u/img/title.png", False))
        Assert.Equal("Nothing", f.GetFileName("Nothing", True))
        Assert.Equal("Nothing", f.GetFileName("Nothing", False))
    End Sub

End Class
