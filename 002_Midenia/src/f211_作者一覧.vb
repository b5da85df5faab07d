''' <summary>
''' Shows a paged list of authors from T200_作者台帳, fifty rows per page, filtered by an optional
''' keyword, and opens other forms to view, add or print authors. Load clones four template text
''' boxes into fifty rows, then SetRecord counts the matches, reads the current page into those rows
''' and calls SetPageNavi to redraw the page links above and below the list. The search button, the
''' Enter key, UpdateRecord and the page-link clicks all set Page and then run SetRecord again.
''' Page, Pages and RecordCnt are shared between these calls, and SetPageNavi relies on SetRecord
''' having set all three first.
''' </summary>
Public Class f211_作者一覧
    ''' <summary>
    ''' Rows per page, and also the number of cloned row controls made in Load. SetRecord and its
    ''' hiding loop assume that every suffix from 1 to this value exists.
    ''' </summary>
    Const ListViewCnt As Integer = 50

    ''' <summary>
    ''' Matching row count from the last SetRecord. Pages is that count divided by ListViewCnt and
    ''' rounded up, and Page is the 1-based page on display.
    ''' </summary>
    Public RecordCnt As Integer
    Private Pages As Integer
    Private Page As Integer

    ''' <summary>
    ''' Holds the WHERE clause of the last search, or an empty string when no keyword was given.
    ''' </summary>
    Public SqlWhere As String

    Private Sub Form_Move(sender As Object, e As System.EventArgs) Handles Me.Move
        ' Keeps the form at the top edge, just right of fMainMenu, whenever it moves.
        Me.Location = New Point(fMainMenu.Width, 0)
    End Sub

    Private Sub Form_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        ' Records the current scroll offset in Tag on every scroll, and again on every wheel
        ' movement below.
        Me.Tag = Me.AutoScrollPosition
    End Sub

    Private Sub Form_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Me.Tag = Me.AutoScrollPosition
    End Sub

    ''' <summary>
    ''' Fills in the result caption and both page bars. It reads RecordCnt, Page and Pages, so
    ''' SetRecord must set them before calling this.
    ''' </summary>
    Private Sub SetPageNavi()
        Try
            Dim Start, End_, i, RecFirst, RecLast As Integer

            Me.HelpProvider1.HelpNamespace = HelpFilePath

            ' When nothing matched, the table is counted again: an empty table leaves the caption
            ' blank, while a filter that matched nothing gets the "no matching author" message.
            If RecordCnt = 0 Then
                If DCount(CnData, "T200_作者台帳", Nothing, 0) = 0 Then
                    Me.lbl検索結果件数H.Text = ""
                    Me.lbl検索結果件数F.Text = Me.lbl検索結果件数H.Text
                    Me.pnlItemsFooter.Visible = False
                Else
                    Me.lbl検索結果件数H.Text = "条件に一致する作者は見つかりませんでした。"
                    Me.lbl検索結果件数F.Text = Me.lbl検索結果件数H.Text
                    Me.pnlItemsFooter.Visible = False
                End If
            Else
                ' Worked example: Page 3 with RecordCnt 120 gives RecFirst 101, and since 150 is
                ' not below 120, RecLast is 120.
                RecFirst = ListViewCnt * (Page - 1) + 1
                If (ListViewCnt * Page) < RecordCnt Then
                    RecLast = ListViewCnt * Page
                Else
                    RecLast = RecordCnt
                End If
                Me.lbl検索結果件数H.Text = String.Format("検索結果（ {0,0:#,##0} 件中 {1,0:#,##0}～{2,0:#,##0} 件を表示 ）", RecordCnt, RecFirst, RecLast)
                Me.lbl検索結果件数F.Text = Me.lbl検索結果件数H.Text
                Me.pnlItemsFooter.Visible = True
            End If

            ' Picks a window of up to ten page numbers, centred a little after Page and pulled
            ' back near the end. Page 7 of 20 gives 3 to 12. Page 19 of 20 gives 11 to 20. With 3
            ' pages, Start works out to -6, is clamped to 1, and End_ is capped at 3.
            If (Page - 4 < Pages - 9) Then
                Start = Page - 4
            Else
                Start = Pages - 9
            End If
            If Start < 1 Then Start = 1
            End_ = Start + 9
            If End_ > Pages Then End_ = Pages

            ' The bars are hidden and every child label is cleared first, so labels left over from
            ' an earlier, wider window don't stay visible. Only the labels this call needs are
            ' shown again.
            Me.flpPageNaviH.Visible = False
            Me.flpPageNaviF.Visible = False
            For Each lbl As Control In Me.flpPageNaviH.Controls
                lbl.Visible = False
            Next

            For Each lbl As Control In Me.flpPageNaviF.Controls
                lbl.Visible = False
            Next

            For i = Start To End_
                Dim lblH As Label, lblF As Label
                ' Slot labels are numbered 0 to 9 by their offset from Start, which matches the
                ' window of at most ten pages.
                lblH = GetControl(Me, "lblPageNavi" & (i - Start) & "H")
                lblF = GetControl(Me, "lblPageNavi" & (i - Start) & "F")

                If i = Page Then
                    lblH.Visible = True
                    lblH.Text = i
                    ' The current page gets a Nothing Tag. The hover and click handlers skip
                    ' labels with no Tag, so this label stays grey and does nothing when clicked.
                    lblH.Tag = Nothing
                    lblH.ForeColor = Color.White
                    lblH.BackColor = Color.DarkGray
                    lblH.Cursor = Cursors.Default
                    lblF.Visible = True
                    lblF.Text = i
                    lblF.Tag = Nothing
                    lblF.ForeColor = Color.White
                    lblF.BackColor = Color.DarkGray
                    lblF.Cursor = Cursors.Default
                Else
                    lblH.Visible = True
                    lblH.Text = i
                    lblH.Tag = i
                    lblH.ForeColor = SystemColors.ControlText
                    lblH.BackColor = Color.White
                    lblH.Cursor = Cursors.Hand
                    lblF.Visible = True
                    lblF.Text = i
                    lblF.Tag = i
                    lblF.ForeColor = SystemColors.ControlText
                    lblF.BackColor = Color.White
                    lblF.Cursor = Cursors.Hand
                End If
            Next

            ' Jumps to the first and last page are shown only when those pages fall outside the
            ' window.
            If Start > 1 Then
                Me.lblPagenaviFH.Visible = True
                Me.lblPagenaviFH.Text = 1
                Me.lblPagenaviFH.Tag = 1
                Me.lblPagenaviFF.Visible = True
                Me.lblPagenaviFF.Text = 1
                Me.lblPagenaviFF.Tag = 1
            End If
            If End_ < Pages Then
                Me.lblPageNaviLH.Visible = True
                Me.lblPageNaviLH.Text = Pages
                Me.lblPageNaviLH.Tag = Pages
                Me.lblPageNaviLF.Visible = True
                Me.lblPageNaviLF.Text = Pages
                Me.lblPageNaviLF.Tag = Pages
            End If
            ' Gap markers appear only when at least one page number is missing between 1 and
            ' Start, or between End_ and Pages.
            If Start > 2 Then
                Me.lblPageNaviPCH.Visible = True
                Me.lblPageNaviPCF.Visible = True
            End If
            If End_ < Pages - 1 Then
                Me.lblPageNaviNCH.Visible = True
                Me.lblPageNaviNCF.Visible = True
            End If

            ' The previous and next links carry the target page in Tag, and lblPagenavi_Click
            ' reads it from there.
            If Page > 1 Then
                Me.lblPagenaviPH.Visible = True
                Me.lblPagenaviPH.Tag = (Page - 1)
                Me.lblPagenaviPF.Visible = True
                Me.lblPagenaviPF.Tag = (Page - 1)
            End If
            If Page < Pages Then
                Me.lblPageNaviNH.Visible = True
                Me.lblPageNaviNH.Tag = (Page + 1)
                Me.lblPageNaviNF.Visible = True
                Me.lblPageNaviNF.Tag = (Page + 1)
            End If

            ' Both bars have their width reset to 0 and are then centred in their panels from that
            ' width before being shown again.
            Me.flpPageNaviH.Width = 0
            Me.flpPageNaviH.Left = (Me.pnlItemsHeader.Width - Me.flpPageNaviH.Width) / 2
            Me.flpPageNaviF.Width = 0
            Me.flpPageNaviF.Left = (Me.pnlItemsFooter.Width - Me.flpPageNaviF.Width) / 2
            Me.flpPageNaviH.Visible = True
            Me.flpPageNaviF.Visible = True

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the search and loads the current page into the row controls. Page must already be set,
    ''' since it chooses which rows to skip.
    ''' </summary>
    Private Sub SetRecord()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim SQL, WHERE As String

            If Me.検索キーワード.Text.Length > 0 Then
                ' Apostrophes are doubled so the keyword stays inside the SQL string literal. The
                ' keyword is matched against the name, kana name and English name joined with
                ' spaces.
                WHERE = "WHERE " & GetDoitsuSearch(Me.検索キーワード.Text.Replace("'", "''"), "[作者名] & ' ' & [作者名かな] & ' ' & [作者名英語]")
            Else
                WHERE = ""
            End If

            Me.SqlWhere = WHERE

            SQL = "SELECT COUNT(*) FROM T200_作者台帳 " & WHERE

            Dim OleDbCommand1 = New System.Data.OleDb.OleDbCommand(SQL, CnData)
            Dim OleDbDataReader1 As System.Data.OleDb.OleDbDataReader

            OleDbDataReader1 = OleDbCommand1.ExecuteReader()
            OleDbDataReader1.Read()

            ' The same WHERE clause serves both the count query and the row query, so RecordCnt
            ' always matches the rows that can be paged through.
            RecordCnt = OleDbDataReader1(0)

            OleDbDataReader1.Close()

            ' The page count is rounded up. For example, 120 rows gives 120 \ 50 = 2, and the
            ' remainder of 20 adds one more page, for 3.
            Pages = RecordCnt \ ListViewCnt
            If (RecordCnt Mod ListViewCnt) > 0 Then
                Pages = Pages + 1
            End If

            ' Sorting by kana name, then name, then ID gives a fixed order, so the same row always
            ' lands on the same page.
            SQL = "SELECT T200_作者台帳.* FROM T200_作者台帳 " & WHERE & " ORDER BY T200_作者台帳.作者名かな, T200_作者台帳.作者名, T200_作者台帳.作者台帳ID"
            OleDbCommand1 = New System.Data.OleDb.OleDbCommand(SQL, CnData)
            OleDbDataReader1 = OleDbCommand1.ExecuteReader()

            Dim i As Integer
            Dim ptn As Point

            ' Moves to the page start by reading and discarding earlier rows. On page 3 this reads
            ' past 100 rows.
            For i = 0 To (ListViewCnt * (Page - 1)) - 1
                OleDbDataReader1.Read()
            Next i

            i = 0

            Dim txt As GrapeCity.Win.Editors.GcTextBox

            ' Fills row slots 1, 2 and so on, and stops after ListViewCnt rows. i ends as the
            ' number of rows filled. The ID goes into the name box's Tag for the click handler to
            ' use.
            Do While OleDbDataReader1.Read()
                i = i + 1
                txt = GetControl(Me, "作者名" & i)
                txt.Tag = OleDbDataReader1("作者台帳ID").ToString
                txt.Text = OleDbDataReader1("作者名").ToString
                txt.Visible = True
                txt = GetControl(Me, "作者名かな" & i)
                txt.Text = OleDbDataReader1("作者名かな").ToString
                txt.Visible = True
                txt = GetControl(Me, "作者名英語" & i)
                txt.Text = OleDbDataReader1("作者名英語").ToString
                txt.Visible = True
                txt = GetControl(Me, "生没年" & i)
                txt.Text = 生没年表示(OleDbDataReader1("生西暦年").ToString, OleDbDataReader1("没西暦年").ToString)
                txt.Visible = True

                If i = ListViewCnt Then Exit Do
            Loop

            OleDbDataReader1.Close()

            With Label1
                ' Sizes the list to i + 1 rows plus one pixel, using Label1's height and margins
                ' as the height of one row.
                Me.flpItems.Height = (.Margin.Top + .Height + .Margin.Bottom) * (i + 1) + 1
            End With

            ' Hides the slots left empty on a short last page, working down from slot 50 to slot i
            ' + 1.
            For j As Integer = ListViewCnt To i + 1 Step -1
                txt = GetControl(Me, "作者名" & j)
                txt.Visible = False
                txt = GetControl(Me, "作者名かな" & j)
                txt.Visible = False
                txt = GetControl(Me, "作者名英語" & j)
                txt.Visible = False
                txt = GetControl(Me, "生没年" & j)
                txt.Visible = False
            Next

            Call SetPageNavi()

            Call flpItems_Layout(Nothing, Nothing)

            ' AutoScrollPosition reads back negative, so X is negated to keep the horizontal
            ' scroll while the view jumps back to the top.
            ptn = Me.AutoScrollPosition
            Me.AutoScrollPosition = New Point(-ptn.X, 0)

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the search again from page 1, through the same path as pressing the search button.
    ''' </summary>
    Public Sub UpdateRecord()
        Call btn検索実行_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Any layout of the list resizes pnlOuter so that it ends at the bottom of pnlFooter.
    ''' </summary>
    Private Sub flpItems_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles flpItems.Layout
        Call pnlFooter_Layout(Nothing, Nothing)
    End Sub

    Private Sub pnlFooter_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles pnlFooter.Layout
        Me.pnlOuter.Height = Me.pnlFooter.Top + Me.pnlFooter.Height
    End Sub

    Private Sub f211_作者一覧_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            ' When the form is narrower than pnlOuter, the panel is lined up with the scroll
            ' offset. Otherwise it is centred.
            If Me.pnlOuter.Width > Me.ClientSize.Width Then
                Me.pnlOuter.Left = Me.AutoScrollPosition.X
            Else
                Me.pnlOuter.Left = (Me.ClientSize.Width - Me.pnlOuter.Width) / 2
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f211_作者一覧_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            Me.HelpProvider1.HelpNamespace = HelpFilePath
            Cursor.Current = Cursors.WaitCursor

            Dim i As Integer
            Dim src, dst As Control

            ' Creates ListViewCnt rows by cloning the four template boxes, naming each copy with
            ' its row number as a suffix, which is how GetControl finds it later. Row i takes
            ' TabIndex values 5i+1 to 5i+4, so Tab moves across one row before going to the next.
            For i = 1 To ListViewCnt
                src = 作者名
                dst = CopyControl(作者名)
                dst.Name = src.Name & i
                dst.TabIndex = 5 * i + 1
                SetShortcuts(Me.GcShortcut1, dst)
                Me.flpItems.Controls.Add(dst)
                ' Only the name column is made clickable, so only it gets the hover and click
                ' handlers.
                AddHandler dst.MouseClick, AddressOf 作者名_MouseClick
                AddHandler dst.MouseEnter, AddressOf 作者名_MouseEnter
                AddHandler dst.MouseLeave, AddressOf 作者名_MouseLeave

                src = 作者名かな
                dst = CopyControl(作者名かな)
                dst.Name = src.Name & i
                dst.TabIndex = 5 * i + 2
                SetShortcuts(Me.GcShortcut1, dst)
                Me.flpItems.Controls.Add(dst)

                src = 作者名英語
                dst = CopyControl(作者名英語)
                dst.Name = src.Name & i
                dst.TabIndex = 5 * i + 3
                SetShortcuts(Me.GcShortcut1, dst)
                Me.flpItems.Controls.Add(dst)

                src = 生没年
                dst = CopyControl(生没年)
                dst.Name = src.Name & i
                dst.TabIndex = 5 * i + 4
                SetShortcuts(Me.GcShortcut1, dst)
                Me.flpItems.Controls.Add(dst)
            Next i

            Call fMain.SetEditModeEnabled()

            Cursor.Current = Cursors.Default

            ' The first page is loaded right away, and then redrawing is switched off on each
            ' top-level control until Timer1 fires.
            Page = 1
            Call Me.SetRecord()

            For Each c As Control In Me.Controls
                SendMessage(c.Handle, WM_SETREDRAW, 0, 0)
            Next

            Me.Timer1.Enabled = True

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Runs only once. It turns itself off, switches redrawing back on that Load switched off,
        ' and repaints the whole form.
        Me.Timer1.Enabled = False

        For Each c As Control In Me.Controls
            SendMessage(c.Handle, WM_SETREDRAW, 1, 0)
        Next

        Me.Refresh()
    End Sub

    Private Sub 検索キーワード_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 検索キーワード.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Moves focus to the search button before searching, so the keyword box is no longer
            ' the focused control.
            Me.btn検索実行.Focus()
            Call btn検索実行_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btn検索実行_Click(sender As System.Object, e As System.EventArgs) Handles btn検索実行.Click
        ' Every new search starts again at page 1.
        Page = 1
        Call SetRecord()
    End Sub

    Private Sub btn作者追加_Click(sender As System.Object, e As System.EventArgs) Handles btn作者追加F.Click, btn作者追加H.Click
        Dim f As New f222_作者編集
        f.Location = fMainImage.Location
        f.Size = fMainImage.Size
        f.MdiParent = fMain
        ' Opens the edit form as an MDI child laid over fMainImage, with RecordId set to -1. The
        ' click handler below passes a row's 作者台帳ID instead.
        f.RecordId = -1
        f.Show()
        fMain.f000_main_Resize(Nothing, Nothing)
    End Sub

    Private Sub btn作者印刷_Click(sender As System.Object, e As System.EventArgs) Handles btn作者印刷F.Click, btn作者印刷H.Click
        ' Modal dialog owned by fMain. It is disposed once it closes.
        Dim f As New f216_作者印刷
        f.ShowDialog(fMain)
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Gives the name boxes a link-like look: red while hovered, blue otherwise.
    ''' </summary>
    Private Sub 作者名_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 作者名.MouseEnter
        Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
        txt.ForeColor = Color.FromArgb(224, 0, 0)
    End Sub
    Private Sub 作者名_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 作者名.MouseLeave
        Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
        txt.ForeColor = Color.FromArgb(0, 0, 224)
    End Sub

    Private Sub 作者名_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 作者名.MouseClick
        Dim txt As GrapeCity.Win.Editors.GcTextBox
        txt = sender
        ' Opens the reference form only when no text is selected, so dragging to select a name
        ' does not open it. Rows left unfilled since Load have no Tag.
        If txt.SelectedText.Length = 0 Then
            If Not (txt.Tag Is Nothing) Then
                Dim f As New f221_作者参照
                f.Location = fMainImage.Location
                f.Size = fMainImage.Size
                f.MdiParent = fMain
                f.RecordId = txt.Tag
                f.Show()
                fMain.f000_main_Resize(Nothing, Nothing)
                ' Sets the colour back as if the pointer had left, because the new form now covers
                ' the list.
                Call 作者名_MouseLeave(sender, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws a grey border around each visible page label. Labels whose text is "..." get no
    ''' border.
    ''' </summary>
    Private Sub flpPageNavi_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles flpPageNaviF.Paint, flpPageNaviH.Paint
        Dim FlowLayoutPanel1 As FlowLayoutPanel = sender

        For Each Ctrl As Control In FlowLayoutPanel1.Controls
            If TypeOf Ctrl Is Label Then
                Dim Lbl As Label : Lbl = Ctrl
                If Lbl.Visible And Lbl.Text <> "..." Then
                    e.Graphics.DrawRectangle(Pens.DarkGray, Lbl.Left - 1, Lbl.Top - 1, Lbl.Width + 1, Lbl.Height + 1)
                End If
            End If
        Next
    End Sub

    Private Sub lblPagenavi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPagenaviPH.MouseEnter, lblPagenaviFH.MouseEnter, lblPageNavi0H.MouseEnter, lblPageNavi1H.MouseEnter, lblPageNavi2H.MouseEnter, lblPageNavi3H.MouseEnter, lblPageNavi4H.MouseEnter, lblPageNavi5H.MouseEnter, lblPageNavi6H.MouseEnter, lblPageNavi7H.MouseEnter, lblPageNavi8H.MouseEnter, lblPageNavi9H.MouseEnter, lblPageNaviLH.MouseEnter, lblPageNaviNH.MouseEnter, lblPagenaviPF.MouseEnter, lblPagenaviFF.MouseEnter, lblPageNavi0F.MouseEnter, lblPageNavi1F.MouseEnter, lblPageNavi2F.MouseEnter, lblPageNavi3F.MouseEnter, lblPageNavi4F.MouseEnter, lblPageNavi5F.MouseEnter, lblPageNavi6F.MouseEnter, lblPageNavi7F.MouseEnter, lblPageNavi8F.MouseEnter, lblPageNavi9F.MouseEnter, lblPageNaviLF.MouseEnter, lblPageNaviNF.MouseEnter
        Dim lbl As Label

        lbl = sender

        ' Labels with no Tag, such as the current page, keep their colours. The same check guards
        ' the leave and click handlers below.
        If Not lbl.Tag Is Nothing Then
            lbl.ForeColor = Color.Crimson
            lbl.BackColor = Color.WhiteSmoke
        End If
    End Sub
    Private Sub lblPagenavi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPagenaviPH.MouseLeave, lblPagenaviFH.MouseLeave, lblPageNavi0H.MouseLeave, lblPageNavi1H.MouseLeave, lblPageNavi2H.MouseLeave, lblPageNavi3H.MouseLeave, lblPageNavi4H.MouseLeave, lblPageNavi5H.MouseLeave, lblPageNavi6H.MouseLeave, lblPageNavi7H.MouseLeave, lblPageNavi8H.MouseLeave, lblPageNavi9H.MouseLeave, lblPageNaviLH.MouseLeave, lblPageNaviNH.MouseLeave, lblPagenaviPF.MouseLeave, lblPagenaviFF.MouseLeave, lblPageNavi0F.MouseLeave, lblPageNavi1F.MouseLeave, lblPageNavi2F.MouseLeave, lblPageNavi3F.MouseLeave, lblPageNavi4F.MouseLeave, lblPageNavi5F.MouseLeave, lblPageNavi6F.MouseLeave, lblPageNavi7F.MouseLeave, lblPageNavi8F.MouseLeave, lblPageNavi9F.MouseLeave, lblPageNaviLF.MouseLeave, lblPageNaviNF.MouseLeave
        Dim lbl As Label

        lbl = sender

        If Not lbl.Tag Is Nothing Then
            lbl.ForeColor = SystemColors.ControlText
            lbl.BackColor = Color.White
        End If
    End Sub
    Private Sub lblPagenavi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPagenaviPH.Click, lblPagenaviFH.Click, lblPageNavi0H.Click, lblPageNavi1H.Click, lblPageNavi2H.Click, lblPageNavi3H.Click, lblPageNavi4H.Click, lblPageNavi5H.Click, lblPageNavi6H.Click, lblPageNavi7H.Click, lblPageNavi8H.Click, lblPageNavi9H.Click, lblPageNaviLH.Click, lblPageNaviNH.Click, lblPagenaviPF.Click, lblPagenaviFF.Click, lblPageNavi0F.Click, lblPageNavi1F.Click, lblPageNavi2F.Click, lblPageNavi3F.Click, lblPageNavi4F.Click, lblPageNavi5F.Click, lblPageNavi6F.Click, lblPageNavi7F.Click, lblPageNavi8F.Click, lblPageNavi9F.Click, lblPageNaviLF.Click, lblPageNaviNF.Click
        Dim lbl As Label

        lbl = sender

        If Not lbl.Tag Is Nothing Then
            ' Tag holds the target page number, set by SetPageNavi, and SetRecord then loads that
            ' page.
            Page = lbl.Tag
            Call SetRecord()
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim ctx As ContextMenuStrip
            ctx = sender

            Dim txt As GrapeCity.Win.Editors.GcTextBox

            ' Assumes the menu was opened on a GcTextBox. Any other control causes an exception,
            ' which ShowErrorMessage reports.
            txt = ctx.SourceControl

            ' Copy and web search need a selection. Select-all is offered only when there is text
            ' that is not already fully selected.
            Me.tsmiコピー.Enabled = txt.SelectionLength > 0
            Me.tsmiすべて選択.Enabled = txt.Text.Length > 0 And txt.SelectionLength < txt.Text.Length
            Me.tsmiGoogleで検索.Enabled = txt.SelectionLength > 0
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Try
            Dim cms As ContextMenuStrip

            cms = sender
            Dim txt As GrapeCity.Win.Editors.GcTextBox

            txt = cms.SourceControl

            ' The menu is closed before the chosen action runs.
            cms.Close()

            Select Case e.ClickedItem.Name
                Case "tsmiコピー"
                    txt.Copy()
                Case "tsmiすべて選択"
                    txt.SelectAll()
                Case "tsmiGoogleで検索"
                    ' The selected text is URL-encoded before it is added to the search query and
                    ' opened in the default app.
                    Dim googleword As String = System.Web.HttpUtility.UrlEncode(txt.SelectedText)
                    Dim url As String = "http://www.google.co.jp/search?hl=ja&q=" & googleword & "&lr=lang_ja"
                    OpenWithDefaultApp(url)
            End Select
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

End Class
