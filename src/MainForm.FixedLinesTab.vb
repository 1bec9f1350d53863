' Keeps the fixed-lines tab and ps in step for each character. Each text box handler copies its
' text into the matching ps array, at the sender's character index, as soon as the text changes.
' The two paged messages are stored in ps as strings whose pages are joined by "<p>", each with a
' parallel "<p>"-joined voice string. Each page button changes the ListBox through PageInsert,
' PageEdit, PageDelete or PageMove, which also update the voice string passed ByRef. The handler
' then writes the list back with JoinPages and refreshes the buttons with PageBtnEnabledSetting.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '固定台詞タブの操作に関するプロシージャ
#Region "固定台詞タブの台詞に対するイベントプロシージャ"
    '各台詞のテキストボックス(入力された文字列をキャラ番号の位置に格納する)
    Private Sub StartingMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Runs on every change of Text, whether typed or set by code, so the ps value never lags
        ' behind the box. The cast means these handlers suit only TextBox senders.
        ps.StartingMsg(CharIndexOf(StartingMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub JankenMsg2Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.JankenMsg2(CharIndexOf(JankenMsg2Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub JankenMsg3Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.JankenMsg3(CharIndexOf(JankenMsg3Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub PW_MsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.PW_Msg(CharIndexOf(PW_MsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub CW_MsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CW_Msg(CharIndexOf(CW_MsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub DrawMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.DrawMsg(CharIndexOf(DrawMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub TimeOverMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.TimeOverMsg(CharIndexOf(TimeOverMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub PW_NextMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.PW_NextMsg(CharIndexOf(PW_NextMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub CW_NextMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.CW_NextMsg(CharIndexOf(CW_NextMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub TurnsMsg1Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.TurnsMsg1(CharIndexOf(TurnsMsg1Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub TurnsMsg2Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.TurnsMsg2(CharIndexOf(TurnsMsg2Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub LaterMsg1Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.LaterMsg1(CharIndexOf(LaterMsg1Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub LaterMsg2Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.LaterMsg2(CharIndexOf(LaterMsg2Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub LaterMsg3Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.LaterMsg3(CharIndexOf(LaterMsg3Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub LaterMsg4Txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.LaterMsg4(CharIndexOf(LaterMsg4Txt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub MoreYesMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.MoreYesMsg(CharIndexOf(MoreYesMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
    Private Sub MoreNoMsgTxt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ps.MoreNoMsg(CharIndexOf(MoreNoMsgTxt, sender)) = CType(sender, TextBox).Text
    End Sub
#End Region

#Region "固定台詞タブのページに対するイベントプロシージャ"
    'じゃんけんメッセージ(1つ目)のページ
    Private Sub JankenMsg1List_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Only the buttons follow the selection; ps is not touched.
        PageBtnEnabledSetting(CharIndexOf(JankenMsg1List, sender))
    End Sub
    Private Sub PageInsBtn1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageInsBtn1, sender)
        ' ps.JankenVoice1(i) is an array element passed ByRef, so the new voice string from
        ' PageInsert lands straight in ps.
        PageInsert(JankenMsg1List(i), ps.JankenVoice1(i))
        ' Rejoined after every change, so ps holds exactly the list's pages in their order.
        ps.JankenMsg1(i) = JoinPages(JankenMsg1List(i))
        PageBtnEnabledSetting(i)
    End Sub
    Private Sub PageEditBtn1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageEditBtn1, sender)
        ' Editing changes neither the number nor the order of pages, so the voices need no change,
        ' and the selection, and with it the buttons, stays as it was.
        PageEdit(JankenMsg1List(i))
        ps.JankenMsg1(i) = JoinPages(JankenMsg1List(i))
    End Sub
    Private Sub PageDelBtn1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageDelBtn1, sender)
        PageDelete(JankenMsg1List(i), ps.JankenVoice1(i))
        ps.JankenMsg1(i) = JoinPages(JankenMsg1List(i))
        PageBtnEnabledSetting(i)
    End Sub
    Private Sub PageUpBtn1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageUpBtn1, sender)
        PageMove(JankenMsg1List(i), ps.JankenVoice1(i), -1)
        ps.JankenMsg1(i) = JoinPages(JankenMsg1List(i))
        PageBtnEnabledSetting(i)
    End Sub
    Private Sub PageDownBtn1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageDownBtn1, sender)
        PageMove(JankenMsg1List(i), ps.JankenVoice1(i), 1)
        ps.JankenMsg1(i) = JoinPages(JankenMsg1List(i))
        PageBtnEnabledSetting(i)
    End Sub
    'もうある場合のイベントメッセージのページ
    Private Sub MoreEventMsgList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        PageBtnEnabledSetting(CharIndexOf(MoreEventMsgList, sender))
    End Sub
    Private Sub PageInsBtn2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageInsBtn2, sender)
        ' Same steps as for the first list, applied to the More event message and its voices.
        PageInsert(MoreEventMsgList(i), ps.MoreEventVoice(i))
        ps.MoreEventMsg(i) = JoinPages(MoreEventMsgList(i))
        PageBtnEnabledSetting(i)
    End Sub
    Private Sub PageEditBtn2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageEditBtn2, sender)
        PageEdit(MoreEventMsgList(i))
        ps.MoreEventMsg(i) = JoinPages(MoreEventMsgList(i))
    End Sub
    Private Sub PageDelBtn2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageDelBtn2, sender)
        PageDelete(MoreEventMsgList(i), ps.MoreEventVoice(i))
        ps.MoreEventMsg(i) = JoinPages(MoreEventMsgList(i))
        PageBtnEnabledSetting(i)
    End Sub
    Private Sub PageUpBtn2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageUpBtn2, sender)
        PageMove(MoreEventMsgList(i), ps.MoreEventVoice(i), -1)
        ps.MoreEventMsg(i) = JoinPages(MoreEventMsgList(i))
        PageBtnEnabledSetting(i)
    End Sub
    Private Sub PageDownBtn2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer = CharIndexOf(PageDownBtn2, sender)
        PageMove(MoreEventMsgList(i), ps.MoreEventVoice(i), 1)
        ps.MoreEventMsg(i) = JoinPages(MoreEventMsgList(i))
        PageBtnEnabledSetting(i)
    End Sub
#End Region

#Region "ページの編集 プロシージャ"
    ''' <summary>
    ''' The pages of a list as ps holds them: joined by "&lt;p&gt;", "" when there are none.
    ''' </summary>
    Private Function JoinPages(ByVal List As ListBox) As String
        ' Zero pages give "", and two pages {"a", "b"} give "a<p>b".
        Return String.Join("<p>", List.Items.Cast(Of String)())
    End Function

    ''' <summary>
    ''' Fills a list with the pages of a ps value; "" is no pages.
    ''' </summary>
    Private Sub PageSetting(ByVal List As ListBox, ByVal Pages As String)
        List.Items.Clear()
        ' The check is needed because Split on "" returns one empty element, which would show as a
        ' blank page.
        If Pages <> "" Then List.Items.AddRange(Split(Pages, "<p>"))
    End Sub

    ''' <summary>
    ''' The voices of the pages, one a page ("Nothing" where none is set); Voice holds them joined
    ''' by "&lt;p&gt;". The page buttons change them with their pages, so each page keeps its voice.
    ''' </summary>
    Private Function PageVoices(ByVal Voice As String, ByVal Count As Integer) As List(Of String)
        ' Take drops voices beyond the page count, and the loop pads missing ones. "Nothing" with
        ' 3 pages gives {"Nothing", "Nothing", "Nothing"}, and "a<p>b<p>c" with 2 pages gives
        ' {"a", "b"}.
        Dim v As List(Of String) = Split(Voice, "<p>").Take(Count).ToList()
        Do While v.Count < Count
            v.Add("Nothing")
        Loop
        Return v
    End Function

    Private Function JoinVoices(ByVal v As List(Of String)) As String
        ' No pages are stored as "Nothing" rather than "", the same text that a page without a
        ' voice holds.
        Return If(v.Count = 0, "Nothing", String.Join("<p>", v))
    End Function

    ''' <summary>
    ''' Inserts a typed page, with no voice, before the selected one, which stays selected, or at
    ''' the end when none is selected, so pages typed one after another keep their order. A
    ''' cancelled input ("") inserts nothing.
    ''' </summary>
    Private Sub PageInsert(ByVal List As ListBox, ByRef Voice As String)
        Dim s As String = InputBoxFunc("挿入するページの台詞を入力してください。", "")
        If s = "" Then Exit Sub
        ' The voices are read before the list changes, so their count matches the pages.
        Dim v As List(Of String) = PageVoices(Voice, List.Items.Count)
        Dim Index As Integer = List.SelectedIndex
        ' Page and voice go to the same index. With {A, B} and B selected (1), inserting X gives
        ' {A, X, B}, and the selection moves to 2 so it stays on B. With no selection, X is
        ' appended and nothing is selected.
        List.Items.Insert(If(Index > -1, Index, List.Items.Count), s)
        v.Insert(If(Index > -1, Index, v.Count), "Nothing")
        Voice = JoinVoices(v)
        List.SelectedIndex = If(Index > -1, Index + 1, -1)
    End Sub

    '選択中のページを編集する(キャンセル時は変更しない)
    Private Sub PageEdit(ByVal List As ListBox)
        Dim Index As Integer = List.SelectedIndex
        If Index < 0 Then Exit Sub
        Dim s As String = InputBoxFunc("ページの台詞を入力してください。", CStr(List.Items(Index)))
        ' An empty input keeps the old text, so a page cannot be emptied here.
        If s = "" Then Exit Sub
        List.Items(Index) = s
        List.SelectedIndex = Index
    End Sub

    '選択中のページをその声と共に削除する(削除後は選択なし)
    Private Sub PageDelete(ByVal List As ListBox, ByRef Voice As String)
        If List.SelectedIndex < 0 Then Exit Sub
        ' The voice is removed first, at SelectedIndex, because removing the page changes the
        ' selection.
        Dim v As List(Of String) = PageVoices(Voice, List.Items.Count)
        v.RemoveAt(List.SelectedIndex)
        Voice = JoinVoices(v)
        List.Items.RemoveAt(List.SelectedIndex)
        List.SelectedIndex = -1
    End Sub

    '選択中のページをその声と共に上(-1)か下(1)へ移動する(先頭・末尾を越える移動はしない)
    Private Sub PageMove(ByVal List As ListBox, ByRef Voice As String, ByVal Delta As Integer)
        Dim Index As Integer = List.SelectedIndex
        ' Moves that would leave the list are refused: index 0 with Delta -1, or the last index
        ' with Delta 1.
        If Index < 0 OrElse Index + Delta < 0 OrElse Index + Delta >= List.Items.Count Then Exit Sub
        Dim v As List(Of String) = PageVoices(Voice, List.Items.Count)
        ' Reversing the two-element range swaps the voice with its neighbour: index 2 with Delta
        ' -1 reverses positions 1 and 2.
        v.Reverse(Math.Min(Index, Index + Delta), 2)
        Voice = JoinVoices(v)
        Dim s As Object = List.Items(Index)
        ' Removing and then inserting at Index + Delta swaps the page with its neighbour, matching
        ' the voice swap.
        List.Items.RemoveAt(Index)
        List.Items.Insert(Index + Delta, s)
        List.SelectedIndex = Index + Delta
    End Sub

    '両方のページ編集ボタンの有効/無効をページの選択に合わせる
    Private Sub PageBtnEnabledSetting(ByVal i As Integer)
        ' The buttons of both lists are refreshed, whichever list changed.
        PageBtnEnabledSetting(JankenMsg1List(i), PageEditBtn1(i), PageDelBtn1(i), PageUpBtn1(i), PageDownBtn1(i))
        PageBtnEnabledSetting(MoreEventMsgList(i), PageEditBtn2(i), PageDelBtn2(i), PageUpBtn2(i), PageDownBtn2(i))
    End Sub

    ''' <summary>
    ''' Edit and delete need a selected page, ▲ a page below the first, ▼ a page above the last.
    ''' </summary>
    Private Sub PageBtnEnabledSetting(ByVal List As ListBox, ByVal EditBtn As Button, ByVal DelBtn As Button, ByVal UpBtn As Button, ByVal DownBtn As Button)
        EditBtn.Enabled = (List.SelectedIndex > -1)
        DelBtn.Enabled = (List.SelectedIndex > -1)
        UpBtn.Enabled = (List.SelectedIndex > 0)
        ' With 3 pages, page 2 disables ▼, page 0 disables ▲, and no selection (-1) disables all
        ' four buttons.
        DownBtn.Enabled = (List.SelectedIndex > -1 And List.SelectedIndex < List.Items.Count - 1)
    End Sub
#End Region
End Class
