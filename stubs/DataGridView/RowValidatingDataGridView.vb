' Stand-in for the row handling of System.Windows.Forms.DataGridView bound to a DataTable, which Mono 6.8's grid
' lacks: it never raises RowValidating/RowValidated, and it starts a new row with the CurrencyManager's AddNew,
' whose commit it then shows as a second row (and its own EndEdit moves on into yet another new row); an emptied
' cell keeps "" instead of DBNull.
' The master forms f812, f813 and f814 create their grid from this class.
Public Class RowValidatingDataGridView
    Inherits DataGridView

    Private 移動中 As Boolean       'the grid's own moves while it moves or removes a row
    Private 削除中 As Boolean

    ' Entering the new-row line adds an empty row to the table and makes it current.
    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        Dim t As DataTable = TryCast(DataSource, DataTable)
        If 削除中 OrElse t Is Nothing Then Exit Sub
        t.Rows.Add(t.NewRow())
        CurrentCell = Rows(NewRowIndex - 1).Cells(CurrentCellAddress.X)
    End Sub

    Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
        Dim 元行 As Integer = CurrentCellAddress.Y
        If Not 移動中 AndAlso 元行 >= 0 AndAlso rowIndex <> 元行 Then
            Dim 行数 As Integer = Rows.Count
            If Not 行確定(rowIndex = NewRowIndex) Then Return False
            If rowIndex > 元行 Then rowIndex -= 行数 - Rows.Count
        End If
        Dim 外側 As Boolean = Not 移動中
        移動中 = True
        Try
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        Finally
            If 外側 Then 移動中 = False
        End Try
    End Function

    ' An emptied cell holds DBNull, as .NET parses the empty text; Mono keeps "".
    Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
        Dim セル As DataGridViewCell = Rows(e.RowIndex).Cells(e.ColumnIndex)
        If TypeOf セル.Value Is String AndAlso セル.Value = "" Then セル.Value = DBNull.Value
        MyBase.OnCellEndEdit(e)
    End Sub

    ' Disposing empties the grid, which moves the current cell; no row is left by the user.
    Protected Overrides Sub Dispose(disposing As Boolean)
        移動中 = True
        MyBase.Dispose(disposing)
    End Sub

    ' Leaving the grid (e.g. for the save button) ends the row too.
    Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
        If Not 行確定(False) Then e.Cancel = True
        MyBase.OnValidating(e)
    End Sub

    ' Ends the edit of the current row (its cell and its DataRowView). An added row left empty is removed (kept when moving on to the new-row line);
    ' any other row goes through RowValidating and then RowValidated. False keeps the row current.
    Private Function 行確定(ByVal 新規行へ As Boolean) As Boolean
        If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
        ' The address can be left past the end by a removed row.
        If CurrentCellAddress.Y < 0 OrElse CurrentCellAddress.Y >= Rows.Count Then Return True
        Dim 行 As DataGridViewRow = Rows(CurrentCellAddress.Y)
        If 行.IsNewRow Then Return True
        Dim dr As DataRow = CType(行.DataBoundItem, DataRowView).Row
        If dr.RowState = DataRowState.Added AndAlso dr.ItemArray.All(Function(v) IsDBNull(v)) Then
            If 新規行へ Then Return False
            移動中 = True : 削除中 = True
            Try
                dr.Table.Rows.Remove(dr)
            Finally
                移動中 = False : 削除中 = False
            End Try
            Return True
        End If
        Dim e As New DataGridViewCellCancelEventArgs(CurrentCellAddress.X, 行.Index)
        OnRowValidating(e)
        If e.Cancel Then Return False
        OnRowValidated(New DataGridViewCellEventArgs(CurrentCellAddress.X, 行.Index))
        CType(行.DataBoundItem, DataRowView).EndEdit()
        Return True
    End Function
End Class
