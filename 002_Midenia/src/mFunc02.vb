Imports System.Data.OleDb

''' <summary>
''' Rows of MyDataSet.dtHoumotsu (the treasure records with their display columns) for the reports.
''' </summary>
Module mFunc02

    ''' <summary>ids の宝物（Nothing なら全件）を整理番号順に。</summary>
    Public Function CreateRecord_dtHoumotsu(ByVal cn As OleDbConnection, ByVal ids As Integer()) As DataTable
        ' Same rows as the 分類 version, ordered by 整理番号 only.
        Return CreateRecord(cn, ids, "T100_宝物台帳.整理番号")
    End Function

    ''' <summary>ids の宝物（Nothing なら全件）を作品分類1、作品分類2、整理番号の順に（分類見出し付き印刷用）。</summary>
    Public Function CreateRecord_dtHoumotsu_Bunrui(ByVal cn As OleDbConnection, ByVal ids As Integer()) As DataTable
        Return CreateRecord(cn, ids, "T100_宝物台帳.作品分類1ID, T100_宝物台帳.作品分類2ID, T100_宝物台帳.整理番号")
    End Function

    Private Function CreateRecord(ByVal cn As OleDbConnection, ByVal ids As Integer(), ByVal orderBy As String) As DataTable
        ' Both master tables are joined twice under the _1 and _2 aliases, once for each of the
        ' two IDs. LEFT JOIN keeps treasures without a master match, with null names.
        Dim strSQL As String = "SELECT T100_宝物台帳.*, T803_作品分類マスタ_1.作品分類1, T803_作品分類マスタ_2.作品分類2, T805_国時代マスタ_1.国名, T805_国時代マスタ_2.時代名, " &
            "T802_文化財指定マスタ.文化財指定名, T801_都道府県マスタ.都道府県名 " &
            "FROM (((((T100_宝物台帳 " &
            "LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_1 ON T100_宝物台帳.作品分類1ID = T803_作品分類マスタ_1.作品分類ID) " &
            "LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_2 ON T100_宝物台帳.作品分類2ID = T803_作品分類マスタ_2.作品分類ID) " &
            "LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_1 ON T100_宝物台帳.製作国時代1ID = T805_国時代マスタ_1.国時代ID) " &
            "LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_2 ON T100_宝物台帳.製作国時代2ID = T805_国時代マスタ_2.国時代ID) " &
            "LEFT JOIN T802_文化財指定マスタ ON T100_宝物台帳.文化財指定ID = T802_文化財指定マスタ.文化財指定ID) " &
            "LEFT JOIN T801_都道府県マスタ ON T100_宝物台帳.文化財指定行政都道府県ID = T801_都道府県マスタ.都道府県ID " &
            "ORDER BY " & orderBy
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(New OleDbCommand(strSQL, cn))
        da.Fill(ds)

        Dim dt As New MyDataSet.dtHoumotsuDataTable
        ' This column is added here so the copy loop below can fill it.
        dt.Columns.Add("文化財指定番号", GetType(String))
        For Each r As DataRow In ds.Tables(0).Rows
            ' The ids filter runs in memory on all fetched rows, keeping the SQL order. Nothing
            ' keeps every row.
            If ids IsNot Nothing AndAlso Array.IndexOf(ids, CInt(r("宝物台帳ID"))) = -1 Then Continue For
            Dim dr As DataRow = dt.NewRow
            dr("宝物台帳ID") = r("宝物台帳ID")
            ' These columns have the same name in the query result and the target table.
            For Each col As String In {"整理番号", "作品分類1", "作品分類2", "作品名", "作品名かな", "作品名英語", "所蔵者名", "委託先名", "文化財指定番号",
                                       "製作年代", "材質技法", "サイズ", "員数", "付属物", "讃銘遺文", "解説和文", "解説英文", "展示キャプション和文", "展示キャプション英文", "宝物備考"}
                dr(col) = r(col)
            Next
            dr("作品分類表示") = 連結(r("作品分類1"), r("作品分類2"))
            dr("製作国名") = r("国名")
            dr("製作時代名") = r("時代名")
            dr("製作国時代表示") = 連結(r("国名"), r("時代名"))
            dr("文化財指定") = r("文化財指定名")
            ' Either part may be null; for example, a null 都道府県名 leaves only 文化財指定行政.
            dr("文化財指定行政") = Nz(r("都道府県名"), "") & Nz(r("文化財指定行政"), "")
            dr("文化財指定年月日") = 年月日表示(r("文化財指定西暦年"), r("文化財指定和暦年"), r("文化財指定月"), r("文化財指定日"))
            dr("製作年月") = 年月日表示(r("製作西暦年"), r("製作和暦年"), r("製作月"), DBNull.Value)

            '作者は「名前 役割」を「／」でつなぐ
            Dim names As ArrayList = StringToArray(Nz(r("作者名"), ""))
            Dim roles As ArrayList = StringToArray(Nz(r("作者役割"), ""))
            Dim auth As String = ""
            For i As Integer = 0 To names.Count - 1
                If auth.Length > 0 Then auth &= "／"
                auth &= names(i)
                ' Roles may be fewer than names. For example, names A, B with roles 著 and an empty
                ' one give "A 著／B".
                If i < roles.Count AndAlso roles(i).ToString.Length > 0 Then auth &= " " & roles(i)
            Next
            dr("作者表示") = auth

            '貸出用写真は、ありのものに○、表示はその名前を「／」でつなぐ
            Dim photo As String = ""
            For Each kind As String In {"ネガフィルム", "スライド", "電子データ"}
                ' Column names are built from kind, for example 貸出用写真スライドYN sets 貸出用写真スライド. ネガフィルム
                ' and 電子データ both set give "ネガフィルム／電子データ".
                If Nz(r("貸出用写真" & kind & "YN"), False) Then
                    dr("貸出用写真" & kind) = "○"
                    photo &= If(photo.Length > 0, "／", "") & kind
                End If
            Next
            dr("貸出用写真表示") = photo

            '添付ファイル名の一覧と、作品画像のコメント
            dr("作品画像ファイル名") = r("作品画像")
            Dim files As String = ""
            ' One query runs per treasure on the same connection. Its reader is closed before the
            ' next treasure's query.
            Dim cmd As New OleDbCommand("SELECT ファイル名, コメント FROM T110_添付ファイル WHERE 宝物台帳ID=? ORDER BY 番号", cn)
            cmd.Parameters.Add("宝物台帳ID", OleDbType.Integer).Value = r("宝物台帳ID")
            Dim rf As OleDbDataReader = cmd.ExecuteReader
            While rf.Read
                files &= If(files.Length > 0, "／", "") & Nz(rf("ファイル名"), "")
                ' If several attachments share the 作品画像 name, the last one read sets the comment.
                If Nz(rf("ファイル名"), "") = Nz(r("作品画像"), "") Then dr("作品画像コメント") = rf("コメント")
            End While
            rf.Close()
            dr("ファイル") = files

            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    ''' <summary>空でない方を「 > 」でつなぐ（例：国名 > 時代名）。</summary>
    Private Function 連結(ByVal a As Object, ByVal b As Object) As String
        ' For example, null and 奈良 give "奈良", and 日本 and 奈良 give "日本 > 奈良".
        Dim s As String = Nz(a, "").ToString
        If Nz(b, "").ToString.Length > 0 Then
            If s.Length > 0 Then s &= " > "
            s &= b
        End If
        Return s
    End Function

    ''' <summary>西暦(和暦)年、月、日をつなぐ。例：1950, 昭和25, 3, 1 →「1950(昭和25)年3月1日」。年は年があるときだけ付く。</summary>
    Private Function 年月日表示(ByVal 西暦 As Object, ByVal 和暦 As Object, ByVal 月 As Object, ByVal 日 As Object) As String
        Dim s As String = Nz(西暦, "").ToString
        If Nz(和暦, "").ToString.Length > 0 Then
            ' 和暦 goes in parentheses only after a 西暦. For example, a null 西暦 with 昭和25, month 3
            ' and no day gives "昭和25年3月".
            s &= If(s.Length > 0, "(" & 和暦 & ")", 和暦)
        End If
        If s.Length > 0 Then s &= "年"
        ' With no year at all, only the month and day remain, for example "3月1日".
        If Not IsDBNull(月) Then s &= 月 & "月"
        If Not IsDBNull(日) Then s &= 日 & "日"
        Return s.Trim
    End Function

End Module
