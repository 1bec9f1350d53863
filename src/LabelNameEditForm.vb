''' <summary>
''' Lets the user enter a label name, checks it, and hands it back to the caller through LabelName
''' and OkBtnClickFlag. The caller sets LabelName before the form loads, and Load copies it into the
''' text box. On OK, the text is rejected if it contains any forbidden character sequence or matches
''' an entry already in MainForm.LabelList(CharIndex); otherwise it is stored and the flag is set.
''' Cancel closes without changing either, so the caller reads OkBtnClickFlag to tell the two
''' outcomes apart.
''' </summary>
Public Class LabelNameEditForm

    Private _LabelName As String
    Private _OkBtnClickFlag As Boolean
    Private CharIndex As Short
    Private sMode As Short

    '#必須メソッド
    Public Sub New(ByVal _CharIndex As Short, ByVal _sMode As Short)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        sMode = _sMode
    End Sub
    Private Sub LabelEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reset on every load, so a reused instance reports False until OK succeeds again.
        _OkBtnClickFlag = False
        LabelNameTxt.Text = _LabelName
        ' OK starts disabled when the initial name is empty, and TextChanged keeps it in step
        ' afterwards.
        OkBtn.Enabled = (LabelNameTxt.Text <> "")
    End Sub
    Public Property LabelName() As String
        Get
            Return _LabelName
        End Get
        Set(ByVal Value As String)
            _LabelName = Value
        End Set
    End Property
    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property
    Private Sub LabelNameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelNameTxt.TextChanged

        If LabelNameTxt.Text = "" Then
            OkBtn.Enabled = False
        Else
            OkBtn.Enabled = True
        End If
    End Sub
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim iIndex As Integer
        Dim bAbortFlag As Boolean
        Dim strWord As String

        bAbortFlag = False

        strWord = ""
        ' Each forbidden sequence found is appended in brackets, so one warning lists them all:
        ' for example, "a $$ b Or c" yields "【$$】【 Or 】".
        If LabelNameTxt.Text.IndexOf("$$") > -1 Then
            strWord += "【$$】"
        End If
        If LabelNameTxt.Text.IndexOf(">,<") > -1 Then
            strWord += "【>,<】"
        End If
        If LabelNameTxt.Text.IndexOf(" :") > -1 Then
            strWord += "【 :】"
        End If
        If LabelNameTxt.Text.IndexOf(" And ") > -1 Then
            strWord += "【 And 】"
        End If
        If LabelNameTxt.Text.IndexOf(" Or ") > -1 Then
            strWord += "【 Or 】"
        End If

        If strWord <> "" Then
            MessageBox.Show("ラベル名に使用不可の並び文字" + strWord + "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            bAbortFlag = True
        End If

        ' The duplicate check still runs after a sequence warning, so the user may see two
        ' messages. The comparison is an exact, case-sensitive string match.
        For iIndex = 0 To MainForm.LabelList(CharIndex).Items.Count - 1
            If LabelNameTxt.Text = CStr(MainForm.LabelList(CharIndex).Items(iIndex)) Then
                ' In mode 1, a match at SelectedIndex is skipped, so the entry being edited can
                ' keep its own name. In any other mode, every match is rejected.
                If sMode = 1 Then
                    If (iIndex <> MainForm.LabelList(CharIndex).SelectedIndex) Then
                        MessageBox.Show("このラベル名は既に使用されています" + vbCrLf + "同一イベント内で同じラベル名を使用する事は出来ません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        bAbortFlag = True
                        Exit For
                    End If
                Else
                    MessageBox.Show("このラベル名は既に使用されています" + vbCrLf + "同一イベント内で同じラベル名を使用する事は出来ません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bAbortFlag = True
                    Exit For
                End If
            End If
        Next

        If bAbortFlag Then
            Exit Sub
        End If

        ' Reached only when no check set bAbortFlag.
        _LabelName = LabelNameTxt.Text
        _OkBtnClickFlag = True

        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
