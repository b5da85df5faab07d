' Drives a dialog that exports T100_宝物台帳 records to a CSV or XLS file and remembers the user's
' choices between sessions. Load hides the owner form, checks every list item, then restores the
' radio-button choice and checked items saved in T098_印刷設定 under this form's name. FormClosed
' writes those choices back and shows the owner again. The save button builds a DataTable whose
' columns follow the checked items, fills it from a joined query, and can limit rows to the record
' IDs held by an open f111_宝物一覧. It then hands the table to ExportXls or ExportCsv.
Imports System.Data.OleDb
Imports System.String

Public Class f169_宝物テキスト出力設定

    ''' <summary>
    ''' Form_Load
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub f169_宝物テキスト出力設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon

        ' Any exception while loading shows the error, makes the form transparent and closes it,
        ' so the user never sees a half-filled dialog; closing still runs FormClosed.
        Try
            '親フォーム操作
            Owner.Visible = False

            '条件
            rdoTargetAll.Checked = True

            '項目
            Dim Item As GrapeCity.Win.Editors.ListItem
            ' Every item starts checked, so with no saved row all columns are exported; the saved
            ' list below can only uncheck items.
            For Each Item In lstPrintItem.Items
                Item.Checked = True
            Next

            '内容を取得
            Dim strSql As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName='" & Me.Name & "'"
            ' Op1 holds the name of the selected radio button and Op2 holds the pipe-joined texts
            ' of the checked items, both written by FormClosed.
            Dim cmd As New OleDbCommand(strSql, CnData)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            ' Only the first matching row is read; with no row the defaults set above stay.
            If dr.Read() Then
                Dim ctl As Control
                For Each ctl In grpPrintTarget.Controls
                    ' The saved name is matched against control names; if it matches none, the
                    ' all-records default stays selected.
                    If ctl.Name = dr("Op1").ToString() Then
                        CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next
                ' For example, Op2 "整理番号|作品名" leaves only those two items checked; an empty Op2
                ' splits into one empty string, so every item with non-empty text ends up
                ' unchecked.
                Dim strListItemText() As String = dr("Op2").ToString().Split(New Char() {"|"c})
                For Each Item In lstPrintItem.Items
                    If Array.IndexOf(strListItemText, Item.Text) = -1 Then
                        Item.Checked = False
                    End If
                Next
            End If
            dr.Close()

            '検索条件件数表示
            Dim f As f111_宝物一覧
            ' When the list form is open, each "0" in the radio button's text is replaced by its
            ' RecordCnt with thousands separators, e.g. 1234 becomes "1,234"; when it is not open
            ' the text is left as it is.
            f = mSystem.GetForm("f111_宝物一覧")
            If Not f Is Nothing Then rdoTargetSearch.Text = rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", f.RecordCnt))

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Form_FormClosed
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub f169_宝物テキスト出力設定_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            '前回値を設定
            Dim strSql As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName='" & Me.Name & "'"
            Dim cmd As New OleDbCommand(strSql, CnData)
            Dim da As New OleDbDataAdapter(cmd)
            Dim cb As New OleDbCommandBuilder(da)
            Dim ds As New DataSet()
            da.Fill(ds)
            Dim dt As DataTable = ds.Tables(0)
            Dim dr As DataRow
            ' With no saved row yet, a new row is added and only FormName is set here; Op1 and Op2
            ' are filled below.
            If dt.Rows.Count = 0 Then
                dt.Rows.Add(dt.NewRow())
                dr = dt.Rows(0)
                dr("FormName") = Me.Name
            Else
                dr = dt.Rows(0)
            End If
            Dim ctl As Control
            For Each ctl In grpPrintTarget.Controls
                ' Every control in grpPrintTarget must be a GcRadioButton. Any other type throws
                ' here, and then the settings are not saved.
                If CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked Then
                    ' Only the first checked radio button is stored; if none is checked, Op1 keeps
                    ' its earlier value, or stays empty on a new row.
                    dr("Op1") = ctl.Name
                    Exit For
                End If
            Next
            ' Checked texts are joined in list order with "|", e.g. 整理番号 and 作品名 give "整理番号|作品名",
            ' the format Load splits.
            Dim strOp2 As String = ""
            Dim Item As GrapeCity.Win.Editors.ListItem
            For Each Item In lstPrintItem.Items
                If Item.Checked Then
                    If strOp2.Length > 0 Then strOp2 = strOp2 & "|"
                    strOp2 = strOp2 & Item.Text
                End If
            Next
            dr("Op2") = strOp2
            ' Writes an INSERT for a newly added row or an UPDATE for an existing one.
            da.Update(ds)

        Catch ex As Exception
            ' A failed save only shows the error; the Finally block below still restores the
            ' owner.
            mSystem.ShowErrorMessage(ex)
        Finally
            '親フォーム操作
            Owner.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' 保存ボタンクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btn保存_Click(sender As Object, e As EventArgs) Handles btn保存.Click
        Try
            Dim sfd As New SaveFileDialog()
            'ダイアログ設定
            sfd.Title = "ファイルを保存"
            ' CSV is the first filter entry, so it is the default offered type.
            sfd.Filter = "CSVファイル (カンマ区切り) (*.csv)|*.csv|" & "Microsoft Excel ファイル (*.xls)|*.xls"
            sfd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            sfd.RestoreDirectory = True
            If sfd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                'DataTable
                Dim dt As New DataTable()
                'レコードID配列
                Dim RecordIds() As Integer = Nothing
                '検索結果出力なら一覧フォームのレコードIDを取得
                If rdoTargetSearch.Checked Then
                    Dim f As f111_宝物一覧
                    f = mSystem.GetForm("f111_宝物一覧")
                    If Not f Is Nothing Then
                        ' The export is limited to the record IDs the list form currently holds.
                        RecordIds = f.RecordIds
                    End If
                End If
                'データリーダー
                Dim strRcSql As String = "SELECT T100_宝物台帳.*, T803_作品分類マスタ_1.作品分類1, T803_作品分類マスタ_2.作品分類2, T805_国時代マスタ_1.国名, T805_国時代マスタ_2.時代名, " & _
                                                        "T802_文化財指定マスタ.文化財指定名, T801_都道府県マスタ.都道府県名 " & _
                                                "FROM (((((T100_宝物台帳 " & _
                                                "LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_1 ON T100_宝物台帳.作品分類1ID = T803_作品分類マスタ_1.作品分類ID) " & _
                                                "LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_2 ON T100_宝物台帳.作品分類2ID = T803_作品分類マスタ_2.作品分類ID) " & _
                                                "LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_1 ON T100_宝物台帳.製作国時代1ID = T805_国時代マスタ_1.国時代ID) " & _
                                                "LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_2 ON T100_宝物台帳.製作国時代2ID = T805_国時代マスタ_2.国時代ID) " & _
                                                "LEFT JOIN T802_文化財指定マスタ ON T100_宝物台帳.文化財指定ID = T802_文化財指定マスタ.文化財指定ID) " & _
                                                "LEFT JOIN T801_都道府県マスタ ON T100_宝物台帳.文化財指定行政都道府県ID = T801_都道府県マスタ.都道府県ID " & _
                                                "ORDER BY T100_宝物台帳.整理番号"
                ' LEFT JOINs keep every T100 record even when a lookup ID is empty, giving nulls
                ' for its names; each of T803 and T805 is joined twice under aliases to resolve
                ' two ID columns, and ORDER BY 整理番号 fixes the output row order.
                Dim cmdRc As New OleDbCommand(strRcSql, CnData)
                Dim drRc As OleDbDataReader = cmdRc.ExecuteReader
                ' The inner Try closes the reader even when building rows throws; the exception
                ' still reaches the outer Catch.
                Try
                '内容を設定
                Dim Item As GrapeCity.Win.Editors.ListItem
                ' Columns are added in list order, so the file's column order follows the list and
                ' not the query; 作品分類, 貸出用写真 and 国・時代 each expand to several columns, and an
                ' unmatched item text adds none.
                For Each Item In lstPrintItem.Items
                    If Item.Checked Then
                        Select Case Item.Text
                            Case "整理番号"
                                dt.Columns.Add(New DataColumn("整理番号", GetType(String)))
                            Case "作品分類"
                                dt.Columns.Add(New DataColumn("作品分類1", GetType(String)))
                                dt.Columns.Add(New DataColumn("作品分類2", GetType(String)))
                            Case "作品名"
                                dt.Columns.Add(New DataColumn("作品名", GetType(String)))
                            Case "ふりがな"
                                dt.Columns.Add(New DataColumn("ふりがな", GetType(String)))
                            Case "英語名"
                                dt.Columns.Add(New DataColumn("英語名", GetType(String)))
                            Case "作者"
                                dt.Columns.Add(New DataColumn("作者", GetType(String)))
                            Case "文化財指定"
                                dt.Columns.Add(New DataColumn("文化財指定", GetType(String)))
                            Case "指定行政"
                                dt.Columns.Add(New DataColumn("指定行政", GetType(String)))
                            Case "指定番号"
                                dt.Columns.Add(New DataColumn("指定番号", GetType(String)))
                            Case "指定年月日"
                                dt.Columns.Add(New DataColumn("指定年月日", GetType(String)))
                            Case "所蔵者"
                                dt.Columns.Add(New DataColumn("所蔵者", GetType(String)))
                            Case "委託先"
                                dt.Columns.Add(New DataColumn("委託先", GetType(String)))
                            Case "貸出用写真"
                                dt.Columns.Add(New DataColumn("ネガフィルム", GetType(String)))
                                dt.Columns.Add(New DataColumn("スライド", GetType(String)))
                                dt.Columns.Add(New DataColumn("電子データ", GetType(String)))
                            Case "ファイル"
                                dt.Columns.Add(New DataColumn("ファイル", GetType(String)))
                            Case "国・時代"
                                dt.Columns.Add(New DataColumn("国名", GetType(String)))
                                dt.Columns.Add(New DataColumn("時代名", GetType(String)))
                            Case "製作年月"
                                dt.Columns.Add(New DataColumn("製作年月", GetType(String)))
                            Case "製作年代"
                                dt.Columns.Add(New DataColumn("製作年代", GetType(String)))
                            Case "材質・技法"
                                dt.Columns.Add(New DataColumn("材質・技法", GetType(String)))
                            Case "サイズ"
                                dt.Columns.Add(New DataColumn("サイズ", GetType(String)))
                            Case "員数"
                                dt.Columns.Add(New DataColumn("員数", GetType(String)))
                            Case "付属物"
                                dt.Columns.Add(New DataColumn("付属物", GetType(String)))
                            Case "讃・銘・遺文"
                                dt.Columns.Add(New DataColumn("讃・銘・遺文", GetType(String)))
                            Case "解説（和文）"
                                dt.Columns.Add(New DataColumn("解説（和文）", GetType(String)))
                            Case "解説（英文）"
                                dt.Columns.Add(New DataColumn("解説（英文）", GetType(String)))
                            Case "展示文（和文）"
                                dt.Columns.Add(New DataColumn("展示文（和文）", GetType(String)))
                            Case "展示文（英文）"
                                dt.Columns.Add(New DataColumn("展示文（英文）", GetType(String)))
                            Case "備考"
                                dt.Columns.Add(New DataColumn("備考", GetType(String)))
                        End Select
                    End If
                Next
                While drRc.Read()
                    ' A row is kept when no ID list was collected or its 宝物台帳ID is found in that
                    ' list; the rows still come out in query order, not list order.
                    If IsNothing(RecordIds) OrElse Array.IndexOf(RecordIds, drRc("宝物台帳ID")) > -1 Then
                        Dim drData As DataRow = dt.NewRow()
                        Dim dCol As DataColumn
                        For Each dCol In dt.Columns
                            ' The caption is the column name given when the column was added; the
                            ' cases below map names that differ from the query's fields, and Case
                            ' Else reads the field of the same name, such as 整理番号, 作品分類1 or 国名.
                            Select Case dCol.Caption
                                Case "ふりがな"
                                    drData.Item(dCol.Caption) = drRc("作品名かな")
                                Case "英語名"
                                    drData.Item(dCol.Caption) = drRc("作品名英語")
                                Case "作者"
                                    ' Names and roles are paired by index with "／" between authors
                                    ' and a space before a non-empty role, e.g. names A, B with
                                    ' roles R, "" give "A R／B"; roles beyond the last name are
                                    ' ignored.
                                    Dim str As String = ""
                                    Dim ArrName As ArrayList
                                    Dim ArrRole As ArrayList
                                    '作者名を配列に設定
                                    ArrName = StringToArray(Nz(drRc("作者名"), ""))
                                    '作者役割を配列に設定
                                    ArrRole = StringToArray(Nz(drRc("作者役割"), ""))

                                    Dim i As Integer
                                    For i = 0 To ArrName.Count - 1
                                        If str.Length > 0 Then str += "／"
                                        str = str & ArrName(i)
                                        If i < ArrRole.Count Then
                                            If ArrRole(i).ToString().Length > 0 Then
                                                str = str & " " & ArrRole(i)
                                            End If
                                        End If

                                    Next

                                    drData.Item(dCol.Caption) = str
                                Case "文化財指定"
                                    drData.Item(dCol.Caption) = drRc("文化財指定名")
                                Case "指定行政"
                                    ' Nz turns a null into "" so the prefecture name and the
                                    ' 文化財指定行政 text concatenate even when one is missing.
                                    drData.Item(dCol.Caption) = Nz(drRc("都道府県名"), "") & Nz(drRc("文化財指定行政"), "")
                                Case "指定番号"
                                    drData.Item(dCol.Caption) = drRc("文化財指定番号")
                                Case "指定年月日"
                                    ' Builds a date text from the parts that are present, e.g. 西暦年
                                    ' Y, 和暦年 W, 月 4 and 日 1 give "Y(W)年4月1日"; with only 和暦年 W it
                                    ' gives "W年", and with only a month it gives "4月".
                                    Dim strYear As String = ""
                                    If Not IsDBNull(drRc("文化財指定西暦年")) Then
                                        strYear = strYear & drRc("文化財指定西暦年")
                                    End If
                                    If Not IsDBNull(drRc("文化財指定和暦年")) Then
                                        If strYear.Length > 0 Then
                                            strYear = strYear & "(" & drRc("文化財指定和暦年") & ")"
                                        Else
                                            strYear = strYear & drRc("文化財指定和暦年")
                                        End If
                                    End If
                                    ' "年" is added only when some year part exists, so a month or
                                    ' day alone has no year suffix.
                                    If strYear.Length > 0 Then strYear = strYear & "年"
                                    If Not IsDBNull(drRc("文化財指定月")) Then
                                        strYear = strYear & drRc("文化財指定月") & "月"
                                    End If
                                    If Not IsDBNull(drRc("文化財指定日")) Then
                                        strYear = strYear & drRc("文化財指定日") & "日"
                                    End If
                                    drData.Item(dCol.Caption) = strYear.Trim()
                                Case "所蔵者"
                                    drData.Item(dCol.Caption) = drRc("所蔵者名")
                                Case "委託先"
                                    drData.Item(dCol.Caption) = drRc("委託先名")
                                Case "ネガフィルム"
                                    ' "○" is written only when the flag is true; otherwise the
                                    ' cell stays null and exports blank.
                                    If drRc("貸出用写真ネガフィルムYN") Then
                                        drData.Item(dCol.Caption) = "○"
                                    End If
                                Case "スライド"
                                    If drRc("貸出用写真スライドYN") Then
                                        drData.Item(dCol.Caption) = "○"
                                    End If
                                Case "電子データ"
                                    If drRc("貸出用写真電子データYN") Then
                                        drData.Item(dCol.Caption) = "○"
                                    End If
                                Case "ファイル"
                                Case "製作年月"
                                    ' Follows the same rules as 指定年月日 but has no day part, e.g.
                                    ' 製作西暦年 Y and 製作月 4 give "Y年4月".
                                    Dim strYear As String = ""
                                    If Not IsDBNull(drRc("製作西暦年")) Then
                                        strYear = strYear & drRc("製作西暦年")
                                    End If
                                    If Not IsDBNull(drRc("製作和暦年")) Then
                                        If strYear.Length > 0 Then
                                            strYear = strYear & "(" & drRc("製作和暦年") & ")"
                                        Else
                                            strYear = strYear & drRc("製作和暦年")
                                        End If
                                    End If
                                    If strYear.Length > 0 Then strYear = strYear & "年"
                                    If Not IsDBNull(drRc("製作月")) Then
                                        strYear = strYear & drRc("製作月") & "月"
                                    End If
                                    drData.Item(dCol.Caption) = strYear.Trim()
                                Case "材質・技法"
                                    drData.Item(dCol.Caption) = drRc("材質技法")
                                Case "讃・銘・遺文"
                                    drData.Item(dCol.Caption) = drRc("讃銘遺文")
                                Case "解説（和文）"
                                    drData.Item(dCol.Caption) = drRc("解説和文")
                                Case "解説（英文）"
                                    drData.Item(dCol.Caption) = drRc("解説英文")
                                Case "展示文（和文）"
                                    drData.Item(dCol.Caption) = drRc("展示キャプション和文")
                                Case "展示文（英文）"
                                    drData.Item(dCol.Caption) = drRc("展示キャプション英文")
                                Case "備考"
                                    drData.Item(dCol.Caption) = drRc("宝物備考")
                                Case Else
                                    drData.Item(dCol.Caption) = drRc(dCol.Caption)
                            End Select
                        Next
                        dt.Rows.Add(drData)
                    End If
                End While
                Finally
                    drRc.Close()
                End Try
                'ファイル出力
                Dim bolResult As Boolean
                ' Only a name ending in ".xls" goes to ExportXls; any other name is written as
                ' CSV.
                If sfd.FileName Like "*.xls" Then
                    bolResult = ExportXls(dt, sfd.FileName)
                Else
                    bolResult = ExportCsv(dt, sfd.FileName)
                End If
                '出力結果
                If bolResult Then
                    MessageBox.Show("テキスト出力を完了しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("テキスト出力に失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタンクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        '終了
        Close()
    End Sub
End Class
