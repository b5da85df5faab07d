''' <summary>
''' A master-maintenance form that loads the author role table (T804_作者役割マスタ) into a grid, lets the
''' user edit it, and writes the changes back through OleDb on CnData. On load, the highest existing
''' 作者役割ID is read into RecordMaxID, and the sorted table is copied twice: bds keeps the state at
''' bind time and ads is bound to DataGridView1. Row validation rejects empty or duplicate names,
''' and validated new rows get the next ID and, if none is given, the next display order. Saving
''' pushes ads to the database and then renumbers 表示順 so it has no gaps. Closing without saving
''' compares bds with ads and asks for confirmation if they differ.
''' </summary>
Public Class f814_作者役割マスタ

    Private bds As DataSet = New DataSet   'コントロールのバインド時点の内容を保存するDataSet
    Private ads As DataSet = New DataSet   'コントロールの編集後の内容を保存するDataSet

    Private RecordMaxID As Integer                 '追加レコード自動採番用
    Private SaveClose As Boolean = False

    'データの読み込み
    Private Sub LordRecord()
        Try
            'テーブルクエリを作成
            Dim sqlstr As String
            sqlstr = "SELECT T804_作者役割マスタ.* FROM T804_作者役割マスタ ORDER BY T804_作者役割マスタ.表示順"

            Dim cmd As OleDb.OleDbCommand
            Dim adp As OleDb.OleDbDataAdapter
            Dim dbSet As DataSet
            ' The ORDER BY on 表示順 sets the grid's initial row order. CnData must already be open
            ' or usable, because the adapter runs on it.
            cmd = New OleDb.OleDbCommand(sqlstr, CnData)
            adp = New OleDb.OleDbDataAdapter(cmd)

            'テーブルを作成
            dbSet = New DataSet
            adp.Fill(dbSet)
            dbSet.Tables(0).TableName = "Table1"

            'バインド時点の内容を保存
            bds.Tables.Add(dbSet.Tables(0).Copy)
            ads.Tables.Add(dbSet.Tables(0).Copy)

            'テーブルをバインド
            'RecordSource=SQL文にするとVB.NETでは実行時エラーになる
            'DataSourceプロパティで代用している
            DataGridView1.DataSource = ads.Tables(0)

        Catch Ex As Exception
            ShowErrorMessage(Ex)
            ' On a load failure, the form is hidden by setting its opacity to zero before it
            ' closes, so an empty grid is never shown.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    'データの更新
    Private Sub UpdateRecord()
        Try
            '更新は、DataGridViewCellEndEditで行う
        Catch Ex As Exception
            ShowErrorMessage(Ex)
        End Try
    End Sub

    '変更をＤＢに保存する
    Private Sub SaveRecord()
        Try
            'テーブルクエリを用意　空の行？
            '※オートナンバー型の項目があると不要な行でないにもかかわらず、更新時にエラーになるため試みる
            Dim dbt As DataTable = ads.Tables("Table1")
            If dbt.Rows.Count > 0 Then
                Dim dbr As DataRow = dbt.Rows(dbt.Rows.Count - 1)
                ' Only the last row is checked, and only while it is not Deleted, since reading a
                ' field of a deleted row raises an exception. A row whose first column (作者役割ID) is
                ' null is deleted so the update does not try to insert it.
                If dbr.RowState <> DataRowState.Deleted AndAlso IsDBNull(dbr(0)) Then
                    dbr.Delete()
                End If
            End If

            '全レコードを表示するクエリに書き換える
            Dim sqlstr As String
            sqlstr = "SELECT * FROM T804_作者役割マスタ"

            Dim cmd As OleDb.OleDbCommand
            Dim adp As OleDb.OleDbDataAdapter
            Dim cb As OleDb.OleDbCommandBuilder
            cmd = New OleDb.OleDbCommand(sqlstr, CnData)
            adp = New OleDb.OleDbDataAdapter(cmd)
            ' The OleDbCommandBuilder creates the INSERT, UPDATE and DELETE commands that
            ' adp.Update needs from this single-table SELECT.
            cb = New OleDb.OleDbCommandBuilder(adp)

            'テーブルの追加変更内容を反映
            adp.Update(ads.Tables("Table1"))

            '表示順を更新するため、クエリを表示順+作者役割IDの順に並べ変えて書き換える
            sqlstr = "SELECT T804_作者役割マスタ.* FROM T804_作者役割マスタ ORDER BY T804_作者役割マスタ.表示順, T804_作者役割マスタ.作者役割ID"
            cmd = New OleDb.OleDbCommand(sqlstr, CnData)
            adp = New OleDb.OleDbDataAdapter(cmd)
            cb = New OleDb.OleDbCommandBuilder(adp)

            'DataSet生成
            Dim dst As DataSet = New DataSet
            adp.Fill(dst)

            '表示順を更新（歯抜けをなくす）
            Dim i As Integer = 0
            ' Rows arrive sorted by 表示順 and then 作者役割ID, so gaps and ties are removed. For
            ' example, orders 1, 3, 3 (IDs 4 and 2 on the 3s) become 1, 2 for ID 2, and 3 for ID
            ' 4.
            For Each dbr As DataRow In dst.Tables(0).Rows
                i = i + 1
                dbr("表示順") = i
            Next
            adp.Update(dst)

        Catch Ex As Exception
            ' The exception is rethrown to btn保存_Click, which shows it and leaves the form open.
            Throw
        End Try
    End Sub

    'フォームのクローズ処理
    Private Sub f814_作者役割マスタ_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' SaveClose is True only after a successful save, which skips the unsaved-changes prompt.
        If SaveClose = False Then   'データを保存せずに閉じる場合

            '未更新の変更がある場合に更新する
            UpdateRecord()

            'データに変更があるか確認
            If DataSetEqual(bds, ads) Then
                'なにもせず閉じる
            Else
                If MessageBox.Show("変更は保存されません。よろしいですか？", "変更中止の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    '閉じない
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        End If
    End Sub

    'フォームのロード処理　データのロード
    Private Sub f814_作者役割マスタ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Icon = My.Resources.Midenia_Icon

        'ディスプレイの解像度による列幅調整
        Dim col As DataGridViewColumn
        For Each col In DataGridView1.Columns
            If col.Visible = True Then
                Using g As System.Drawing.Graphics = CreateGraphics()
                    ' Widths are designed at 96 DPI and scaled to the screen, so a width of 100
                    ' becomes 150 at 144 DPI.
                    col.Width = CInt(col.Width / 96 * g.DpiX)
                End Using
            End If
        Next

        '追加レコード用自動採番
        Try
            ' New IDs continue from the current maximum, or from 0 if the table is empty.
            RecordMaxID = CInt(DMax(CnData, "T804_作者役割マスタ", "作者役割ID", Nothing, 0))
            'データ表示
            LordRecord()
        Catch Ex As Exception
            ShowErrorMessage(Ex)
        End Try
    End Sub

    'レコードのバリデート処理　行単位
    Private Sub DataGridView1_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        Dim row As DataGridViewRow = Me.DataGridView1.Rows(e.RowIndex)
        If row.IsNewRow Then Exit Sub

        '「作者役割名」が未入力の場合、更新を中止してキャンセル
        If IsDBNull(row.Cells(1).Value) Then
            MessageBox.Show(Me.DataGridView1.Columns(1).HeaderText & "に値を入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Cancel = True
            Exit Sub
        End If

        '「作者役割名」が重複する場合、更新を中止してキャンセル
        Dim dgvr As DataGridViewRow
        For Each dgvr In DataGridView1.Rows
            If dgvr.Index <> e.RowIndex Then
                ' Values are compared as strings, so a null cell compares as an empty string. The
                ' row being edited is skipped by index.
                If Convert.ToString(dgvr.Cells(1).Value) = Convert.ToString(row.Cells(1).Value) Then
                    MessageBox.Show("この" & Me.DataGridView1.Columns(1).HeaderText & "は既に登録されています。入力内容を確認してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Next

    End Sub

    'レコードのバリデート後処理　行単位
    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        Dim row As DataGridViewRow = Me.DataGridView1.Rows(e.RowIndex)
        If row.IsNewRow Then Exit Sub

        '「作者役割ID」を自動採番
        If IsDBNull(row.Cells(0).Value) Then
            ' If RecordMaxID was 7, the first new row gets 8 and the next one 9. The counter lives
            ' only in memory for as long as this form is open.
            RecordMaxID += 1
            row.Cells(0).Value = RecordMaxID

            '「表示順」が未入力の場合、表示順を自動採番
            If IsDBNull(row.Cells(2).Value) Then
                Dim DataSet As DataTable = CType(Me.DataGridView1.DataSource, DataTable)
                ' The new row gets the largest 表示順 in the bound table plus one, so a maximum of 5
                ' gives 6. SaveRecord later renumbers all rows anyway.
                row.Cells(2).Value = Nz(DataSet.Compute("MAX(表示順)", ""), 0) + 1
            End If
        End If

    End Sub

    '保存して閉じる
    Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存.Click
        Try
            If MessageBox.Show("変更を保存しますか？", "保存の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Call UpdateRecord()        '未更新の変更があれば更新する
                Call SaveRecord()          'データを保存します
                ' The flag must be set before Me.Close, because FormClosing reads it during that
                ' call.
                SaveClose = True

                Me.Close()
            End If
        Catch Ex As Exception
            ShowErrorMessage(Ex)
        End Try
    End Sub

    '保存せずに閉じる
    Private Sub btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
