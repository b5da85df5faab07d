' Stand-in for System.Data.OleDb.OleDbDataReader (Jet/Access through OLE DB, which Mono does not implement).
' Wraps a Mono.Data.Sqlite reader and hands out SQLite's 64-bit integers as Int32, Jet's Long.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits Common.DbDataReader

        Private ReadOnly 読取 As Global.Mono.Data.Sqlite.SqliteDataReader
        Private ReadOnly 命令 As Global.Mono.Data.Sqlite.SqliteCommand

        Friend Sub New(ByVal reader As Global.Mono.Data.Sqlite.SqliteDataReader, ByVal cmd As Global.Mono.Data.Sqlite.SqliteCommand)
            読取 = reader
            命令 = cmd
        End Sub

        Private Shared Function 値(ByVal v As Object) As Object
            If TypeOf v Is Long Then Return CInt(v)
            Return v
        End Function

        Private Shared Function 型(ByVal t As Type) As Type
            If t Is GetType(Long) Then Return GetType(Integer)
            Return t
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return 値(読取(name))
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return 値(読取(ordinal))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return 読取.Read()
        End Function

        Public Overrides Sub Close()
            読取.Close()
            命令.Dispose()
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return 値(読取.GetValue(ordinal))
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return 型(読取.GetFieldType(ordinal))
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim t As DataTable = 読取.GetSchemaTable()
            Dim c As DataColumn = t.Columns(Common.SchemaTableColumn.DataType)
            c.ReadOnly = False
            For Each r As DataRow In t.Rows
                If TypeOf r(c) Is Type Then r(c) = 型(CType(r(c), Type))
            Next
            Return t
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(読取.GetValue(ordinal))
        End Function

        ' 以下は DbDataReader が求める残りのメンバー（そのまま渡す）
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return 読取.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 読取.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return 読取.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return 読取.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return 読取.RecordsAffected
            End Get
        End Property
        Public Overrides Function NextResult() As Boolean
            Return 読取.NextResult()
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return 読取.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return 読取.GetOrdinal(name)
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return 読取.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return 読取.IsDBNull(ordinal)
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return 読取.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return 読取.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return 読取.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return 読取.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return 読取.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return 読取.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return 読取.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return 読取.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return 読取.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return 読取.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return 読取.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return 読取.GetInt64(ordinal)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return 読取.GetString(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function
    End Class

End Namespace
