' Maintains the T812_委託先マスタ table through a grid. On load, the form scales the visible column
' widths to the screen DPI, reads the highest 委託先ID and loads the rows ordered by 表示順 into two
' copies: bds stays as loaded and ads is bound to DataGridView1 for editing. Grid handlers require
' a unique, non-null name, give each new row the next ID and a display order after the current
' maximum, and clear the 既定YN flag on other rows when one is clicked. Saving writes ads back,
' renumbers 表示順 from 1 and carries renamed consignees into T100_宝物台帳, while closing without saving
' asks before discarding whenever the two copies differ.
Imports System.Data.OleDb

Public Class f813_委託先マスタ
    ''' <summary>
    ''' Baseline rows as loaded; SaveRecord compares names against them, and FormClosing compares
    ''' them with ads.
    ''' </summary>
    Dim bds As New DataSet
    ''' <summary>
    ''' Working rows bound to the grid; every edit lands here and is what SaveRecord writes back.
    ''' </summary>
    Dim ads As New DataSet
    ''' <summary>
    ''' Last ID handed out. RowValidated increments it for each new row, so IDs keep rising within
    ''' the session even after rows are deleted.
    ''' </summary>
    Dim RecordMaxID As Integer
    ''' <summary>
    ''' Set only after a successful save, so that FormClosing skips the discard prompt.
    ''' </summary>
    Dim SaveClose As Boolean = False
    Private Sub LordRecord()
        Try
            'データモデル、コマンド・オブジェクト、アダプター、データセットのオブジェクト生成　レコードセットの読み込み
            '－－－－－通常のテーブルからデータを抽出する場合
            Dim mstrCmd As String
            Dim mtblCmd As OleDb.OleDbCommand
            Dim mtblAdp As OleDb.OleDbDataAdapter
            Dim mtblDs As DataSet
            mstrCmd = "SELECT T812_委託先マスタ.* FROM T812_委託先マスタ ORDER BY T812_委託先マスタ.表示順"
            mtblCmd = New System.Data.OleDb.OleDbCommand(mstrCmd, CnData)
            mtblAdp = New OleDb.OleDbDataAdapter(mtblCmd)
            mtblDs = New DataSet
            mtblAdp.Fill(mtblDs)
            ' Renamed so that SaveRecord can find the table in ads as "Table1".
            mtblDs.Tables(0).TableName = "Table1"
            '--------------------------------------------------------------
            bds.Tables.Add(mtblDs.Tables(0).Copy)
            ads.Tables.Add(mtblDs.Tables(0).Copy)

            DataGridView1.DataSource = ads.Tables(0)

        Catch ex As Exception
            ShowErrorMessage(ex)
            ' Hidden before closing, so a form that failed to load is not shown.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub
    Private Sub UpdateRecord()
        Try
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub
    Private Sub SaveRecord()
        Try
            Dim Table As DataTable = ads.Tables("Table1")
            If Table.Rows.Count > 0 Then
                ' Only the last row is checked: if it was added but never received an ID, it is
                ' deleted so that the update does not insert a row with a null key.
                Dim Row As DataRow = Table.Rows(Table.Rows.Count - 1)
                If Row.RowState <> DataRowState.Deleted AndAlso IsDBNull(Row(0)) Then
                    Row.Delete()
                End If
            End If

            '委託先マスタ　追加修正削除対応
            '－－－－－通常のテーブルからデータを抽出する場合
            Dim mstrCmd As String
            Dim mtblCmd As OleDb.OleDbCommand
            Dim mtblAdp As OleDb.OleDbDataAdapter
            Dim mtblCmdB As OleDb.OleDbCommandBuilder
            mstrCmd = "SELECT * FROM T812_委託先マスタ"
            mtblCmd = New System.Data.OleDb.OleDbCommand(mstrCmd, CnData)
            mtblAdp = New OleDb.OleDbDataAdapter(mtblCmd)
            ' The command builder supplies the INSERT, UPDATE and DELETE commands that Update
            ' needs from the SELECT. Update then accepts the changes, so ads rows keep their new
            ' values.
            mtblCmdB = New OleDb.OleDbCommandBuilder(mtblAdp)
            mtblAdp.Update(ads.Tables("Table1"))
            '－－－－－
            '委託先マスタ　表示順　再更新
            mstrCmd = "SELECT T812_委託先マスタ.* FROM T812_委託先マスタ ORDER BY T812_委託先マスタ.表示順, T812_委託先マスタ.委託先ID"
            mtblCmd = New System.Data.OleDb.OleDbCommand(mstrCmd, CnData)
            mtblAdp = New OleDb.OleDbDataAdapter(mtblCmd)
            mtblCmdB = New OleDb.OleDbCommandBuilder(mtblAdp)
            Dim mtblDs As New DataSet
            mtblAdp.Fill(mtblDs)
            Dim i As Integer = 0
            For Each Row As DataRow In mtblDs.Tables(0).Rows
                i += 1
                Row("表示順") = i
            Next
            mtblAdp.Update(mtblDs)
            '委託先名変更対応
            ' Two passes: a changed name first goes to a tab and the consignee's ID, which no typed
            ' name holds, and then to the new name. So a consignee renamed to another one's former
            ' name does not take that one's ledger rows.
            For pass As Integer = 1 To 2
                For Each BRow As DataRow In bds.Tables(0).Rows
                    ' Looks up the edited row by the baseline row's ID. Rows added in this session
                    ' have no baseline row and trigger no ledger update.
                    Dim ARows() As DataRow = ads.Tables(0).Select("委託先ID = " & BRow(0))
                    If ARows.Length > 0 Then
                        If ARows(0).RowState <> DataRowState.Deleted AndAlso ARows(0)(1) <> BRow(1) Then
                            mstrCmd = "UPDATE T100_宝物台帳 SET T100_宝物台帳.委託先名 = ? WHERE T100_宝物台帳.委託先名 = ?"
                            mtblCmd = New System.Data.OleDb.OleDbCommand(mstrCmd, CnData)
                            ' Example swap: with ID 1 "A" and ID 2 "B" exchanged, pass 1 turns A
                            ' into tab+1 and B into tab+2, and pass 2 turns tab+1 into B and tab+2
                            ' into A.
                            mtblCmd.Parameters.Add("委託先名New", OleDbType.VarChar, 200).Value = If(pass = 1, vbTab & BRow(0).ToString, ARows(0)(1).ToString)
                            mtblCmd.Parameters.Add("委託先名Old", OleDbType.VarChar, 200).Value = If(pass = 1, BRow(1).ToString, vbTab & BRow(0).ToString)
                            mtblCmd.ExecuteNonQuery()
                        End If
                    End If
                Next
            Next
            '----------------------------------------------------------------------------------------------------
        Catch ex As Exception
            ' Rethrown, so that btn保存_Click reports the error, leaves SaveClose False and keeps
            ' the form open.
            Throw
        End Try

    End Sub

    Private Sub f813_委託先マスタ_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Skipped after a save. Otherwise the close is cancelled if the user answers No while the
        ' copies differ.
        If SaveClose = False Then
            UpdateRecord()    'データセットの変更

            If Not mSystem.DataSetEqual(bds, ads) Then
                If MessageBox.Show("変更は保存されません。よろしいですか？", _
                                    "変更中止の確認", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub f813_委託先マスタ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon
        Using g As System.Drawing.Graphics = Me.CreateGraphics
            For Each Column As DataGridViewColumn In Me.DataGridView1.Columns
                If Column.Visible Then
                    ' Widths are scaled from a 96 DPI design; a 100-pixel column at 144 DPI
                    ' becomes 150.
                    Column.Width = CInt(Column.Width / 96 * g.DpiX)     '---2016/12/26 追加
                End If
            Next
        End Using
        Try
            ' Read before loading, so RowValidated numbers new rows above every stored ID.
            RecordMaxID = CInt(DMax(CnData, "T812_委託先マスタ", "委託先ID", Nothing, 0))
            LordRecord()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex > -1 Then
            If e.ColumnIndex = 2 Then   '既定YN
                Dim Row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
                ' When the clicked row's flag is not set, the flag is cleared on every other row
                ' that has it.
                If Not Nz(Row.Cells(2).Value, False) Then
                    For Each Row2 As DataGridViewRow In DataGridView1.Rows
                        If Row2.Index <> e.RowIndex Then
                            If Nz(Row2.Cells(2).Value, False) Then
                                Row2.Cells(2).Value = False
                            End If
                        End If
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        Dim Row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        With Row
            If .IsNewRow Then
                Exit Sub
            End If
            ' A row without a name is kept in edit by cancelling validation; the grid's blank
            ' new-row placeholder was already skipped above.
            If IsDBNull(.Cells(1).Value) Then   '委託先名
                MessageBox.Show(DataGridView1.Columns(1).HeaderText & "に値を入力してください。", _
                                "入力項目の確認", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.Cancel = True
                Exit Sub
            End If

            For Each Row2 As DataGridViewRow In DataGridView1.Rows
                If Row2.Index <> e.RowIndex Then
                    ' Names are compared as strings against every other row, including uncommitted
                    ' ones, so a duplicate is refused before it reaches ads.
                    If Convert.ToString(Row2.Cells(1).Value) = Convert.ToString(.Cells(1).Value) Then
                        MessageBox.Show("この" & DataGridView1.Columns(1).HeaderText & "は既に登録されています。入力内容を確認してください。", _
                                        "入力項目の確認", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Next
        End With
    End Sub

    Private Sub DataGridView1_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        Dim Row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        With Row
            If .IsNewRow Then
                Exit Sub
            End If
            ' A null ID marks a row added in this session; rows that already have IDs are left
            ' alone.
            If IsDBNull(.Cells(0).Value) Then
                RecordMaxID += 1
                .Cells(0).Value = RecordMaxID      'IDセット
                If IsDBNull(.Cells(3).Value) Then
                    Dim DT As DataTable = DataGridView1.DataSource
                    ' The new row's own null 表示順 is ignored by MAX, so existing orders 1 to 8 give
                    ' 9.
                    .Cells(3).Value = Nz(DT.Compute("MAX(表示順)", ""), 0) + 1     '順番セット
                End If
            End If
        End With
    End Sub
    Private Sub btn保存_Click(sender As Object, e As EventArgs) Handles btn保存.Click
        Try
            If MessageBox.Show("変更を保存しますか？", _
                               "保存の確認", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                UpdateRecord()
                SaveRecord()
                ' Set before Close, so that FormClosing does not report the saved changes as
                ' unsaved.
                SaveClose = True
                Me.Close()
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        ' Goes through FormClosing, which asks before discarding any edits.
        Me.Close()
    End Sub
End Class
