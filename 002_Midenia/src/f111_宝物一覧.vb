Imports System.Data.OleDb
Imports GrapeCity.Win.Editors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f111_宝物一覧
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細製作国時代1ID As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細製作国時代2ID As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton5 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細文化財指定ID As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton6 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Shared by the item text boxes, whose menu state is set in ContextMenuStrip1_Opening from the
    ''' text box that opened the menu.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiすべて選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiGoogleで検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lbl貸出中 As System.Windows.Forms.Label
    Friend WithEvents 貸出中 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 詳細文化財指定番号 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel11 As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' A single pop-up list reused for author suggestions. It is positioned under whichever field
    ''' SakusyaCtl points to and hidden whenever the search panels switch or a search runs.
    ''' </summary>
    Friend WithEvents 作者名候補 As GrapeCity.Win.Editors.GcListBox
    Friend WithEvents ListColumn1 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents 詳細所蔵者名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton8 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細委託先名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton9 As GrapeCity.Win.Editors.DropDownButton

    ''' <summary>
    ''' 宝物一覧に表示する件数
    ''' </summary>
    Const ListViewCnt As Integer = 50

    ''' <summary>
    ''' 検索対象のレコード総数
    ''' </summary>
    Public RecordCnt As Integer

    ''' <summary>
    ''' 検索対象の宝物IDを格納する。
    ''' </summary>
    Public RecordIds As Integer()

    ''' <summary>
    ''' The As clause covers both names, so Pages and Page are both Integer, and each is 0 until
    ''' assigned.
    ''' </summary>
    Private Pages, Page As Integer

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to its events. It is Nothing
    ''' until assigned, and as a reference it shares whichever text box it is set to rather than
    ''' holding a copy.
    ''' </summary>
    Private SakusyaCtl As GrapeCity.Win.Editors.GcTextBox

    ''' <summary>
    ''' The Finally block makes the base-class dispose run even if disposing the component container
    ''' throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' 現在の検索条件で再検索し、1ページ目に戻る。
    ''' </summary>
    Public Sub UpdateRecord()
        ' Both arguments are Nothing because the click handler never reads them. The call keeps
        ' the current search panel and conditions but resets Page to 1.
        Call btn検索実行_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Hidden item panels are skipped without taking a row, so visible rows stack with no gaps.
    ''' </summary>
    Private Sub pnlItems_Layout(sender As Object, e As LayoutEventArgs) Handles pnlItems.Layout
        ' 表示中の宝物を上から順に並べる。
        Dim row As Integer = 0
        For i As Integer = 1 To ListViewCnt
            ' The string indexer returns Nothing for a missing key. A name lookup before Load has
            ' created the copies is therefore skipped, not an error.
            Dim pnl As Control = pnlItems.Controls("pnlItem" & i)
            If pnl IsNot Nothing AndAlso pnl.Visible Then
                ' The row pitch comes from the hidden template. For example, Margin.Top 5, Height
                ' 120 and Margin.Bottom 5 give a pitch of 130, so the third visible row (row 2)
                ' lands at Y = 130*2+5 = 265.
                pnl.Location = New Point(pnlItem.Left, (pnlItem.Margin.Top + pnlItem.Height + pnlItem.Margin.Bottom) * row + pnlItem.Margin.Top)
                row += 1
            End If
        Next i
        ' Called directly so pnlOuter is resized as soon as the item stack changes, not only when
        ' the footer lays itself out.
        Call pnlFooter_Layout(Nothing, Nothing)
    End Sub

    Private Sub pnlFooter_Layout(sender As Object, e As LayoutEventArgs) Handles pnlFooter.Layout
        ' The outer panel ends exactly at the footer's bottom edge, so scrolling covers the whole
        ' list plus footer.
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    Private Sub f111_宝物一覧_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            ' AutoScrollPosition.X is zero or negative, so a too-wide panel moves left with the
            ' scroll. The "/" gives a Double that is rounded to an Integer, so a client width of
            ' 1001 with a panel of 800 gives 100.5, then 100 (round-to-even).
            If Me.pnlOuter.Width > Me.ClientSize.Width Then
                Me.pnlOuter.Left = Me.AutoScrollPosition.X
            Else
                Me.pnlOuter.Left = (Me.ClientSize.Width - Me.pnlOuter.Width) / 2
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f111_宝物一覧_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            Me.HelpProvider1.HelpNamespace = HelpFilePath
            Cursor.Current = Cursors.WaitCursor

            ' 非表示の pnlItem を雛形に、子コントロールごと ListViewCnt 件分複製する。
            ' 名前は雛形の名前＋行番号（pnlItem1、作品名1 など）で、SetRecord はこの名前で探す。
            For i As Integer = 1 To ListViewCnt
                ' Each of the ListViewCnt rows gets its own panel copy. Handles clauses bind only
                ' to the designed template, so every event on a copy must be wired with AddHandler
                ' here.
                Dim pnl As Panel = CopyControl(pnlItem)
                pnl.Name = pnlItem.Name & i
                pnl.TabIndex = i
                pnl.BackColor = pnlItem.BackColor
                ' Copies start hidden, and pnlItems_Layout skips hidden panels, so unused rows
                ' take no space.
                pnl.Visible = False
                ' Without this handler the copies would have no gray border, because
                ' pnlItem_Paint's Handles clause covers only the template.
                AddHandler pnl.Paint, AddressOf pnlItem_Paint

                For Each src As Control In pnlItem.Controls
                    Dim dst As Control = CopyControl(src)
                    ' The row-number suffix keeps child names unique per row; for example, row 7
                    ' gets 作品名7 and 作品画像7.
                    dst.Name = src.Name & i
                    ' Only text-box copies get the shortcut registrations.
                    If TypeOf dst Is GcTextBox Then SetShortcuts(Me.GcShortcut1, dst)
                    pnl.Controls.Add(dst)
                    ' Only the title and image copies become clickable. Other child copies get no
                    ' handlers.
                    Select Case src.Name
                        Case "作品名"
                            AddHandler dst.MouseClick, AddressOf 作品名_MouseClick
                            AddHandler dst.MouseEnter, AddressOf 作品名_MouseEnter
                            AddHandler dst.MouseLeave, AddressOf 作品名_MouseLeave
                        Case "作品画像"
                            AddHandler dst.MouseClick, AddressOf 作品画像_MouseClick
                    End Select
                Next src

                ' Adding the panel to pnlItems last means its children are already in place when
                ' it joins the layout.
                Me.pnlItems.Controls.Add(pnl)
            Next i

            ' 詳細検索の選択肢。先頭の空行（インデックス 0）は「条件なし」。
            SetComboItems(詳細作品分類1ID, "SELECT 作品分類ID, 作品分類1 FROM T803_作品分類マスタ WHERE 作品分類2 Is Null ORDER BY 表示順, 作品分類ID")
            ' Level-2 classifications are the master rows with a non-null 作品分類2, and level-1 rows
            ' are those where it is null. Both combos therefore read the same table with opposite
            ' filters.
            SetComboItems(詳細作品分類2ID, "SELECT 作品分類ID, 作品分類2 FROM T803_作品分類マスタ WHERE 作品分類2 Is Not Null ORDER BY 表示順, 作品分類ID")
            SetComboItems(詳細製作国時代1ID, "SELECT 国時代ID, 国名 FROM T805_国時代マスタ WHERE 時代名 Is Null ORDER BY 表示順, 国時代ID")
            ' Countries and eras split the same way, on whether 時代名 is null.
            SetComboItems(詳細製作国時代2ID, "SELECT 国時代ID, 時代名 FROM T805_国時代マスタ WHERE 時代名 Is Not Null ORDER BY 表示順, 国時代ID")
            SetComboItems(詳細文化財指定ID, "SELECT 文化財指定ID, 文化財指定名 FROM T802_文化財指定マスタ ORDER BY 表示順, 文化財指定ID")
            ' The query returns a single column, so column 0 supplies the value.
            SetComboItems(詳細所蔵者名, "SELECT 所蔵者名 FROM T811_所蔵者マスタ ORDER BY 表示順, 所蔵者ID")
            SetComboItems(詳細委託先名, "SELECT 委託先名 FROM T812_委託先マスタ ORDER BY 表示順, 委託先ID")

            Call fMain.SetEditModeEnabled()

            Cursor.Current = Cursors.Default

            ' The item copies and combo lists must exist before this first SetRecord, which looks
            ' controls up by name.
            Page = 1
            Call Me.SetRecord()

            ' 描画は Timer1 で再開する。
            For Each c As Control In Me.Controls
                ' Only the form's direct children are suspended. Because Timer1 is enabled
                ' afterwards, its first tick turns redraw back on.
                SendMessage(c.Handle, WM_SETREDRAW, 0, 0)
            Next

            Me.Timer1.Enabled = True

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' コンボに SQL の結果を入れる。列 0 が値、表示は TextSubItemIndex の列。先頭に空行を置く。
    ''' </summary>
    Private Sub SetComboItems(cmb As GcComboBox, strSQL As String)
        ' Fill opens and closes CnData itself if the connection is closed, and Tables(0) is the
        ' single result of the query.
        Dim tDs As New DataSet
        Dim tdbadp As New OleDbDataAdapter(New OleDbCommand(strSQL, CnData))
        tdbadp.Fill(tDs)
        Dim tDt As DataTable = tDs.Tables(0)
        ' The inserted row has every column DBNull, so index 0 shows blank and stands for no
        ' condition.
        tDt.Rows.InsertAt(tDt.NewRow, 0)
        cmb.DataSource = tDt
        ' ID の列は一覧に出さない。
        For i As Integer = 0 To tDt.Columns.Count - 1
            ' One list column is added per result column, and only the TextSubItemIndex column is
            ' shown. For example, a two-column query with TextSubItemIndex 1 hides the ID in
            ' column 0.
            Dim col As New ListColumn
            col.DataPropertyName = tDt.Columns(i).ColumnName
            col.Visible = (i = cmb.TextSubItemIndex)
            cmb.ListColumns.Add(col)
        Next i
        ' Starting at index 0 leaves each condition empty until the user picks one.
        cmb.SelectedIndex = 0
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Disabling first makes the tick run only once per Load.
        Me.Timer1.Enabled = False

        For Each c As Control In Me.Controls
            SendMessage(c.Handle, WM_SETREDRAW, 1, 0)
        Next

        Me.Refresh()
    End Sub

    Private Sub lnk検索_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk簡単検索.LinkClicked, lnk詳細検索.LinkClicked
        ' 表示中の検索パネルで SetRecord の検索方法が決まる。
        Me.pnl簡単検索.Visible = (sender Is Me.lnk簡単検索)
        ' Exactly one search panel is visible at any time.
        Me.pnl詳細検索.Visible = Not Me.pnl簡単検索.Visible
        ' The list is hidden because its anchor field may be in the panel being hidden.
        Me.作者名候補.Visible = False
    End Sub

    Private Sub 簡単キーワード_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 簡単キーワード.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus moves to the search button before the search runs, with Page reset to 1 by the
            ' handler.
            Me.btn簡単検索実行.Focus()
            Call btn検索実行_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btn検索実行_Click(sender As System.Object, e As System.EventArgs) Handles btn簡単検索実行.Click, btn詳細検索実行.Click
        Me.作者名候補.Visible = False
        ' A new search always starts from page 1, even if the previous result was showing a later
        ' page.
        Page = 1
        Call SetRecord()
    End Sub

    Private Sub 詳細作者名_TextChanged(sender As Object, e As System.EventArgs) Handles 詳細作者名.TextChanged
        Try
            ' The sender is kept so that SetSakusya and the Escape key know which field to fill
            ' and refocus.
            SakusyaCtl = sender
            ' Empty input closes the list without querying.
            If SakusyaCtl.Text.Length = 0 Then
                Me.作者名候補.Visible = False
                Exit Sub
            End If

            ' 入力中の文字を含む作者名を候補にする。
            Dim strSQL As String = "SELECT T200_作者台帳.作者名 FROM T200_作者台帳 WHERE (((T200_作者台帳.作者名) Like ?)) ORDER BY T200_作者台帳.作者名かな, T200_作者台帳.作者名"
            Dim tdbcmd As New OleDbCommand(strSQL, CnData)
            ' The "?" is bound by position, so the name is only a label. The surrounding % signs
            ' match the input anywhere in the name.
            tdbcmd.Parameters.AddWithValue("@作者名", "%" & EscapeForLike(SakusyaCtl.Text) & "%")
            Dim tDs As New DataSet
            Dim tdbadp As New OleDbDataAdapter(tdbcmd)
            tdbadp.Fill(tDs)
            Dim tDt As DataTable = tDs.Tables(0)

            Me.作者名候補.DataSource = tDt
            If tDt.Rows.Count = 0 Then
                Me.作者名候補.Visible = False
            Else
                ' 入力欄のすぐ下に、最大 10 件分の高さで出す。
                Me.作者名候補.Location = Me.PointToClient(SakusyaCtl.Parent.PointToScreen(New Point(SakusyaCtl.Left, SakusyaCtl.Bottom)))
                Me.作者名候補.Width = SakusyaCtl.Width
                ' For example, with an ItemHeight of 16, 3 matches give 52 pixels and 25 matches
                ' give 16*10+4 = 164, with the rest reached by scrolling.
                Me.作者名候補.Height = Me.作者名候補.ItemHeight * Math.Min(tDt.Rows.Count, 10) + 4
                ' No item is preselected, so nothing is chosen until the user picks one.
                Me.作者名候補.SelectedIndex = -1
                Me.作者名候補.Visible = True
                Me.作者名候補.BringToFront()
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub 詳細作者名_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 詳細作者名.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                ' 候補一覧に移る。
                If Me.作者名候補.Visible Then
                    Me.作者名候補.Focus()
                    Me.作者名候補.SelectedIndex = 0
                    e.Handled = True
                End If
            ' Enter and Escape close the list but leave the typed text as it is.
            Case Keys.Enter, Keys.Escape
                Me.作者名候補.Visible = False
        End Select
    End Sub

    Private Sub 作者名候補_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 作者名候補.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call SetSakusya()
                e.Handled = True
            Case Keys.Escape
                Me.作者名候補.Visible = False
                ' Escape returns focus to the field that opened the list.
                SakusyaCtl.Focus()
                e.Handled = True
        End Select
    End Sub

    Private Sub 作者名候補_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 作者名候補.MouseClick
        Call SetSakusya()
    End Sub

    ''' <summary>
    ''' 選んだ候補を入力中の作者名欄に入れ、候補一覧を閉じる。
    ''' </summary>
    Private Sub SetSakusya()
        ' With no selection (-1), the field keeps its text and the list just closes.
        If Me.作者名候補.SelectedIndex >= 0 Then
            ' Setting Text fires 詳細作者名_TextChanged, which can show the list again. That is why
            ' hiding it comes after this line.
            SakusyaCtl.Text = Me.作者名候補.Items(Me.作者名候補.SelectedIndex).Text
        End If
        Me.作者名候補.Visible = False
        SakusyaCtl.Focus()
        ' The caret is placed after the inserted name.
        SakusyaCtl.SelectionStart = SakusyaCtl.Text.Length
    End Sub

    Private Sub btn宝物追加_Click(sender As System.Object, e As System.EventArgs) Handles btn宝物追加H.Click, btn宝物追加F.Click
        Dim f As New f122_宝物編集
        f.Location = fMainImage.Location
        f.Size = fMainImage.Size
        f.MdiParent = fMain
        ' 追加のときは RecordId に -1 を渡す。
        f.RecordId = -1
        f.Show()
        fMain.f000_main_Resize(Nothing, Nothing)
    End Sub

    Private Sub btn宝物印刷_Click(sender As System.Object, e As System.EventArgs) Handles btn宝物印刷H.Click, btn宝物印刷F.Click
        Dim f As New f116_宝物印刷
        ' A form shown with ShowDialog is not disposed on close, so it is disposed explicitly once
        ' the dialog returns.
        f.ShowDialog(fMain)
        f.Dispose()
    End Sub

    Private Sub 作品名_MouseEnter(sender As Object, e As System.EventArgs) Handles 作品名.MouseEnter
        Dim txt As GcTextBox = sender
        ' Red on hover and blue otherwise make the title look like a link.
        txt.ForeColor = Color.FromArgb(224, 0, 0)
    End Sub

    Private Sub 作品名_MouseLeave(sender As Object, e As System.EventArgs) Handles 作品名.MouseLeave
        Dim txt As GcTextBox = sender
        txt.ForeColor = Color.FromArgb(0, 0, 224)
    End Sub

    Private Sub 作品名_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 作品名.MouseClick
        Dim txt As GcTextBox = sender
        ' 文字を選択しているときは開かない。
        If txt.SelectedText.Length = 0 Then
            Call ShowItem(txt.Parent)
            ' The normal blue is restored directly after the record form opens.
            Call 作品名_MouseLeave(sender, Nothing)
        End If
    End Sub

    Private Sub 作品画像_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 作品画像.MouseClick
        ' The image's parent is its row panel, which carries the record ID.
        Call ShowItem(CType(sender, Control).Parent)
    End Sub

    ''' <summary>
    ''' 宝物のパネル（Tag は宝物台帳ID）の宝物参照を開く。
    ''' </summary>
    Private Sub ShowItem(pnl As Control)
        ' A panel with no Tag opens nothing.
        If pnl.Tag IsNot Nothing Then
            Dim f As New f121_宝物参照
            f.Location = fMainImage.Location
            f.Size = fMainImage.Size
            f.MdiParent = fMain
            f.RecordId = CInt(pnl.Tag)
            f.Show()
            fMain.f000_main_Resize(Nothing, Nothing)
        End If
    End Sub

    Private Sub pnlItem_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles pnlItem.Paint
        Dim pnl As Panel = sender
        ' Width-1 and Height-1 keep the right and bottom edges inside the drawable area.
        e.Graphics.DrawRectangle(Pens.DarkGray, 0, 0, pnl.Width - 1, pnl.Height - 1)
    End Sub

    Private Sub flpPageNavi_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles flpPageNaviF.Paint, flpPageNaviH.Paint
        Dim FlowLayoutPanel1 As FlowLayoutPanel = sender

        For Each Ctrl As Control In FlowLayoutPanel1.Controls
            If TypeOf Ctrl Is Label Then
                Dim Lbl As Label : Lbl = Ctrl
                ' The "..." label gets no border. The rectangle is drawn on the flow panel one
                ' pixel outside each label.
                If Lbl.Visible And Lbl.Text <> "..." Then
                    e.Graphics.DrawRectangle(Pens.DarkGray, Lbl.Left - 1, Lbl.Top - 1, Lbl.Width + 1, Lbl.Height + 1)
                End If
            End If
        Next
    End Sub

    Private Sub lblPagenavi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPagenaviPH.MouseEnter, lblPagenaviFH.MouseEnter, lblPageNavi0H.MouseEnter, lblPageNavi1H.MouseEnter, lblPageNavi2H.MouseEnter, lblPageNavi3H.MouseEnter, lblPageNavi4H.MouseEnter, lblPageNavi5H.MouseEnter, lblPageNavi6H.MouseEnter, lblPageNavi7H.MouseEnter, lblPageNavi8H.MouseEnter, lblPageNavi9H.MouseEnter, lblPageNaviLH.MouseEnter, lblPageNaviNH.MouseEnter, lblPagenaviPF.MouseEnter, lblPagenaviFF.MouseEnter, lblPageNavi0F.MouseEnter, lblPageNavi1F.MouseEnter, lblPageNavi2F.MouseEnter, lblPageNavi3F.MouseEnter, lblPageNavi4F.MouseEnter, lblPageNavi5F.MouseEnter, lblPageNavi6F.MouseEnter, lblPageNavi7F.MouseEnter, lblPageNavi8F.MouseEnter, lblPageNavi9F.MouseEnter, lblPageNaviLF.MouseEnter, lblPageNaviNF.MouseEnter
        Dim lbl As Label = sender
        ' Only labels with a Tag react to hover or clicks, so untagged labels stay inert.
        If Not lbl.Tag Is Nothing Then
            lbl.ForeColor = Color.Crimson
            lbl.BackColor = Color.WhiteSmoke
        End If
    End Sub

    Private Sub lblPagenavi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPagenaviPH.MouseLeave, lblPagenaviFH.MouseLeave, lblPageNavi0H.MouseLeave, lblPageNavi1H.MouseLeave, lblPageNavi2H.MouseLeave, lblPageNavi3H.MouseLeave, lblPageNavi4H.MouseLeave, lblPageNavi5H.MouseLeave, lblPageNavi6H.MouseLeave, lblPageNavi7H.MouseLeave, lblPageNavi8H.MouseLeave, lblPageNavi9H.MouseLeave, lblPageNaviLH.MouseLeave, lblPageNaviNH.MouseLeave, lblPagenaviPF.MouseLeave, lblPagenaviFF.MouseLeave, lblPageNavi0F.MouseLeave, lblPageNavi1F.MouseLeave, lblPageNavi2F.MouseLeave, lblPageNavi3F.MouseLeave, lblPageNavi4F.MouseLeave, lblPageNavi5F.MouseLeave, lblPageNavi6F.MouseLeave, lblPageNavi7F.MouseLeave, lblPageNavi8F.MouseLeave, lblPageNavi9F.MouseLeave, lblPageNaviLF.MouseLeave, lblPageNaviNF.MouseLeave
        Dim lbl As Label = sender
        If Not lbl.Tag Is Nothing Then
            lbl.ForeColor = SystemColors.ControlText
            lbl.BackColor = Color.White
        End If
    End Sub

    Private Sub lblPagenavi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPagenaviPH.Click, lblPagenaviFH.Click, lblPageNavi0H.Click, lblPageNavi1H.Click, lblPageNavi2H.Click, lblPageNavi3H.Click, lblPageNavi4H.Click, lblPageNavi5H.Click, lblPageNavi6H.Click, lblPageNavi7H.Click, lblPageNavi8H.Click, lblPageNavi9H.Click, lblPageNaviLH.Click, lblPageNaviNH.Click, lblPagenaviPF.Click, lblPagenaviFF.Click, lblPageNavi0F.Click, lblPageNavi1F.Click, lblPageNavi2F.Click, lblPageNavi3F.Click, lblPageNavi4F.Click, lblPageNavi5F.Click, lblPageNavi6F.Click, lblPageNavi7F.Click, lblPageNavi8F.Click, lblPageNavi9F.Click, lblPageNaviLF.Click, lblPageNaviNF.Click
        Dim lbl As Label = sender
        ' Tag は移動先のページ番号（SetPageNavi で設定）。
        If Not lbl.Tag Is Nothing Then
            ' The Tag is converted implicitly to Integer.
            Page = lbl.Tag
            Call SetRecord()
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim ctx As ContextMenuStrip = sender
            Dim txt As GcTextBox = ctx.SourceControl

            ' Copy and search need a selection.
            Me.tsmiコピー.Enabled = txt.SelectionLength > 0
            ' Select All is offered only when some text is not yet selected; for example, 10
            ' characters with 10 selected disables it.
            Me.tsmiすべて選択.Enabled = txt.Text.Length > 0 And txt.SelectionLength < txt.Text.Length
            Me.tsmiGoogleで検索.Enabled = txt.SelectionLength > 0
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Try
            Dim cms As ContextMenuStrip = sender
            Dim txt As GcTextBox = cms.SourceControl

            ' The menu is closed before the action runs.
            cms.Close()

            Select Case e.ClickedItem.Name
                Case "tsmiコピー"
                    txt.Copy()
                Case "tsmiすべて選択"
                    txt.SelectAll()
                Case "tsmiGoogleで検索"
                    ' Encoding keeps spaces, "&" and Japanese text in the selection from breaking
                    ' the query string; a space becomes "+".
                    Dim googleword As String = System.Web.HttpUtility.UrlEncode(txt.SelectedText)
                    Dim url As String = "http://www.google.co.jp/search?hl=ja&q=" & googleword & "&lr=lang_ja"
                    OpenWithDefaultApp(url)
            End Select
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

End Class
