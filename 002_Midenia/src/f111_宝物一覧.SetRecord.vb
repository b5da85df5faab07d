' Builds one page of the 宝物 list. SetRecord reads every T100_宝物台帳 row with its category,
' country/era and designation names joined in. It then drops rows in memory that fail either the
' quick-search keyword or the detailed criteria, depending on which search panel is visible. The
' surviving IDs are stored in RecordIds, and the counts in RecordCnt and Pages. Page and
' ListViewCnt choose which slice of those rows fills the numbered pnlItem panels, and each shown
' row gets its own query for open loans. Option Compare Text makes every Like match below ignore
' case.
Option Compare Text

Imports System.Data.OleDb
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields

Partial Public Class f111_宝物一覧
    Inherits System.Windows.Forms.Form

    '   Display data
    '   --------------------------------------------------------------------------------
    '   機能      :データ表示処理をする
    '
    '   返り値    :なし
    '
    '   機能説明  :
    '
    '   備考      :
    '
    Private Sub SetRecord()

        Try
            ' The wait cursor is reset only at the end of the Try block; the Catch path shows the
            ' error without resetting it.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim strSQL As String
            ' All joins are LEFT JOINs, so a ledger row with a missing or null master ID still
            ' appears, with DBNull in the joined name columns. The display code below tests those
            ' names with IsDBNull. Sorting by 整理番号 here fixes the order of RecordIds and of the
            ' pages.
            strSQL = "SELECT T100_宝物台帳.*, " & _
                "T803_作品分類マスタ_1.作品分類1, " & _
                "T803_作品分類マスタ_2.作品分類2, " & _
                "T805_国時代マスタ_1.国名, " & _
                "T805_国時代マスタ_2.時代名, " & _
                "T802_文化財指定マスタ.文化財指定名 " & _
                "FROM ((((T100_宝物台帳 " & _
                "LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_1 ON T100_宝物台帳.作品分類1ID = T803_作品分類マスタ_1.作品分類ID) " & _
                "LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_2 ON T100_宝物台帳.作品分類2ID = T803_作品分類マスタ_2.作品分類ID) " & _
                "LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_1 ON T100_宝物台帳.製作国時代1ID = T805_国時代マスタ_1.国時代ID) " & _
                "LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_2 ON T100_宝物台帳.製作国時代2ID = T805_国時代マスタ_2.国時代ID) " & _
                "LEFT JOIN T802_文化財指定マスタ ON T100_宝物台帳.文化財指定ID = T802_文化財指定マスタ.文化財指定ID " & _
                "ORDER BY T100_宝物台帳.整理番号"

            Dim tdbcmd As New OleDbCommand(strSQL, CnData)
            Dim tdbadp As New OleDbDataAdapter(tdbcmd)
            Dim tdbcb As OleDbCommandBuilder
            tdbcb = New OleDbCommandBuilder(tdbadp)
            Dim tDs As New DataSet

            ' Fill loads every ledger row; no search condition reaches the SQL. Filled rows start
            ' as Unchanged, which is what lets the Delete calls below only mark rows instead of
            ' removing them mid-loop.
            tdbadp.Fill(tDs)

            Dim tDt As DataTable = tDs.Tables(0)
            ' Only one search mode applies: the quick keyword when pnl簡単検索 is visible, otherwise
            ' the detailed fields. Detailed criteria combine as AND, because each loop only
            ' narrows what earlier loops left.
            If pnl簡単検索.Visible Then
                If 簡単キーワード.Text.Length > 0 Then
                    ' Wrapping the keyword in * turns Like into a substring test. For example,
                    ' "*鏡*" matches any combined text that contains 鏡 anywhere.
                    Dim kw As String = "*" & GetDoitsu(簡単キーワード.Text) & "*"
                    ' Unlike the detailed loops, this loop does not skip Deleted rows. None can be
                    ' deleted yet, because it is the first and only filter in quick mode.
                    For Each tDr As DataRow In tDt.Rows
                        Dim kj As String = tDr("讃銘遺文") & " " &
                            tDr("解説和文") & " " &
                            tDr("解説英文") & " " &
                            tDr("展示キャプション和文") & " " &
                            tDr("展示キャプション英文") & " " &
                            tDr("宝物備考")
                        ' Line breaks and both slash forms are stripped only from the long text
                        ' fields, before the short fields are appended. A keyword split across a
                        ' line break in 解説和文 still matches; for example, "東大" + newline + "寺"
                        ' becomes "東大寺".
                        kj = kj.Replace(Environment.NewLine, "").Replace("/", "").Replace("／", "")
                        kj = (kj & " " &
                            tDr("整理番号") & " " &
                            tDr("作品名") & " " &
                            tDr("作品名かな") & " " &
                            tDr("作品名英語") & " " &
                            tDr("作者名") & " " &
                            tDr("文化財指定番号") & " " &
                            tDr("所蔵者名") & " " &
                            tDr("委託先名") & " " &
                            tDr("材質技法") & " " &
                            tDr("サイズ") & " " &
                            tDr("員数") & " " &
                            tDr("付属物"))
                        If Not kj Like kw Then
                            ' Delete on an Unchanged row only sets its RowState to Deleted, so the
                            ' Rows collection does not change while For Each is walking it.
                            tDr.Delete()
                        End If
                    Next tDr
                End If
            Else
                ' SelectedIndex 0 means "no condition", so the first combo item never filters. Nz
                ' maps a null ID to 0, so rows without a category are dropped whenever a real
                ' category is chosen.
                If 詳細作品分類1ID.SelectedIndex > 0 Then
                    For Each tDr As DataRow In tDt.Rows
                        ' Every later loop checks RowState first, because reading a column of a
                        ' Deleted row throws.
                        If tDr.RowState <> DataRowState.Deleted Then
                            If Not Nz(tDr("作品分類1ID"), 0) = 詳細作品分類1ID.SelectedValue Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細作品分類2ID.SelectedIndex > 0 Then
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            If Not Nz(tDr("作品分類2ID"), 0) = 詳細作品分類2ID.SelectedValue Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                ' The name condition searches the Japanese name, its kana reading and the English
                ' name together, so a hit in any one of them keeps the row.
                If 詳細作品名.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細作品名.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String
                            kj = (tDr("作品名") & " " &
                                tDr("作品名かな") & " " &
                                tDr("作品名英語"))
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細作者名.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細作者名.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String
                            kj = Nz(tDr("作者名"), "")
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細製作国時代1ID.SelectedIndex > 0 Then
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            If Not Nz(tDr("製作国時代1ID"), 0) = 詳細製作国時代1ID.SelectedValue Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細製作国時代2ID.SelectedIndex > 0 Then
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            If Not Nz(tDr("製作国時代2ID"), 0) = 詳細製作国時代2ID.SelectedValue Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細整理番号.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細整理番号.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String
                            kj = Nz(tDr("整理番号"), "")
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細文化財指定ID.SelectedIndex > 0 Then
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            If Not Nz(tDr("文化財指定ID"), 0) = 詳細文化財指定ID.SelectedValue Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細文化財指定番号.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細文化財指定番号.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String
                            kj = Nz(tDr("文化財指定番号"), "")
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細所蔵者名.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細所蔵者名.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String
                            kj = Nz(tDr("所蔵者名"), "")
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                If 詳細委託先名.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細委託先名.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String
                            kj = Nz(tDr("委託先名"), "")
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
                ' Builds the same combined text as the quick search, so this full-text field
                ' behaves like the quick keyword, but it is combined with the other detailed
                ' conditions.
                If 詳細全文検索.Text.Length > 0 Then
                    Dim kw As String = "*" & GetDoitsu(詳細全文検索.Text) & "*"
                    For Each tDr As DataRow In tDt.Rows
                        If tDr.RowState <> DataRowState.Deleted Then
                            Dim kj As String = tDr("讃銘遺文") & " " &
                                tDr("解説和文") & " " &
                                tDr("解説英文") & " " &
                                tDr("展示キャプション和文") & " " &
                                tDr("展示キャプション英文") & " " &
                                tDr("宝物備考")
                            kj = kj.Replace(Environment.NewLine, "").Replace("/", "").Replace("／", "")
                            kj = (kj & " " &
                                tDr("整理番号") & " " &
                                tDr("作品名") & " " &
                                tDr("作品名かな") & " " &
                                tDr("作品名英語") & " " &
                                tDr("作者名") & " " &
                                tDr("文化財指定番号") & " " &
                                tDr("所蔵者名") & " " &
                                tDr("委託先名") & " " &
                                tDr("材質技法") & " " &
                                tDr("サイズ") & " " &
                                tDr("員数") & " " &
                                tDr("付属物"))
                            If Not kj Like kw Then
                                tDr.Delete()
                            End If
                        End If
                    Next tDr
                End If
            End If
            ' AcceptChanges removes every row marked Deleted, so Rows.Count and the indexes used
            ' below cover only matching rows.
            tDt.AcceptChanges()

            RecordCnt = tDt.Rows.Count

            ' When nothing matches, RecordCnt is 0 and ReDim with upper bound -1 gives an empty
            ' array rather than failing.
            ReDim RecordIds(RecordCnt - 1)
            Dim cnt As Integer = 0
            For Each tDr As DataRow In tDt.Rows
                RecordIds(cnt) = tDr("宝物台帳ID")
                cnt += 1
            Next tDr

            ' Rounds the page count up. For example, 25 rows with ListViewCnt 10 gives 25 \ 10 =
            ' 2, and the remainder 5 adds one, making 3 pages. 0 rows gives 0 pages.
            Pages = RecordCnt \ ListViewCnt
            If RecordCnt Mod ListViewCnt > 0 Then
                Pages += 1
            End If

            Dim row As Integer
            Dim idx As Integer

            row = 0
            ' Page counts from 1. With ListViewCnt 10 and Page 3, idx starts at 20, so rows 20 to
            ' 29 are shown in panels 1 to 10.
            idx = (ListViewCnt * (Page - 1))
            Dim tDr2 As DataRow
            Do While idx < tDt.Rows.Count

                ' row is the 1-based panel slot. Panels and their child controls are found by name
                ' with this number appended.
                row += 1
                tDr2 = tDt.Rows(idx)

                Dim pnlItem As Panel = GetControl(Me, "pnlItem" & row)
                pnlItem.Tag = tDr2("宝物台帳ID")

                For Each obj As Control In pnlItem.Controls
                    ' Strips the slot number from the control name to get the field key. For
                    ' example, in slot 12 the name "作品名12" loses two characters and becomes "作品名".
                    Dim nm As String = obj.Name.Substring(0, obj.Name.Length - row.ToString.Length)

                    Select Case nm
                        Case "作品画像"
                            Dim p As PictureBox = DirectCast(obj, PictureBox)
                            ' The previous thumbnail is disposed before it is replaced, because
                            ' panels are reused from page to page and their images would otherwise
                            ' pile up.
                            If Not p.Image Is Nothing Then p.Image.Dispose()
                            p.Image = GetThumbnailImage180(tDr2("宝物台帳ID"), Nz(tDr2("作品画像"), ""))

                        Case "作品名"
                            obj.Text = Nz(tDr2("作品名"), "")

                        Case "整理番号"
                            obj.Text = Nz(tDr2("整理番号"), "")

                        ' Joins the two category levels with " > ". If only one level is set, it
                        ' is shown alone, with no separator.
                        Case "作品分類"
                            Dim strCateg As String = ""
                            If Not IsDBNull(tDr2("作品分類1")) Then
                                strCateg &= tDr2("作品分類1")
                            End If
                            If Not IsDBNull(tDr2("作品分類2")) Then
                                If strCateg.Length > 0 Then strCateg &= " > "
                                strCateg &= tDr2("作品分類2")
                            End If
                            obj.Text = strCateg

                        Case "作者"
                            Dim strAuth As String = ""
                            ' Names and roles are paired by position. A name with no role, or an
                            ' empty role, is shown bare. For example, names {A, B} with roles {筆}
                            ' give "A 筆／B".
                            Dim arrName As ArrayList = StringToArray(Nz(tDr2("作者名"), ""))
                            Dim arrPost As ArrayList = StringToArray(Nz(tDr2("作者役割"), ""))
                            For j As Integer = 0 To arrName.Count - 1
                                If strAuth.Length > 0 Then strAuth &= "／"
                                strAuth &= arrName(j)
                                If j < arrPost.Count AndAlso arrPost(j).ToString.Length > 0 Then
                                    strAuth &= " " & arrPost(j)
                                End If
                            Next j
                            obj.Text = strAuth

                        Case "国時代"
                            Dim strCntr As String = ""
                            If Not IsDBNull(tDr2("国名")) Then
                                strCntr &= tDr2("国名")
                            End If
                            If Not IsDBNull(tDr2("時代名")) Then
                                If strCntr.Length > 0 Then strCntr &= " > "
                                strCntr &= tDr2("時代名")
                            End If
                            obj.Text = strCntr

                        Case "文化財指定"
                            obj.Text = Nz(tDr2("文化財指定名"), "")

                        Case "所蔵者名"
                            obj.Text = Nz(tDr2("所蔵者名"), "")

                        Case "委託先名"
                            obj.Text = Nz(tDr2("委託先名"), "")
                        Case "貸出中"
                            ' Lists loans whose return is not yet confirmed. The ? placeholder is
                            ' filled by position, not by the parameter name.
                            strSQL = "SELECT T300_貸出台帳.貸出件名, " &
                                "T310_貸出明細.貸出作品YN, " &
                                "T310_貸出明細.貸出ネガフィルムYN, " &
                                "T310_貸出明細.貸出スライドYN, " &
                                "T310_貸出明細.貸出電子データYN " &
                                "FROM T300_貸出台帳 INNER JOIN T310_貸出明細 ON T300_貸出台帳.貸出台帳ID = T310_貸出明細.貸出台帳ID " &
                                "WHERE (((T310_貸出明細.宝物台帳ID)=?) AND ((T300_貸出台帳.返却確認YN)=False))"
                            Dim tdbcmd2 As New OleDbCommand(strSQL, CnData)
                            tdbcmd2.Parameters.AddWithValue("@宝物台帳ID", tDr2("宝物台帳ID"))
                            Dim tdbrd As OleDbDataReader = tdbcmd2.ExecuteReader
                            Dim strStorage As String = ""
                            ' Each open loan adds its 貸出件名, followed by the loaned kinds in
                            ' full-width brackets. For example, one loan of the object and slides
                            ' shows "件名（作品、スライド）", and several loans are joined with "、".
                            Do While tdbrd.Read()
                                If strStorage.Length > 0 Then strStorage &= "、"
                                strStorage &= tdbrd("貸出件名")

                                Dim strInfo As String = ""
                                If tdbrd("貸出作品YN") Then
                                    If strInfo.Length > 0 Then strInfo &= "、"
                                    strInfo &= "作品"
                                End If
                                If tdbrd("貸出ネガフィルムYN") Then
                                    If strInfo.Length > 0 Then strInfo &= "、"
                                    strInfo &= "ネガフィルム"
                                End If
                                If tdbrd("貸出スライドYN") Then
                                    If strInfo.Length > 0 Then strInfo &= "、"
                                    strInfo &= "スライド"
                                End If
                                If tdbrd("貸出電子データYN") Then
                                    If strInfo.Length > 0 Then strInfo &= "、"
                                    strInfo &= "電子データ"
                                End If
                                If strInfo.Length > 0 Then strStorage &= "（" & strInfo & "）"
                            Loop
                            tdbrd.Close()
                            obj.Text = strStorage
                            ' The 貸出中 label in the same slot shows only when at least one open
                            ' loan was found.
                            pnlItem.Controls("lbl貸出中" & row.ToString).Visible = (strStorage.Length > 0)

                    End Select
                Next obj

                pnlItem.Visible = True
                ' Stops after the last slot is filled. The While test instead stops early on a
                ' short last page.
                If row >= ListViewCnt Then
                    Exit Do
                End If
                idx += 1
            Loop
            ' Fits the list height to the number of entries shown.
            ' Mono never shows a panel again once it was sized 0 high, so an empty list keeps 1.
            pnlItems.Height = Math.Max(1, (pnlItem.Margin.Top + pnlItem.Height + pnlItem.Margin.Bottom) * row)
            ' Hides the slots that received no row on this page, counting down from the last slot.
            ' On a full page the range is empty and nothing is hidden.
            For idx = ListViewCnt To row + 1 Step -1
                Dim pnlItem As Panel = GetControl(Me, "pnlItem" & idx)
                pnlItem.Visible = False
            Next idx
            'ページナビを設定
            SetPageNavi()
            ' The footer layout handler is called directly, so the footer is placed again after
            ' the list height changed.
            pnlFooter_Layout(Nothing, Nothing)
            Dim pos As Point = Me.AutoScrollPosition()
            ' AutoScrollPosition reads back negative offsets but takes positive ones. Negating X
            ' keeps the horizontal scroll, while 0 returns the view to the top of the new page.
            Me.AutoScrollPosition = New Point(-pos.X, 0)
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub
End Class
