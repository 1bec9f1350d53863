' Turns each character's stored event scripts into runtime command text, encrypts the result into
' a build folder, and runs a debug session on a freshly assembled temporary game folder; the rest
' are toolbar and menu handlers that forward to other routines. BuildEventScript walks each
' character's events in a fixed order and passes every stored script to WriteScriptLine, which
' splits it into entries and uses GetScriptCode to turn each bracketed command name into a runtime
' code. Debug asks DebugErrorCheck first, which may call MakeDebugFolder to write settings, the
' script and copied files; a True result from either means the run is skipped. All of these read
' the shared project settings object ps.
Imports System.IO
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps each fixed event display name to the lowercase key that BuildEventScript appends to the
    ''' character prefix, for example "イベント10" to "event10". Any other name matches no Case, so the
    ''' function returns Nothing.
    ''' </summary>
    Private Function EventNameConversion(ByVal EventName As String) As String
        Select Case EventName
            Case "オープニング"
                Return "opening"

            Case "イベント1"
                Return "event1"

            Case "イベント2"
                Return "event2"

            Case "イベント3"
                Return "event3"

            Case "イベント4"
                Return "event4"

            Case "イベント5"
                Return "event5"

            Case "サブエンディング"
                Return "subending"

            Case "エンディング"
                Return "ending"

            Case "イベント6"
                Return "event6"

            Case "イベント7"
                Return "event7"

            Case "イベント8"
                Return "event8"

            Case "イベント9"
                Return "event9"

            Case "イベント10"
                Return "event10"

            Case "ゲームオーバー"
                Return "gameover"

        End Select
    End Function

    ''' <summary>
    ''' Writes every character's scripts as plain text to a Temp subfolder, encrypts that file into
    ''' BuildFolderPath under the same name, then deletes the plain copy and the Temp folder. Blocks
    ''' are written in the order opening, event1 to event5, subending, ending, event6 to event10,
    ''' gameover.
    ''' </summary>
    Private Sub BuildEventScript(ByVal BuildFolderPath As String)
        Dim TempFolder As String = BuildFolderPath + "\Temp"
        My.Computer.FileSystem.CreateDirectory(TempFolder)
        ' False truncates any earlier file. Encoding.Default writes in the system's ANSI code
        ' page, not UTF-8.
        Dim sw As New StreamWriter(TempFolder + "\EventScript.dat", False, Encoding.Default)
        Try

            Dim PlayerPrefix As String = ""

            ' The prefix in each tag tells the characters apart: index 0 gets "#e_", 1 gets "#n_"
            ' and 2 gets "#h_", so character 1's fourth event is tagged "<event #n_event4>".
            For i = 0 To ps.CharCount - 1
                Select Case i
                    Case 0
                        PlayerPrefix = "#e_"

                    Case 1
                        PlayerPrefix = "#n_"

                    Case 2
                        PlayerPrefix = "#h_"
                End Select

                ' The opening is written only when its Boolean flag is set.
                If ps.Opening(i) = True Then
                    WriteScriptLine(i, PlayerPrefix + "opening", ps.OpeningScript(i), sw)
                End If

                ' Each numbered event uses -1 as "not set"; any other value causes its script to
                ' be written.
                If ps.Event1(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event1", ps.EventScript1(i), sw)
                End If

                If ps.Event2(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event2", ps.EventScript2(i), sw)
                End If

                If ps.Event3(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event3", ps.EventScript3(i), sw)
                End If

                If ps.Event4(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event4", ps.EventScript4(i), sw)
                End If

                If ps.Event5(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event5", ps.EventScript5(i), sw)
                End If

                ' The sub-ending needs both flags; And evaluates both sides, which is harmless
                ' here because neither has side effects.
                If ps.MoreOptCheck(i) = True And ps.SubEnding(i) = True Then
                    WriteScriptLine(i, PlayerPrefix + "subending", ps.SubEndingScript(i), sw)
                End If

                ' The ending and the game-over blocks have no flag and are written for every
                ' character.
                WriteScriptLine(i, PlayerPrefix + "ending", ps.EndingScript(i), sw)

                If ps.Event6(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event6", ps.EventScript6(i), sw)
                End If

                If ps.Event7(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event7", ps.EventScript7(i), sw)
                End If

                If ps.Event8(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event8", ps.EventScript8(i), sw)
                End If

                If ps.Event9(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event9", ps.EventScript9(i), sw)
                End If

                If ps.Event10(i) <> -1 Then
                    WriteScriptLine(i, PlayerPrefix + "event10", ps.EventScript10(i), sw)
                End If

                WriteScriptLine(i, PlayerPrefix + "gameover", ps.GameOverScript(i), sw)
            Next i
        Finally
            ' Closing in Finally flushes and releases the file even if a write throws; in that
            ' case the exception skips the encryption and the deletes below.
            sw.Close()
        End Try

        ' Encryption reads the finished plain file, so it has to come after sw.Close.
        Crypto.Encryption(TempFolder + "\EventScript.dat", BuildFolderPath, "EventScript.dat", CryptoKey, False)

        ' The plain-text copy is deleted so only the encrypted file remains in the build folder.
        My.Computer.FileSystem.DeleteFile(TempFolder + "\EventScript.dat")
        My.Computer.FileSystem.DeleteDirectory(TempFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    ''' <summary>
    ''' Writes one "&lt;event name&gt;" block. ScriptLine holds entries each ending in "$$", and
    ''' each entry is either "command//argument" or a bare line. Text after the last "$$" is never
    ''' written. Some commands are dropped or rewritten according to the face, voice and JankenMode
    ''' settings.
    ''' </summary>
    Private Sub WriteScriptLine(ByVal i As Int16, ByVal EventName As String, ByVal ScriptLine As String, ByRef sw As StreamWriter)
        Dim NextLineFlag As Boolean = False
        Dim tmpScriptLine As String
        Dim sc_index As Integer
        Dim comment_index As Integer
        Dim tmpScriptCode As String
        Dim Comment As String

        With sw
            .WriteLine("<event " + EventName + ">")

            ' Each pass consumes one "$$"-terminated entry; the loop ends once no "$$" is left.
            While NextLineFlag = False
                sc_index = ScriptLine.IndexOf("$$")
                If sc_index > -1 Then
                    ' Remove(sc_index) keeps only the text before "$$", which is the current
                    ' entry.
                    tmpScriptLine = ScriptLine.Remove(sc_index)
                    comment_index = tmpScriptLine.IndexOf("//")

                    If comment_index > -1 Then
                        ' The part before "//" is the bracketed command name that GetScriptCode
                        ' converts; the part after "//" becomes the argument.
                        tmpScriptCode = GetScriptCode(tmpScriptLine.Remove(comment_index))
                        tmpScriptLine = tmpScriptLine.Substring(comment_index + 2)

                        ' These codes take their argument as is. For example "【クリック待ち】//$$" has an
                        ' empty argument and writes "wait;".
                        If tmpScriptCode = "wait;" Or tmpScriptCode = "set_txt;" Or tmpScriptCode = "del_stand_img;" Or tmpScriptCode = "select;" Then
                            .WriteLine(tmpScriptCode + tmpScriptLine)

                        ElseIf tmpScriptCode = "set_face_img;" Then
                            ' Face images are written only while MC_OptCheck1 is False; otherwise
                            ' the line is dropped entirely.
                            If ps.MC_OptCheck1 = False Then
                                .WriteLine(tmpScriptCode + GetFileName(tmpScriptLine, False))
                            End If

                        ElseIf tmpScriptCode = "play_voice;" Then
                            If ps.VC_OptCheck = True Then
                                .WriteLine(tmpScriptCode + GetFileName(tmpScriptLine, True))
                            End If

                        ElseIf tmpScriptCode = "set_img;" Then
                            .WriteLine(tmpScriptCode + GetFileName(tmpScriptLine, False))

                        ElseIf tmpScriptCode = "set_stand_img;" Then
                            ' The text from the last comma onward is kept unchanged, and only the
                            ' part before it goes through GetFileName. For "a.png,1", GetFileName
                            ' gets "a.png" and ",1" is appended to its result.
                            comment_index = tmpScriptLine.LastIndexOf(",")
                            Comment = tmpScriptLine.Substring(comment_index)
                            tmpScriptLine = tmpScriptLine.Remove(comment_index)

                            .WriteLine(tmpScriptCode + GetFileName(tmpScriptLine, False) + Comment)

                        ElseIf tmpScriptCode = "set_def_img;" Or tmpScriptCode = "set_pw_img;" Or tmpScriptCode = "set_cw_img;" Then
                            ' The argument must look like "<メイン:main>,<フェイス:face>". Substring(5)
                            ' drops "<メイン:" and the next line drops the final ">". For
                            ' "<メイン:a.png>,<フェイス:b.png>" this leaves "a.png>,<フェイス:b.png"; the
                            ' marker is found at 5, so the main image is "a.png" and the face
                            ' image, 8 characters past it, is "b.png". Without the marker,
                            ' Remove(-1) throws.
                            tmpScriptLine = tmpScriptLine.Substring(5)
                            tmpScriptLine = tmpScriptLine.Remove(tmpScriptLine.Length - 1)
                            comment_index = tmpScriptLine.IndexOf(">,<フェイス:")
                            If ps.MC_OptCheck1 = False Then
                                .WriteLine(tmpScriptCode + "<メイン:" + GetFileName(tmpScriptLine.Remove(comment_index), False) + ">,<フェイス:" + GetFileName(tmpScriptLine.Substring(comment_index + 8), False) + ">")
                            Else
                                .WriteLine(tmpScriptCode + "<メイン:" + GetFileName(tmpScriptLine.Remove(comment_index), False) + ">,<フェイス:Nothing>")
                            End If

                        ElseIf tmpScriptCode = "set_draw_img;" Then
                            ' Draw images are written only for JankenMode 0, using the same
                            ' main/face layout as above.
                            If ps.JankenMode(i) = 0 Then
                                tmpScriptLine = tmpScriptLine.Substring(5)
                                tmpScriptLine = tmpScriptLine.Remove(tmpScriptLine.Length - 1)
                                comment_index = tmpScriptLine.IndexOf(">,<フェイス:")
                                If ps.MC_OptCheck1 = False Then
                                    .WriteLine(tmpScriptCode + "<メイン:" + GetFileName(tmpScriptLine.Remove(comment_index), False) + ">,<フェイス:" + GetFileName(tmpScriptLine.Substring(comment_index + 8), False) + ">")
                                Else
                                    .WriteLine(tmpScriptCode + "<メイン:" + GetFileName(tmpScriptLine.Remove(comment_index), False) + ">,<フェイス:Nothing>")
                                End If
                            End If

                        ElseIf tmpScriptCode = "set_pw_msg;" Or tmpScriptCode = "set_cw_msg;" Then
                            ' The argument must look like "\"text\":voice". Dropping the leading
                            ' quote and finding "\":" splits it. For "\"Hi\":v.wav" the index is
                            ' 2, giving text "Hi" and voice "v.wav". Without voice the voice part
                            ' becomes the literal "Nothing".
                            tmpScriptLine = tmpScriptLine.Remove(0, 1)
                            comment_index = tmpScriptLine.IndexOf("""" + ":")
                            If ps.VC_OptCheck = True Then
                                .WriteLine(tmpScriptCode + """" + tmpScriptLine.Remove(comment_index) + """" + ":" + GetFileName(tmpScriptLine.Substring(comment_index + 2), True))
                            Else
                                .WriteLine(tmpScriptCode + """" + tmpScriptLine.Remove(comment_index) + """" + ":" + "Nothing")
                            End If

                        ElseIf tmpScriptCode = "set_draw_msg;" Then
                            ' Draw messages are kept for JankenMode 0 or 1 and dropped for any
                            ' other value.
                            If ps.JankenMode(i) = 0 Or ps.JankenMode(i) = 1 Then
                                tmpScriptLine = tmpScriptLine.Remove(0, 1)
                                comment_index = tmpScriptLine.IndexOf("""" + ":")
                                If ps.VC_OptCheck = True Then
                                    .WriteLine(tmpScriptCode + """" + tmpScriptLine.Remove(comment_index) + """" + ":" + GetFileName(tmpScriptLine.Substring(comment_index + 2), True))
                                Else
                                    .WriteLine(tmpScriptCode + """" + tmpScriptLine.Remove(comment_index) + """" + ":" + "Nothing")
                                End If
                            End If

                        Else
                            ' Any other code, including play_bgm, has its whole argument passed
                            ' through GetFileName with True.
                            .WriteLine(tmpScriptCode + GetFileName(tmpScriptLine, True))
                        End If

                    Else
                        ' An entry without "//" is copied as is when it starts with "<label ". Any
                        ' other such entry is preceded by an "exit;" line.
                        comment_index = tmpScriptLine.IndexOf("<label ")
                        If comment_index = 0 Then
                            .WriteLine(tmpScriptLine)
                        Else
                            .WriteLine("exit;")
                            .WriteLine(tmpScriptLine)
                        End If

                    End If

                    ' Skips past the consumed entry and its two-character "$$" separator.
                    ScriptLine = ScriptLine.Substring(sc_index + 2)

                ElseIf sc_index = -1 Then
                    ' Setting the flag ends the loop after this closing tag, so each block gets
                    ' exactly one closing tag.
                    NextLineFlag = True
                    .WriteLine("</event " + EventName + ">")
                End If
            End While

            ' A blank line separates consecutive event blocks.
            .WriteLine("")

        End With
    End Sub

    ''' <summary>
    ''' Maps each bracketed command name used in stored scripts to its runtime code. Unknown names
    ''' return Nothing, which sends the entry to the final Else in WriteScriptLine.
    ''' </summary>
    Private Function GetScriptCode(ByVal EventCode As String) As String
        Select Case EventCode
            Case "【グラフィック表示】"
                Return "set_img;"

            Case "【COMフェイス表示】"
                Return "set_face_img;"

            Case "【テキスト表示】"
                Return "set_txt;"

            Case "【BGM再生】"
                Return "play_bgm;"

            Case "【音声再生】"
                Return "play_voice;"

            Case "【クリック待ち】"
                Return "wait;"

            Case "【立ち絵表示】"
                Return "set_stand_img;"

            Case "【立ち絵削除】"
                Return "del_stand_img;"

            Case "【選択肢表示】"
                Return "select;"

            Case "【標準グラフィック】"
                Return "set_def_img;"

            Case "【プレイヤー勝ちグラフィック】"
                Return "set_pw_img;"

            Case "【プレイヤー負けグラフィック】"
                Return "set_cw_img;"

            Case "【引き分けグラフィック】"
                Return "set_draw_img;"

            Case "【プレイヤー勝ちメッセージ】"
                Return "set_pw_msg;"

            Case "【プレイヤー負けメッセージ】"
                Return "set_cw_msg;"

            Case "【引き分けメッセージ】"
                Return "set_draw_msg;"
        End Select
    End Function

    Private Sub デバッグ開始SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles デバッグ開始SToolStripMenuItem.Click
        Debug()
    End Sub

    ''' <summary>
    ''' Builds the debug folder, runs the copied executable and waits for it to close, then removes
    ''' the temporary tree and the local application data debug folder. Nothing runs when
    ''' DebugErrorCheck returns True.
    ''' </summary>
    Private Sub Debug()
        If DebugErrorCheck() = False Then
            Dim Debug_ps As New Diagnostics.Process
            Debug_ps.StartInfo.FileName = Path.GetTempPath() + "\Mjlite_dt_Temp\Debug\Mjlite.exe"
            Debug_ps.Start()
            ' WaitForExit blocks the form's thread until the game process ends, so cleanup never
            ' touches files the game still has open.
            Debug_ps.WaitForExit()
            MessageBox.Show("デバッグ終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Try
                ' Exceptions during either delete are caught and dropped, and the finished message
                ' has already been shown before this point.
                My.Computer.FileSystem.DeleteDirectory(Path.GetTempPath() + "\Mjlite_dt_Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)

                Dim Mjlite_Debug_Path As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\Mjlite\Debug"
                If My.Computer.FileSystem.DirectoryExists(Mjlite_Debug_Path) Then
                    My.Computer.FileSystem.DeleteDirectory(Mjlite_Debug_Path, FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Returns True when the debug run should not start. If EventErrorCheck reports nothing, or the
    ''' user answers Yes to its warning text, the result comes from MakeDebugFolder.
    ''' </summary>
    Private Function DebugErrorCheck() As Boolean
        Dim error_text As String = EventErrorCheck()

        If error_text = "" Then
            Return MakeDebugFolder()
        Else
            If MessageBox.Show(error_text + vbCrLf + vbCrLf + "デバッグを実行しますか？", "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                Return MakeDebugFolder()
            Else
                ' Answering No cancels the run without creating any folder.
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the debug game folder from scratch and returns True when copying reported an error,
    ''' after deleting the temporary tree; otherwise returns False.
    ''' </summary>
    Private Function MakeDebugFolder() As Boolean
        ' Reset before the build steps, so the check below sees only a failure raised during this
        ' run.
        CopyErrorFlag = False
        Dim DebugFolder As String = Path.GetTempPath() + "\Mjlite_dt_Temp\Debug"

        If My.Computer.FileSystem.DirectoryExists(DebugFolder) Then
            ' A leftover folder from an earlier run is removed so no stale files survive into this
            ' one.
            My.Computer.FileSystem.DeleteDirectory(DebugFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If

        My.Computer.FileSystem.CreateDirectory(DebugFolder)
        ' True overwrites any existing copy of the runtime executable.
        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\Mjlite\Mjlite.exe", DebugFolder + "\Mjlite.exe", True)

        DebugFolder += "\Data"
        My.Computer.FileSystem.CreateDirectory(DebugFolder + "\Img")
        My.Computer.FileSystem.CreateDirectory(DebugFolder + "\BGM")
        My.Computer.FileSystem.CreateDirectory(DebugFolder + "\SE")

        ' The Voice folder is created only when voice is enabled, matching WriteScriptLine, which
        ' emits voice file names only in that case.
        If ps.VC_OptCheck = True Then
            My.Computer.FileSystem.CreateDirectory(DebugFolder + "\Voice")
        End If

        ' The settings and the event script both go under Data, next to the Img, BGM and SE
        ' folders created above.
        BuildGameSetting(DebugFolder)

        BuildEventScript(DebugFolder)

        BuildFileCopy(DebugFolder)

        If CopyErrorFlag = True Then
            MessageBox.Show("デバッグエラーが発生しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ' On error the whole temporary tree is removed, so the next run starts empty.
            My.Computer.FileSystem.DeleteDirectory(Path.GetTempPath() + "\Mjlite_dt_Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)

            Return True

        Else
            Return False
        End If
    End Function

    Private Sub オンラインヘルプHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オンラインヘルプHToolStripMenuItem.Click
        Process.Start("http://www.author-site.example/mjlite_help/mjlite_help.html")
    End Sub

    Private Sub WebページへWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebページへWToolStripMenuItem.Click
        Process.Start("http://www.author-site.example")
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        VerInfoForm.ShowDialog()
    End Sub

    Private Sub 新規作成NToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripButton.Click
        NewCreate()
    End Sub

    Private Sub 開くOToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripButton.Click
        ' Cleared first so that only CheckFileUpdating decides whether the unsaved-changes
        ' question is asked.
        UnsavedChangesFlag = False
        CheckFileUpdating()

        If UnsavedChangesFlag = True Then
            If MessageBox.Show("作業中のプロジェクトは保存されていません" + vbCrLf + "プロジェクトを開きますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ProjectOpen()
            End If
        Else
            ProjectOpen()
        End If
    End Sub

    Private Sub 上書き保存SToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存SToolStripButton.Click
        OverWriteSave()
    End Sub

    Private Sub ビルド開始UToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ビルド開始UToolStripButton.Click
        Build()
    End Sub

    Private Sub デバッグ開始SToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles デバッグ開始SToolStripButton.Click
        Debug()
    End Sub

    Private Sub オンラインヘルプHToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オンラインヘルプHToolStripButton.Click
        Process.Start("http://www.author-site.example/mjlite_help/mjlite_help.html")
    End Sub

End Class
