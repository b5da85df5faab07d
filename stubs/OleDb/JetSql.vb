' Part of the stand-in for System.Data.OleDb (Jet/Access through OLE DB, which Mono does not implement):
' rewrites the Jet SQL the program sends into SQLite SQL, and gives SQLite Jet's LIKE and a Japanese sort order.
'   a & b                  -> ifnull(a,'') || ifnull(b,'')   (Jet's & joins text and treats Null as '')
'   UPDATE t SET t.c = ?   -> UPDATE t SET c = ?
'   SELECT TOP n ...       -> SELECT ... LIMIT n
'   #m/d/yyyy h:mm:ss#     -> 'yyyy-MM-dd HH:mm:ss',  "text" -> 'text',  @@IDENTITY -> last_insert_rowid()
'   ORDER BY x [DESC]      -> ORDER BY x COLLATE JETJA [DESC]
'   x LIKE y               -> the function like(y, x) below: ANSI-92 wildcards % _ [abc] [a-z] [!abc], case-insensitive
Namespace Global.System.Data.OleDb

    Friend Module JetSql

        Private 登録済み As Boolean

        ''' <summary>like と JETJA を、以後に開く SQLite 接続に登録する。</summary>
        Friend Sub 関数登録()
            If 登録済み Then Exit Sub
            Global.Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(JetLike))
            Global.Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(JetJa))
            登録済み = True
        End Sub

        Private ReadOnly 予約語 As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "AND", "OR", "NOT", "WHERE", "IN", "ON", "SELECT", "LIKE", "BY", "SET", "VALUES", "WHEN", "THEN", "ELSE",
            "CASE", "IS", "AS", "FROM", "JOIN", "HAVING", "EXISTS", "BETWEEN"}

        ''' <summary>Jet の SQL を SQLite の SQL にする。</summary>
        Friend Function 変換(ByVal sql As String) As String
            Dim t As List(Of String) = 字句分け(sql)
            Dim s As New List(Of Integer)    ' 空白・注釈以外の字句の位置
            For i As Integer = 0 To t.Count - 1
                If Not 空白(t(i)) Then s.Add(i)
            Next
            Dim 前(t.Count - 1), 後(t.Count - 1) As String    ' 字句の前後に足す文字
            If s.Exists(Function(i) t(i) = "&") Then 連結(t, s, 前, 後)
            If s.Count > 0 AndAlso 語(t(s(0)), "UPDATE") Then 更新列(t, s)
            並べ替え(t, s, 後)
            先頭行(t, s, 前, 後)
            Dim sb As New Global.System.Text.StringBuilder
            For i As Integer = 0 To t.Count - 1
                sb.Append(前(i)).Append(t(i)).Append(後(i))
            Next
            Return sb.ToString
        End Function

#Region "字句"
        Private Function 字句分け(ByVal sql As String) As List(Of String)
            Dim t As New List(Of String)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer = i + 1
                If Char.IsWhiteSpace(c) Then
                    While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    End While
                ElseIf c = "-"c AndAlso j < sql.Length AndAlso sql(j) = "-"c Then
                    j = sql.IndexOf(ControlChars.Lf, j)
                    If j < 0 Then j = sql.Length
                ElseIf c = "/"c AndAlso j < sql.Length AndAlso sql(j) = "*"c Then
                    j = sql.IndexOf("*/", j + 1, StringComparison.Ordinal)
                    j = If(j < 0, sql.Length, j + 2)
                ElseIf c = "'"c OrElse c = """"c Then
                    j = 引用終わり(sql, i, c)
                    If c = """"c Then
                        ' Jet の "文字列" は SQLite では '文字列'
                        t.Add("'" & sql.Substring(i + 1, j - i - 2).Replace("""""", """").Replace("'", "''") & "'")
                        i = j
                        Continue While
                    End If
                ElseIf c = "["c Then
                    j = sql.IndexOf("]"c, i)
                    j = If(j < 0, sql.Length, j + 1)
                ElseIf c = "#"c AndAlso sql.IndexOf("#"c, j) > 0 Then
                    j = sql.IndexOf("#"c, j) + 1
                    t.Add(日付(sql.Substring(i, j - i)))
                    i = j
                    Continue While
                ElseIf 名前文字(c) Then
                    While j < sql.Length AndAlso (名前文字(sql(j)) OrElse Char.IsDigit(sql(j)))
                        j += 1
                    End While
                    ' Jet's @@IDENTITY gives the last AutoNumber value assigned on the connection,
                    ' while last_insert_rowid() gives the rowid of the last inserted row, and the
                    ' two agree only when the table's key column is declared INTEGER PRIMARY KEY
                    ' in SQLite.
                    If 語(sql.Substring(i, j - i), "@@IDENTITY") Then
                        t.Add("last_insert_rowid()")
                        i = j
                        Continue While
                    End If
                ElseIf Char.IsDigit(c) Then
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                ElseIf j < sql.Length AndAlso Array.IndexOf({"<=", ">=", "<>", "!=", "||", "=="}, sql.Substring(i, 2)) >= 0 Then
                    j += 1
                End If
                t.Add(sql.Substring(i, j - i))
                i = j
            End While
            Return t
        End Function

        Private Function 引用終わり(ByVal sql As String, ByVal i As Integer, ByVal q As Char) As Integer
            Dim j As Integer = i + 1
            While j < sql.Length
                If sql(j) = q Then
                    If j + 1 < sql.Length AndAlso sql(j + 1) = q Then
                        j += 2
                        Continue While
                    End If
                    Return j + 1
                End If
                j += 1
            End While
            Return sql.Length
        End Function

        Private Function 名前文字(ByVal c As Char) As Boolean
            Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "$"c OrElse AscW(c) > 127
        End Function

        ''' <summary>#m/d/yyyy [h:mm:ss]#（Jet は米国式）を 'yyyy-MM-dd HH:mm:ss' にする。</summary>
        Private Function 日付(ByVal lit As String) As String
            Dim d As Date
            ' A time-only literal such as #10:00# differs here from Jet: Jet gives it the date
            ' 1899-12-30, but Date.TryParse with DateTimeStyles.None fills in the current date.
            If Date.TryParse(lit.Trim("#"c), Global.System.Globalization.CultureInfo.InvariantCulture, Global.System.Globalization.DateTimeStyles.None, d) Then
                Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss", Global.System.Globalization.CultureInfo.InvariantCulture) & "'"
            End If
            Return lit
        End Function

        Private Function 空白(ByVal tok As String) As Boolean
            Return Char.IsWhiteSpace(tok(0)) OrElse tok.StartsWith("--") OrElse tok.StartsWith("/*")
        End Function

        Private Function 語(ByVal tok As String, ByVal word As String) As Boolean
            Return String.Equals(tok, word, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function 名前(ByVal tok As String) As Boolean
            Return tok(0) = "["c OrElse 名前文字(tok(0))
        End Function

        Private Function 定数(ByVal tok As String) As Boolean
            Return tok(0) = "'"c OrElse Char.IsDigit(tok(0))
        End Function

        ''' <summary>s の中で、k の括弧に対応する括弧の位置。dir は +1（開き→閉じ）か -1。</summary>
        Private Function 対応括弧(ByVal t As List(Of String), ByVal s As List(Of Integer), ByVal k As Integer, ByVal dir As Integer) As Integer
            Dim depth As Integer = 0
            While k >= 0 AndAlso k < s.Count
                If t(s(k)) = "(" Then depth += dir
                If t(s(k)) = ")" Then depth -= dir
                If depth = 0 Then Return k
                k += dir
            End While
            Return If(dir > 0, s.Count - 1, 0)
        End Function
#End Region

#Region "書き換え"
        ''' <summary>a &amp; b を ifnull(a,'') || ifnull(b,'') にする（文字列・数値の定数はそのまま）。</summary>
        Private Sub 連結(ByVal t As List(Of String), ByVal s As List(Of Integer), ByVal 前() As String, ByVal 後() As String)
            Dim 範囲 As New HashSet(Of Tuple(Of Integer, Integer))
            For k As Integer = 0 To s.Count - 1
                If t(s(k)) <> "&" Then Continue For
                ' 左の項
                Dim a As Integer = k - 1, b As Integer = k - 1
                If a < 0 Then Continue For
                If t(s(a)) = ")" Then
                    a = 対応括弧(t, s, a, -1)
                    If a > 0 AndAlso 名前(t(s(a - 1))) AndAlso Not 予約語.Contains(t(s(a - 1))) Then a -= 1
                Else
                    While a >= 2 AndAlso t(s(a - 1)) = "." AndAlso 名前(t(s(a - 2)))
                        a -= 2
                    End While
                End If
                If Not (a = b AndAlso 定数(t(s(a)))) Then 範囲.Add(Tuple.Create(s(a), s(b)))
                ' 右の項
                a = k + 1 : b = k + 1
                If a >= s.Count Then Continue For
                If t(s(a)) = "(" Then
                    b = 対応括弧(t, s, a, 1)
                ElseIf 名前(t(s(a))) Then
                    While b + 2 < s.Count AndAlso t(s(b + 1)) = "." AndAlso 名前(t(s(b + 2)))
                        b += 2
                    End While
                    If b = a AndAlso b + 1 < s.Count AndAlso t(s(b + 1)) = "(" Then b = 対応括弧(t, s, b + 1, 1)
                End If
                If Not (a = b AndAlso 定数(t(s(a)))) Then 範囲.Add(Tuple.Create(s(a), s(b)))
                t(s(k)) = "||"
            Next
            ' 外側の範囲から開き、内側の範囲から閉じる
            For Each r In 範囲.OrderByDescending(Function(x) x.Item2 - x.Item1)
                前(r.Item1) &= "ifnull("
            Next
            For Each r In 範囲.OrderBy(Function(x) x.Item2 - x.Item1)
                後(r.Item2) &= ",'')"
            Next
        End Sub

        ''' <summary>UPDATE t SET t.c = ? の t. を取る（SQLite は SET に表名を付けられない）。</summary>
        Private Sub 更新列(ByVal t As List(Of String), ByVal s As List(Of Integer))
            Dim depth As Integer = 0
            Dim 項目の先頭 As Boolean = False
            For k As Integer = 1 To s.Count - 1
                Dim tok As String = t(s(k))
                If tok = "(" Then depth += 1
                If tok = ")" Then depth -= 1
                If depth <> 0 Then Continue For
                If 語(tok, "WHERE") Then Exit For
                If 語(tok, "SET") OrElse (tok = "," AndAlso 項目の先頭 = False) Then
                    項目の先頭 = True
                    Continue For
                End If
                If 項目の先頭 AndAlso k + 3 < s.Count AndAlso 名前(tok) AndAlso t(s(k + 1)) = "." AndAlso 名前(t(s(k + 2))) AndAlso t(s(k + 3)) = "=" Then
                    t(s(k)) = ""
                    t(s(k + 1)) = ""
                End If
                項目の先頭 = False
            Next
        End Sub

        ''' <summary>SELECT [DISTINCT] TOP n ... を SELECT [DISTINCT] ... LIMIT n にする。</summary>
        Private Sub 先頭行(ByVal t As List(Of String), ByVal s As List(Of Integer), ByVal 前() As String, ByVal 後() As String)
            If s.Count < 3 OrElse Not 語(t(s(0)), "SELECT") Then Exit Sub
            Dim k As Integer = If(語(t(s(1)), "DISTINCT"), 2, 1)
            ' Jet's TOP n also returns every row that ties with the nth row under the ORDER BY,
            ' while the LIMIT n written here stops at exactly n rows.
            If k + 1 >= s.Count OrElse Not 語(t(s(k)), "TOP") OrElse Not Char.IsDigit(t(s(k + 1))(0)) Then Exit Sub
            Dim n As String = t(s(k + 1))
            t(s(k)) = ""
            t(s(k + 1)) = ""
            Dim last As Integer = s.Count - 1
            If t(s(last)) = ";" Then
                前(s(last)) &= " LIMIT " & n
            Else
                後(s(last)) &= " LIMIT " & n
            End If
        End Sub

        ''' <summary>ORDER BY の各項に COLLATE JETJA を付ける（文字列の値にだけ効く）。</summary>
        Private Sub 並べ替え(ByVal t As List(Of String), ByVal s As List(Of Integer), ByVal 後() As String)
            Dim depth As Integer = 0
            For k As Integer = 0 To s.Count - 2
                If t(s(k)) = "(" Then depth += 1
                If t(s(k)) = ")" Then depth -= 1
                If depth <> 0 OrElse Not 語(t(s(k)), "ORDER") OrElse Not 語(t(s(k + 1)), "BY") Then Continue For
                Dim 項 As New List(Of Integer)
                Dim d As Integer = 0
                For m As Integer = k + 2 To s.Count
                    Dim tok As String = If(m < s.Count, t(s(m)), ";")
                    If d = 0 AndAlso (tok = "," OrElse tok = ";" OrElse tok = ")" OrElse 語(tok, "LIMIT")) Then
                        If 項.Count > 0 AndAlso Not 項.Exists(Function(x) 語(t(s(x)), "COLLATE")) Then
                            Dim e As Integer = 項(項.Count - 1)
                            If (語(t(s(e)), "ASC") OrElse 語(t(s(e)), "DESC")) AndAlso 項.Count > 1 Then e = 項(項.Count - 2)
                            後(s(e)) &= " COLLATE JETJA"
                        End If
                        項.Clear()
                        If tok <> "," Then Exit For
                    Else
                        If tok = "(" Then d += 1
                        If tok = ")" Then d -= 1
                        項.Add(m)
                    End If
                Next
                Exit For
            Next
        End Sub
#End Region

    End Module

    ''' <summary>x LIKE y を Jet（ANSI-92）と同じに：% _ [abc] [a-z] [!abc] [^abc]、大文字小文字を区別しない。</summary>
    <Global.Mono.Data.Sqlite.SqliteFunction(Name:="like", Arguments:=2, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend NotInheritable Class JetLike
        Inherits Global.Mono.Data.Sqlite.SqliteFunction

        Private Shared ReadOnly 既知 As New Dictionary(Of String, Global.System.Text.RegularExpressions.Regex)

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) OrElse args(1) Is Nothing OrElse IsDBNull(args(1)) Then Return Nothing
            Dim pattern As String = Convert.ToString(args(0), Global.System.Globalization.CultureInfo.InvariantCulture)
            Dim text As String = Convert.ToString(args(1), Global.System.Globalization.CultureInfo.InvariantCulture)
            Return If(正規表現(pattern).IsMatch(text), 1L, 0L)
        End Function

        Private Shared Function 正規表現(ByVal pattern As String) As Global.System.Text.RegularExpressions.Regex
            SyncLock 既知
                Dim re As Global.System.Text.RegularExpressions.Regex = Nothing
                If 既知.TryGetValue(pattern, re) Then Return re
                Dim sb As New Global.System.Text.StringBuilder("^")
                Dim i As Integer = 0
                While i < pattern.Length
                    Dim c As Char = pattern(i)
                    Dim j As Integer = If(c = "["c, pattern.IndexOf("]"c, i + 1), -1)
                    If c = "%"c Then
                        sb.Append(".*")
                    ElseIf c = "_"c Then
                        sb.Append(".")
                    ElseIf j > i + 1 Then
                        Dim body As String = pattern.Substring(i + 1, j - i - 1)
                        sb.Append("[")
                        If body.Length > 1 AndAlso (body(0) = "!"c OrElse body(0) = "^"c) Then
                            sb.Append("^")
                            body = body.Substring(1)
                        End If
                        For n As Integer = 0 To body.Length - 1
                            If body(n) = "-"c AndAlso n > 0 AndAlso n < body.Length - 1 Then
                                sb.Append("-")
                            ElseIf "\]^-[".IndexOf(body(n)) >= 0 Then
                                sb.Append("\").Append(body(n))
                            Else
                                sb.Append(body(n))
                            End If
                        Next
                        sb.Append("]")
                        i = j
                    Else
                        sb.Append(Global.System.Text.RegularExpressions.Regex.Escape(c.ToString))
                    End If
                    i += 1
                End While
                sb.Append("$")
                re = New Global.System.Text.RegularExpressions.Regex(sb.ToString,
                    Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase Or Global.System.Text.RegularExpressions.RegexOptions.Singleline Or
                    Global.System.Text.RegularExpressions.RegexOptions.CultureInvariant)
                既知(pattern) = re
                Return re
            End SyncLock
        End Function
    End Class

    ''' <summary>日本語の並び順（大文字小文字・ひらがなカタカナ・全角半角を同一視）。Jet の順に近いもの。</summary>
    <Global.Mono.Data.Sqlite.SqliteFunction(Name:="JETJA", FuncType:=Global.Mono.Data.Sqlite.FunctionType.Collation)>
    Friend NotInheritable Class JetJa
        Inherits Global.Mono.Data.Sqlite.SqliteFunction

        Private Shared ReadOnly 比較 As Global.System.Globalization.CompareInfo = Global.System.Globalization.CompareInfo.GetCompareInfo("ja-JP")

        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Dim r As Integer = 比較.Compare(param1, param2, Global.System.Globalization.CompareOptions.IgnoreCase Or
                Global.System.Globalization.CompareOptions.IgnoreKanaType Or Global.System.Globalization.CompareOptions.IgnoreWidth)
            If r = 0 Then r = String.CompareOrdinal(param1, param2)
            Return Math.Sign(r)
        End Function
    End Class

End Namespace
