' Lets the user choose which treasure ledger fields to print and whether to print the list
' screen's search result, then previews the report. On load it hides the owning form, fills the
' checklist and restores the last choices from T098_印刷設定, keyed by this form's name. On close it
' writes the checked radio button's name to Op1 and the checked item texts, joined by "|", to Op2,
' then shows the owner again. Printing passes the checked items' tags as report fields and, for a
' search-result print, the record ids held by f111_宝物一覧.
Imports System.Data.OleDb
Imports GrapeCity.Win.Editors

Public Class f161_宝物台帳印刷設定

    ''' <summary>
    ''' Display texts, paired by index with ListTag; these texts are what Op2 stores, so renaming
    ''' one leaves it unchecked when older saved settings are loaded.
    ''' </summary>
    ReadOnly ListText() As String = {"整理番号", "作品分類", "作品名", "ふりがな", "英語名", "作者", "文化財指定", "指定行政", "指定番号", "指定年月日", "所蔵者", "委託先", "貸出用写真", "ファイル", "国・時代", "製作年月", "製作年代", "材質・技法", "サイズ", "員数", "付属物", "讃・銘・遺文", "解説（和文）", "解説（英文）", "展示文（和文）", "展示文（英文）", "備考"}
    ''' <summary>
    ''' Field names handed to the report; the load loop reads this array by ListText's index, so
    ''' both arrays must keep the same length (27 now).
    ''' </summary>
    ReadOnly ListTag() As String = {"整理番号", "作品分類表示", "作品名", "作品名かな", "作品名英語", "作者表示", "文化財指定", "文化財指定行政", "文化財指定番号", "文化財指定年月日", "所蔵者名", "委託先名", "貸出用写真表示", "ファイル", "製作国時代表示", "製作年月", "製作年代", "材質技法", "サイズ", "員数", "付属物", "讃銘遺文", "解説和文", "解説英文", "展示キャプション和文", "展示キャプション英文", "宝物備考"}


    ''' <summary>
    ''' フォームロード処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub f161_宝物台帳印刷設定_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Me.Icon = My.Resources.Midenia_Icon

        Try

            '前画面の一覧を非表示化
            Me.Owner.Visible = False

            'リストに項目を設定
            For i As Integer = 0 To Me.ListText.Length - 1
                Dim li As New GrapeCity.Win.Editors.ListItem
                li.Text = Me.ListText(i)
                li.Tag = Me.ListTag(i)
                ' Every item starts checked and saved settings can only uncheck items, so with no
                ' saved row all fields print.
                li.Checked = True
                Me.lstPrintItem.Items.Add(li)
            Next
            Dim strSQL As String

            '印刷設定データを読み込む
            strSQL = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName=?"
            Dim cmd As OleDbCommand = New OleDbCommand(strSQL, mMain.CnData)
            cmd.Parameters.AddWithValue("@FormName", Me.Name)
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            If dr.Read Then
                For Each ctl As Control In Me.grpPrintTarget.Controls
                    ' Op1 holds a control name; if no radio button matches, the designer's default
                    ' choice stays.
                    If ctl.Name = dr("Op1").ToString Then
                        CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next
                ' An empty Op2 splits into one empty string, which matches no item text, so every
                ' item ends up unchecked.
                Dim Ops() As String = dr("Op2").ToString.Split("|"c)
                For Each itm As GrapeCity.Win.Editors.ListItem In Me.lstPrintItem.Items
                    If Array.IndexOf(Ops, itm.Text) = -1 Then
                        itm.Checked = False
                    End If
                Next
            End If
            dr.Close()

            '一覧のレコード数を表示
            Dim frm As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
            If Not frm Is Nothing Then
                ' Every "0" character in the label is replaced by the list's record count with
                ' thousands separators, e.g. 1234 becomes "1,234".
                Me.rdoTargetSearch.Text = Me.rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", frm.RecordCnt))
            End If

        Catch ex As Exception
            ShowErrorMessage(ex)
            ' The form is made invisible before closing so a failed load does not flash on screen.
            Me.Opacity = 0
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' フォームを閉じる処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub f161_宝物台帳印刷設定_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            '印刷設定データを保存
            Dim strSQL As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName=?"
            Dim cmd As OleDbCommand = New OleDbCommand(strSQL, mMain.CnData)
            cmd.Parameters.AddWithValue("@FormName", Me.Name)
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim ds As DataSet = New DataSet()
            da.Fill(ds)
            Dim tbl As DataTable = ds.Tables(0)
            Dim dr As DataRow
            ' When no settings row exists, a new one is added and given FormName so the next
            ' load's WHERE clause finds it.
            If tbl.Rows.Count = 0 Then
                tbl.Rows.Add(tbl.NewRow)
                dr = tbl.Rows(0)
                dr("FormName") = Me.Name
            Else
                dr = tbl.Rows(0)
            End If

            '印刷対象を保存
            For Each ctl As Control In Me.grpPrintTarget.Controls
                ' Each control in the group is cast to a radio button, so the group must hold only
                ' radio buttons or the save fails into the Catch.
                If CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True Then
                    dr("Op1") = ctl.Name
                    Exit For
                End If
            Next
            '印刷項目
            Dim ot As String = ""
            For Each itm As GrapeCity.Win.Editors.ListItem In Me.lstPrintItem.Items
                If itm.Checked Then
                    If ot.Length > 0 Then
                        ot &= "|"
                    End If
                    ot &= itm.Text
                End If
            Next
            dr("Op2") = ot

            ' The command builder derives the INSERT or UPDATE from the SELECT, which depends on
            ' the table having a primary key.
            da.Update(ds)

        Catch ex As Exception
            ShowErrorMessage(ex)
        Finally
            '前画面の一覧を表示
            Me.Owner.Visible = True
        End Try
    End Sub
    ''' <summary>
    ''' 印刷ボタンをクリックした時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btn印刷_Click(sender As System.Object, e As System.EventArgs) Handles btn印刷.Click

        Try
            '選択された項目を調査する
            Dim ItemString() As String = {}
            For Each itm As GrapeCity.Win.Editors.ListItem In Me.lstPrintItem.Items
                If itm.Checked Then
                    ' The array grows by one per checked item, so the report fields follow the
                    ' list's order.
                    ReDim Preserve ItemString(ItemString.Length)
                    ItemString(ItemString.Length - 1) = itm.Tag
                End If
            Next

            Dim rpt As New r121_宝物一覧
            ' Record ids are passed only for a search-result print while the list form is open.
            If rdoTargetSearch.Checked Then
                Dim frm As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
                If Not frm Is Nothing Then
                    rpt.RecordIds = frm.RecordIds
                End If
            End If
            rpt.calfld = ItemString
            Dim dlg As New f090_PrintViewer
            dlg.Text = "宝物一覧情報"
            dlg.ActiveReport = rpt
            dlg.ShowDialog()
            dlg.Dispose()

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタンがクリックされた時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btn閉じる_Click(sender As System.Object, e As System.EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub

End Class
