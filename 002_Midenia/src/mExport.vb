Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Imports NPOI.HSSF.UserModel

''' <summary>
''' Writes a query result or a DataTable as CSV (Shift_JIS) or as an Excel .xls file, with a header row.
''' </summary>
Module mExport

    Public Function ExportCsv(ByVal sql As String, ByVal fileName As String) As Boolean
        ' Runs the query through ReadTable, then writes the first result table.
        Return ExportCsv(ReadTable(sql), fileName)
    End Function

    Public Function ExportXls(ByVal sql As String, ByVal fileName As String) As Boolean
        Return ExportXls(ReadTable(sql), fileName)
    End Function

    ''' <summary>CSV で書く。カンマ・引用符・改行を含む値は "" で囲む。書けなければ False。</summary>
    Public Function ExportCsv(ByVal dt As DataTable, ByVal fileName As String) As Boolean
        Try
            ' False truncates an existing file rather than appending to it.
            Using sw As New StreamWriter(fileName, False, Encoding.GetEncoding("shift_jis"))
                sw.NewLine = vbCrLf
                ' The header row uses the column names with the same quoting as the values.
                sw.WriteLine(String.Join(",", dt.Columns.Cast(Of DataColumn).Select(Function(c) CsvField(c.ColumnName))))
                For Each dr As DataRow In dt.Rows
                    ' DBNull becomes an empty field. For example, a value a,"b is written as
                    ' "a,""b".
                    sw.WriteLine(String.Join(",", dr.ItemArray.Select(Function(v) CsvField(v))))
                Next
            End Using
            Return True
        Catch ex As Exception
            ' Any failure, from the query text to file access, only shows up as False.
            Return False
        End Try
    End Function

    ''' <summary>Excel（.xls）で書く。数値は数値のセル、それ以外は文字列のセル。書けなければ False。</summary>
    Public Function ExportXls(ByVal dt As DataTable, ByVal fileName As String) As Boolean
        Try
            ' HSSFWorkbook writes the binary .xls format.
            Dim wb As New HSSFWorkbook
            Dim sheet = wb.CreateSheet("Sheet1")
            ' Row 0 holds the column names, so data row r goes to sheet row r + 1.
            Dim row = sheet.CreateRow(0)
            For c As Integer = 0 To dt.Columns.Count - 1
                row.CreateCell(c).SetCellValue(dt.Columns(c).ColumnName)
            Next
            For r As Integer = 0 To dt.Rows.Count - 1
                row = sheet.CreateRow(r + 1)
                For c As Integer = 0 To dt.Columns.Count - 1
                    Dim v As Object = dt.Rows(r)(c)
                    ' A DBNull value creates no cell, so it stays blank in the sheet.
                    If IsDBNull(v) Then Continue For
                    Select Case Type.GetTypeCode(v.GetType)
                        ' Numeric types are stored as Double. Dates and every other type fall to
                        ' text through ToString.
                        Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                            row.CreateCell(c).SetCellValue(CDbl(v))
                        Case Else
                            row.CreateCell(c).SetCellValue(v.ToString)
                    End Select
                Next
            Next
            ' FileMode.Create overwrites an existing file.
            Using fs As New FileStream(fileName, FileMode.Create)
                wb.Write(fs)
            End Using
            wb.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function ReadTable(ByVal sql As String) As DataTable
        Dim ds As New DataSet
        ' The query runs on CnData, and only the first table of the result is used.
        Dim da As New OleDbDataAdapter(New OleDbCommand(sql, CnData))
        da.Fill(ds)
        Return ds.Tables(0)
    End Function

    Private Function CsvField(ByVal v As Object) As String
        Dim s As String = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString)
        If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            s = """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

End Module
