' Lists loan records from T300_貸出台帳 in pages of ListViewCnt rows, each row shown in six text boxes
' that Load clones from template controls and that later code finds again by name plus a row
' number. Load builds the rows, sets Page to 1 and calls SetRecord. The search button, Enter in
' the keyword box, UpdateRecord and the navigation labels each set Page and call SetRecord again.
' SetRecord counts the matching rows, sets RecordCnt and Pages, fills the rows and then calls
' SetPageNavi, which draws the header and footer navigators from those shared fields. Clicking a
' row title opens f321_貸出参照 for that record, and the header and footer buttons open an add form or
' a print dialog.
Imports System.Data.OleDb

Imports GrapeCity.Win.Editors

Public Class f311_貸出一覧

    ''' <summary>
    ''' Rows per page and also the number of cloned row sets made in Load, so every row number
    ''' SetRecord looks up must lie between 1 and this value.
    ''' </summary>
    Const ListViewCnt As Integer = 50

    ''' <summary>
    ''' Count of rows matching the current filter; SetRecord sets it before SetPageNavi reads it.
    ''' </summary>
    Public RecordCnt As Integer
    ''' <summary>
    ''' Page count, rounded up from RecordCnt / ListViewCnt; it is 0 when nothing matches.
    ''' </summary>
    Dim Pages As Integer
    ''' <summary>
    ''' Current page, counted from 1; each caller sets it before calling SetRecord.
    ''' </summary>
    Dim Page As Integer
    ''' <summary>
    ''' The WHERE clause of the last search, including the "WHERE " prefix, or an empty string when
    ''' the keyword box was empty.
    ''' </summary>
    Public SqlWhere As String

    ''' <summary>
    ''' Any move, by the user or by code, puts the form back with its left edge at the main menu's
    ''' width and its top at 0.
    ''' </summary>
    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        'メインフォームに対するフォーム位置の調整
        Me.Location = New Point(mMain.fMainMenu.Width, 0)
    End Sub

    Private Sub Form_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        'スクロールバーの位置が変更になればその位置を常に保持する
        Me.Tag = Me.AutoScrollPosition
    End Sub

    Private Sub Form_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        'スクロールバーの位置が変更になればその位置を常に保持する
        Me.Tag = Me.AutoScrollPosition
    End Sub

    ''' <summary>
    ''' Shows "N 件中 a～b" text and a sliding window of at most ten numbered labels, plus first/last,
    ''' gap and previous/next labels, in both the header (H) and footer (F) navigators. Each label's
    ''' Tag holds the page it jumps to, and a Tag of Nothing makes the hover and click handlers
    ''' ignore it.
    ''' </summary>
    Private Sub SetPageNavi()

        Try
            'HelpProviderの名前空間を設定
            Me.HelpProvider1.HelpNamespace = mMain.HelpFilePath

            Dim FirstPage As Integer
            Dim LastPage As Integer
            ' With no matches, a second count over the whole table tells an empty table (blank
            ' text) apart from a filter that matched nothing (a message). In both cases the footer
            ' panel is hidden.
            If RecordCnt = 0 Then
                If DCount(mMain.CnData, "T300_貸出台帳", Nothing, 0) = 0 Then
                    Me.lbl検索結果件数H.Text = ""
                    Me.lbl検索結果件数F.Text = Me.lbl検索結果件数H.Text
                    Me.pnlItemsFooter.Visible = False
                Else
                    Me.lbl検索結果件数H.Text = "条件に一致する貸出は見つかりませんでした。"
                    Me.lbl検索結果件数F.Text = Me.lbl検索結果件数H.Text
                    Me.pnlItemsFooter.Visible = False
                End If
            Else
                Dim FirstRecord As Integer
                Dim LastRecord As Integer
                ' Example: Page 3 and RecordCnt 120 give FirstRecord 101; 50 * 3 = 150 is not
                ' below 120, so LastRecord is 120.
                FirstRecord = ListViewCnt * (Page - 1) + 1
                If ListViewCnt * Page < RecordCnt Then
                    LastRecord = ListViewCnt * Page
                Else
                    LastRecord = RecordCnt
                End If
                Me.lbl検索結果件数H.Text = String.Format("検索結果（ {0,0:#,##0} 件中 {1,0:#,##0}～{2,0:#,##0} 件を表示 ）", RecordCnt, FirstRecord, LastRecord)
                Me.lbl検索結果件数F.Text = Me.lbl検索結果件数H.Text
                Me.pnlItemsFooter.Visible = True
            End If
            ' The window starts 4 pages before Page, but no later than Pages - 9, so that ten
            ' pages still fit, and no earlier than 1. With Pages 20: Page 7 gives 3..12 and Page
            ' 15 gives 11..20. With Pages 0, FirstPage is clamped to 1 and LastPage to 0, so the
            ' loop below runs zero times.
            If Page - 4 < Pages - 9 Then
                FirstPage = Page - 4
            Else
                FirstPage = Pages - 9
            End If
            If FirstPage < 1 Then FirstPage = 1
            LastPage = FirstPage + 9
            If LastPage > Pages Then LastPage = Pages

            '先ず全てのページナビゲータを隠す
            Me.flpPageNaviH.Visible = False
            Me.flpPageNaviF.Visible = False
            For Each ctlc As Control In Me.flpPageNaviH.Controls
                ctlc.Visible = False
            Next
            For Each ctlc As Control In Me.flpPageNaviF.Controls
                ctlc.Visible = False
            Next

            ' i - FirstPage maps the window onto the fixed slots lblPageNavi0 to lblPageNavi9, so
            ' a window wider than ten pages would ask for a slot that does not exist.
            For i = FirstPage To LastPage
                Dim L As Label
                L = GetControl(Me, "lblPageNavi" & CStr(i - FirstPage) & "H")
                Dim LF As Label
                LF = GetControl(Me, "lblPageNavi" & CStr(i - FirstPage) & "F")
                ' The current page is styled as selected, and its Tag is set to Nothing so that it
                ' cannot be hovered or clicked.
                If i = Page Then
                    With L
                        .Visible = True
                        .Text = i
                        .Tag = Nothing
                        .ForeColor = Color.White
                        .BackColor = Color.DarkGray
                        .Cursor = Cursors.Default
                    End With
                    With LF
                        .Visible = True
                        .Text = i
                        .Tag = Nothing
                        .ForeColor = Color.White
                        .BackColor = Color.DarkGray
                        .Cursor = Cursors.Default
                    End With
                Else
                    With L
                        .Visible = True
                        .Text = i
                        .Tag = i
                        .ForeColor = SystemColors.ControlText
                        .BackColor = Color.White
                        .Cursor = Cursors.Hand
                    End With
                    With LF
                        .Visible = True
                        .Text = i
                        .Tag = i
                        .ForeColor = SystemColors.ControlText
                        .BackColor = Color.White
                        .Cursor = Cursors.Hand
                    End With
                End If
            Next
            ' The jump-to-page-1 label is needed only when page 1 lies outside the window; the
            ' last-page label below follows the same rule for Pages.
            If FirstPage > 1 Then
                Me.lblPagenaviFH.Visible = True
                Me.lblPagenaviFH.Text = 1
                Me.lblPagenaviFH.Tag = 1
                Me.lblPagenaviFF.Visible = True
                Me.lblPagenaviFF.Text = 1
                Me.lblPagenaviFF.Tag = 1
            End If
            If LastPage < Pages Then
                Me.lblPageNaviLH.Visible = True
                Me.lblPageNaviLH.Text = Pages
                Me.lblPageNaviLH.Tag = Pages
                Me.lblPageNaviLF.Visible = True
                Me.lblPageNaviLF.Text = Pages
                Me.lblPageNaviLF.Tag = Pages
            End If
            ' The gap labels appear only when at least one page is hidden between a first or last
            ' label and the window. For example, FirstPage 3 hides page 2, but FirstPage 2 hides
            ' nothing.
            If FirstPage > 2 Then
                Me.lblPageNaviPCH.Visible = True
                Me.lblPageNaviPCF.Visible = True
            End If
            If LastPage < Pages - 1 Then
                Me.lblPageNaviNCH.Visible = True
                Me.lblPageNaviNCF.Visible = True
            End If
            ' Previous and next carry their target page in Tag and are shown only when such a page
            ' exists.
            If Page > 1 Then
                Me.lblPagenaviPH.Visible = True
                Me.lblPagenaviPH.Tag = CInt(Page - 1)
                Me.lblPagenaviPF.Visible = True
                Me.lblPagenaviPF.Tag = CInt(Page - 1)
            End If
            If Page < Pages Then
                Me.lblPageNaviNH.Visible = True
                Me.lblPageNaviNH.Tag = CInt(Page + 1)
                Me.lblPageNaviNF.Visible = True
                Me.lblPageNaviNF.Tag = CInt(Page + 1)
            End If

            ' Left is computed from the width read back after it is set to 0. The division by /
            ' gives a Double, which is rounded when it is stored in the Integer Left.
            flpPageNaviH.Width = 0
            flpPageNaviH.Left = (pnlItemsHeader.Width - flpPageNaviH.Width) / 2
            flpPageNaviF.Width = 0
            flpPageNaviF.Left = (pnlItemsFooter.Width - flpPageNaviF.Width) / 2

            flpPageNaviH.Visible = True
            flpPageNaviF.Visible = True

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads Page, runs a count query and then a list query with the same WHERE clause, and steps
    ''' past earlier pages' rows by reading forward. It fills at most ListViewCnt row sets, hides
    ''' the unused ones, resizes the list and calls SetPageNavi. An error at any step is shown
    ''' through ShowErrorMessage and the rest is skipped.
    ''' </summary>
    Private Sub SetRecord()
        Try
            '貸出台帳に対する表示を行う
            Dim Si As Integer
            Dim Pos As Point

            Cursor.Current = Cursors.WaitCursor

            Dim strWhere As String
            If Me.検索キーワード.Text.Length > 0 Then
                ' Single quotes in the keyword are doubled before the text goes into the SQL. The
                ' search runs over the loan title and carrier name joined by a space.
                strWhere = "WHERE " & GetDoitsuSearch(Me.検索キーワード.Text.Replace("'", "''"), "[貸出件名] & ' ' & [運搬業者名]")
            Else
                strWhere = ""
            End If
            Me.SqlWhere = strWhere

            Dim strSQL As String
            strSQL = "SELECT COUNT(*) FROM T300_貸出台帳 " & strWhere
            Dim cmd As New OleDbCommand(strSQL, mMain.CnData)
            Dim dr As OleDbDataReader
            dr = cmd.ExecuteReader()
            dr.Read()

            ' Pages is rounded up: 120 rows give 120 \ 50 = 2 with remainder 20, so 3 pages, while
            ' 100 rows give exactly 2.
            Me.RecordCnt = dr(0)
            dr.Close()
            Pages = Me.RecordCnt \ ListViewCnt
            If (Me.RecordCnt Mod ListViewCnt) > 0 Then Pages = Pages + 1
            ' Ordering by loan date and then by ID, both newest first, gives ties a fixed order,
            ' so the rows that fall on each page stay the same between calls.
            strSQL = "SELECT T300_貸出台帳.* FROM T300_貸出台帳 " & strWhere & " ORDER BY T300_貸出台帳.貸出日 DESC, T300_貸出台帳.貸出台帳ID DESC"
            cmd = New OleDbCommand(strSQL, mMain.CnData)
            dr = cmd.ExecuteReader()

            ' Skips the rows of earlier pages: Page 3 reads and drops 100 rows, and Page 1 gives a
            ' range of 0 to -1, so no row is skipped.
            For Si = 0 To ListViewCnt * (Page - 1) - 1
                dr.Read()
            Next
            Dim tbc As GcTextBox
            Si = 0
            ' Si is the 1-based row number that is appended to the control names. The title box's
            ' Tag keeps the record ID, which the MouseClick handler reads.
            While dr.Read()
                Si = Si + 1

                tbc = GetControl(Me, "貸出件名" & Si)
                tbc.Tag = dr("貸出台帳ID").ToString
                tbc.Text = dr("貸出件名").ToString
                tbc.Visible = True

                tbc = GetControl(Me, "貸出日" & Si)
                tbc.Text = SeirekiFormat(dr("貸出日"))
                tbc.Visible = True

                tbc = GetControl(Me, "返却日" & Si)
                tbc.Text = SeirekiFormat(dr("返却日"))
                tbc.Visible = True

                tbc = GetControl(Me, "返却済" & Si)
                If CBool(dr("返却確認YN")) Then
                    tbc.Text = "返却済"
                Else
                    tbc.Text = ""
                End If
                tbc.Visible = True

                tbc = GetControl(Me, "貸出点数" & Si)
                tbc.Text = KingakuFormat(dr("貸出点数"))
                tbc.Visible = True

                tbc = GetControl(Me, "貸出金額" & Si)
                tbc.Text = KingakuFormat(dr("貸出金額"))
                tbc.Visible = True

                ' Stops after one page of rows, so the reader never touches rows of later pages.
                If Si >= ListViewCnt Then Exit While
            End While
            dr.Close()
            Dim FLPItemHeight As Integer
            With Label1
                ' Height covers Si + 1 rows of Label1's height plus margins. For example, a
                ' 20-pixel label with 3-pixel margins at top and bottom and Si = 50 gives 26 * 51
                ' + 1 = 1327.
                FLPItemHeight = (.Margin.Top + .Height + .Margin.Bottom) * (Si + 1) + 1
            End With
            Me.flpItems.Height = FLPItemHeight
            ' Hides the row sets from the last one down to Si + 1. The loop runs zero times on a
            ' full page and hides every row set when Si is 0.
            For i = ListViewCnt To Si + 1 Step -1
                tbc = GetControl(Me, "貸出件名" & i)
                tbc.Visible = False
                tbc = GetControl(Me, "貸出日" & i)
                tbc.Visible = False
                tbc = GetControl(Me, "返却日" & i)
                tbc.Visible = False
                tbc = GetControl(Me, "返却済" & i)
                tbc.Visible = False
                tbc = GetControl(Me, "貸出点数" & i)
                tbc.Visible = False
                tbc = GetControl(Me, "貸出金額" & i)
                tbc.Visible = False
            Next

            SetPageNavi()

            ' Runs the layout chain by hand, so that pnlOuter's height follows the footer's new
            ' position.
            flpItems_Layout(Nothing, Nothing)
            ' AutoScrollPosition returns negative offsets, so X is negated to keep the horizontal
            ' scroll, while Y is set to 0 to return to the top.
            Pos = Me.AutoScrollPosition
            Me.AutoScrollPosition = New Point(-Pos.X, 0)
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try


    End Sub


    ''' <summary>
    ''' Reruns the current keyword search from page 1, as if the search button had been clicked.
    ''' </summary>
    Public Sub UpdateRecord()
        Me.btn検索実行_Click(Nothing, Nothing)
    End Sub

    Private Sub flpItems_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles flpItems.Layout
        Me.pnlFooter_Layout(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Makes pnlOuter exactly as tall as the bottom edge of pnlFooter.
    ''' </summary>
    Private Sub pnlFooter_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles pnlFooter.Layout
        Dim FormHeigth As Integer
        With pnlFooter
            FormHeigth = .Top + .Height
        End With
        Me.pnlOuter.Height = FormHeigth
    End Sub


    ''' <summary>
    ''' A pnlOuter narrower than the client area is centred. A wider one is placed at the scroll
    ''' offset X, which is 0 or negative.
    ''' </summary>
    Private Sub f311貸出一覧_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            If Me.pnlOuter.Width > Me.ClientSize.Width Then
                Me.pnlOuter.Left = Me.AutoScrollPosition.X
            Else
                Me.pnlOuter.Left = (Me.ClientSize.Width - Me.pnlOuter.Width) / 2
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clones the six template controls ListViewCnt times and names the clones with suffixes 1 to
    ''' ListViewCnt, then shows page 1. Redraw of each direct child control is switched off until
    ''' Timer1 fires.
    ''' </summary>
    Private Sub f311貸出一覧_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'HelpProviderの名前空間を設定
            Me.HelpProvider1.HelpNamespace = mMain.HelpFilePath
            Cursor.Current = Cursors.WaitCursor


            For IC = 1 To ListViewCnt
                Dim ControlItem As Control
                Dim NewControl As Control

                ControlItem = Me.貸出件名
                NewControl = CopyControl(Me.貸出件名)
                NewControl.Name = ControlItem.Name & CStr(IC)
                ' TabIndex 6 * IC + 1 to 6 * IC + 6 makes tab order run row by row and then column
                ' by column; row 1, for example, gets 7 to 12.
                NewControl.TabIndex = 6 * IC + 1

                SetShortcuts(Me.GcShortcut1, NewControl)

                Me.flpItems.Controls.Add(NewControl)

                ' Handles clauses cover only the template, so each title clone gets its handlers
                ' attached here. The other five columns get no mouse handlers.
                AddHandler NewControl.MouseClick, AddressOf 貸出件名_MouseClick
                AddHandler NewControl.MouseEnter, AddressOf 貸出件名_MouseEnter
                AddHandler NewControl.MouseLeave, AddressOf 貸出件名_MouseLeave

                ControlItem = Me.貸出日
                NewControl = CopyControl(Me.貸出日)
                NewControl.Name = ControlItem.Name & CStr(IC)
                NewControl.TabIndex = 6 * IC + 2
                SetShortcuts(Me.GcShortcut1, NewControl)
                Me.flpItems.Controls.Add(NewControl)

                ControlItem = Me.返却日
                NewControl = CopyControl(Me.返却日)
                NewControl.Name = ControlItem.Name & CStr(IC)
                NewControl.TabIndex = 6 * IC + 3
                SetShortcuts(Me.GcShortcut1, NewControl)
                Me.flpItems.Controls.Add(NewControl)

                ControlItem = Me.返却済
                NewControl = CopyControl(Me.返却済)
                NewControl.Name = ControlItem.Name & CStr(IC)
                NewControl.TabIndex = 6 * IC + 4
                SetShortcuts(Me.GcShortcut1, NewControl)
                Me.flpItems.Controls.Add(NewControl)

                ControlItem = Me.貸出点数
                NewControl = CopyControl(Me.貸出点数)
                NewControl.Name = ControlItem.Name & CStr(IC)
                NewControl.TabIndex = 6 * IC + 5
                SetShortcuts(Me.GcShortcut1, NewControl)
                Me.flpItems.Controls.Add(NewControl)

                ControlItem = Me.貸出金額
                NewControl = CopyControl(Me.貸出金額)
                NewControl.Name = ControlItem.Name & CStr(IC)
                NewControl.TabIndex = 6 * IC + 6
                SetShortcuts(Me.GcShortcut1, NewControl)
                Me.flpItems.Controls.Add(NewControl)

            Next

            mMain.fMain.SetEditModeEnabled()
            Cursor.Current = Cursors.Default
            Page = 1
            SetRecord()

            ' WM_SETREDRAW 0 stops painting for each direct child. Timer1_Tick sends 1 and then
            ' refreshes the form, so the first paint waits for the timer.
            For Each ctl As Control In Me.Controls
                mMain.SendMessage(ctl.Handle, WM_SETREDRAW, 0, 0)
            Next
            Timer1.Enabled = True
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer switches itself off first, so redraw is restored once after each Load.
        Timer1.Enabled = False
        For Each ctl As Control In Me.Controls
            mMain.SendMessage(ctl.Handle, WM_SETREDRAW, 1, 0)
        Next
        Me.Refresh()

    End Sub

    Private Sub 検索キーワード_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 検索キーワード.KeyDown
        ' Enter moves focus to the search button and runs the same search as a click would.
        If e.KeyCode = Keys.Enter Then
            Me.btn検索実行.Focus()
            Me.btn検索実行_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btn検索実行_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn検索実行.Click
        ' A new search always starts on page 1, because the old page number may be beyond the new
        ' page count.
        Page = 1
        SetRecord()
    End Sub

    Private Sub btn貸出追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn貸出追加H.Click, btn貸出追加F.Click

        Dim FormChild As New f322_貸出編集

        FormChild.Location = mMain.fMainImage.Location
        FormChild.Size = mMain.fMainImage.Size
        FormChild.MdiParent = mMain.fMain
        ' Passes -1 as RecordId in place of a listed record's ID, then resizes the main form after
        ' the child is shown.
        FormChild.RecordId = -1
        FormChild.Show()
        mMain.fMain.f000_main_Resize(Nothing, Nothing)

    End Sub

    Private Sub btn貸出印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn貸出印刷H.Click, btn貸出印刷F.Click
        '印刷中フォームを挟み込む
        Dim fChild As New f316_貸出印刷
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        fChild.ShowDialog(mMain.fMain)
        fChild.Dispose()
    End Sub

    ''' <summary>
    ''' The template and every title clone share this handler, as well as the leave handler below,
    ''' which restores the colour.
    ''' </summary>
    Private Sub 貸出件名_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles 貸出件名.MouseEnter
        Dim ctlc As GcTextBox
        ctlc = sender
        ctlc.ForeColor = Color.FromArgb(224, 0, 0)
    End Sub

    Private Sub 貸出件名_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles 貸出件名.MouseLeave
        Dim ctlc As GcTextBox
        ctlc = sender
        ctlc.ForeColor = Color.FromArgb(0, 0, 224)
    End Sub

    Private Sub 貸出件名_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles 貸出件名.MouseClick
        Dim ctlc As GcTextBox
        ctlc = sender
        ' Opens the record only when no text is selected, so that selecting text to copy it does
        ' not open anything, and only when the box holds an ID in Tag.
        If ctlc.SelectedText.Length = 0 AndAlso ctlc.Tag IsNot Nothing Then
            Dim fChild As New f321_貸出参照
            fChild.Location = mMain.fMainImage.Location
            fChild.Size = mMain.fMainImage.Size
            fChild.MdiParent = mMain.fMain
            fChild.RecordId = CInt(ctlc.Tag)
            fChild.Show()

            mMain.fMain.f000_main_Resize(Nothing, Nothing)
            ' Sets the normal colour again after the child form opens, without waiting for a
            ' MouseLeave event.
            Me.貸出件名_MouseLeave(sender, Nothing)

        End If
    End Sub

    ''' <summary>
    ''' Draws a grey frame 1 pixel outside each visible navigator label, except labels whose text is
    ''' "...".
    ''' </summary>
    Private Sub flpPageNavi_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles flpPageNaviH.Paint, flpPageNaviF.Paint
        Dim flp As FlowLayoutPanel
        flp = sender
        For Each ctlc As Control In flp.Controls
            If TypeOf ctlc Is Label Then
                Dim lb As Label
                lb = ctlc
                If lb.Visible And lb.Text <> "..." Then
                    e.Graphics.DrawRectangle(Pens.DarkGray, lb.Left - 1, lb.Top - 1, lb.Width + 1, lb.Height + 1)
                End If
            End If
        Next
    End Sub

    Private Sub lblPagenavi_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPageNavi0H.MouseEnter, lblPageNavi1H.MouseEnter, lblPageNavi2H.MouseEnter, lblPageNavi3H.MouseEnter, lblPageNavi4H.MouseEnter, lblPageNavi5H.MouseEnter, lblPageNavi6H.MouseEnter, lblPageNavi7H.MouseEnter, lblPageNavi8H.MouseEnter, lblPageNavi9H.MouseEnter, lblPageNaviNH.MouseEnter, lblPagenaviFH.MouseEnter, lblPageNaviLH.MouseEnter, lblPagenaviPH.MouseEnter, lblPageNavi0F.MouseEnter, lblPageNavi1F.MouseEnter, lblPageNavi2F.MouseEnter, lblPageNavi3F.MouseEnter, lblPageNavi4F.MouseEnter, lblPageNavi5F.MouseEnter, lblPageNavi6F.MouseEnter, lblPageNavi7F.MouseEnter, lblPageNavi8F.MouseEnter, lblPageNavi9F.MouseEnter, lblPageNaviNF.MouseEnter, lblPagenaviFF.MouseEnter, lblPageNaviLF.MouseEnter, lblPagenaviPF.MouseEnter
        Dim lb As Label
        lb = sender
        ' Labels with no Tag, such as the current page, keep their colours while hovered.
        If lb.Tag IsNot Nothing Then
            lb.ForeColor = Color.Crimson
            lb.BackColor = Color.WhiteSmoke
        End If
    End Sub

    Private Sub lblPagenavi_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPageNavi0H.MouseLeave, lblPageNavi1H.MouseLeave, lblPageNavi2H.MouseLeave, lblPageNavi3H.MouseLeave, lblPageNavi4H.MouseLeave, lblPageNavi5H.MouseLeave, lblPageNavi6H.MouseLeave, lblPageNavi7H.MouseLeave, lblPageNavi8H.MouseLeave, lblPageNavi9H.MouseLeave, lblPageNaviNH.MouseLeave, lblPagenaviFH.MouseLeave, lblPageNaviLH.MouseLeave, lblPagenaviPH.MouseLeave, lblPageNavi0F.MouseLeave, lblPageNavi1F.MouseLeave, lblPageNavi2F.MouseLeave, lblPageNavi3F.MouseLeave, lblPageNavi4F.MouseLeave, lblPageNavi5F.MouseLeave, lblPageNavi6F.MouseLeave, lblPageNavi7F.MouseLeave, lblPageNavi8F.MouseLeave, lblPageNavi9F.MouseLeave, lblPageNaviNF.MouseLeave, lblPagenaviFF.MouseLeave, lblPageNaviLF.MouseLeave, lblPagenaviPF.MouseLeave
        Dim lb As Label
        lb = sender
        If lb.Tag IsNot Nothing Then
            lb.ForeColor = SystemColors.ControlText
            lb.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Moves to the page stored in Tag. SetRecord builds its WHERE clause again from the text in
    ''' the keyword box at that moment, so text that was edited without running a search already
    ''' takes effect here.
    ''' </summary>
    Private Sub lblPagenavi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPageNavi0H.Click, lblPageNavi1H.Click, lblPageNavi2H.Click, lblPageNavi3H.Click, lblPageNavi4H.Click, lblPageNavi5H.Click, lblPageNavi6H.Click, lblPageNavi7H.Click, lblPageNavi8H.Click, lblPageNavi9H.Click, lblPageNaviNH.Click, lblPagenaviFH.Click, lblPageNaviLH.Click, lblPagenaviPH.Click, lblPageNavi0F.Click, lblPageNavi1F.Click, lblPageNavi2F.Click, lblPageNavi3F.Click, lblPageNavi4F.Click, lblPageNavi5F.Click, lblPageNavi6F.Click, lblPageNavi7F.Click, lblPageNavi8F.Click, lblPageNavi9F.Click, lblPageNaviNF.Click, lblPagenaviFF.Click, lblPageNaviLF.Click, lblPagenaviPF.Click
        Dim lb As Label
        lb = sender
        If lb.Tag IsNot Nothing Then
            Page = CInt(lb.Tag)
            Me.SetRecord()
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim CMS As ContextMenuStrip
            Dim CTL As GrapeCity.Win.Editors.GcTextBox

            CMS = sender
            ' SourceControl is assigned to a GcTextBox; any failure in that cast or in the code
            ' below is caught and shown.
            CTL = CMS.SourceControl
            Me.tsmiコピー.Enabled = CTL.SelectionLength > 0
            ' Select All is offered only when there is text and it is not already fully selected.
            Me.tsmiすべて選択.Enabled = (CTL.Text.Length > 0 And CTL.SelectionLength < CTL.Text.Length)
            Me.tsmiGoogleで検索.Enabled = CTL.SelectionLength > 0
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Try
            Dim CMS As ContextMenuStrip
            Dim CTL As GrapeCity.Win.Editors.GcTextBox

            CMS = sender
            CTL = CMS.SourceControl
            ' The menu is closed before the chosen action runs, and the action is picked by the
            ' clicked item's Name.
            CMS.Close()
            Select Case e.ClickedItem.Name
                Case "tsmiコピー"
                    CTL.Copy()
                Case "tsmiすべて選択"
                    CTL.SelectAll()
                Case "tsmiGoogleで検索"
                    Dim SearchWords As String
                    Dim SearchURL As String
                    ' The selected text is URL-encoded and added to a web search query, which is
                    ' then opened with the default application.
                    SearchWords = System.Web.HttpUtility.UrlEncode(CTL.SelectedText) '検索したい文字列を指定します
                    SearchURL = "http://www.google.co.jp/search?hl=ja&q=" & SearchWords & "&lr=lang_ja"
                    OpenWithDefaultApp(SearchURL)
            End Select
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

End Class
