Option Explicit On
Option Strict Off

Imports System.Data.OleDb

''' <summary>
''' Read-only view of one loan: header fields come from one T300_貸出台帳 row, and each T310_貸出明細 row
''' becomes a line of copied text boxes in flpItems. The buttons open the edit form, print the loan,
''' delete it or close the view.
''' </summary>
Public Class f321_貸出参照
    ''' <summary>
    ''' Must be set before the form loads, because Load runs SetRecord, which queries by it. The
    ''' same value also goes to the edit form, the report and both delete statements.
    ''' </summary>
    Public RecordId As Integer                  '貸出台帳ID

    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Any move is undone. The form stays pinned at y 0, just right of fMainMenu's width.
        Me.Location = New Point((fMainMenu.Width), 0)
    End Sub

    Private Sub Form_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll
        ' The scroll-bar offset is kept in Tag each time the form scrolls.
        Me.Tag = Me.AutoScrollPosition
    End Sub

    Private Sub Form_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' Wheel scrolling is handled too, so Tag also follows the wheel.
        Me.Tag = Me.AutoScrollPosition
    End Sub

    ''' <summary>
    ''' Can run more than once, as UpdateRecord does: the header is overwritten and earlier detail
    ''' rows are removed before new ones are added. Any exception shows a message and skips the
    ''' remaining steps.
    ''' </summary>
    Private Sub SetRecord()
        Try
            ' OleDb parameters are positional, so the name given to AddWithValue only labels the
            ' single placeholder.
            Dim cmd As New OleDbCommand("SELECT T300_貸出台帳.* FROM T300_貸出台帳 WHERE T300_貸出台帳.貸出台帳ID=?", CnData)
            cmd.Parameters.AddWithValue("貸出台帳ID", RecordId)
            Dim r As OleDbDataReader = cmd.ExecuteReader()
            ' If no row matches RecordId, every field keeps its designer value and no message is
            ' shown.
            If r.Read() Then
                貸出件名.Text = Nz(r("貸出件名"), "")
                貸出日.Text = SeirekiFormat(r("貸出日"))
                返却日.Text = SeirekiFormat(r("返却日"))
                If CBool(r("返却確認YN")) Then
                    返却確認YN.Text = "返却済"
                Else
                    返却確認YN.Text = ""
                End If
                貸出点数.Text = KingakuFormat(r("貸出点数"))
                貸出金額.Text = KingakuFormat(r("貸出金額"))
                運搬業者名.Text = Nz(r("運搬業者名"), "")
                SetMultilineText(lbl貸出備考, 貸出備考, Nz(r("貸出備考"), ""))
            End If
            ' The reader is closed before the same connection runs the detail query.
            r.Close()

            '-- 貸出明細：前回表示した行を外してから、明細1行ごとにひな形のコピーを並べる
            For i As Integer = flpItems.Controls.Count - 1 To 0 Step -1
                ' Only the generated row controls carry this tag, so the templates and any other
                ' children of the panel stay.
                If flpItems.Controls(i).Tag IsNot Nothing AndAlso flpItems.Controls(i).Tag.ToString = "明細" Then
                    flpItems.Controls(i).Dispose()
                End If
            Next
            cmd = New OleDbCommand("SELECT T310_貸出明細.* FROM T310_貸出明細 WHERE T310_貸出明細.貸出台帳ID=? ORDER BY T310_貸出明細.番号", CnData)
            cmd.Parameters.AddWithValue("貸出台帳ID", RecordId)
            r = cmd.ExecuteReader()
            ' Suffixes the copied names: for example, the second detail row gets 番号2, 作品名2 and so
            ' on.
            Dim row As Integer = 0
            While r.Read()
                row += 1
                Dim tb As GrapeCity.Win.Editors.GcTextBox = Nothing
                ' The six templates are copied in this fixed order to make one row, so tb ends as
                ' the 貸出電子データYN copy, which receives the flow break.
                For Each src As GrapeCity.Win.Editors.GcTextBox In {番号, 作品名, 貸出作品YN, 貸出ネガフィルムYN, 貸出スライドYN, 貸出電子データYN}
                    tb = CopyControl(src)
                    tb.Name = src.Name & row
                    tb.Tag = "明細"
                    tb.TextAlign = src.TextAlign
                    SetShortcuts(Me.GcShortcut1, tb)
                    If src Is 番号 Then
                        tb.Text = Nz(r("番号"), "").ToString
                    ElseIf src Is 作品名 Then
                        ' The treasure's ID goes in AccessibleName, since Tag marks the row controls.
                        tb.Text = Nz(r("作品名"), "")
                        tb.AccessibleName = Nz(r("宝物台帳ID"), "").ToString
                        AddHandler tb.MouseClick, AddressOf 作品名_MouseClick
                        AddHandler tb.MouseEnter, AddressOf 作品名_MouseEnter
                        AddHandler tb.MouseLeave, AddressOf 作品名_MouseLeave
                    ElseIf CBool(r(src.Name)) Then
                        tb.Text = "○"
                    Else
                        tb.Text = ""
                    End If
                    tb.Visible = True
                    flpItems.Controls.Add(tb)
                Next
                ' One detail row per line of the flow panel.
                flpItems.SetFlowBreak(tb, True)
            End While
            r.Close()

        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the loan again, after f322 has saved it.
    ''' </summary>
    Public Sub UpdateRecord()
        ' Rows are rebuilt, not appended, because SetRecord removes the old ones first.
        SetRecord()
    End Sub

    Private Sub f321_貸出参照_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' When the panel is wider than the client area, it follows the scroll offset instead.
        If pnlOuter.Width > Me.ClientSize.Width Then
            ' AutoScrollPosition.X is zero or negative, so the panel's left edge moves left as the
            ' form scrolls right.
            pnlOuter.Left = Me.AutoScrollPosition.X
        Else
            ' Centers the panel: with a client width of 1000 and a panel width of 800, Left
            ' becomes 100.
            pnlOuter.Left = (Me.ClientSize.Width - pnlOuter.Width) / 2
        End If
    End Sub

    Private Sub f321_貸出参照_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HelpProvider1.HelpNamespace = HelpFilePath
        fMain.SetEditModeEnabled()
        ' Data is read last, after the help path is set and edit mode is enabled.
        SetRecord()
    End Sub

    ''' <summary>
    ''' Handles both the detail panel and flpRow2.
    ''' </summary>
    Private Sub flpItems_Layout(sender As Object, e As LayoutEventArgs) Handles flpItems.Layout, flpRow2.Layout
        ' More detail rows or a taller 貸出備考 push the footer down, so the outer panel follows.
        pnlFooter_Layout(Nothing, Nothing)
    End Sub

    Private Sub pnlFooter_Layout(sender As Object, e As LayoutEventArgs) Handles pnlFooter.Layout
        ' Outer panel ends at the footer's bottom: with the footer at Top 500 and Height 40, the
        ' panel's height is 540.
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    Private Sub 作品名_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
        ' Hover turns the name red, and MouseLeave restores blue, so the name looks like a link.
        txt.ForeColor = Color.FromArgb(224, 0, 0)
    End Sub

    Private Sub 作品名_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
        txt.ForeColor = Color.FromArgb(0, 0, 224)
    End Sub

    Private Sub 作品名_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
        ' A click that ends a text selection does not open the treasure, nor does a row whose
        ' treasure is unknown.
        If txt.SelectedText.Length = 0 AndAlso IsNumeric(txt.AccessibleName) Then
            ' The treasure view opens as an MDI child with the same bounds as fMainImage.
            Dim f As New f121_宝物参照
            f.Location = fMainImage.Location
            f.Size = fMainImage.Size
            f.MdiParent = fMain
            f.RecordId = CInt(txt.AccessibleName)
            f.Show()
            fMain.f000_main_Resize(Nothing, Nothing)
            作品名_MouseLeave(sender, Nothing)
        End If
    End Sub

    Private Sub btn編集_Click(sender As Object, e As EventArgs) Handles btn編集.Click
        ' Opens the editor on the same loan while this view stays open.
        Dim myForm As New f322_貸出編集
        myForm.Location = fMainImage.Location
        myForm.Size = fMainImage.Size
        myForm.MdiParent = fMain
        myForm.RecordId = RecordId
        myForm.Show()
        fMain.f000_main_Resize(Nothing, Nothing)
    End Sub

    Private Sub btn印刷_Click(sender As Object, e As EventArgs) Handles btn印刷.Click
        Dim myRpt As New r322_貸出詳細
        myRpt.RecordId = RecordId
        Dim myForm As New f090_PrintViewer
        myForm.Text = "貸出詳細情報"
        myForm.ActiveReport = myRpt
        ' The viewer is modal, so it is disposed only after the user closes it.
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    Private Sub btn削除_Click(sender As Object, e As EventArgs) Handles btn削除.Click
        ' 該当レコードを削除（削除確認メッセージ）
        Dim msg As String = "貸出「" & 貸出件名.Text.Trim & "」を削除しますか？"
        ' No is the default button, so pressing Enter does not delete.
        If MessageBox.Show(msg, "削除の確認",
            MessageBoxButtons.YesNo, MessageBoxIcon.Question,
            MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Try
                ' The detail rows go first, then the loan itself.
                For Each strSql As String In {"DELETE FROM T310_貸出明細 WHERE 貸出台帳ID=?", "DELETE FROM T300_貸出台帳 WHERE 貸出台帳ID=?"}
                    Dim cmd As New OleDbCommand(strSql, CnData)
                    cmd.Parameters.AddWithValue("貸出台帳ID", RecordId)
                    ' Each statement gets its own command with the same RecordId.
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As System.Exception
                ShowErrorMessage(ex)
                ' On failure, the form stays open and the list is not refreshed.
                Exit Sub
            End Try

            'f311_貸出一覧のレコードを再表示させる
            Dim f As f311_貸出一覧 = GetForm("f311_貸出一覧")
            ' The list is refreshed only when it is open, so the deleted loan disappears from it.
            If f IsNot Nothing Then
                f.UpdateRecord()
            End If

            '自分を閉じる
            Me.Close()
        End If
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じるH.Click, btn閉じるF.Click
        Me.Close()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' 右クリックメニューで、選択されているコントロールから
        ' 呼び出された場合の対応
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            ' If the menu opens over a control that is not a GcTextBox, the cast throws and the
            ' catch shows the error.
            Dim ctl As GrapeCity.Win.Editors.GcTextBox = DirectCast(cms.SourceControl, GrapeCity.Win.Editors.GcTextBox)
            ' 選択メニューのEnabledの制御
            Me.tsmiコピー.Enabled = ctl.SelectionLength > 0
            ' Select all is on only when there is text and not all of it is selected: a
            ' 5-character text with all 5 characters selected disables it.
            Me.tsmiすべて選択.Enabled = ctl.Text.Length > 0 And ctl.SelectionLength < ctl.Text.Length
            Me.tsmiGoogleで検索.Enabled = ctl.SelectionLength > 0

        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        ' 右クリックメニュー選択時の処理
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            Dim ctl As GrapeCity.Win.Editors.GcTextBox = DirectCast(cms.SourceControl, GrapeCity.Win.Editors.GcTextBox)

            ' The menu is closed before the chosen action runs.
            cms.Close()
            Select Case e.ClickedItem.Name
                Case Me.tsmiコピー.Name
                    ctl.Copy()
                Case Me.tsmiすべて選択.Name
                    ctl.SelectAll()
                Case Me.tsmiGoogleで検索.Name
                    ' Selected text is URL-encoded so that spaces and symbols survive in the query
                    ' string.
                    Dim WebStr As String = System.Web.HttpUtility.UrlEncode(ctl.SelectedText)
                    Dim searchUrl As String = "http://www.google.co.jp/search?hl=ja&q=" & WebStr & "&lr=lang_ja"
                    OpenWithDefaultApp(searchUrl)
            End Select

        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

End Class
