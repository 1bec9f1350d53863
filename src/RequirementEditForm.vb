''' <summary>
''' Edits one branch condition for a character: a list of "event\label" terms joined by And or Or,
''' plus a destination label. The constructor takes the character index and the ProjectSetting. Load
''' copies the events and labels for that character from MainForm and splits the incoming
''' Requirement into terms. Picking an event scans that event's script for label tokens, and
''' double-clicking a label adds a term. OK runs ReqSettingExistsCheck, then rebuilds Requirement,
''' stores DestLabelName and sets OkBtnClickFlag. Requirement and DestLabelName must be set before
''' the form loads, and callers should read them back only when OkBtnClickFlag is True.
''' </summary>
Public Class RequirementEditForm

    ''' <summary>
    ''' Holds the incoming condition and, after OK, the rebuilt one. Load shortens it while
    ''' splitting, so it holds the caller's text only until the form loads.
    ''' </summary>
    Private _Requirement As String
    Private _DestLabelName As String
    ''' <summary>
    ''' Reset to False on every load and set True only in the OK path after validation passes.
    ''' </summary>
    Private _OkBtnClickFlag As Boolean
    ''' <summary>
    ''' Index into MainForm.EventList, MainForm.LabelList and the per-character script arrays of ps.
    ''' </summary>
    Private CharIndex As Short
    Private ps As ProjectSetting
    ''' <summary>
    ''' Index of the event whose labels are currently shown in ReqLabelList. A value of -1 forces
    ''' the first selection to load labels.
    ''' </summary>
    Private ReqEventIndex As Integer

    Public Property Requirement() As String
        Get
            Return _Requirement
        End Get
        Set(ByVal value As String)
            _Requirement = value
        End Set
    End Property

    Public Property DestLabelName() As String
        Get
            Return _DestLabelName
        End Get
        Set(ByVal value As String)
            _DestLabelName = value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    Public Sub New(ByVal _CharIndex As Short, ByVal _ps As ProjectSetting)

        InitializeComponent()
        CharIndex = _CharIndex
        ps = _ps

    End Sub

    Private Sub RequirementEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        _OkBtnClickFlag = False

        'イベントリストの内容を分岐条件設定のイベントリストにコピー
        'ただしエンディング・サブエンディング・ゲームオーバーと選択中のイベントはコピーしない
        Dim i As Integer
        With MainForm
            For i = 0 To .EventList(CharIndex).Items.Count - 1
                ' Skips the three fixed ending and game-over entries and every entry whose text
                ' equals the event selected in the main list. The match is by text, so any
                ' duplicate of that name is also skipped. This relies on the main list having a
                ' selection.
                If CStr(.EventList(CharIndex).Items(i)) <> "エンディング" And CStr(.EventList(CharIndex).Items(i)) <> "サブエンディング" And CStr(.EventList(CharIndex).Items(i)) <> "ゲームオーバー" And CStr(.EventList(CharIndex).Items(i)) <> CStr(.EventList(CharIndex).Items(.EventList(CharIndex).SelectedIndex)) Then
                    ReqEventList.Items.Add(.EventList(CharIndex).Items(i))
                End If
            Next
        End With
        ' Resetting to -1 before setting SelectedIndex to 0 makes the SelectedIndexChanged handler
        ' pass its guard and fill ReqLabelList for the first event.
        ReqEventIndex = -1
        ReqEventList.SelectedIndex = 0

        'ラベルリストの内容をラベル一覧リストにコピー
        Dim j As Integer
        For j = 0 To MainForm.LabelList(CharIndex).Items.Count - 1
            DestLabelList.Items.Add(MainForm.LabelList(CharIndex).Items(j))
        Next

        If DestLabelList.Items.Count > 0 Then
            DestLabelList.SelectedIndex = 0
        End If

        '分岐条件パラメータが存在する場合は、当該メニューイベントの当該ラベルへの分岐条件設定として内容を反映する
        If _Requirement <> "" Then

            Dim ExitFlag As Boolean = False
            Dim i_ As Integer

            'And / Or処理
            i_ = _Requirement.IndexOf(" And ")
            If i_ > -1 Then
                LogicalOpt_AND.Checked = True
                RequirementCmb.Items.Add(_Requirement.Remove(i_))
                _Requirement = _Requirement.Substring(i_ + 5)
                Do Until ExitFlag = True
                    i_ = _Requirement.IndexOf(" And ")
                    If i_ > -1 Then
                        RequirementCmb.Items.Add(_Requirement.Remove(i_))
                        _Requirement = _Requirement.Substring(i_ + 5)
                    Else
                        RequirementCmb.Items.Add(_Requirement)
                        ExitFlag = True
                    End If
                Loop
            Else
                ' The Or separator is four characters long, hence the offset of 4.
                i_ = _Requirement.IndexOf(" Or ")
                If i_ > -1 Then
                    LogicalOpt_OR.Checked = True
                    RequirementCmb.Items.Add(_Requirement.Remove(i_))
                    _Requirement = _Requirement.Substring(i_ + 4)
                    Do Until ExitFlag = True
                        i_ = _Requirement.IndexOf(" Or ")
                        If i_ > -1 Then
                            RequirementCmb.Items.Add(_Requirement.Remove(i_))
                            _Requirement = _Requirement.Substring(i_ + 4)
                        Else
                            RequirementCmb.Items.Add(_Requirement)
                            ExitFlag = True
                        End If
                    Loop
                Else
                    ' A single term with no operator defaults the radio choice to And.
                    LogicalOpt_AND.Checked = True
                    RequirementCmb.Items.Add(_Requirement)
                End If
            End If

            RequirementCmb.SelectedIndex = 0
            DestLabelNameTxt.Text = _DestLabelName

            ' Validates immediately so that the user is warned on opening about labels that no
            ' longer exist. The return value is not used here.
            ReqSettingExistsCheck()

            ReqDelBtn.Enabled = True
            OkBtn.Enabled = True

        Else
            ReqDelBtn.Enabled = False
            OkBtn.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Returns True when a problem is found: a term whose label is missing from its event's script,
    ''' or a destination text not in DestLabelList. Each kind of problem shows its own warning. OK
    ''' proceeds only on False.
    ''' </summary>
    Private Function ReqSettingExistsCheck() As Boolean
        Dim ReturnVal As Boolean = False
        Dim MessageStr As String = ""
        Dim Exists As Boolean = False
        Dim ReqIndex As Integer
        Dim index As Integer
        Dim ReqEventName As String
        Dim ReqLabelName As String
        Dim ReqScript As String
        Dim i, j As Integer
        Dim ExitFlag As Boolean
        Dim LabelFound As Boolean
        Dim tmp As String

        'Requirementに設定されたイベントまたはラベル名が削除されている場合、そのイベント＆ラベルを抽出する
        For index = 0 To RequirementCmb.Items.Count - 1
            ' Terms are expected as "event\label", the form built by ReqLabelList_DoubleClick. The
            ' split is at the first backslash.
            ReqIndex = CType(RequirementCmb.Items(index), String).IndexOf("\")
            ReqEventName = CType(RequirementCmb.Items(index), String).Remove(ReqIndex)
            ReqLabelName = CType(RequirementCmb.Items(index), String).Substring(ReqIndex + 1)
            ReqScript = ""

            'イベント名に対応するスクリプト内容を取得
            Select Case ReqEventName
                Case "オープニング"
                    ReqScript = ps.OpeningScript(CharIndex)

                Case "イベント1"
                    ReqScript = ps.EventScript1(CharIndex)

                Case "イベント2"
                    ReqScript = ps.EventScript2(CharIndex)

                Case "イベント3"
                    ReqScript = ps.EventScript3(CharIndex)

                Case "イベント4"
                    ReqScript = ps.EventScript4(CharIndex)

                Case "イベント5"
                    ReqScript = ps.EventScript5(CharIndex)

                Case "イベント6"
                    ReqScript = ps.EventScript6(CharIndex)

                Case "イベント7"
                    ReqScript = ps.EventScript7(CharIndex)

                Case "イベント8"
                    ReqScript = ps.EventScript8(CharIndex)

                Case "イベント9"
                    ReqScript = ps.EventScript9(CharIndex)

                Case "イベント10"
                    ReqScript = ps.EventScript10(CharIndex)
            End Select

            'スクリプト内容から含まれるラベル名を抽出
            ExitFlag = False
            LabelFound = False
            ' The script is a run of "$$"-terminated tokens. A token starting with "<label "
            ' yields a name by dropping those seven characters and the final character, so "<label
            ' start>" gives "start". Text after the last "$$" is never examined.
            Do Until ExitFlag = True
                i = ReqScript.IndexOf("$$")
                If i > -1 Then
                    tmp = ReqScript.Remove(i)
                    ReqScript = ReqScript.Substring(i + 2)
                    If tmp.IndexOf("<label ") = 0 Then
                        tmp = tmp.Substring(7)
                        tmp = tmp.Remove(tmp.Length - 1)
                        If tmp = ReqLabelName Then
                            LabelFound = True
                            ExitFlag = True
                        End If
                    End If
                Else
                    ExitFlag = True
                End If
            Loop

            If LabelFound = False Then
                MessageStr = MessageStr & CType(RequirementCmb.Items(index), String) & ", "
                Exists = True
            End If
        Next index

        If Exists = True Then
            ' Drops the trailing ", " left by the join above.
            MessageStr = MessageStr.Remove(MessageStr.Length - 2)
            ReturnVal = True
            MessageBox.Show("分岐条件で指定されたラベル（" & MessageStr & "）はリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        '分岐先に設定されたラベルが削除されている場合
        Exists = True
        For index = 0 To DestLabelList.Items.Count - 1
            If DestLabelNameTxt.Text = CStr(DestLabelList.Items(index)) Then
                Exists = False
                Exit For
            End If
        Next
        If Exists = True Then
            ReturnVal = True
            MessageBox.Show("分岐先で指定されたラベル（" & DestLabelNameTxt.Text & "）はリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        Return ReturnVal
    End Function

    Private Sub ReqEventList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReqEventList.SelectedIndexChanged

        ' Skips the rebuild when the index is set again to the same value.
        If ReqEventIndex <> ReqEventList.SelectedIndex Then
            ReqEventIndex = ReqEventList.SelectedIndex
        Else
            Exit Sub
        End If

        Dim ExitFlag As Boolean = False
        Dim ReqEventScript As String = ""
        Dim TextProc As String

        ReqLabelList.Items.Clear()
        Select Case CType(ReqEventList.Items(ReqEventList.SelectedIndex), String)
            Case "オープニング"
                ReqEventScript = ps.OpeningScript(CharIndex)

            Case "イベント1"
                ReqEventScript = ps.EventScript1(CharIndex)

            Case "イベント2"
                ReqEventScript = ps.EventScript2(CharIndex)

            Case "イベント3"
                ReqEventScript = ps.EventScript3(CharIndex)

            Case "イベント4"
                ReqEventScript = ps.EventScript4(CharIndex)

            Case "イベント5"
                ReqEventScript = ps.EventScript5(CharIndex)

            Case "イベント6"
                ReqEventScript = ps.EventScript6(CharIndex)

            Case "イベント7"
                ReqEventScript = ps.EventScript7(CharIndex)

            Case "イベント8"
                ReqEventScript = ps.EventScript8(CharIndex)

            Case "イベント9"
                ReqEventScript = ps.EventScript9(CharIndex)

            Case "イベント10"
                ReqEventScript = ps.EventScript10(CharIndex)

        End Select

        Dim index As Integer
        ' Same token scan as in ReqSettingExistsCheck. Both must agree on the format, or valid
        ' terms will be reported as missing.
        Do Until ExitFlag = True
            index = ReqEventScript.IndexOf("$$")
            If index > -1 Then
                TextProc = ReqEventScript.Remove(index)
                ReqEventScript = ReqEventScript.Substring(index + 2)
                If TextProc.IndexOf("<label ") = 0 Then
                    TextProc = TextProc.Substring(7)
                    TextProc = TextProc.Remove(TextProc.Length - 1)
                    ReqLabelList.Items.Add(TextProc)
                End If
            Else
                ExitFlag = True
            End If
        Loop

        If ReqLabelList.Items.Count > 0 Then
            ReqLabelList.SelectedIndex = 0
        End If

    End Sub

    Private Sub ReqLabelList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReqLabelList.DoubleClick

        If ReqLabelList.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' Builds the "event\label" term that ReqSettingExistsCheck and Load split on the
        ' backslash. Duplicate terms are not checked.
        RequirementCmb.Items.Add(CType(ReqEventList.Items(ReqEventList.SelectedIndex), String) & "\" & CType(ReqLabelList.Items(ReqLabelList.SelectedIndex), String))
        RequirementCmb.SelectedIndex = RequirementCmb.Items.Count - 1

        ReqDelBtn.Enabled = True
        ' OK needs both at least one term and a destination. This mirrors
        ' DestLabelNameTxt_TextChanged.
        If DestLabelNameTxt.Text <> "" Then
            OkBtn.Enabled = True
        End If

    End Sub

    Private Sub ReqDelBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReqDelBtn.Click

        Dim index As Integer

        index = RequirementCmb.SelectedIndex()
        RequirementCmb.Items.RemoveAt(index)

        If RequirementCmb.Items.Count > 0 Then
            ' After removing the last item, the new last item is selected; otherwise the item that
            ' moved into the same slot is selected. For example, with 3 items and index 2 deleted,
            ' 2 items remain, 2 > 1 holds, so index 1 is selected.
            If index > RequirementCmb.Items.Count - 1 Then
                RequirementCmb.SelectedIndex = index - 1
            Else
                RequirementCmb.SelectedIndex = index
            End If
        Else
            ' With no terms left, neither deleting nor confirming is possible.
            ReqDelBtn.Enabled = False
            OkBtn.Enabled = False
        End If
    End Sub

    Private Sub DestLabelList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DestLabelList.DoubleClick
        ' Copies the chosen label into the text box. The box can also be typed into, which is why
        ' ReqSettingExistsCheck compares the text against the list.
        DestLabelNameTxt.Text = CType(DestLabelList.Items(DestLabelList.SelectedIndex), String)
    End Sub

    Private Sub DestLabelNameTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DestLabelNameTxt.TextChanged

        ' An empty destination always disables OK. A non-empty one enables it only when terms
        ' exist.
        If DestLabelNameTxt.Text <> "" Then
            If RequirementCmb.Items.Count > 0 Then
                OkBtn.Enabled = True
            End If
        Else
            OkBtn.Enabled = False
        End If

    End Sub

    Private Sub OkBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkBtn.Click

        ' When a label is missing, the form stays open after the warning so the user can correct
        ' it.
        If ReqSettingExistsCheck() = False Then

            Dim Logical As String

            If LogicalOpt_AND.Checked = True Then
                Logical = " And "
            Else
                Logical = " Or "
            End If

            Dim index As Integer
            _Requirement = ""
            ' Joins the terms with the chosen operator, giving the format Load parses. For
            ' example, ["E1\A", "E2\B"] with Or becomes "E1\A Or E2\B".
            For index = 0 To RequirementCmb.Items.Count - 1
                If index < RequirementCmb.Items.Count - 1 Then
                    _Requirement = _Requirement & CStr(RequirementCmb.Items(index)) & Logical
                Else
                    _Requirement = _Requirement & CStr(RequirementCmb.Items(index))
                End If
            Next
            _DestLabelName = DestLabelNameTxt.Text
            _OkBtnClickFlag = True
            ' No DialogResult is set, so callers rely on OkBtnClickFlag to tell OK from other
            ' closes.
            Me.Close()
        End If

    End Sub

    Private Sub CancelBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' Closing here leaves OkBtnClickFlag False, as set in Load.
        Me.Close()
    End Sub

End Class
