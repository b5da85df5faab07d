' Stand-in for System.Data.OleDb.OleDbDataAdapter and OleDbCommandBuilder (Jet/Access through OLE DB, which Mono
' does not implement). Fill reads through OleDbDataReader (integers as Int32); Update hands the rows to
' Mono.Data.Sqlite's SqliteDataAdapter, whose SqliteCommandBuilder writes the INSERT, UPDATE and DELETE.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Friend ビルダーあり As Boolean

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ''' <summary>DataSet に "Table" という名前の表を作って読み込む（あれば行を足す）。</summary>
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Dim dr As OleDbDataReader = SelectCommand.ExecuteReader()
            Try
                Return New 読込().Fill(dataSet, dr)
            Finally
                dr.Close()
            End Try
        End Function

        Public Function Update(ByVal dataSet As DataSet) As Integer
            Return 更新(Function(da) da.Update(dataSet))
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return 更新(Function(da) da.Update(dataTable))
        End Function

        Private Function 更新(ByVal 実行 As Func(Of Global.Mono.Data.Sqlite.SqliteDataAdapter, Integer)) As Integer
            Using cmd = SelectCommand.作成(), da As New Global.Mono.Data.Sqlite.SqliteDataAdapter(cmd)
                Dim cb As Global.Mono.Data.Sqlite.SqliteCommandBuilder = Nothing
                If ビルダーあり Then
                    ' 同時実行の確認はプログラム自身が更新日時で行うので、WHERE はキーだけにする
                    cb = New Global.Mono.Data.Sqlite.SqliteCommandBuilder(da) With {.ConflictOption = ConflictOption.OverwriteChanges}
                End If
                Try
                    Return 実行(da)
                Finally
                    If cb IsNot Nothing Then cb.Dispose()
                End Try
            End Using
        End Function

        ''' <summary>DataAdapter の読み込み処理を、任意の IDataReader に使うためのもの。</summary>
        Private Class 読込
            Inherits Common.DataAdapter

            Public Overloads Function Fill(ByVal dataSet As DataSet, ByVal reader As IDataReader) As Integer
                Return MyBase.Fill(dataSet, "Table", reader, 0, 0)
            End Function
        End Class
    End Class

    Public Class OleDbCommandBuilder
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            adapter.ビルダーあり = True
        End Sub
    End Class

End Namespace
