Imports System.Reflection
Imports Midenia

' Authors (f211/f221/f222) and loans (f311/f321/f322), driven through the menu and the forms' own buttons.
Public Class AuthorLoanTests

    ' Runs action, answering Yes; the print viewer (with its page count) or era converter it opens is closed and noted after the messages.
    Private Shared Function Shown(action As Action) As List(Of String)
        ' The handlers close the viewer or converter at once so that Answer can go on. Their notes
        ' are appended after the message texts, so callers can compare a single list.
        Dim seen As New List(Of String)
        Dim texts = Answer(action, Yes,
            Sub(v As f090_PrintViewer)
                ' The note pairs the viewer with its page count; for example, a one-page report
                ' adds "f090 1".
                seen.Add("f090 " & v.ActiveReport.Document.Pages.Count)
                v.Close()
            End Sub,
            Sub(c As f901_元号西暦変換)
                seen.Add("f901")
                c.Close()
            End Sub)
        texts.AddRange(seen)
        Return texts
    End Function

    ' Calls a form's private handler, as the control's event would.
    Private Shared Sub Raise(form As Form, handler As String, sender As Object)
        ' The handler is private, so it is found by name through reflection. Every handler raised
        ' this way takes a sender and a left-button MouseEventArgs.
        form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(form, {sender, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
        ' DoEvents lets any form opened by the handler finish showing before the test looks for
        ' it.
        Application.DoEvents()
    End Sub

    Private Shared Function Open(Of T As Form)() As T
        ' Pending messages run first, then the form is looked up by its type name. If no such form
        ' is found, the cast yields Nothing.
        Application.DoEvents()
        Return CType(mSystem.GetForm(GetType(T).Name), T)
    End Function

    Private Shared Sub StartAdmin()
        ' An editor left open by a failed test would ask before closing.
        If mMain.fMain IsNot Nothing AndAlso Not mMain.fMain.IsDisposed Then Answer(Sub() mMain.fMain.Close(), Yes)
        MideniaApp.StartMain()
        ' SetEditModeEnabled applies the flag set on the line before, so these two lines must stay
        ' in this order.
        mMain.EditMode = True
        mMain.fMain.SetEditModeEnabled()
    End Sub

    <Fact>
    Public Sub AuthorIsAddedFoundByNameAndKanaAndOpened()
        StartAdmin()
        mMain.fMainMenu.btn作者一覧.PerformClick()
        Dim list As f211_作者一覧 = Open(Of f211_作者一覧)()
        list.btn作者追加H.PerformClick()
        Dim ed As f222_作者編集 = Open(Of f222_作者編集)()
        ed.作者名.Text = "雪舟"
        ed.作者名かな.Text = "せっしゅう"
        ed.生西暦年.Text = "1420"
        ed.没西暦年.Text = "1506"
        ' Only the save confirmation appears, so a successful save shows nothing further.
        Dim msgs = Answer(Sub() ed.btn保存H.PerformClick(), Yes)
        Assert.Equal({"変更を保存しますか？"}, Firsts(msgs))
        ' On an empty author table, the first ID handed out is 10001.
        Assert.Equal(10001, CInt(Query("SELECT 作者台帳ID FROM T200_作者台帳 WHERE 作者名='雪舟'")))
        ' The list refreshes after the save, so its first row already shows the new author.
        Assert.Equal("雪舟", list.Controls.Find("作者名1", True)(0).Text)

        ' The reading is stored in hiragana, yet the katakana keyword finds it as well.
        For Each kw In {"雪舟", "セッシュウ"}
            list.検索キーワード.Text = kw
            list.btn検索実行.PerformClick()
            Assert.Equal(1, list.RecordCnt)
        Next
        list.検索キーワード.Text = "光琳"
        list.btn検索実行.PerformClick()
        ' When nothing matches, the result-count label reports it.
        Assert.Equal("条件に一致する作者は見つかりませんでした。", list.lbl検索結果件数H.Text)

        ' An empty keyword lists every author again, so 作者名1 holds the new author when it is
        ' clicked.
        list.検索キーワード.Text = ""
        list.btn検索実行.PerformClick()
        Raise(list, "作者名_MouseClick", list.Controls.Find("作者名1", True)(0))
        Dim ref As f221_作者参照 = Open(Of f221_作者参照)()
        Assert.Equal("1420年 ～ 1506年", ref.生没年.Text)
        ' The reference window opens beside the menu, at the menu's width from the left edge.
        Assert.Equal(New Point(mMain.fMainMenu.Width, 0), ref.Location)
        ' Closing the main window ends the test, and Yes answers any close question that an open
        ' editor asks.
        Answer(Sub() mMain.fMain.Close(), Yes)
    End Sub

    <Fact>
    Public Sub AuthorListPagesByFifty()
        StartAdmin()
        ' Two-digit numbers make the 55 names and readings sort as 01 to 55.
        For i = 1 To 55
            Query("INSERT INTO T200_作者台帳 (作者台帳ID, 作者名, 作者名かな) VALUES (?, ?, ?)", i, "作者" & i.ToString("00"), "さくしゃ" & i.ToString("00"))
        Next
        mMain.fMainMenu.btn作者一覧.PerformClick()
        Dim list As f211_作者一覧 = Open(Of f211_作者一覧)()
        ' With 50 rows per page, 55 authors fill page 1 with rows 1 to 50 and leave 5 for page 2.
        Assert.Equal("検索結果（ 55 件中 1～50 件を表示 ）", list.lbl検索結果件数H.Text)
        ' The next-page label carries the number of the page it leads to in its Tag.
        Assert.Equal(2, CInt(list.lblPageNaviNH.Tag))
        Raise(list, "lblPagenavi_Click", list.lblPageNaviNH)
        Assert.Equal("検索結果（ 55 件中 51～55 件を表示 ）", list.lbl検索結果件数H.Text)
        ' Page 2 shows authors 51 to 55 in slots 1 to 5, so slot 5 holds 作者55 and slot 6 is
        ' hidden.
        Assert.Equal("作者55", list.Controls.Find("作者名5", True)(0).Text)
        Assert.False(list.Controls.Find("作者名6", True)(0).Visible)
        Answer(Sub() mMain.fMain.Close(), Yes)
    End Sub

    <Fact>
    Public Sub AuthorRenameReachesTreasuresThenPrintsAndIsDeleted()
        StartAdmin()
        ' The two parameters bind in order to 更新日時 and the English caption, while the Japanese
        ' commentary is written inline.
        Query("INSERT INTO T200_作者台帳 (作者台帳ID, 作者名, 解説和文, 更新日時, 展示キャプション英文) VALUES (7, '雪舟', '画僧', ?, ?)", #1/1/2020#, "Sesshu")
        ' The ledger row lists two names separated by '|', and the second one begins with the name
        ' being renamed.
        Query("INSERT INTO T100_宝物台帳 (宝物台帳ID, 作品名, 作者名) VALUES (1, '山水図', '雪舟|雪舟等楊')")
        mMain.fMainMenu.btn作者一覧.PerformClick()
        Dim ref As New f221_作者参照 With {.MdiParent = mMain.fMain, .RecordId = 7}
        ref.Show()
        ref.btn編集.PerformClick()
        Dim ed As f222_作者編集 = Open(Of f222_作者編集)()
        ' The era converter opens from the editor, and Shown closes it.
        Assert.Equal({"f901"}, Shown(Sub() ed.btn元号西暦変換1.PerformClick()))
        ed.作者名.Text = "拙宗"
        Answer(Sub() ed.btn保存F.PerformClick(), Yes)
        ' Only the whole name between the separators is replaced.
        Assert.Equal("拙宗|雪舟等楊", Query("SELECT 作者名 FROM T100_宝物台帳"))
        ' The reference window is looked up again after the save and shows the new name.
        ref = Open(Of f221_作者参照)()
        Assert.Equal("拙宗", ref.作者名.Text)

        ' Printing opens the viewer with a one-page report.
        Assert.Equal({"f090 1"}, Shown(Sub() ref.btn印刷.PerformClick()))
        ' The commentary and caption rows start 0 high: a one-line text grows its row into the report, empty ones stay out.
        Dim rpt As New r222_作者詳細 With {.RecordId = 7}
        ' Running the report directly lets its detail section be inspected once layout has been
        ' done.
        rpt.Run()
        Dim detail = rpt.Sections.OfType(Of DataDynamics.ActiveReports.Detail)().Single()
        Assert.True(detail.Controls("TextBox5").Visible AndAlso detail.Controls("TextBox5").Height > 0)
        Assert.False(detail.Controls("TextBox6").Visible)
        Assert.True(detail.Controls("TextBox8").Visible)
        ' Answering No keeps the author; the Yes that follows deletes it and closes the reference
        ' window.
        Answer(Sub() ref.btn削除.PerformClick(), {DialogResult.No})
        Assert.Equal(1, CInt(Query("SELECT COUNT(*) FROM T200_作者台帳")))
        Answer(Sub() ref.btn削除.PerformClick(), Yes)
        Assert.Equal(0, CInt(Query("SELECT COUNT(*) FROM T200_作者台帳")))
        Assert.Null(mSystem.GetForm("f221_作者参照"))
        Answer(Sub() mMain.fMain.Close(), Yes)
    End Sub

    <Fact>
    Public Sub AuthorEditorRefusesEmptyNameAndAsksBeforeDropping()
        StartAdmin()
        ' A RecordId of -1 opens the editor for a new author.
        Dim ed As New f222_作者編集 With {.MdiParent = mMain.fMain, .RecordId = -1}
        ed.Show()
        ' With the author name empty, the save stops with the required-field message.
        Assert.Equal({"必須項目に値を入力してください。"}, Firsts(Answer(Sub() ed.btn保存H.PerformClick(), Yes)))
        ed.作者名.Text = "光琳"
        ' A save that the database refuses is reported and leaves the editor open.
        Assert.Contains("refused", Refused("T200_作者台帳", Sub() ed.btn保存H.PerformClick())(1))
        Assert.False(ed.IsDisposed)
        ' Closing with unsaved text asks once, and No keeps the editor open.
        Assert.Single(Answer(Sub() ed.Close(), {DialogResult.No}))
        Assert.False(ed.IsDisposed)
        Answer(Sub() ed.Close(), Yes)
        Assert.True(ed.IsDisposed)
        ' Neither the refused save nor the discarding close stored a row.
        Assert.Equal(0, CInt(Query("SELECT COUNT(*) FROM T200_作者台帳")))
        Answer(Sub() mMain.fMain.Close(), Yes)
    End Sub

    <Fact>
    Public Sub LoanOfTwoTreasuresIsAddedFoundPrintedEditedAndDeleted()
        StartAdmin()
        ' These two treasures supply the numbers and titles that the loan details copy.
        Query("INSERT INTO T100_宝物台帳 (宝物台帳ID, 整理番号, 作品名) VALUES (1, 'A-1', '山水図'), (2, 'A-2', '花鳥図')")
        mMain.fMainMenu.btn貸出一覧.PerformClick()
        Dim list As f311_貸出一覧 = Open(Of f311_貸出一覧)()
        list.btn貸出追加H.PerformClick()
        Dim ed As f322_貸出編集 = Open(Of f322_貸出編集)()
        ed.貸出件名.Text = "京都展"
        ed.貸出日.Text = "2024/05/01"
        ed.貸出金額.Text = "120000"
        For Each id In {1, 2}
            ' Each treasure is chosen by its ID in the combo box and added as a detail row, so the
            ' rows are numbered 1 and 2 in this order.
            ed.追加作品.SelectedValue = id
            ed.btn明細追加.PerformClick()
        Next
        ' Only the second detail is marked for slides.
        CType(ed.Controls.Find("貸出スライドYN2", True)(0), CheckBox).Checked = True
        Answer(Sub() ed.btn保存H.PerformClick(), Yes)
        ' The new loan gets ID 1 and an empty return date.
        Assert.Equal("京都展|1|", Query("SELECT 貸出件名 & '|' & 貸出台帳ID & '|' & 返却日 FROM T300_貸出台帳"))
        ' Each detail reads as number, title, loan flag and slide flag: both treasures are lent,
        ' and only the second has slides.
        Assert.Equal("1山水図10,2花鳥図11", Query("SELECT GROUP_CONCAT(番号 || 作品名 || 貸出作品YN || 貸出スライドYN) FROM T310_貸出明細"))
        Assert.Equal("京都展", list.Controls.Find("貸出件名1", True)(0).Text)
        list.検索キーワード.Text = "京都"
        list.btn検索実行.PerformClick()
        Assert.Equal(1, list.RecordCnt)

        Dim ref As f321_貸出参照 = Open(Of f321_貸出参照)()
        ' The reference shows the date in kanji year-month-day form and the amount with thousands
        ' separators, so 120000 appears as 120,000.
        Assert.Equal("2024年05月01日", ref.貸出日.Text)
        Assert.Equal("120,000", ref.貸出金額.Text)
        ' A set slide flag is shown as ○.
        Assert.Equal("○", ref.Controls.Find("貸出スライドYN2", True)(0).Text)
        Assert.Equal({"f090 1"}, Shown(Sub() ref.btn印刷.PerformClick()))
        Raise(ref, "作品名_MouseClick", ref.Controls.Find("作品名2", True)(0))
        ' Clicking the second title opens the treasure reference for treasure 2.
        Assert.Equal(2, Open(Of f121_宝物参照)().RecordId)

        ref.btn編集.PerformClick()
        ed = Open(Of f322_貸出編集)()
        ' Removing detail 1 leaves 花鳥図, which is renumbered to 1 when saved.
        CType(ed.Controls.Find("btn明細削除1", True)(0), Button).PerformClick()
        ed.返却日.Text = "2024/06/30"
        ed.返却確認YN.Checked = True
        Answer(Sub() ed.btn保存F.PerformClick(), Yes)
        Assert.Equal("1花鳥図", Query("SELECT GROUP_CONCAT(番号 || 作品名) FROM T310_貸出明細"))
        Assert.True(CBool(Query("SELECT 返却確認YN FROM T300_貸出台帳")))
        ' The open reference window reloads after the save: it shows the loan as returned and no
        ' longer has a second title row.
        Assert.Equal("返却済", ref.返却確認YN.Text)
        Assert.Empty(ref.Controls.Find("作品名2", True))

        Answer(Sub() ref.btn削除.PerformClick(), Yes)
        ' Deleting the loan removes its details as well, and the list refreshes to zero loans.
        Assert.Equal(0, CInt(Query("SELECT (SELECT COUNT(*) FROM T300_貸出台帳) + (SELECT COUNT(*) FROM T310_貸出明細)")))
        Assert.Equal(0, list.RecordCnt)
        Answer(Sub() mMain.fMain.Close(), Yes)
    End Sub

    <Fact>
    Public Sub LoanEditorRefusesMissingFieldsBadDatesAndStaleRecords()
        StartAdmin()
        Dim ed As New f322_貸出編集 With {.MdiParent = mMain.fMain, .RecordId = -1}
        ed.Show()
        Dim first = Function(a As Action) Firsts(Answer(a, Yes))
        Assert.Equal({"必須項目に値を入力してください。"}, first(Sub() ed.btn保存H.PerformClick()))
        ed.貸出件名.Text = "京都展"
        ' A title alone is not enough: the date is still required, and the error provider marks
        ' the date box.
        Assert.Equal({"必須項目に値を入力してください。"}, first(Sub() ed.btn保存H.PerformClick()))
        Assert.Equal("貸出日は必須項目です。", ed.ErrorProvider1.GetError(ed.貸出日))
        ' An impossible month and day fail the date check, and nothing is saved.
        ed.貸出日.Text = "2024/13/45"
        Assert.Equal({"日付を正しく入力してください。"}, first(Sub() ed.btn保存H.PerformClick()))
        ' Adding a detail with no treasure chosen is refused with a message.
        Assert.Equal({"貸し出す作品を選択してください。"}, first(Sub() ed.btn明細追加.PerformClick()))
        ed.貸出日.Text = "2024/01/10"
        ' With every field valid, a refusal by the database is reported, and no loan row is
        ' stored.
        Assert.Contains("refused", Refused("T300_貸出台帳", Sub() ed.btn保存H.PerformClick())(1))
        Assert.False(ed.IsDisposed)
        Assert.Equal(0, CInt(Query("SELECT COUNT(*) FROM T300_貸出台帳")))
        Answer(Sub() ed.Close(), Yes)

        ' Another user saved the loan after this editor read it, at the same clock time twelve hours later.
        Query("INSERT INTO T300_貸出台帳 (貸出台帳ID, 貸出件名, 貸出日, 更新日時) VALUES (5, '大阪展', ?, ?)", #1/10/2024#, #1/10/2024 10:00:00 AM#)
        ed = New f322_貸出編集 With {.MdiParent = mMain.fMain, .RecordId = 5}
        ed.Show()
        ' The update time now differs from the one the editor read, although both show the same
        ' hour on a 12-hour clock.
        Query("UPDATE T300_貸出台帳 SET 更新日時=?", #1/10/2024 10:00:00 PM#)
        ed.貸出件名.Text = "大阪展２"
        ' The save is refused with a message naming another user, and the stored title stays as it
        ' was.
        Assert.Contains("他のユーザー", first(Sub() ed.btn保存H.PerformClick())(0))
        Assert.Equal("大阪展", Query("SELECT 貸出件名 FROM T300_貸出台帳"))

        ' Viewer mode: the reference window offers neither edit nor delete.
        mMain.EditMode = False
        Dim ref As New f321_貸出参照 With {.MdiParent = mMain.fMain, .RecordId = 5}
        ref.Show()
        ' Or combines the two flags, so the assert holds only when both buttons are disabled.
        Assert.False(ref.btn編集.Enabled Or ref.btn削除.Enabled)
        Answer(Sub() mMain.fMain.Close(), Yes)
    End Sub
End Class
