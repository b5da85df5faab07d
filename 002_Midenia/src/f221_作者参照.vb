' Shows one author record from the T200_作者台帳 table, selected by RecordId, as read-only text, with
' the birth and death years joined into one display string. Load enables edit mode on the main
' form and then fills the controls through SetRecord. The buttons act on the same RecordId: they
' open an edit form, print a detail report, or delete the record and refresh the author list form.
' A context menu on the text boxes offers copy, select all and a Google search. Resize and footer
' layout events keep the outer panel sized and positioned inside the form.
Option Explicit On
Option Strict Off

Imports System.Data.OleDb

Public Class f221_作者参照
    ''' <summary>
    ''' Must be set before the form loads, since Load queries by it; the edit, print and delete
    ''' buttons reuse it.
    ''' </summary>
    Public RecordId As Integer

    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Every move puts the form back at the top edge, just right of the main menu, so it cannot
        ' be dragged elsewhere.
        Me.Location = New Point((fMainMenu.Width), 0)
    End Sub

    Private Sub Form_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll
        ' Tag holds the latest scroll position; the mouse wheel handler below updates it the same
        ' way.
        Me.Tag = Me.AutoScrollPosition
    End Sub

    Private Sub Form_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Me.Tag = Me.AutoScrollPosition
    End Sub

    ''' <summary>
    ''' If no row matches RecordId, the controls keep their design-time text and nothing is
    ''' reported.
    ''' </summary>
    Private Sub SetRecord()
        Try
            Dim SelectSql As String =
            "SELECT T200_作者台帳.* " &
            "FROM T200_作者台帳 " &
            "WHERE (((T200_作者台帳.作者台帳ID)=" & RecordId & "))"

            Dim cmd As New OleDb.OleDbCommand(SelectSql, CnData)
            Dim r As OleDbDataReader = cmd.ExecuteReader()
            If r.Read() Then
                作者名.Text = Nz(r("作者名"), "")
                作者名かな.Text = Nz(r("作者名かな"), "")
                作者名英語.Text = Nz(r("作者名英語"), "")
                ' g and n first build the birth text, then n and t build the death text; for
                ' example, 1900 and 33 give "1900年（33年）".
                Dim g, n, t As String
                g = r("生西暦年").ToString
                n = r("生和暦年").ToString
                ' An empty Western year gives 不明 even when a Japanese-era year is present.
                If g.Length > 0 Then
                    g &= "年"
                    If n.Length > 0 Then
                        g &= "（" & n & "年）"
                    End If
                Else
                    g = "不明"
                End If
                n = r("没西暦年").ToString
                t = r("没和暦年").ToString
                If n.Length > 0 Then
                    ' A death year of 9999 is shown as 存命, and any Japanese-era year is ignored.
                    If n = "9999" Then
                        n = "存命"
                    Else
                        n &= "年"
                        If t.Length > 0 Then
                            n &= "（" & t & "年）"
                        End If
                    End If
                Else
                    n = "不明"
                End If
                生没年.Text = g & " ～ " & n
                SetMultilineText(lbl解説和文, 解説和文, Nz(r("解説和文"), ""))
                SetMultilineText(lbl解説英文, 解説英文, Nz(r("解説英文"), ""))
                SetMultilineText(lbl展示キャプション和文, 展示キャプション和文, Nz(r("展示キャプション和文"), ""))
                SetMultilineText(lbl展示キャプション英文, 展示キャプション英文, Nz(r("展示キャプション英文"), ""))
            End If
            r.Close()

        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f221_作者参照_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' A panel wider than the client area follows the scroll offset; otherwise it is centred,
        ' e.g. client 1000 and panel 800 give Left 100.
        If pnlOuter.Width > Me.ClientSize.Width Then
            pnlOuter.Left = Me.AutoScrollPosition.X
        Else
            pnlOuter.Left = (Me.ClientSize.Width - pnlOuter.Width) / 2
        End If
    End Sub

    Private Sub f221_作者参照_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HelpProvider1.HelpNamespace = HelpFilePath
        ' Edit mode is enabled before the record is read.
        fMain.SetEditModeEnabled()
        SetRecord()
    End Sub

    Private Sub pnlFooter_Layout(sender As Object, e As LayoutEventArgs) Handles pnlFooter.Layout
        ' Stretches the outer panel so its bottom meets the footer's bottom edge.
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    Private Sub btn編集_Click(sender As Object, e As EventArgs) Handles btn編集.Click
        ' The editor opens as an MDI child over fMainImage with the same RecordId, and this view
        ' stays open.
        Dim myForm As New f222_作者編集
        myForm.Location = fMainImage.Location
        myForm.Size = fMainImage.Size
        myForm.MdiParent = fMain
        myForm.RecordId = RecordId
        myForm.Show()
        ' Calls the main form's resize handler directly so the layout accounts for the new child.
        fMain.f000_main_Resize(Nothing, Nothing)
    End Sub

    Private Sub btn印刷_Click(sender As Object, e As EventArgs) Handles btn印刷.Click
        Dim myRpt As New r222_作者詳細
        myRpt.RecordId = RecordId
        Dim myForm As New f090_PrintViewer
        myForm.Text = "作者詳細情報"
        myForm.ActiveReport = myRpt
        ' ShowDialog blocks until the viewer closes, and the viewer is disposed only after that.
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    Private Sub btn削除_Click(sender As Object, e As EventArgs) Handles btn削除.Click
        ' 該当レコードを削除（削除確認メッセージ）
        Dim msg As String = "作者「" & 作者名.Text.Trim & "」を削除しますか？"
        ' No is the default button, so pressing Enter does not delete.
        If MessageBox.Show(msg, "削除の確認",
            MessageBoxButtons.YesNo, MessageBoxIcon.Question,
            MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Dim strSql =
            "DELETE FROM T200_作者台帳 " &
            "WHERE (((T200_作者台帳.作者台帳ID)=" & RecordId & "))"
            ExecuteSql(CnData, strSql)

            'f211_作者一覧のレコードを再表示させる
            Dim f As f211_作者一覧 = GetForm("f211_作者一覧")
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
            ' A source control that is not a GcTextBox makes the cast throw, which the catch
            ' reports.
            Dim ctl As GrapeCity.Win.Editors.GcTextBox = DirectCast(cms.SourceControl, GrapeCity.Win.Editors.GcTextBox)
            ' 選択メニューのEnabledの制御
            Me.tsmiコピー.Enabled = ctl.SelectionLength > 0
            ' Select all is offered only when there is text and not all of it is already selected.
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

            ' The menu closes before the chosen action runs.
            cms.Close()
            Select Case e.ClickedItem.Name
                Case Me.tsmiコピー.Name
                    ctl.Copy()
                Case Me.tsmiすべて選択.Name
                    ctl.SelectAll()
                Case Me.tsmiGoogleで検索.Name
                    ' The selection is URL-encoded so that spaces and symbols survive in the query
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
