Imports System.IO
Imports System.Text

''' <summary>
''' Postal code to address, from KEN_ALL.CSV beside the program: the national postal-code list
''' (Shift_JIS, 15 columns; column 3 the 7-digit code, columns 7-9 prefecture, city and town).
''' </summary>
Module mZipCode
    Private Const ZipFileName As String = "KEN_ALL.CSV"
    Private 住所表 As Dictionary(Of String, String)

    ''' <summary>郵便番号（"1000001"、"100-0001"、全角も可）から住所。7桁でないときや見つからないときは ""。</summary>
    Public Function ZipToAddress(ByVal zip As String) As String
        ' Full-width digits and the full-width hyphen become ASCII under NFKC before the hyphen is
        ' removed. For example, "１００－０００１" gives "1000001".
        Dim code As String = (zip & "").Normalize(NormalizationForm.FormKC).Replace("-", "").Trim
        If code.Length <> 7 Then Return ""
        ' The table is built once, on the first valid lookup, and kept for the rest of the run. If
        ' the CSV is missing, an empty table is cached and every lookup returns "".
        If 住所表 Is Nothing Then 住所表 = Load住所表()
        Dim ret As String = Nothing
        If 住所表.TryGetValue(code, ret) Then Return ret
        Return ""
    End Function

    Private Function Load住所表() As Dictionary(Of String, String)
        Dim tbl As New Dictionary(Of String, String)
        Dim file As String = Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location), ZipFileName)
        If Not IO.File.Exists(file) Then Return tbl
        For Each line As String In IO.File.ReadLines(file, Encoding.GetEncoding("shift_jis"))
            ' Quotes are removed and the line is split on commas. The indexes start at 0, so
            ' cols(2) is the code and cols(6) to cols(8) are the address parts.
            Dim cols() As String = line.Replace("""", "").Split(","c)
            ' When a code appears on several lines, only its first line is kept.
            If cols.Length < 9 OrElse tbl.ContainsKey(cols(2)) Then Continue For
            ' 町域が「以下に掲載がない場合」の行は市区町村までの住所
            Dim town As String = If(cols(8) = "以下に掲載がない場合", "", cols(8))
            tbl.Add(cols(2), cols(6) & cols(7) & town)
        Next
        Return tbl
    End Function

End Module
