' Builds a playable game folder from the loaded project ps. It checks event route and choice
' labels first, then copies the runtime, recreates Data with its Img, BGM, SE and optional Voice
' folders, and passes the Data path to BuildGameSetting, BuildEventScript and BuildFileCopy in
' turn. Every resource goes through Crypto.Encryption, which skips files that already exist and
' reports failure only through the shared CopyErrorFlag, so the flag is reset before the copies
' and read after them. EventBuildFlag and EventScriptOf map list positions 0 to 13 to the same
' events, in the order EventFileCopy visits them.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "ビルド"
    Private Sub ビルド開始UToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ビルド開始UToolStripMenuItem.Click
        Build()
    End Sub

    ''' <summary>
    ''' Builds the game into the chosen folder: Mjlite.exe and Data, as MakeDebugFolder does for
    ''' Debug. Event problems are shown first and the user may stop there.
    ''' </summary>
    Private Sub Build()
        Dim d As New FolderBrowserDialog With {.Description = "ビルド先のフォルダを選択してください"}
        ' Cancelling the folder dialog ends the build before any check runs or any file is
        ' touched.
        If ShowDialogFunc(d) <> DialogResult.OK Then Exit Sub

        Dim error_text As String = EventErrorCheck()
        If error_text <> "" Then
            ' Any answer but Yes stops the build before anything is written.
            If MessageFunc(error_text + vbCrLf + vbCrLf + "ビルドを実行しますか？", "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
        End If

        ' Crypto sets this flag on any failed file instead of throwing, so it must be cleared here
        ' for the final message to reflect only this build.
        CopyErrorFlag = False
        Dim BuildFolder As String = d.SelectedPath
        ' The True argument overwrites a runtime left by an earlier build into the same folder.
        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\Mjlite\Mjlite.exe", BuildFolder + "\Mjlite.exe", True)

        ' 前回のDataは消す(同名の暗号化済みファイルは上書きされないため)
        BuildFolder += "\Data"
        If My.Computer.FileSystem.DirectoryExists(BuildFolder) Then
            ' DeleteAllContents also removes an old Voice folder, so a build with voice now off
            ' leaves no stale voices behind.
            My.Computer.FileSystem.DeleteDirectory(BuildFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        ' These folders must exist before encryption, because a missing destination folder makes
        ' Encryption fail and set CopyErrorFlag.
        My.Computer.FileSystem.CreateDirectory(BuildFolder + "\Img")
        My.Computer.FileSystem.CreateDirectory(BuildFolder + "\BGM")
        My.Computer.FileSystem.CreateDirectory(BuildFolder + "\SE")
        ' Voice is created only with the voice option; each voice copy in CharFileCopy and
        ' ScriptFileCopy checks VC_OptCheck too.
        If ps.VC_OptCheck = True Then
            My.Computer.FileSystem.CreateDirectory(BuildFolder + "\Voice")
        End If

        BuildGameSetting(BuildFolder)
        BuildEventScript(BuildFolder)
        BuildFileCopy(BuildFolder)

        ' One failed file turns the whole result into an error, but the files already written stay
        ' in place.
        If CopyErrorFlag = True Then
            MessageFunc("ビルドエラーが発生しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            MessageFunc("ビルドが完了しました", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Encrypts every resource the settings name into the Img, BGM, SE and Voice folders of
    ''' BuildFolderPath, under the conditions that BuildGameSetting writes them.
    ''' </summary>
    Private Sub BuildFileCopy(ByVal BuildFolderPath As String)
        Dim ImgFolder As String = BuildFolderPath + "\Img"
        Dim BGMFolder As String = BuildFolderPath + "\BGM"
        Dim SEFolder As String = BuildFolderPath + "\SE"

        With ps
            'キャラごとのファイル
            For i As Short = 0 To .CharCount - 1
                ' Only indexes 0 to 2 have per-character fields, so a character above 2 gets no
                ' CharFileCopy but still gets its events copied below.
                Select Case i
                    Case 0
                        CharFileCopy(.Char1BtnImg, .Char1RolloverImg, .Char1IntroImg, .Char1DecidImg, .Char1Voice, .GO_Char1Img, i, BuildFolderPath)
                    Case 1
                        CharFileCopy(.Char2BtnImg, .Char2RolloverImg, .Char2IntroImg, .Char2DecidImg, .Char2Voice, .GO_Char2Img, i, BuildFolderPath)
                    Case 2
                        CharFileCopy(.Char3BtnImg, .Char3RolloverImg, .Char3IntroImg, .Char3DecidImg, .Char3Voice, .GO_Char3Img, i, BuildFolderPath)
                End Select
                EventFileCopy(i, BuildFolderPath)
            Next

            'タイトル画面
            For Each f As String In {.IconImg, .TittleImg, .PRImg, .StartBtnImg, .StartRolloverImg, .ExitBtnImg, .ExitRolloverImg}
                ' A field holding the text "Nothing" is skipped inside Encryption, so unset slots
                ' need no check here. A file named twice is encrypted only once because the second
                ' call finds it already present.
                Crypto.Encryption(f, ImgFolder, GetFileName(f, True), CryptoKey, True)
            Next
            If .T_OptCheck1 = True Then
                Crypto.Encryption(.ExtraBtnImg, ImgFolder, GetFileName(.ExtraBtnImg, True), CryptoKey, True)
                Crypto.Encryption(.ExtraRolloverImg, ImgFolder, GetFileName(.ExtraRolloverImg, True), CryptoKey, True)
            End If
            Crypto.Encryption(.TittleBGM, BGMFolder, GetFileName(.TittleBGM, True), CryptoKey, True)
            Crypto.Encryption(.TittleSE, SEFolder, GetFileName(.TittleSE, True), CryptoKey, True)

            'キャラ選択画面(BuildGameSettingのlevel_selectと同じ条件)
            If ActivationFlag = True And .PlayMode = 0 And .CS_OptCheck1 = False Then
                ' These are the same conditions CharFileCopy uses for the character buttons.
                Crypto.Encryption(.CS_BGImg, ImgFolder, GetFileName(.CS_BGImg, True), CryptoKey, True)
                If .CS_OptCheck3 = False Then
                    Crypto.Encryption(.CS_FrameImg, ImgFolder, GetFileName(.CS_FrameImg, True), CryptoKey, True)
                End If
                Crypto.Encryption(.CS_BGM, BGMFolder, GetFileName(.CS_BGM, True), CryptoKey, True)
                Crypto.Encryption(.CS_SE, SEFolder, GetFileName(.CS_SE, True), CryptoKey, True)
            End If

            '共通デザイン
            For Each f As String In {.RockImg, .ScissorsImg, .PaperImg, .MC_FrameImg}
                ' Shared design files are copied once, whatever the character count.
                Crypto.Encryption(f, ImgFolder, GetFileName(f, True), CryptoKey, True)
            Next
            Crypto.Encryption(.ChoiceSE, SEFolder, GetFileName(.ChoiceSE, True), CryptoKey, True)
            Crypto.Encryption(.ClickSE, SEFolder, GetFileName(.ClickSE, True), CryptoKey, True)

            'ゲームオーバー画面(キャラごとの画像はCharFileCopyでコピー)
            If .GO_OptCheck = False Then
                ' With GO_OptCheck on, CharFileCopy copies each character's own image instead, so
                ' only one of the two kinds is copied.
                Crypto.Encryption(.GO_CommonImg, ImgFolder, GetFileName(.GO_CommonImg, True), CryptoKey, True)
            End If
            Crypto.Encryption(.GO_BGM, BGMFolder, GetFileName(.GO_BGM, True), CryptoKey, True)

            'スタッフロール(SR_PrevImgはエディタのプレビュー用で、ゲームは読まない)
            Crypto.Encryption(.SR_BGM, BGMFolder, GetFileName(.SR_BGM, True), CryptoKey, True)
        End With
    End Sub

    ''' <summary>
    ''' The problems that would stop the built game's events, one a line, or "" when there are
    ''' none: a route or a choice of an event the build writes that names a label no script holds.
    ''' </summary>
    Private Function EventErrorCheck() As String
        Dim Errors As New List(Of String)

        ' Each character's EventList must hold at least 14 items, or Items(j) throws.
        For i As Integer = 0 To ps.CharCount - 1
            For j As Integer = 0 To 13
                ' The ending and the game-over (positions 7 and 13) are always checked, because
                ' EventBuildFlag returns True for them.
                If EventBuildFlag(i, j) = False Then Continue For
                Dim EventName As String = CStr(EventList(i).Items(j))
                Dim Head As String = "キャラ" & (i + 1) & "の" & EventName & "："
                ' Parsed once per event and reused by both the route and the choice checks.
                Dim Labels As List(Of String) = GetLabels(EventScriptOf(i, j))

                '経路: <分岐条件 :分岐先ラベル>をカンマでつなぎ、最後は<>
                Dim Route As String = ps.RouteSetting(i)(j)
                ' Example: "<E\L :Dest>,<>" trims to "E\L :Dest>,<"; the split leaves an empty
                ' last piece that RemoveEmptyEntries drops, so one item "E\L :Dest" remains. A
                ' route of "<>" yields no items.
                Route = Route.Substring(1, Route.Length - 2)
                For Each Item As String In Route.Split({">,<"}, StringSplitOptions.RemoveEmptyEntries)
                    Dim k As Integer = Item.IndexOf(" :")
                    ' For "E\L :Dest", k is 3 and DestLabel is "Dest".
                    Dim DestLabel As String = Item.Substring(k + 2)
                    If Not Labels.Contains(DestLabel) Then
                        Errors.Add(Head & "分岐先のラベル（" & DestLabel & "）がありません")
                    End If
                    ' 分岐条件は「イベント名\ラベル名」を And / Or でつないだもの
                    For Each Req As String In Item.Remove(k).Split({" And ", " Or "}, StringSplitOptions.None)
                        Dim ReqEvent As String = Req.Remove(Req.IndexOf("\"))
                        Dim ReqLabel As String = Req.Substring(Req.IndexOf("\") + 1)
                        ' Condition events are checked whether or not the build writes them. An
                        ' event name missing from the list gives IndexOf -1, EventScriptOf returns
                        ' "", and the empty label list reports the condition.
                        If Not GetLabels(EventScriptOf(i, EventList(i).Items.IndexOf(ReqEvent))).Contains(ReqLabel) Then
                            Errors.Add(Head & "分岐条件のラベル（" & Req & "）がありません")
                        End If
                    Next
                Next

                '選択肢: 【選択肢表示】//<"文字":ラベル>,<"文字":ラベル>
                For Each Line As String In EventScriptOf(i, j).Split({"$$"}, StringSplitOptions.None)
                    If Line.IndexOf("【選択肢表示】//") <> 0 Then Continue For
                    ' Skipping two more characters drops the opening <" of the first choice.
                    ' Example: `【選択肢表示】//<"Yes":L1>,<"No":L2>` becomes `Yes":L1>,<"No":L2>`, then
                    ' loses its final > on the next line.
                    Dim Choices As String = Line.Substring("【選択肢表示】//".Length + 2)
                    Choices = Choices.Remove(Choices.Length - 1)
                    For Each Choice As String In Choices.Split({">,<"""}, StringSplitOptions.None)
                        ' Splitting on >,<" gives `Yes":L1` and `No":L2`, whose labels after ":
                        ' are "L1" and "L2".
                        Dim ChoiceLabel As String = Choice.Substring(Choice.IndexOf(""":") + 2)
                        If Not Labels.Contains(ChoiceLabel) Then
                            Errors.Add(Head & "選択肢のラベル（" & ChoiceLabel & "）がありません")
                        End If
                    Next
                Next
            Next j
        Next i

        ' An empty list joins to "", which Build reads as no problems.
        Return String.Join(vbCrLf, Errors)
    End Function

    ''' <summary>
    ''' Whether the build writes the event at list position j of character i (the rules of
    ''' BuildEventScript).
    ''' </summary>
    Private Function EventBuildFlag(ByVal i As Integer, ByVal j As Integer) As Boolean
        With ps
            Select Case j
                Case 0 : Return .Opening(i)
                Case 1 : Return .Event1(i) <> -1
                Case 2 : Return .Event2(i) <> -1
                Case 3 : Return .Event3(i) <> -1
                Case 4 : Return .Event4(i) <> -1
                Case 5 : Return .Event5(i) <> -1
                ' The sub-ending needs both options, the same test EventFileCopy uses.
                Case 6 : Return .MoreOptCheck(i) And .SubEnding(i)
                Case 8 : Return .Event6(i) <> -1
                Case 9 : Return .Event7(i) <> -1
                Case 10 : Return .Event8(i) <> -1
                Case 11 : Return .Event9(i) <> -1
                Case 12 : Return .Event10(i) <> -1
                ' Positions 7 and 13 land here, matching the ending and game-over that
                ' EventFileCopy always copies.
                Case Else : Return True
            End Select
        End With
    End Function

    'リスト位置jのイベントのスクリプト(位置がなければ"")
    Private Function EventScriptOf(ByVal i As Integer, ByVal j As Integer) As String
        With ps
            Select Case j
                Case 0 : Return .OpeningScript(i)
                Case 1 : Return .EventScript1(i)
                Case 2 : Return .EventScript2(i)
                Case 3 : Return .EventScript3(i)
                Case 4 : Return .EventScript4(i)
                Case 5 : Return .EventScript5(i)
                Case 6 : Return .SubEndingScript(i)
                Case 7 : Return .EndingScript(i)
                Case 8 : Return .EventScript6(i)
                Case 9 : Return .EventScript7(i)
                Case 10 : Return .EventScript8(i)
                Case 11 : Return .EventScript9(i)
                Case 12 : Return .EventScript10(i)
                Case 13 : Return .GameOverScript(i)
                ' An out-of-range position yields "", and GetLabels returns no labels for it.
                Case Else : Return ""
            End Select
        End With
    End Function

    'スクリプトのラベル名(<label 名前>$$の項目)
    Private Function GetLabels(ByVal Script As String) As List(Of String)
        Dim Labels As New List(Of String)
        For Each Line As String In Script.Split({"$$"}, StringSplitOptions.None)
            ' Only entries that start exactly with "<label " count. "<label L1>" has length 10, so
            ' Substring(7, 2) gives "L1".
            If Line.IndexOf("<label ") = 0 Then Labels.Add(Line.Substring(7, Line.Length - 8))
        Next
        Return Labels
    End Function

    ''' <summary>
    ''' Encrypts each file of a "&lt;p&gt;"-joined list (a voice of several files) into the folder.
    ''' </summary>
    Private Sub Encryptions(ByVal FileLine As String, ByVal BuildFolderPath As String)
        ' "a.wav<p>b.wav<p>" gives two files, and an empty line gives none; all go to the same
        ' folder.
        For Each f As String In FileLine.Split({"<p>"}, StringSplitOptions.RemoveEmptyEntries)
            Crypto.Encryption(f, BuildFolderPath, GetFileName(f, True), CryptoKey, True)
        Next
    End Sub
#End Region

End Class
