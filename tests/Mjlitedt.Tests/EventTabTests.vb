' Tests the event tab by calling MainForm's private click handlers through reflection, with the
' dialogs replaced by lambdas and answer queues. The stubs (ShowFormFunc, InputBoxFunc and the
' file dialog answers) must be set before the click that reads them. Script builds the expected
' stored text, and Written runs a private build writer into memory so its output can be compared.
' Each test calls NewProject in Finally, so a failed assertion still leaves a fresh project for
' the next test.
Imports System.Reflection

''' <summary>
''' The event tab: an event written with labels and commands, its route and its preview,
''' through the tab's handlers; then the rules they rest on (label blocks, moving and deleting
''' entries, the argument forms the build reads).
''' </summary>
Public Class EventTabTests

    ''' <summary>Answers the next LabelNameEditForm with the name, as a user typing it and OK.</summary>
    Private Sub AddLabel(ByVal f As MainForm, ByVal name As String)
        ' The lambda stands in for showing the dialog modally: it runs the dialog's Load, types
        ' the name, runs OkBtn_Click and reports OK, as the add handler expects after a confirmed
        ' name.
        f.ShowFormFunc = Function(frm)
                             CallPrivate(frm, "LabelEditForm_Load", frm, EventArgs.Empty)
                             CType(frm, LabelNameEditForm).LabelNameTxt.Text = name
                             CallPrivate(frm, "OkBtn_Click", frm, EventArgs.Empty)
                             Return DialogResult.OK
                         End Function
        Click(f, "LabelAddBtn_Click", f.LabelAddBtn(0))
    End Sub

    ''' <summary>Picks the command in the combo and clicks 追加, answering the input boxes in order.</summary>
    Private Sub AddCommand(ByVal f As MainForm, ByVal command As String, ParamArray texts() As String)
        ' The handler reads the command from the combo text, and it pulls each prompt's answer
        ' from InputBoxFunc in the order the prompts come.
        f.ScriptAddCmb(0).Text = command
        Answer(f, texts)
        Click(f, "ScriptAddBtn_Click", f.ScriptAddBtn(0))
    End Sub

    Private Sub Answer(ByVal f As MainForm, ByVal texts() As String)
        ' Each prompt dequeues the next answer, whatever its prompt or default. If a handler asks
        ' more often than there are answers, Dequeue throws InvalidOperationException, so a short
        ' queue also shows that no further prompt was made.
        Dim q As New Queue(Of String)(texts)
        f.InputBoxFunc = Function(p, d) q.Dequeue()
    End Sub

    Private Function Script(ByVal ParamArray entries() As String) As String
        ' Each entry gets "$$" after it, the last one included: Script("a", "b") gives "a$$b$$",
        ' and no entries give "".
        Return String.Concat(entries.Select(Function(s) s & "$$"))
    End Function

    ''' <summary>Runs a private writer of the build (BuildGameSetting, WriteScriptLine) into a string.</summary>
    Private Function Written(ByVal f As MainForm, ByVal name As String, ByVal types() As Type, ByVal args() As Object) As String
        Using ms As New MemoryStream(), sw As New StreamWriter(ms)
            ' The writer is found by its exact signature, the given types followed by a
            ' StreamWriter passed by reference, so the writer can be appended to args.
            Dim m As MethodInfo = GetType(MainForm).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, types.Concat({GetType(StreamWriter).MakeByRefType()}).ToArray(), Nothing)
            m.Invoke(f, args.Concat({sw}).ToArray())
            ' StreamWriter buffers its output, so it is flushed before ms is read. Its default
            ' encoding is UTF-8 without a byte order mark, which is why the bytes decode cleanly
            ' as UTF-8.
            sw.Flush()
            Return System.Text.Encoding.UTF8.GetString(ms.ToArray())
        End Using
    End Function

    <Fact>
    Public Sub EventWithLabelsChoiceRouteAndPreview()
        Dim f As MainForm = StartMainForm()
        Try
            Dim pic As String = MakePicture(NewTempDir(), "bg.png", Color.Blue)
            ' Event index 1 is the one whose script lands in EventScript1, as the assertion at 67
            ' shows.
            f.EventList(0).SelectedIndex = 1
            AddLabel(f, "start")
            AddLabel(f, "yes")
            Assert.Equal({"start", "yes"}, f.LabelList(0).Items.Cast(Of String)())
            f.LabelList(0).SelectedIndex = 0
            AddCommand(f, "テキスト表示", "こんにちは")
            ' Graphics display asks for a file, and the full path is stored unchanged as its
            ' argument.
            AnswerFileDialogs(f, pic)
            AddCommand(f, "グラフィック表示")
            ' Choices are asked as pairs of text and target label. The empty third answer ends the
            ' list, so exactly one choice, "はい" to yes, is stored.
            AddCommand(f, "選択肢表示", "はい", "yes", "")
            f.LabelList(0).SelectedIndex = 1
            AddCommand(f, "テキスト表示", "ありがとう")
            AddCommand(f, "クリック待ち")
            ' Each label's entries sit between its opening and closing tags, and each entry is
            ' "【command】//argument". Click wait stores an empty argument.
            Dim expected As String = Script("<label start>", "【テキスト表示】//こんにちは", "【グラフィック表示】//" & pic, "【選択肢表示】//<""はい"":yes>", "</label start>",
                                            "<label yes>", "【テキスト表示】//ありがとう", "【クリック待ち】//", "</label yes>")
            Assert.Equal(expected, f.ps.EventScript1(0))
            ' The list shows each entry indented with two full-width spaces, and the last added
            ' entry stays selected.
            Assert.Equal("　　【クリック待ち】//", f.ScriptList(0).SelectedItem)

            ' The preview starts at the selected label of the selected event (not run here: its end
            ' shows message boxes).
            Dim prevLabel As String = Nothing
            ' Returning Cancel means the preview never runs. Only the label it was given is read.
            f.ShowFormFunc = Function(frm)
                                 prevLabel = CStr(GetPrivate(frm, "ExeLabelName"))
                                 Return DialogResult.Cancel
                             End Function
            f.LabelList(0).SelectedIndex = 0
            Click(f, "EventPrevBtn_Click", f.EventPrevBtn(0))
            Assert.Equal("start", prevLabel)

            ' イベント2 goes to its label "good" when イベント1's label "yes" was passed.
            f.EventList(0).SelectedIndex = 2
            ' A new event has no labels, and with none the route button is disabled.
            Assert.Equal(0, f.LabelList(0).Items.Count)
            Assert.False(f.RouteSetBtn(0).Enabled)
            AddLabel(f, "normal")
            AddLabel(f, "good")
            Assert.Equal("<>", f.ps.RouteSetting(0)(2))
            ' The stub drives the requirement form as a user would: Load fills its lists, an event
            ' and one of its labels are picked, a double-click takes them as the requirement, a
            ' destination is typed, then OK.
            f.ShowFormFunc = Function(frm)
                                 Dim r As RequirementEditForm = CType(frm, RequirementEditForm)
                                 CallPrivate(r, "RequirementEditForm_Load", r, EventArgs.Empty)
                                 r.ReqEventList.SelectedIndex = r.ReqEventList.Items.IndexOf("イベント1")
                                 r.ReqLabelList.SelectedIndex = r.ReqLabelList.Items.IndexOf("yes")
                                 CallPrivate(r, "ReqLabelList_DoubleClick", r, EventArgs.Empty)
                                 r.DestLabelNameTxt.Text = "good"
                                 CallPrivate(r, "OkBtn_Click", r, EventArgs.Empty)
                                 Return DialogResult.OK
                             End Function
            Click(f, "RouteSetBtn_Click", f.RouteSetBtn(0))
            ' A route is stored as <event\label :destination>, followed here by an empty "<>"
            ' slot.
            Assert.Equal("<イベント1\yes :good>,<>", f.ps.RouteSetting(0)(2))

            ' Opened again, the form gets the route back; Cancel keeps it.
            Dim shown As String = Nothing
            ' The form is read without running its Load, so the requirement and destination must
            ' come from what RouteSetBtn_Click passed in.
            f.ShowFormFunc = Function(frm)
                                 Dim r As RequirementEditForm = CType(frm, RequirementEditForm)
                                 shown = r.Requirement & "|" & r.DestLabelName
                                 Return DialogResult.Cancel
                             End Function
            Click(f, "RouteSetBtn_Click", f.RouteSetBtn(0))
            Assert.Equal("イベント1\yes|good", shown)
            Assert.Equal("<イベント1\yes :good>,<>", f.ps.RouteSetting(0)(2))

            ' The project file keeps the event and the route; the build writes the route.
            Dim prj As String = Path.Combine(NewTempDir(), "game.prj")
            XmlSerialize.P_Serialize(prj, f.ps)
            Dim back As ProjectSetting = Nothing
            XmlSerialize.P_DeSerialize(prj, back)
            Assert.Equal(expected, back.EventScript1(0))
            Assert.Equal("<イベント1\yes :good>,<>", back.RouteSetting(0)(2))
            ' Event1 and Event2 are assigned here so that the build has these events to write. The
            ' setting names them event1 and event2, and it writes the route's requirement with
            ' "event1" in place of "イベント1".
            f.ps.Event1(0) = 1
            f.ps.Event2(0) = 2
            Dim setting As String = Written(f, "BuildGameSetting", {GetType(Short)}, {CShort(0)})
            ' Contains is used because the written setting holds more lines than the route.
            Assert.Contains("route_setting;event1//<>$$event2//<event1\yes :good>,<>$$ending//<>$$gameover//<>$$" & Environment.NewLine, setting)
        Finally
            NewProject()
        End Try
    End Sub

    <Fact>
    Public Sub LabelBlocksAndEntriesMoveAndDelete()
        Dim f As MainForm = StartMainForm()
        Try
            ' An opened project shows the first event's labels and script.
            f.EventList(0).SelectedIndex = 3
            f.ps.OpeningScript(0) = Script("<label a>", "【テキスト表示】//1", "【テキスト表示】//2", "</label a>", "<label b>", "【クリック待ち】//", "</label b>")
            ' InterfaceSetting resets the selection to the first event, whose script is
            ' OpeningScript.
            CallPrivate(f, "InterfaceSetting")
            Assert.Equal(0, f.EventList(0).SelectedIndex)
            Assert.Equal({"a", "b"}, f.LabelList(0).Items.Cast(Of String)())
            ' Seven rows: one for each entry, including both tag lines of each label.
            Assert.Equal(7, f.ScriptList(0).Items.Count)
            Assert.Equal("a", f.LabelList(0).SelectedItem)

            ' Entries move within their label only; the label follows the selected entry.
            f.ScriptList(0).SelectedIndex = 1
            ' Up on the first entry of label a cannot pass its opening tag. The first Down swaps
            ' the two texts, and the second is stopped by the closing tag.
            Click(f, "ScriptUpBtn_Click", f.ScriptUpBtn(0))
            Click(f, "ScriptDownBtn_Click", f.ScriptDownBtn(0))
            Click(f, "ScriptDownBtn_Click", f.ScriptDownBtn(0))
            Assert.Equal(Script("<label a>", "【テキスト表示】//2", "【テキスト表示】//1", "</label a>", "<label b>", "【クリック待ち】//", "</label b>"), f.ps.OpeningScript(0))
            Assert.Equal(2, f.ScriptList(0).SelectedIndex)
            f.ScriptList(0).SelectedIndex = 5
            Assert.Equal("b", f.LabelList(0).SelectedItem)
            ' Row 4 is label b's opening tag, so the entry at 5 stays where it is.
            Click(f, "ScriptUpBtn_Click", f.ScriptUpBtn(0))
            Assert.Equal(5, f.ScriptList(0).SelectedIndex)

            ' Editing asks again with the old text; label lines are neither edited nor deleted.
            f.ScriptList(0).SelectedIndex = 1
            ' Only one answer is queued, so the edit at row 0 (a tag line) cannot have prompted,
            ' or Dequeue would have thrown.
            Answer(f, {"two"})
            Click(f, "ScriptEditBtn_Click", f.ScriptEditBtn(0))
            f.ScriptList(0).SelectedIndex = 0
            Click(f, "ScriptEditBtn_Click", f.ScriptEditBtn(0))
            Click(f, "ScriptDelBtn_Click", f.ScriptDelBtn(0))
            Assert.Equal(Script("<label a>", "【テキスト表示】//two", "【テキスト表示】//1", "</label a>", "<label b>", "【クリック待ち】//", "</label b>"), f.ps.OpeningScript(0))
            f.ScriptList(0).SelectedIndex = 2
            Click(f, "ScriptDelBtn_Click", f.ScriptDelBtn(0))
            Assert.Equal(Script("<label a>", "【テキスト表示】//two", "</label a>", "<label b>", "【クリック待ち】//", "</label b>"), f.ps.OpeningScript(0))

            ' 一括削除 empties the selected label; a deleted label goes with its entries.
            f.LabelList(0).SelectedIndex = 1
            ' The entries go, but label b's tags stay.
            Click(f, "ScriptAllDelBtn_Click", f.ScriptAllDelBtn(0))
            Assert.Equal(Script("<label a>", "【テキスト表示】//two", "</label a>", "<label b>", "</label b>"), f.ps.OpeningScript(0))
            f.LabelList(0).SelectedIndex = 0
            Click(f, "LabelDelBtn_Click", f.LabelDelBtn(0))
            Assert.Equal(Script("<label b>", "</label b>"), f.ps.OpeningScript(0))
            Assert.Equal({"b"}, f.LabelList(0).Items.Cast(Of String)())
            Click(f, "LabelDelBtn_Click", f.LabelDelBtn(0))
            ' Removing the last label leaves an empty script, and the preview button goes off.
            Assert.Equal("", f.ps.OpeningScript(0))
            Assert.False(f.EventPrevBtn(0).Enabled)
        Finally
            NewProject()
        End Try
    End Sub

    <Fact>
    Public Sub ArgumentFormsAreTheOnesTheBuildReads()
        Dim f As MainForm = StartMainForm()
        Try
            Dim dir As String = NewTempDir()
            Dim stand As String = MakePicture(dir, "stand.png", Color.Red)
            Dim face As String = MakePicture(dir, "face.png", Color.Green)
            ' No event is selected, so the label goes to the first event, the opening.
            AddLabel(f, "s")
            ' A separator of the combo and a position other than 0 to 2 add nothing.
            AddCommand(f, "----イベント処理----")
            AnswerFileDialogs(f, stand)
            AddCommand(f, "立ち絵表示", "5")
            AnswerFileDialogs(f, stand)
            AddCommand(f, "立ち絵表示", "2")
            AddCommand(f, "立ち絵削除", "2")
            ' The default graphic asks for two files, main then face.
            AnswerFileDialogs(f, stand, face)
            AddCommand(f, "標準グラフィック")
            AddCommand(f, "プレイヤー勝ちメッセージ", "勝った")
            AddCommand(f, "選択肢表示", "右", "s", "左", "s", "")
            Dim expected As String = Script("<label s>", "【立ち絵表示】//" & stand & ",2", "【立ち絵削除】//2", "【標準グラフィック】//<メイン:" & stand & ">,<フェイス:" & face & ">",
                                            "【プレイヤー勝ちメッセージ】//""勝った"":Nothing", "【選択肢表示】//<""右"":s>,<""左"":s>", "</label s>")
            Assert.Equal(expected, f.ps.OpeningScript(0))

            ' Editing offers the old message and choices: kept as they are, nothing changes.
            f.InputBoxFunc = Function(p, d) d
            ' Rows 4 and 5 are the win message and the choice entries. Row 0 is the label tag, and
            ' rows 1 to 3 are the stand and default image entries.
            For Each line As Integer In {4, 5}
                f.ScriptList(0).SelectedIndex = line
                Click(f, "ScriptEditBtn_Click", f.ScriptEditBtn(0))
            Next
            Assert.Equal(expected, f.ps.OpeningScript(0))

            ' The writer is given character 0, the event's build name and the script.
            Dim lines As String = Written(f, "WriteScriptLine", {GetType(Short), GetType(String), GetType(String)}, {CShort(0), "#e_opening", expected})
            ' The build turns each command into its keyword and each file path into its name
            ' without folder or extension. Here an exit; line comes before the label's closing
            ' tag. The empty eleventh element is what follows the newline that ends the event's
            ' closing line.
            Assert.Equal({"<event #e_opening>", "<label s>", "set_stand_img;stand,2", "del_stand_img;2", "set_def_img;<メイン:stand>,<フェイス:face>",
                          "set_pw_msg;""勝った"":Nothing", "select;<""右"":s>,<""左"":s>", "exit;", "</label s>", "</event #e_opening>", ""},
                         lines.Split({Environment.NewLine}, StringSplitOptions.None).Take(11).ToArray())
        Finally
            NewProject()
        End Try
    End Sub

End Class
