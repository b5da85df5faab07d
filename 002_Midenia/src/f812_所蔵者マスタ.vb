''' <summary>
''' A Windows form for editing the owner master table T811 in a grid. The loaded rows are kept
''' twice: bds holds them as read, and ads is bound to the grid and takes the edits. On save, ads is
''' written back to the table, every display order is renumbered from 1, and each owner whose name
''' changed has that name replaced in the T100 ledger rows. Closing without saving compares bds with
''' ads and asks before the edits are dropped. New rows get their IDs inside the form, counting up
''' from the highest ID found at load.
''' </summary>
Public Class f812_所蔵者マスタ

#Region "初期値"
    '初期値設定
    Private bds As New DataSet          'データセットのコピー情報格納（更新有無の確認用）
    ''' <summary>
    ''' Both tables are separate copies of one query result, so grid edits reach only ads;
    ''' SaveRecord compares the two by ID to find renamed owners.
    ''' </summary>
    Private ads As New DataSet          'データセットのコピー情報格納（更新有無の確認用）
    ''' <summary>
    ''' Taken from DMax at load and raised by one for each new row in RowValidated, so IDs are
    ''' assigned here, not by the database.
    ''' </summary>
    Private RecordMaxID As Integer      '所蔵者IDの最大値
    ''' <summary>
    ''' Set only after SaveRecord succeeds, so that closing after a save skips the unsaved-changes
    ''' prompt.
    ''' </summary>
    Private SaveClose As Boolean = False    '何れかの実行ボタンが押されたらTrue
#End Region

    'レコードの読込
    Private Sub LordRecord()
        Try
            '定数設定---------------------------------------------------------
            '変数設定---------------------------------------------------------
            Dim strSQL As String                'SQL文
            Dim Cmd As OleDb.OleDbCommand       'コマンドオブジェクト
            Dim adp As OleDb.OleDbDataAdapter   'データアダプタオブジェクト
            Dim dts As DataSet                  'データセットオブジェクト
            '処理実行---------------------------------------------------------
            strSQL = "SELECT" _
                    & " T811_所蔵者マスタ.*" _
                    & " FROM T811_所蔵者マスタ" _
                    & " ORDER BY T811_所蔵者マスタ.表示順"
            Cmd = New OleDb.OleDbCommand(strSQL, CnData)
            adp = New OleDb.OleDbDataAdapter(Cmd)
            dts = New DataSet
            adp.Fill(dts)
            ' SaveRecord looks the edited table up by the name "Table1", so it must be renamed
            ' before it is copied.
            dts.Tables(0).TableName = "Table1"
            Me.bds.Tables.Add(dts.Tables(0).Copy)       'データセットに（カレント）の情報をコピー
            Me.ads.Tables.Add(dts.Tables(0).Copy)       'データセットに（カレント）の情報をコピー
            Me.DataGridView1.DataSource = ads.Tables(0)
        Catch ex As Exception
            ShowErrorMessage(ex)
            ' The form is made invisible before it closes when loading fails.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    'レコード情報の更新（なし）
    Private Sub UpdateRecord()
        Try
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    'レコードの保存
    Private Sub SaveRecord()
        Try
            '定数設定---------------------------------------------------------
            '変数設定---------------------------------------------------------
            Dim strSQL As String                'SQL文
            Dim Cmd As OleDb.OleDbCommand       'コマンドオブジェクト
            Dim adp As OleDb.OleDbDataAdapter   'データアダプタオブジェクト
            Dim cbd As OleDb.OleDbCommandBuilder
            Dim dts As DataSet                  'データセットオブジェクト
            Dim i As Integer                    '表示順の採番値
            Dim dtsTable As DataTable           'データセットのテーブルオブジェクト
            Dim dtsRow As DataRow

            '処理実行---------------------------------------------------------
            '未記入行の削除-----------------
            dtsTable = Me.ads.Tables("Table1")
            ' Only the last row is checked. A row there with no ID never passed RowValidated, so
            ' it is removed instead of being written with a null key. Deleted rows are skipped
            ' because reading their fields throws.
            If dtsTable.Rows.Count > 0 Then         'データがある場合
                dtsRow = dtsTable.Rows(dtsTable.Rows.Count - 1)
                If dtsRow.RowState <> DataRowState.Deleted AndAlso IsDBNull(dtsRow(0)) Then
                    dtsRow.Delete()
                End If
            End If

            '更新の反映（所蔵者マスタ）----------------------------------------------
            strSQL = "SELECT * FROM T811_所蔵者マスタ"
            Cmd = New OleDb.OleDbCommand(strSQL, CnData)
            adp = New OleDb.OleDbDataAdapter(Cmd)
            ' The command builder derives INSERT, UPDATE and DELETE commands from this SELECT, so
            ' Update writes every added, changed and deleted row in ads.
            cbd = New OleDb.OleDbCommandBuilder(adp)
            adp.Update(Me.ads.Tables("Table1"))

            '表示順の再設定----------------------------------------------
            strSQL = "SELECT" _
                    & " T811_所蔵者マスタ.*" _
                    & " FROM T811_所蔵者マスタ" _
                    & " ORDER BY T811_所蔵者マスタ.表示順, T811_所蔵者マスタ.所蔵者ID"
            Cmd = New OleDb.OleDbCommand(strSQL, CnData)
            adp = New OleDb.OleDbDataAdapter(Cmd)
            cbd = New OleDb.OleDbCommandBuilder(adp)
            dts = New DataSet
            adp.Fill(dts)
            i = 0
            For Each dr As DataRow In dts.Tables(0).Rows
                i += 1
                dr("表示順") = i
            Next
            adp.Update(dts)

            '宝物台帳の「所蔵者名」の更新-----------------------------------------
            ' Two passes: a changed name first goes to a tab and the owner's ID, which no typed name
            ' holds, and then to the new name. So an owner renamed to another owner's former name
            ' does not take that owner's ledger rows.
            For pass As Integer = 1 To 2
                For Each drB As DataRow In bds.Tables(0).Rows
                    ' Select returns only current rows. A deleted owner finds no match, so its
                    ' ledger rows keep the old name. Owners added in this session are not in bds
                    ' and are never checked.
                    Dim drsA() As DataRow = Me.ads.Tables(0).Select("所蔵者ID = " & drB(0))
                    If drsA.Length > 0 Then
                        If drsA(0)(1) <> drB(1) Then            '値の変更がある場合（名称の変更があった場合）
                            strSQL = "UPDATE T100_宝物台帳 Set " _
                                        & "T100_宝物台帳.所蔵者名 = ?" _
                                        & " WHERE T100_宝物台帳.所蔵者名 = ?"
                            Cmd = New OleDb.OleDbCommand(strSQL, CnData)
                            ' Example: A is renamed X to Y and B is renamed Y to X. Pass 1 moves
                            ' ledger X to tab plus A's ID and Y to tab plus B's ID; pass 2 turns
                            ' those into Y and X.
                            Cmd.Parameters.Add("所蔵者名New", OleDb.OleDbType.VarChar, 200).Value = If(pass = 1, vbTab & drB(0).ToString, drsA(0)(1).ToString)
                            Cmd.Parameters.Add("所蔵者名Old", OleDb.OleDbType.VarChar, 200).Value = If(pass = 1, drB(1).ToString, vbTab & drB(0).ToString)
                            Cmd.ExecuteNonQuery()
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            ' The exception is passed up, so btn保存_Click reports it and does not set SaveClose or
            ' close the form.
            Throw
        End Try
    End Sub

    'ボタン、データグリッド操作--------------------------------------------------------------
    '画面を閉じる時のイベント
    Private Sub f812_所蔵者マスタ_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If SaveClose = False Then
            UpdateRecord()                          '画面の値を反映
            ' A prompt appears only when the edited copy differs from the loaded one; answering No
            ' keeps the form open.
            If DataSetEqual(bds, ads) = False Then
                Dim msg As String = "変更は保存されません。よろしいですか？"
                Dim btns As MessageBoxButtons = MessageBoxButtons.YesNo
                Dim ico As MessageBoxIcon = MessageBoxIcon.Question
                If MessageBox.Show(msg, "変更中止の確認", btns, ico) = System.Windows.Forms.DialogResult.No Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    '初期処理（フォームロード時に実行）
    Private Sub f812_所蔵者マスタ_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Midenia_Icon           'フォームのアイコン指定
        'データグリッドの列幅をフォームの解像度に合せて拡大する
        For Each clm As DataGridViewColumn In Me.DataGridView1.Columns
            If clm.Visible Then
                Using g As System.Drawing.Graphics = Me.CreateGraphics()
                    ' Visible column widths are scaled from a 96 DPI design; at 144 DPI a
                    ' 100-pixel column becomes 150.
                    clm.Width = CInt(clm.Width / 96 * g.DpiX)
                End Using
            End If
        Next
        '=================================
        Try
            '所蔵者IDの最大値取得
            Me.RecordMaxID = DMax(CnData, "T811_所蔵者マスタ", "所蔵者ID", Nothing, 0)
            LordRecord()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    'データグリッドをクリックした時の処理
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex > -1 Then
            ' Column 2 is a single default flag. Turning it on in one row clears it in all other
            ' rows, and clicking a row that is already on changes nothing here.
            If e.ColumnIndex = 2 Then           '既定項目の場合
                'データグリッドの値の反映
                Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
                If Not Nz(row.Cells(2).Value, False) Then           'クリックされた行の既存項目がOFFの場合→ONにする
                    '他の行がONの場合の処理
                    For Each r As DataGridViewRow In DataGridView1.Rows
                        If r.Index <> e.RowIndex Then               'クリックされた行以外
                            If Nz(r.Cells(2).Value, False) Then                '既定項目がOnの場合→Offにする（選択される行以外）
                                r.Cells(2).Value = False
                            End If
                        End If
                    Next
                End If
            End If
        End If
    End Sub

    'データグリッドを行ごと変更確定する前の処理（入力された値のチェック）
    Private Sub DataGridView1_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' The empty new-entry row at the bottom is not checked until the user types into it.
        If row.IsNewRow Then Exit Sub                                       '最終行に対する処理は除く
        If IsDBNull(row.Cells(1).Value) Then
            MessageBox.Show(DataGridView1.Columns(1).HeaderText & "に値を入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Cancel = True
        Else
            For Each r As DataGridViewRow In DataGridView1.Rows
                If r.Index <> e.RowIndex Then                               '検証中の行以外
                    ' Names are compared as exact strings, so names that differ only in case or
                    ' spacing both pass.
                    If Convert.ToString(r.Cells(1).Value) = Convert.ToString(row.Cells(1).Value) Then         '所蔵者名が同一の場合
                        MessageBox.Show("この" & DataGridView1.Columns(1).HeaderText & "は既に登録されています。入力内容を確認してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Next
        End If
    End Sub

    'データグリッドを行ごと値が確定した時のイベント
    Private Sub DataGridView1_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        If row.IsNewRow Then Exit Sub                                                   '最終行に対する処理は除く
        ' A null ID marks a row just entered. If the highest ID was 12, the next two new rows get
        ' 13 and 14.
        If IsDBNull(row.Cells(0).Value) Then                '追加入力行（後処理）
            Me.RecordMaxID += 1
            row.Cells(0).Value = Me.RecordMaxID
            If IsDBNull(row.Cells(3).Value) Then            '表示順に値がない場合
                Dim dt As DataTable = Me.DataGridView1.DataSource
                ' A blank display order gets the current maximum plus one. When no row has a
                ' display order, Compute yields DBNull, Nz turns it into 0, and the row gets 1.
                row.Cells(3).Value = Nz(dt.Compute("MAX(表示順)", ""), 0) + 1
            End If
        End If
    End Sub

    'ボタン、データグリッド操作--------------------------------------------------------------
    '保存ボタンクリック時のイベント
    Private Sub btn保存_Click(sender As Object, e As EventArgs) Handles btn保存.Click
        Try
            If MessageBox.Show("変更を保存しますか？", "保存の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                UpdateRecord()                  '画面項目の値をデータセットに反映
                ' SaveRecord runs before SaveClose is set, so a failed save leaves the flag false
                ' and the form open with the edits kept.
                SaveRecord()
                SaveClose = True
                Me.Close()
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    '閉じるボタンクリック時のイベント
    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        ' Closing this way goes through FormClosing, so unsaved edits still raise the confirmation
        ' prompt.
        Me.Close()
    End Sub
End Class
