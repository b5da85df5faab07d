' Stand-in for System.Data.OleDb.OleDbConnection (Jet/Access through OLE DB), which Mono does not implement.
' The connection string's Data Source names a SQLite file, opened with Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend 接続 As Global.Mono.Data.Sqlite.SqliteConnection
        Public Property ConnectionString As String

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>Data Source のファイルを開く（ないときは SQLite が空のファイルを作る）。</summary>
        Public Sub Open()
            Dim csb As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim path As String = CStr(csb("Data Source")).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            JetSql.関数登録()
            Dim sq As New Common.DbConnectionStringBuilder
            sq("Data Source") = path
            sq("Version") = 3
            接続 = New Global.Mono.Data.Sqlite.SqliteConnection(sq.ConnectionString)
            接続.Open()
        End Sub

        Public Sub Close()
            If 接続 Is Nothing Then Exit Sub
            接続.Close()
            接続.Dispose()
            接続 = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
