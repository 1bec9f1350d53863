' Edits each character's event scripts, which ps keeps as one string per event and character, with
' every entry followed by "$$". ScriptShow turns the selected event's string into the three
' parallel lists and sets the buttons that need a label. Each edit handler copies the raw entries
' with ScriptEntries, changes that copy and hands it to ScriptStore. ScriptStore rejoins the copy
' into ps and calls ScriptShow again, so ps and the lists stay in step. Labels are blocks opened
' by "<label NAME>" and closed by "</label NAME>"; commands go in just before a block's closing
' line, and the edit, delete and move handlers refuse label lines. ScriptArgument gathers a
' command's argument through file dialogs and input boxes and returns Nothing on cancel, and the
' calling handler then leaves the script as it was.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'イベント作成タブの操作に関するプロシージャ
    'ScriptSubListは見えないリストで、スクリプトの各行("$$"を除いたもの)をそのまま持つ
    'ScriptListは同じ行を表示用に(ラベル内の行を字下げして)持つ。両者の行番号は同じ
#Region "スクリプトの読み書き"
    ''' <summary>
    ''' The ps script array of an EventList position (0 to 13), indexed by character; writing into
    ''' it writes into ps.
    ''' </summary>
    Private Function EventScriptOf(ByVal EventIndex As Integer) As String()
        ' A new outer array is built on each call, but its elements are the ps arrays themselves,
        ' so assigning into element (i) of the result changes ps. Position map: 0 opening, 1 to 5
        ' EventScript1 to 5, 6 sub-ending, 7 ending, 8 to 12 EventScript6 to 10, 13 game over. An
        ' EventIndex of -1 (no event selected) or above 13 throws IndexOutOfRangeException.
        Return New String()() {ps.OpeningScript, ps.EventScript1, ps.EventScript2, ps.EventScript3, ps.EventScript4, ps.EventScript5, ps.SubEndingScript,
            ps.EndingScript, ps.EventScript6, ps.EventScript7, ps.EventScript8, ps.EventScript9, ps.EventScript10, ps.GameOverScript}(EventIndex)
    End Function

    ''' <summary>
    ''' Shows the selected event's script of character i: its entries in ScriptSubList and
    ''' ScriptList, its labels in LabelList; then selects the line SelectLine, if there is one.
    ''' </summary>
    Private Sub ScriptShow(ByVal i As Integer, ByVal SelectLine As Integer)
        ' Split keeps empty pieces, so the text after the final "$$" becomes one extra piece that
        ' the loop skips: "A$$B$$" gives {"A", "B", ""} and shows two lines, and an empty script
        ' gives {""} and shows none.
        Dim Entries() As String = EventScriptOf(EventList(i).SelectedIndex)(i).Split(New String() {"$$"}, StringSplitOptions.None)
        ' All three lists are emptied and refilled together, so index k means the same entry in
        ' ScriptSubList and ScriptList. Every handler below relies on this when it uses a
        ' ScriptList index into the raw entries.
        ScriptSubList(i).Items.Clear()
        ScriptList(i).Items.Clear()
        LabelList(i).Items.Clear()
        '最後の"$$"の後ろは行ではない
        For k As Integer = 0 To Entries.Length - 2
            ScriptSubList(i).Items.Add(Entries(k))
            If Entries(k).IndexOf("<label ") = 0 Then
                ' Drops the 7 characters of "<label " and the closing ">": "<label A1>" (length
                ' 10) gives Substring(7, 2) = "A1". The label handlers rebuild this name into
                ' "<label NAME>" to find the block again.
                LabelList(i).Items.Add(Entries(k).Substring(7, Entries(k).Length - 8))
                ScriptList(i).Items.Add(Entries(k))
            ElseIf Entries(k).IndexOf("</label ") = 0 Then
                ScriptList(i).Items.Add(Entries(k))
            Else
                ScriptList(i).Items.Add("　　" & Entries(k))
            End If
        Next
        'ルート設定の分岐先とプレビューの開始位置はラベルなので、ラベルが無ければ使えない
        RouteSetBtn(i).Enabled = LabelList(i).Items.Count > 0
        EventPrevBtn(i).Enabled = LabelList(i).Items.Count > 0
        ' An index of -1, or one past the end as can follow removing the last entry, leaves
        ' ScriptList without a selection instead of throwing.
        If SelectLine > -1 And SelectLine < ScriptList(i).Items.Count Then ScriptList(i).SelectedIndex = SelectLine
    End Sub

    'スクリプトの行(ScriptSubListの内容)
    Private Function ScriptEntries(ByVal i As Integer) As List(Of String)
        ' Returns a fresh list, so handlers can insert and remove freely; nothing on screen or in
        ' ps changes until the list goes through ScriptStore.
        Return ScriptSubList(i).Items.Cast(Of String)().ToList()
    End Function

    ''' <summary>
    ''' Stores the entries, each ending in "$$", as the selected event's script of character i in
    ''' ps, and shows them with the line SelectLine selected.
    ''' </summary>
    Private Sub ScriptStore(ByVal i As Integer, ByVal Entries As List(Of String), ByVal SelectLine As Integer)
        ' Every entry, the last one included, gets "$$": {"<label A>", "</label A>"} becomes
        ' "<label A>$$</label A>$$", and an empty list becomes "", which ScriptShow shows as no
        ' lines.
        EventScriptOf(EventList(i).SelectedIndex)(i) = String.Concat(Entries.Select(Function(s) s & "$$"))
        ScriptShow(i, SelectLine)
    End Sub

    'ラベルの開始行・終了行かどうか
    Private Function IsLabelLine(ByVal Entry As String) As Boolean
        ' A prefix test: only text starting with "<label " or "</label ", space included, counts.
        ' An entry that merely contains a label tag further in is treated as a command.
        Return Entry.IndexOf("<label ") = 0 Or Entry.IndexOf("</label ") = 0
    End Function

    '行Lineを含むラベルの開始行(無ければ-1)
    Private Function LabelLineOf(ByVal i As Integer, ByVal Line As Integer) As Integer
        ' Scans from Line itself upward, so an opening line returns its own index; a Line of -1,
        ' meaning no selection, skips the loop and gives -1.
        For k As Integer = Line To 0 Step -1
            If CStr(ScriptSubList(i).Items(k)).IndexOf("<label ") = 0 Then Return k
        Next
        Return -1
    End Function
#End Region

#Region "イベント・ラベル"
    Private Sub EventList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(EventList, sender)
        ' SelectedIndex is -1 when the list loses its selection; the script lists are then left as
        ' they are.
        If EventList(i).SelectedIndex < 0 Then Exit Sub
        ' A newly chosen event opens with its first line selected, when it has one.
        ScriptShow(i, 0)
    End Sub

    'ラベルを選ぶと、スクリプトの選択行がそのラベル内に無ければラベルの開始行を選ぶ
    Private Sub LabelList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(LabelList, sender)
        If LabelList(i).SelectedIndex < 0 Then Exit Sub
        ' The opening line's index is found by rebuilding its exact text from the selected label
        ' name.
        Dim Start As Integer = ScriptSubList(i).Items.IndexOf("<label " & CStr(LabelList(i).SelectedItem) & ">")
        ' The selection moves only if the current script line sits under a different label, or if
        ' nothing is selected (which gives -1). Picking a label therefore does not pull the cursor
        ' off a line the user chose inside it.
        If LabelLineOf(i, ScriptList(i).SelectedIndex) <> Start Then ScriptList(i).SelectedIndex = Start
    End Sub

    'スクリプトの行を選ぶと、その行を含むラベルを選ぶ
    Private Sub ScriptList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(ScriptList, sender)
        Dim Start As Integer = LabelLineOf(i, ScriptList(i).SelectedIndex)
        ' -1 means no selection or a line above every label; the label list then keeps its current
        ' selection.
        If Start < 0 Then Exit Sub
        Dim Entry As String = CStr(ScriptSubList(i).Items(Start))
        ' The name is cut from the opening line as in ScriptShow. If it is not in LabelList,
        ' IndexOf gives -1 and the label selection is cleared.
        LabelList(i).SelectedIndex = LabelList(i).Items.IndexOf(Entry.Substring(7, Entry.Length - 8))
    End Sub

    ''' <summary>
    ''' Asks for a new label name (LabelNameEditForm refuses names already in LabelList) and adds
    ''' its empty block "&lt;label NAME&gt;", "&lt;/label NAME&gt;" at the end of the script.
    ''' </summary>
    Private Sub LabelAddBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(LabelAddBtn, sender)
        ' Using disposes the form on each way out, the Exit Sub on cancel included.
        Using frm As New LabelNameEditForm(i, 0)
            ShowFormFunc(frm)
            If frm.OkBtnClickFlag = False Then Exit Sub
            Dim Entries As List(Of String) = ScriptEntries(i)
            Entries.Add("<label " & frm.LabelName & ">")
            Entries.Add("</label " & frm.LabelName & ">")
            ScriptStore(i, Entries, Entries.Count - 2)
        End Using
    End Sub

    '選択中のラベルを、その中の行ごと削除する
    Private Sub LabelDelBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(LabelDelBtn, sender)
        If LabelList(i).SelectedIndex < 0 Then Exit Sub
        Dim Entries As List(Of String) = ScriptEntries(i)
        Dim Start As Integer = Entries.IndexOf("<label " & CStr(LabelList(i).SelectedItem) & ">")
        ' Removes the opening line, the closing line and everything between: an opening line at 2
        ' and a closing line at 5 remove 5 - 2 + 1 = 4 entries.
        Entries.RemoveRange(Start, Entries.IndexOf("</label " & CStr(LabelList(i).SelectedItem) & ">") - Start + 1)
        ' Selects whatever now sits where the block was, or the last entry if the block ended the
        ' script. With nothing left, Count - 1 is -1 and no line is selected.
        ScriptStore(i, Entries, Math.Min(Start, Entries.Count - 1))
    End Sub

    ''' <summary>
    ''' Opens RequirementEditForm for the selected event, with its route if it has one, and on OK
    ''' stores the route as "&lt;requirement :label&gt;,&lt;&gt;" (the empty route is "&lt;&gt;").
    ''' </summary>
    Private Sub RouteSetBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(RouteSetBtn, sender)
        ' RouteSetting is indexed by character first, then by the EventList position.
        Dim j As Integer = EventList(i).SelectedIndex
        Using frm As New RequirementEditForm(i, ps)
            If ps.RouteSetting(i)(j) <> "<>" Then
                '"<条件 :分岐先ラベル>,<>"の中身を条件と分岐先ラベルに分ける
                Dim Route As String = ps.RouteSetting(i)(j).Substring(1, ps.RouteSetting(i)(j).Length - 5)
                frm.Requirement = Route.Remove(Route.IndexOf(" :"))
                frm.DestLabelName = Route.Substring(Route.IndexOf(" :") + 2)
            End If
            ShowFormFunc(frm)
            If frm.OkBtnClickFlag Then
                ' On cancel the stored route stays unchanged; on OK it is rebuilt in the same form
                ' that the lines above parse.
                ps.RouteSetting(i)(j) = "<" & frm.Requirement & " :" & frm.DestLabelName & ">,<>"
            End If
        End Using
    End Sub

    '選択中のラベルからイベントをプレビューする
    Private Sub EventPrevBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(EventPrevBtn, sender)
        ' A preview starts at a label, so without a selected label there is nothing to pass to
        ' EventPrevForm.
        If LabelList(i).SelectedIndex < 0 Then Exit Sub
        Using frm As New EventPrevForm(i, CStr(LabelList(i).SelectedItem), ps)
            ShowFormFunc(frm)
        End Using
    End Sub
#End Region

#Region "スクリプト"
    ''' <summary>
    ''' Inserts the command chosen in ScriptAddCmb, with the argument asked for, at the end of the
    ''' selected label.
    ''' </summary>
    Private Sub ScriptAddBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(ScriptAddBtn, sender)
        ' The 【】 brackets make the combo text match both the keys that ScriptArgument's Select
        ' Case tests and the command part of stored lines.
        Dim Command As String = "【" & ScriptAddCmb(i).Text & "】"
        '区切りの項目はコマンドではない
        If LabelList(i).SelectedIndex < 0 Or GetScriptCode(Command) Is Nothing Then Exit Sub
        ' An OldArg of "" marks adding, so the defaults come from ScriptArgument itself.
        Dim Arg As String = ScriptArgument(Command, "")
        If Arg Is Nothing Then Exit Sub
        Dim Entries As List(Of String) = ScriptEntries(i)
        ' Inserting at the closing line's index pushes that line down one place, so the command
        ' becomes the last line inside the label and Line now points at it. For example, with the
        ' closing line at 7 the command lands at 7 and the closing line moves to 8.
        Dim Line As Integer = Entries.IndexOf("</label " & CStr(LabelList(i).SelectedItem) & ">")
        ' Stored as command, "//", argument; a command with an empty argument becomes, for
        ' example, "【クリック待ち】//".
        Entries.Insert(Line, Command & "//" & Arg)
        ScriptStore(i, Entries, Line)
    End Sub

    '選択中の行の引数を聞き直す(ラベルの行は編集しない)
    Private Sub ScriptEditBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(ScriptEditBtn, sender)
        ' ScriptList and ScriptSubList share indices, so the display selection indexes the raw
        ' entries directly.
        Dim Line As Integer = ScriptList(i).SelectedIndex
        If Line < 0 Then Exit Sub
        Dim Entries As List(Of String) = ScriptEntries(i)
        If IsLabelLine(Entries(Line)) Then Exit Sub
        ' Splits at the first "//": the command is what comes before it and the argument is
        ' everything after, so an argument that itself contains "//" stays whole. A line without
        ' "//" would make Remove throw ArgumentOutOfRangeException.
        Dim Command As String = Entries(Line).Remove(Entries(Line).IndexOf("//"))
        Dim Arg As String = ScriptArgument(Command, Entries(Line).Substring(Command.Length + 2))
        If Arg Is Nothing Then Exit Sub
        ' Rebuilt in the same form ScriptAddBtn writes, so the line keeps its command and its
        ' position.
        Entries(Line) = Command & "//" & Arg
        ScriptStore(i, Entries, Line)
    End Sub

    ''' <summary>
    ''' Deletes the selected command line and refuses opening and closing lines, so every block
    ''' stays paired. After RemoveAt the same index holds the next entry, which ScriptStore selects.
    ''' </summary>
    Private Sub ScriptDelBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(ScriptDelBtn, sender)
        Dim Line As Integer = ScriptList(i).SelectedIndex
        If Line < 0 Then Exit Sub
        Dim Entries As List(Of String) = ScriptEntries(i)
        If IsLabelLine(Entries(Line)) Then Exit Sub
        Entries.RemoveAt(Line)
        ScriptStore(i, Entries, Line)
    End Sub

    '選択中のラベルの行をすべて削除する(ラベルは残す)
    Private Sub ScriptAllDelBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(ScriptAllDelBtn, sender)
        If LabelList(i).SelectedIndex < 0 Then Exit Sub
        Dim Entries As List(Of String) = ScriptEntries(i)
        Dim Start As Integer = Entries.IndexOf("<label " & CStr(LabelList(i).SelectedItem) & ">")
        ' The count closing - Start - 1 keeps both label lines: an opening line at 3 and a closing
        ' line at 7 remove 3 entries (4 to 6), and an empty block gives 0 and removes nothing.
        Entries.RemoveRange(Start + 1, Entries.IndexOf("</label " & CStr(LabelList(i).SelectedItem) & ">") - Start - 1)
        ScriptStore(i, Entries, Start)
    End Sub

    'ラベルの中で1行上へ
    Private Sub ScriptUpBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        ScriptMove(CharIndexOf(ScriptUpBtn, sender), -1)
    End Sub

    'ラベルの中で1行下へ
    Private Sub ScriptDownBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        ScriptMove(CharIndexOf(ScriptDownBtn, sender), 1)
    End Sub

    '選択中の行を隣の行と入れ替える(ラベルの行とは入れ替えないので、ラベルの外へは出ない)
    Private Sub ScriptMove(ByVal i As Integer, ByVal Delta As Integer)
        Dim Line As Integer = ScriptList(i).SelectedIndex
        If Line < 0 Then Exit Sub
        Dim Entries As List(Of String) = ScriptEntries(i)
        ' OrElse skips the neighbour test when the selected line is itself a label line. A command
        ' directly under its opening line cannot move up, and one directly above its closing line
        ' cannot move down.
        If IsLabelLine(Entries(Line)) OrElse IsLabelLine(Entries(Line + Delta)) Then Exit Sub
        Dim Entry As String = Entries(Line)
        Entries(Line) = Entries(Line + Delta)
        Entries(Line + Delta) = Entry
        ' The selection follows the moved entry to Line + Delta, so repeated clicks keep moving
        ' the same command.
        ScriptStore(i, Entries, Line + Delta)
    End Sub
#End Region

#Region "コマンドの引数"
    ''' <summary>
    ''' Asks for a command's argument, OldArg being the current one when editing ("" when adding),
    ''' in the forms WriteScriptLine, ScriptFileCopy and EventPrevForm read. Nothing on cancel.
    ''' </summary>
    Private Function ScriptArgument(ByVal Command As String, ByVal OldArg As String) As String
        ' Each Case returns the argument text that goes after "//". Nothing means cancel, and the
        ' callers then leave the script untouched.
        Select Case Command
            Case "【グラフィック表示】", "【COMフェイス表示】"
                ' The file is chosen afresh even when editing; OldArg is not offered.
                Return ScriptFileOpen(ImgFilter, aps.ImgFilterIndex, "")
            Case "【BGM再生】", "【音声再生】"
                Return ScriptFileOpen(SoundFilter, aps.SoundFilterIndex, "")
            Case "【クリック待ち】"
                ' Waiting for a click needs no argument, so the stored line is just the command
                ' and "//".
                Return ""
            Case "【立ち絵表示】"
                '画像のパス,位置
                Dim FilePath As String = ScriptFileOpen(ImgFilter, aps.ImgFilterIndex, "")
                If FilePath Is Nothing Then Return Nothing
                ' Takes what follows the last comma of the old argument as the old position:
                ' "a.png,2" gives "2". When adding, OldArg is "", so LastIndexOf gives -1 and
                ' Substring(0) gives "", which StandPosition turns into its default "0".
                Dim Pos As String = StandPosition(OldArg.Substring(OldArg.LastIndexOf(",") + 1))
                If Pos Is Nothing Then Return Nothing
                Return FilePath & "," & Pos
            Case "【立ち絵削除】"
                Return StandPosition(OldArg)
            Case "【選択肢表示】"
                Return ChoiceArgument(OldArg)
            Case "【標準グラフィック】", "【プレイヤー勝ちグラフィック】", "【プレイヤー負けグラフィック】", "【引き分けグラフィック】"
                '<メイン:パス>,<フェイス:パス>(フェイスはキャンセルで"Nothing")
                Dim MainPath As String = ScriptFileOpen(ImgFilter, aps.ImgFilterIndex, "メイン画像")
                If MainPath Is Nothing Then Return Nothing
                ' Cancelling the main image abandons the whole command, but cancelling the face
                ' image only stores the text "Nothing" in its place.
                Return "<メイン:" & MainPath & ">,<フェイス:" & If(ScriptFileOpen(ImgFilter, aps.ImgFilterIndex, "フェイス画像"), "Nothing") & ">"
            Case "【プレイヤー勝ちメッセージ】", "【プレイヤー負けメッセージ】", "【引き分けメッセージ】"
                '"メッセージ":音声のパス(音声は音声を使う時だけ聞く)
                Dim Msg As String = InputBoxFunc("メッセージ", If(OldArg = "", "", OldArg.Substring(1, OldArg.IndexOf(""":") - 1)))
                If Msg = "" Then Return Nothing
                Dim Voice As String = "Nothing"
                ' With VC_OptCheck off the voice stays "Nothing", even when editing a line that
                ' had a voice.
                If ps.VC_OptCheck Then Voice = If(ScriptFileOpen(SoundFilter, aps.SoundFilterIndex, "音声"), "Nothing")
                ' The message is wrapped in double quotes before the colon, so the quote-colon
                ' search above can find where it ends.
                Return """" & Msg & """:" & Voice
            Case Else
                'テキスト表示
                Dim Msg As String = InputBoxFunc("表示するテキスト(<br>で改行)", OldArg)
                ' An empty text counts as cancel, so editing cannot empty a text line.
                If Msg = "" Then Return Nothing
                Return Msg
        End Select
    End Function

    '引数にするファイルを選んでもらう(キャンセル時はNothing)
    Private Function ScriptFileOpen(ByVal Filter As String, ByRef FilterIndex As Integer, ByVal Title As String) As String
        ' The dialog opens in the folder of the last file chosen through it, with the last filter
        ' used.
        Dim d As New OpenFileDialog With {.Filter = Filter, .FilterIndex = FilterIndex, .InitialDirectory = aps.CurrentRefFolderPath, .Title = Title}
        If ShowDialogFunc(d) <> DialogResult.OK Then Return Nothing
        ' FilterIndex is ByRef, so the filter the user ends on is written back to the value the
        ' caller passed (ImgFilterIndex or SoundFilterIndex) for the next dialog of that kind.
        FilterIndex = d.FilterIndex
        aps.CurrentRefFolderPath = IO.Path.GetDirectoryName(d.FileName)
        Return d.FileName
    End Function

    '立ち絵の位置(0:中央 1:左 2:右)を聞く(それ以外やキャンセル時はNothing)
    Private Function StandPosition(ByVal OldPos As String) As String
        Dim Pos As String = InputBoxFunc("立ち絵の位置(0:中央 1:左 2:右)", If(OldPos = "", "0", OldPos))
        ' Only the exact strings "0", "1" and "2" pass; anything else, such as " 1" or "3", gives
        ' Nothing, and the caller treats that as cancel.
        If Pos = "0" Or Pos = "1" Or Pos = "2" Then Return Pos
        Return Nothing
    End Function

    ''' <summary>
    ''' Asks for up to three choices, each a text and the label it jumps to, ending at an empty
    ''' text; gives &lt;"text":label&gt; items joined by ",", or Nothing when there is none.
    ''' </summary>
    Private Function ChoiceArgument(ByVal OldArg As String) As String
        Dim OldItems() As String = {}
        ' Parses the old list. <"yes":A>,<"no":B> loses its first two characters and its last one,
        ' leaving yes":A>,<"no":B, which splits at >,<" into yes":A and no":B.
        If OldArg <> "" Then OldItems = OldArg.Substring(2, OldArg.Length - 3).Split(New String() {">,<"""}, StringSplitOptions.None)
        Dim Items As New List(Of String)
        For n As Integer = 0 To 2
            Dim OldText As String = "", OldLabel As String = ""
            If n < OldItems.Length Then
                ' The text is what comes before the first quote-colon pair and the label is what
                ' follows it: yes":A gives yes and A.
                OldText = OldItems(n).Remove(OldItems(n).IndexOf(""":"))
                OldLabel = OldItems(n).Substring(OldText.Length + 2)
            End If
            Dim Text As String = InputBoxFunc("選択肢" & (n + 1) & "の文字列(空欄で終了)", OldText)
            ' An empty text ends the list and keeps the choices already entered. When editing, old
            ' choices after this point are dropped.
            If Text = "" Then Exit For
            Dim Label As String = InputBoxFunc("選択肢" & (n + 1) & "で移動するラベル名", OldLabel)
            ' A choice without a label is not added, and no later choice is asked for.
            If Label = "" Then Exit For
            Items.Add("<""" & Text & """:" & Label & ">")
        Next
        ' No choice at all counts as cancel, so the line is neither added nor changed.
        If Items.Count = 0 Then Return Nothing
        Return String.Join(",", Items)
    End Function
#End Region

End Class
