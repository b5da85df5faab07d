Imports System.Data.OleDb
Imports System.Text

''' <summary>
''' Helpers shared by every form and report: error box, form and control lookup, Access-style
''' domain functions (DLookup/DCount/DMax, Nz), search patterns and display formats.
''' </summary>
Module mSystem

    Public Sub ShowErrorMessage(ByVal ex As Exception)
        Dim msg As String = "エラー：" + ex.Message
        ' The location is the method name from the last stack frame: the text between the last "."
        ' before the last "(" and that "(". For example, "at mMain.DbConnect()" gives "DbConnect".
        ' If either mark is missing, only the error text is shown.
        Dim st As Integer = ex.StackTrace.LastIndexOf("(")
        Dim start As Integer = ex.StackTrace.LastIndexOf(".", st)
        If st > 0 And start > 0 Then
            msg += CRLF2 + "場所：" + ex.StackTrace.Substring(start + 1, st - start - 1)
        End If
        MessageBox.Show(msg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>ファイルや URL を既定のアプリで開く。Mono の Process.Start で開けなければデスクトップのオープナー（xdg-open）に渡す。</summary>
    Public Sub OpenWithDefaultApp(ByVal target As String)
        Try
            Process.Start(target)
        Catch ex As System.ComponentModel.Win32Exception
            ' If Process.Start cannot open the target, it goes to xdg-open. Backslashes become
            ' slashes, and the target is quoted so a path with spaces stays one argument.
            Process.Start("xdg-open", """" & target.Replace("\", "/") & """")
        End Try
    End Sub

#Region "フォーム・コントロール"
    ''' <summary>開いているフォームを名前で探す。なければ Nothing。</summary>
    Public Function GetForm(ByVal name As String) As Form
        ' Compares the form's Name property, not its caption, and returns the first open form that
        ' matches.
        For Each f As Form In Application.OpenForms
            If f.Name = name Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>子孫のコントロールを名前で探す。なければ Nothing。</summary>
    Public Function GetControl(ByVal parent As Control, ByVal name As String) As Control
        ' Find with True searches all descendants, not only direct children. If several controls
        ' share the name, the first one found is returned.
        Dim found() As Control = parent.Controls.Find(name, True)
        If found.Length = 0 Then Return Nothing
        Return found(0)
    End Function

    ''' <summary>実行時に複製したコントロールに、デザイナと同じ標準のショートカット（Enter で次へ、Ctrl+V/C/X/A）を付ける。</summary>
    Public Sub SetShortcuts(ByVal sc As GrapeCity.Win.Editors.GcShortcut, ByVal ctl As Control)
        ' The three arrays are matched by position. Enter moves focus through the shortcut
        ' component itself; Ctrl+V, C, X and A act on the control.
        sc.SetShortcuts(ctl, New GrapeCity.Win.Editors.ShortcutCollection(
            New Keys() {Keys.Enter, Keys.Control Or Keys.V, Keys.Control Or Keys.C, Keys.Control Or Keys.X, Keys.Control Or Keys.A},
            New Object() {sc, ctl, ctl, ctl, ctl},
            New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
    End Sub

    ''' <summary>複数行の値をセットし、1行なら24px、それ以上なら内容に合わせた高さにする。ラベルも同じ高さにする。</summary>
    Public Sub SetMultilineText(ByVal lbl As GrapeCity.Win.Buttons.GcLabel, ByVal txt As GrapeCity.Win.Editors.GcTextBox, ByVal value As String)
        txt.Text = value
        ' A single line gets the fixed 24px height. Taller text uses PreferredHeight, and the
        ' label follows so the two stay aligned.
        If txt.GetLineCount <= 1 Then
            txt.Height = 24
        Else
            txt.Height = txt.PreferredHeight
        End If
        lbl.Height = txt.Height
    End Sub
#End Region

#Region "データベース"
    ''' <summary>SELECT field FROM table [WHERE criteria] の先頭の値。行がないか Null なら defaultValue。</summary>
    Public Function DLookup(ByVal cn As OleDbConnection, ByVal table As String, ByVal field As String, Optional ByVal criteria As String = Nothing, Optional ByVal defaultValue As Object = Nothing) As Object
        Dim ret As Object = defaultValue
        ' Only the first column of the first row is read. The reader is closed before returning so
        ' the connection can run the next command.
        Dim dr As OleDbDataReader = New OleDbCommand("SELECT " & field & " FROM " & table & Where(criteria), cn).ExecuteReader
        If dr.Read AndAlso Not IsDBNull(dr(0)) Then ret = dr(0)
        dr.Close()
        Return ret
    End Function

    ''' <summary>条件に合う行数。</summary>
    Public Function DCount(ByVal cn As OleDbConnection, ByVal table As String, ByVal criteria As String, Optional ByVal defaultValue As Integer = 0) As Integer
        ' The count is read as the first column through DLookup and converted with CInt.
        Return CInt(DLookup(cn, table, "COUNT(*)", criteria, defaultValue))
    End Function

    ''' <summary>field の最大値。行がなければ defaultValue。</summary>
    Public Function DMax(ByVal cn As OleDbConnection, ByVal table As String, ByVal field As String, ByVal criteria As String, Optional ByVal defaultValue As Object = Nothing) As Object
        ' MAX over no matching rows yields Null, which DLookup turns into defaultValue. For
        ' example, an empty table with defaultValue 0 gives 0.
        Return DLookup(cn, table, "MAX(" & field & ")", criteria, defaultValue)
    End Function

    Private Function Where(ByVal criteria As String) As String
        ' A Nothing or empty criteria leaves out the WHERE clause, so the whole table is read.
        If String.IsNullOrEmpty(criteria) Then Return ""
        Return " WHERE " & criteria
    End Function

    Public Function ExecuteSql(ByVal cn As OleDbConnection, ByVal sql As String) As Integer
        ' Returns the number of rows the statement affected.
        Return New OleDbCommand(sql, cn).ExecuteNonQuery()
    End Function

    ''' <summary>Null（DBNull または Nothing）なら valueIfNull を返す。</summary>
    Public Function Nz(ByVal value As Object, Optional ByVal valueIfNull As Object = "") As Object
        ' Both DBNull.Value and Nothing count as Null. By default the result is "", so a missing
        ' value can go straight into a text box.
        If value Is Nothing OrElse IsDBNull(value) Then Return valueIfNull
        Return value
    End Function

    ''' <summary>空文字列なら valueIfEmpty を返す（空欄を Null で保存するため）。</summary>
    Public Function Lz(ByVal value As String, ByVal valueIfEmpty As Object) As Object
        ' For example, Lz("", DBNull.Value) gives DBNull.Value, so a blank field is stored as Null
        ' rather than as an empty string.
        If String.IsNullOrEmpty(value) Then Return valueIfEmpty
        Return value
    End Function

    ''' <summary>2つの DataSet の表・行（削除済みを除く）・値がすべて同じなら True。</summary>
    Public Function DataSetEqual(ByVal a As DataSet, ByVal b As DataSet) As Boolean
        If a.Tables.Count <> b.Tables.Count Then Return False
        For t As Integer = 0 To a.Tables.Count - 1
            ' CurrentRows leaves out deleted rows. Rows are then compared by position, so the same
            ' rows in a different order count as different.
            Dim ra() As DataRow = a.Tables(t).Select("", "", DataViewRowState.CurrentRows)
            Dim rb() As DataRow = b.Tables(t).Select("", "", DataViewRowState.CurrentRows)
            ' Only the column counts are compared, not the column names. Object.Equals treats two
            ' DBNull.Value cells as equal.
            If ra.Length <> rb.Length OrElse a.Tables(t).Columns.Count <> b.Tables(t).Columns.Count Then Return False
            For r As Integer = 0 To ra.Length - 1
                For c As Integer = 0 To a.Tables(t).Columns.Count - 1
                    If Not Object.Equals(ra(r)(c), rb(r)(c)) Then Return False
                Next
            Next
        Next
        Return True
    End Function
#End Region

#Region "検索"
    ''' <summary>LIKE（ANSI-92）のワイルドカード [ % _ を文字そのものとして扱うようにする。</summary>
    Public Function EscapeForLike(ByVal s As String) As String
        ' "[" must be replaced first; otherwise the brackets added around % and _ would themselves
        ' be escaped. For example, "10%_" becomes "10[%][_]".
        Return s.Replace("[", "[[]").Replace("%", "[%]").Replace("_", "[_]")
    End Function

    ''' <summary>
    ''' The two strings are aligned by position, so the full-width kana at index i has its
    ''' half-width form at the same index in 半角カナ. Voiced kana such as ガ are not listed, so they get
    ''' no half-width member.
    ''' </summary>
    Private Const 全角カナ As String = "ヲァィゥェォャュョッーアイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤユヨラリルレロワン"
    Private Const 半角カナ As String = "ｦｧｨｩｪｫｬｭｮｯｰｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄﾅﾆﾇﾈﾉﾊﾋﾌﾍﾎﾏﾐﾑﾒﾓﾔﾕﾖﾗﾘﾙﾚﾛﾜﾝ"

    ''' <summary>
    ''' 同一視する文字の並び（全角・半角、ひらがな・カタカナ）。c は NFKC 済みの1文字。
    ''' 例：「か」→「かカｶ」、「a」→「aAａＡ」。ほかの文字はそのまま。
    ''' </summary>
    Private Function 同一視文字(ByVal c As Char) As String
        Dim code As Integer = AscW(c)
        ' Adding &HFEE0 moves an ASCII character to its full-width form; for example, "1" (&H31)
        ' becomes "１" (&HFF11). Because input is NFKC-normalised, full-width input arrives here as
        ' ASCII.
        If code < &H80 AndAlso Char.IsDigit(c) Then Return c & ChrW(code + &HFEE0)
        If code < &H80 AndAlso Char.IsLetter(c) Then
            Dim l As Char = Char.ToLower(c), u As Char = Char.ToUpper(c)
            Return l & u & ChrW(AscW(l) + &HFEE0) & ChrW(AscW(u) + &HFEE0)
        End If
        ' Pairs the ASCII space with the ideographic space.
        If c = " "c Then Return " 　"
        ' Hiragana &H3041-&H3096 plus &H60 lands on katakana &H30A1-&H30F6. So hiragana and
        ' katakana input both take the same branch below and get the same character list.
        If code >= &H3041 AndAlso code <= &H3096 Then code += &H60
        If code >= &H30A1 AndAlso code <= &H30F6 Then
            Dim i As Integer = 全角カナ.IndexOf(ChrW(code))
            ' For example, "が" becomes "ガ"; it is not in 全角カナ, so the result is "がガ" with no
            ' half-width member.
            Return ChrW(code - &H60) & ChrW(code) & If(i >= 0, 半角カナ(i), "")
        End If
        ' ー (&H30FC) lies outside the katakana range above, so it is handled here on its own.
        If c = "ー"c Then Return "ーｰ"
        Return c
    End Function

    ''' <summary>
    ''' キーワードを VB の Like パターンにする。同一視する文字は [..] の文字リストになる。
    ''' キーワード中の ? * # [ はパターン文字として働く。
    ''' </summary>
    Public Function GetDoitsu(ByVal s As String) As String
        Dim ret As New StringBuilder
        ' NFKC first turns half-width kana and full-width letters into their standard forms. For
        ' example, "ｶ" becomes "カ" and then "[かカｶ]".
        For Each c As Char In s.Normalize(NormalizationForm.FormKC)
            Dim v As String = 同一視文字(c)
            ret.Append(If(v.Length > 1, "[" & v & "]", v))
        Next
        Return ret.ToString
    End Function

    ''' <summary>
    ''' キーワード（空白区切り、' は二重化済み）ごとに「(fieldExpr) Like '%..%'」を作り AND でつなぐ（WHERE は付けない）。
    ''' 同一視する文字は [..]、ワイルドカード文字 % _ [ は文字そのものとして扱う。
    ''' </summary>
    Public Function GetDoitsuSearch(ByVal keyword As String, ByVal fieldExpr As String) As String
        Dim conds As New List(Of String)
        ' 全角の ' も NFKC で ' になるので、呼び出し側と同じく二重にしておく
        For Each w As String In keyword.Replace("＇", "＇＇").Normalize(NormalizationForm.FormKC).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim p As New StringBuilder
            For Each c As Char In w
                Dim v As String = 同一視文字(c)
                If v.Length > 1 Then
                    p.Append("[" & v & "]")
                ElseIf "%_[".IndexOf(c) >= 0 Then
                    p.Append("[" & c & "]")
                Else
                    p.Append(c)
                End If
            Next
            ' Example: keyword "a 10%" on field F gives "((F) Like '%[aAａＡ]%' AND (F) Like
            ' '%[1１][0０][%]%')".
            conds.Add("(" & fieldExpr & ") Like '%" & p.ToString & "%'")
        Next
        ' A blank keyword still yields a valid condition that does not narrow the search by text.
        If conds.Count = 0 Then conds.Add("(" & fieldExpr & ") Like '%'")
        Return "(" & String.Join(" AND ", conds) & ")"
    End Function

    ''' <summary>"|" 区切りの一覧（作者名・作者役割）を配列にする。空文字列は要素なし。</summary>
    Public Function StringToArray(ByVal s As String) As ArrayList
        If String.IsNullOrEmpty(s) Then Return New ArrayList
        ' Empty items between separators are kept; for example, "a||b" gives three elements, the
        ' middle one "".
        Return New ArrayList(s.Split("|"c))
    End Function
#End Region

#Region "表示書式"
    ''' <summary>日付を yyyy年MM月dd日 に。Null や日付でない値は ""。</summary>
    Public Function SeirekiFormat(ByVal d As Object) As String
        If d Is Nothing OrElse IsDBNull(d) OrElse Not IsDate(d) Then Return ""
        ' For example, 2020-04-01 gives 2020年04月01日.
        Return CDate(d).ToString("yyyy年MM月dd日")
    End Function

    ''' <summary>数値を #,##0 に。Null は ""。</summary>
    Public Function KingakuFormat(ByVal v As Object) As String
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        ' Text that is not a number is returned unchanged rather than raising an error.
        If Not IsNumeric(v) Then Return v.ToString
        ' For example, 1234567 gives "1,234,567".
        Return CDec(v).ToString("#,##0")
    End Function

    ''' <summary>バイト数を B / KB / MB / GB で。Null は ""。</summary>
    Public Function FileSizeFormat(ByVal bytes As Object) As String
        If bytes Is Nothing OrElse IsDBNull(bytes) Then Return ""
        Dim size As Double = CDbl(bytes)
        Dim units() As String = {"B", "KB", "MB", "GB"}
        Dim u As Integer = 0
        ' Divides by 1024 until the value is below 1024 or the unit reaches GB. For example, 1536
        ' gives "1.5 KB", 500 gives "500 B", and 2 TB gives "2,048.0 GB".
        While size >= 1024 AndAlso u < units.Length - 1
            size /= 1024
            u += 1
        End While
        Return size.ToString(If(u = 0, "#,##0", "#,##0.0")) & " " & units(u)
    End Function

    ''' <summary>画像の大きさと解像度。例 "640×480 ピクセル 72 dpi"。幅・高さが Null なら ""。</summary>
    Public Function ImageInfoFormat(ByVal wide As Object, ByVal height As Object, ByVal dpi As Object) As String
        ' Nz maps Nothing to DBNull, so one IsDBNull test covers both kinds of missing value. A
        ' missing dpi only drops the dpi part.
        If IsDBNull(Nz(wide, DBNull.Value)) OrElse IsDBNull(Nz(height, DBNull.Value)) Then Return ""
        Dim s As String = wide & "×" & height & " ピクセル"
        If Not IsDBNull(Nz(dpi, DBNull.Value)) Then s &= " " & dpi & " dpi"
        Return s
    End Function

    ''' <summary>生年と没年（西暦）を "1900年 ～ 1980年" に。空は 不明、没年 9999 は 存命。</summary>
    Public Function 生没年表示(ByVal 生年 As String, ByVal 没年 As String) As String
        Dim g As String = If(String.IsNullOrEmpty(生年), "不明", 生年 & "年")
        Dim n As String
        If String.IsNullOrEmpty(没年) Then
            n = "不明"
        ElseIf 没年 = "9999" Then
            n = "存命"
        Else
            n = 没年 & "年"
        End If
        Return g & " ～ " & n
    End Function
#End Region

End Module
