' Stand-in for System.Data.OleDb.OleDbCommand, OleDbParameter, OleDbParameterCollection and OleDbType
' (Jet/Access through OLE DB, which Mono does not implement). The Jet SQL is translated by JetSql and run by
' Mono.Data.Sqlite; the ? parameters are bound in the order they were added, as OLE DB does.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(ByVal name As String, ByVal type As OleDbType, Optional ByVal size As Integer = 0) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .OleDbType = type, .Size = size}
            Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, Optional ByVal connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>SQLite 用に書き換えた SQL と、追加順に並べた値でコマンドを作る。</summary>
        Friend Function 作成() As Global.Mono.Data.Sqlite.SqliteCommand
            If Connection Is Nothing OrElse Connection.接続 Is Nothing Then Throw New InvalidOperationException("接続が開いていません。")
            Dim cmd As New Global.Mono.Data.Sqlite.SqliteCommand(JetSql.変換(CommandText), Connection.接続)
            For Each p As OleDbParameter In Parameters
                Dim v As Object = p.Value
                ' A null Value is bound as DBNull here; System.Data.OleDb sends NULL only for
                ' DBNull.Value and treats a null Value as no value given.
                If v Is Nothing OrElse IsDBNull(v) Then
                    v = DBNull.Value
                ElseIf p.OleDbType = OleDbType.Integer Then
                    v = Convert.ToInt32(v)
                End If
                cmd.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter With {.Value = v})
            Next
            Return cmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim cmd = 作成()
            Try
                Return New OleDbDataReader(cmd.ExecuteReader(), cmd)
            Catch
                cmd.Dispose()
                Throw
            End Try
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd = 作成()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' This does nothing, since each Execute call makes its own SQLite command;
        ''' System.Data.OleDb.OleDbCommand is a Component whose Dispose raises Disposed.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
