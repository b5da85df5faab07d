''' <summary>
''' Exports author register records to a CSV or XLS file, either every row or only the rows matching
''' the author list form's current search. On load it hides the owner form and restores the last
''' chosen target radio button from the print settings row keyed by this form's Name. It also copies
''' the search form's record count and WHERE clause. On close it writes the checked button's name
''' back to that row, then shows the owner again. The save button builds the SELECT, using the
''' stored WHERE clause only when the search target is checked, and picks the export routine by file
''' extension.
''' </summary>
Public Class f269_作者テキスト出力設定
    ''' <summary>検索SQL(WHERE句以降)</summary>
    Private SqlWhere As String
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub f269_作者テキスト出力設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon

        Try
            ' The owner is made visible again in the FormClosed Finally block, so these two
            ' handlers must stay paired.
            Me.Owner.Visible = False

            ' This default stays when no settings row exists or when its Op1 value matches no
            ' control in the group.
            Me.rdoTargetAll.Checked = True

            Dim SQL As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 " & _
                                "WHERE FormName='" & Name & "'"
            Dim cmdData As New OleDb.OleDbCommand(SQL, mMain.CnData)
            Dim TblInsatsu As OleDb.OleDbDataReader = cmdData.ExecuteReader
            If TblInsatsu.Read Then
                ' 出力対象
                For Each ctl As Control In grpPrintTarget.Controls
                    ' Op1 holds the Name of the radio button that was checked when the form last
                    ' closed.
                    If ctl.Name = TblInsatsu("Op1").ToString Then
                        CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next
            End If
            TblInsatsu.Close()

            '検索フォームの検索結果をカウントする
            Dim fmSearch As f211_作者一覧 = CType(mSystem.GetForm("f211_作者一覧"), f211_作者一覧)
            If fmSearch IsNot Nothing Then
                ' Replace swaps every "0" in the label for the formatted count, so 1234 records
                ' gives "1,234".
                Me.rdoTargetSearch.Text = Me.rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", fmSearch.RecordCnt))
                ' Taken once at load; if the search form is not open, SqlWhere stays Nothing and
                ' the search target adds no filter.
                SqlWhere = fmSearch.SqlWhere
            End If
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
            ' Zero opacity keeps the form unseen while it closes after the error.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズ
    ''' </summary>
    Private Sub f269_作者テキスト出力設定_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dim SQL As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 " & _
                                "WHERE FormName='" & Name & "'"
            Dim cmdData As New OleDb.OleDbCommand(SQL, mMain.CnData)
            Dim adpData As New OleDb.OleDbDataAdapter(cmdData)
            Dim builderUpdate As New OleDb.OleDbCommandBuilder(adpData)
            Dim dstData As New DataSet
            adpData.Fill(dstData)
            Dim dtbSettei As DataTable = dstData.Tables(0)
            Dim dtrSettei As DataRow
            ' On the first close for this form, a new row keyed by Name is added, so Update issues
            ' an insert rather than an update.
            If dtbSettei.Rows.Count = 0 Then
                dtbSettei.Rows.Add(dtbSettei.NewRow)
                dtrSettei = dtbSettei.Rows(0)
                dtrSettei.Item("FormName") = Me.Name
            Else
                dtrSettei = dtbSettei.Rows(0)
            End If

            ' 状態
            For Each ctl As Control In Me.grpPrintTarget.Controls
                ' Every control in the group is cast to the radio button type, so any other kind
                ' of control there raises an exception that the Catch handles.
                If CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked Then
                    dtrSettei.Item("Op1") = ctl.Name
                    Exit For
                End If
            Next
            adpData.Update(dstData)

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        Finally
            ' This runs even when saving fails, so the owner is not left hidden.
            Me.Owner.Visible = True
        End Try
    End Sub

    Private Sub btn保存_Click(sender As Object, e As EventArgs) Handles btn保存.Click
        Try
            Dim sfdlg As New SaveFileDialog()
            sfdlg.Title = "ファイルを保存"                                    'タイトルの設定
            sfdlg.Filter = "CSVファイル (カンマ区切り) (*.csv)|*.csv|Microsoft Excel ファイル (*.xls)|*.xls"
            sfdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            sfdlg.RestoreDirectory = True

            'ダイアログを表示する
            If sfdlg.ShowDialog(Me) = DialogResult.OK Then

                ' This local shadows the field and is empty for the all-records target, leaving
                ' the query unfiltered.
                Dim SqlWhere As String
                If rdoTargetSearch.Checked Then
                    SqlWhere = Me.SqlWhere
                Else
                    SqlWhere = ""
                End If

                ' Sorting by kana reading, then name, then ID gives a fixed order even when names
                ' tie.
                Dim sql As String = "SELECT T200_作者台帳.作者台帳ID, T200_作者台帳.作者名, T200_作者台帳.作者名かな, T200_作者台帳.作者名英語, T200_作者台帳.生西暦年, " & _
                                    "T200_作者台帳.生和暦年, T200_作者台帳.没西暦年, T200_作者台帳.没和暦年, T200_作者台帳.解説和文, T200_作者台帳.解説英文, " & _
                                    "T200_作者台帳.展示キャプション和文, T200_作者台帳.展示キャプション英文 " & _
                                    "FROM T200_作者台帳 " & SqlWhere & _
                                    " ORDER BY T200_作者台帳.作者名かな, T200_作者台帳.作者名, T200_作者台帳.作者台帳ID"

                Dim bResult As Boolean
                ' Only names ending in .xls go to the XLS export; any other name, .csv included,
                ' is written as CSV.
                If sfdlg.FileName Like "*.xls" Then
                    bResult = mExport.ExportXls(sql, sfdlg.FileName)
                Else
                    bResult = mExport.ExportCsv(sql, sfdlg.FileName)
                End If
                If bResult Then
                    MessageBox.Show("テキスト出力を完了しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("テキスト出力に失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
