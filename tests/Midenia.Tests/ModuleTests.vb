Imports Midenia

' Rules of the core modules, on a new database from the schema through the OleDb stand-in.
Public Class ModuleTests
    Implements IDisposable
    ''' <summary>
    ''' The temporary data folder this test instance owns; the file-system and xdg-open tests write
    ''' their own files under it, beside the database.
    ''' </summary>
    Private ReadOnly dir As String

    ''' <summary>
    ''' xUnit makes a new instance for each Fact, so every test gets its own folder and freshly
    ''' built database. The folder paths are assigned to mMain before DbConnect, so the connection
    ''' and attachment paths point into the new folder.
    ''' </summary>
    Public Sub New()
        dir = MideniaApp.NewDataFolder()
        mMain.DataFileDir = dir
        ' GetThumbnailImage180 reads attachments from under this folder, so the thumbnail test's
        ' bitmaps go into dir\AttachedFile\000007.
        mMain.AttachedFileDir = Path.Combine(dir, "AttachedFile")
        mMain.DbConnect()
    End Sub

    ''' <summary>
    ''' Runs after every Fact, so the next test's constructor connects to its own new database.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        mMain.DbDisconnect()
    End Sub

    ' 作者台帳の行（ID, 作者名, かな, 英語。Nothing は Null）
    Private Sub 作者(ParamArray rows()() As Object)
        ' Each row array is passed as Query's ParamArray, so its four items fill the four ? marks
        ' in column order.
        For Each r As Object() In rows
            Query("INSERT INTO T200_作者台帳 (作者台帳ID, 作者名, 作者名かな, 作者名英語) VALUES (?, ?, ?, ?)", r)
        Next
    End Sub

    ''' <summary>
    ''' Only Like is used on the pattern, so the result is judged by what it matches. Hiragana やまだ
    ''' matches katakana ヤマダ, コーヒー matches half-width ｺｰﾋｰ, yamada 12 matches full-width ＹＡＭＡＤＡ and
    ''' １２, and a half-width space matches a full-width one. The voiced mark still counts, so やまだ
    ''' does not match やまた.
    ''' </summary>
    <Fact>
    Public Sub GetDoitsu_VbLikeMatchesSameCharacters()
        Assert.True("作者 ヤマダ タロウ" Like "*" & GetDoitsu("やまだ") & "*")
        Assert.True("ｺｰﾋｰ" Like GetDoitsu("コーヒー"))
        Assert.True("ＹＡＭＡＤＡ　１２号" Like "*" & GetDoitsu("yamada 12") & "*")
        Assert.True("山田　太郎" Like GetDoitsu("山田 太郎"))
        Assert.False("山田" Like "*" & GetDoitsu("田中") & "*")
        Assert.False("やまた" Like "*" & GetDoitsu("やまだ") & "*")
    End Sub

    <Fact>
    Public Sub NzLzAndDomainFunctions_Defaults()
        ' Without a default, Nz gives "" for DBNull; Lz turns "" into the value given.
        Assert.Equal("", Nz(DBNull.Value))
        Assert.Equal(0, Nz(Nothing, 0))
        Assert.Equal(DBNull.Value, Lz("", DBNull.Value))
        Assert.Equal("a", Lz("a", DBNull.Value))
        作者({1, "山田", "やまだ", Nothing}, {2, "田中", Nothing, "Tanaka"})
        Dim cn = mMain.CnData
        ' DLookup returns its last argument both when the field is Null (row 1 has no English
        ' name) and when no row matches (id 9).
        Assert.Equal("やまだ", DLookup(cn, "T200_作者台帳", "作者名かな", "作者台帳ID=1", "-"))
        Assert.Equal("-", DLookup(cn, "T200_作者台帳", "作者名英語", "作者台帳ID=1", "-"))   ' Null
        Assert.Equal("-", DLookup(cn, "T200_作者台帳", "作者名", "作者台帳ID=9", "-"))       ' 行なし
        Assert.Equal(16777215, CInt(DLookup(cn, "T090_オプション", "背景色")))               ' 条件なし
        ' Passing Nothing as the criteria counts every row: the two just inserted.
        Assert.Equal(2, DCount(cn, "T200_作者台帳", Nothing))
        Assert.Equal(1, DCount(cn, "T200_作者台帳", "作者名英語 Is Null"))
        Assert.Equal(0, DCount(cn, "T200_作者台帳", "作者台帳ID>5"))
        Assert.Equal(2, CInt(DMax(cn, "T200_作者台帳", "作者台帳ID", Nothing, 0)))
        ' On an empty table DMax gives back its fallback, here 0.
        Assert.Equal(0, CInt(DMax(cn, "T300_貸出台帳", "貸出台帳ID", Nothing, 0)))
    End Sub

    ''' <summary>
    ''' The checks show that cell values are compared, not row states: an edited cell that is set
    ''' back is equal again. Null and "" are different, an added row differs, and a deleted original
    ''' row differs.
    ''' </summary>
    <Fact>
    Public Sub DataSetEqual_ComparesCurrentRowsAndValues()
        Dim a As New DataSet
        Dim t As DataTable = a.Tables.Add("T")
        t.Columns.Add("ID", GetType(Integer))
        t.Columns.Add("名", GetType(String))
        t.Rows.Add(1, "絵画")
        t.Rows.Add(2, DBNull.Value)
        ' AcceptChanges marks the rows Unchanged before Copy, so the only differences are the
        ' edits that follow.
        a.AcceptChanges()
        Dim b As DataSet = a.Copy
        Assert.True(DataSetEqual(a, b))
        b.Tables(0).Rows(0)("名") = "彫刻"
        Assert.False(DataSetEqual(a, b))
        b.Tables(0).Rows(0)("名") = "絵画"             ' 元に戻せば同じ
        Assert.True(DataSetEqual(a, b))
        b.Tables(0).Rows(1)("名") = ""                  ' Null と空は違う
        Assert.False(DataSetEqual(a, b))
        b.Tables(0).Rows(1)("名") = DBNull.Value
        Dim added As DataRow = b.Tables(0).Rows.Add(3, "書跡")
        Assert.False(DataSetEqual(a, b))
        ' Deleting a row still in the Added state removes it from the table, so the sets are equal
        ' again.
        added.Delete()                                  ' 追加して削除
        Assert.True(DataSetEqual(a, b))
        b.Tables(0).Rows(1).Delete()
        Assert.False(DataSetEqual(a, b))
    End Sub

    <Fact>
    Public Sub CopyDirectoryThenCompareDirectory()
        Dim src As String = Path.Combine(dir, "src"), dst As String = Path.Combine(dir, "dst")
        Directory.CreateDirectory(Path.Combine(src, "sub"))
        File.WriteAllText(Path.Combine(src, "a.txt"), "データ")
        File.WriteAllBytes(Path.Combine(src, "sub", "b.bin"), {1, 2, 3})
        ' dst does not exist yet; with the last argument True, the copy creates it, including the
        ' sub folder.
        mSynchronizeDirectory.CopyDirectory(src, dst, False, True)
        Assert.True(mSynchronizeDirectory.CompareDirectory(src, dst))

        ' Same length, one byte changed: CompareDirectory looks at file contents, not only at
        ' names and sizes.
        File.WriteAllBytes(Path.Combine(dst, "sub", "b.bin"), {1, 2, 4})
        Assert.False(mSynchronizeDirectory.CompareDirectory(src, dst))
        File.WriteAllText(Path.Combine(dst, "extra.txt"), "")
        Directory.CreateDirectory(Path.Combine(dst, "sub2"))
        ' With the third argument False, files are overwritten but extra files and folders in dst
        ' stay.
        mSynchronizeDirectory.CopyDirectory(src, dst, False, True)     ' 上書きするが余分は残す
        Assert.False(mSynchronizeDirectory.CompareDirectory(src, dst))
        File.Delete(Path.Combine(dst, "extra.txt"))
        Assert.False(mSynchronizeDirectory.CompareDirectory(src, dst))  ' 余分なフォルダ
        ' With the third argument True, the extra folder sub2 is removed, so both trees match.
        mSynchronizeDirectory.CopyDirectory(src, dst, True, True)      ' 同期削除
        Assert.True(mSynchronizeDirectory.CompareDirectory(src, dst))

        Assert.False(mSynchronizeDirectory.CompareDirectory(src, Path.Combine(dir, "none")))
        ' Comparing with a missing folder gives False, but copying into one with the last argument
        ' False throws.
        Assert.Throws(Of DirectoryNotFoundException)(Sub() mSynchronizeDirectory.CopyDirectory(src, Path.Combine(dir, "none"), False, False))
    End Sub

    ''' <summary>
    ''' Full-width digits and a full-width hyphen are accepted. A code ending in 0000 gives the
    ''' area's name. A six-digit code and an unknown code both give "".
    ''' </summary>
    <Fact>
    Public Sub ZipToAddress_FromPostalList()
        Assert.Equal("東京都千代田区千代田", ZipToAddress("1000001"))
        Assert.Equal("東京都千代田区永田町", ZipToAddress("１００－００１４"))
        Assert.Equal("北海道札幌市中央区", ZipToAddress("060-0000"))   ' 以下に掲載がない場合
        Assert.Equal("", ZipToAddress("100001"))
        Assert.Equal("", ZipToAddress("9999999"))
    End Sub

    <Fact>
    Public Sub Thumbnail_FitsWithoutEnlarging_MissingFileIsNoImage()
        ' The folder name is the record id padded to six digits: 7 becomes 000007.
        Dim d As String = Path.Combine(mMain.AttachedFileDir, "000007")
        Directory.CreateDirectory(d)
        Using b As New Bitmap(360, 90) : b.Save(Path.Combine(d, "wide.png"), Imaging.ImageFormat.Png) : End Using
        Using b As New Bitmap(50, 40) : b.Save(Path.Combine(d, "small.png"), Imaging.ImageFormat.Png) : End Using
        ' The 360x90 image is scaled by 180/360 = 0.5 to 180x45. The 50x40 image already fits, so
        ' it is kept as it is rather than enlarged.
        Assert.Equal(New Size(180, 45), GetThumbnailImage180(7, "wide.png").Size)
        Assert.Equal(New Size(50, 40), GetThumbnailImage180(7, "small.png").Size)
        Dim noImage As Size = Global.Midenia.My.Resources.NoImage.Size
        ' A missing file and a DBNull name both give the NoImage resource.
        Assert.Equal(noImage, GetThumbnailImage180(7, "none.png").Size)
        Assert.Equal(noImage, GetThumbnailImage180(7, DBNull.Value).Size)
    End Sub

    Private Sub 宝物()
        ' The 整理番号 order A, B, C (ids 2, 1, 3) differs from the id order, so the expected orders
        ' below show which key each query sorts on.
        ExecuteSql(mMain.CnData, "INSERT INTO T100_宝物台帳 (宝物台帳ID, 整理番号, 作品分類1ID, 作品分類2ID, 作品名, 作者名, 作者役割, 文化財指定ID, " &
            "文化財指定行政都道府県ID, 文化財指定行政, 文化財指定番号, 文化財指定西暦年, 文化財指定和暦年, 文化財指定月, 文化財指定日, " &
            "貸出用写真ネガフィルムYN, 貸出用写真電子データYN, 製作国時代1ID, 製作和暦年, 作品画像) VALUES " &
            "(1, 'B-002', 1, 101, '阿弥陀', '山田|田中', '筆|', 2, 13, '千代田区', '重文-12', 1950, '昭和25', 3, 1, 1, 1, 1, '寛永3', 'a.jpg'), " &
            "(2, 'A-001', 2, NULL, '仏像', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 0, 0, NULL, NULL, NULL), " &
            "(3, 'C-003', 1, NULL, '山水', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 0, 0, NULL, NULL, NULL)")
        ' The attachments are inserted with 番号 2 before 番号 1. The expected "a.jpg／b.pdf" shows
        ' they are listed by 番号.
        ExecuteSql(mMain.CnData, "INSERT INTO T110_添付ファイル (宝物台帳ID, 番号, ファイル名, コメント) VALUES (1, 2, 'b.pdf', NULL), (1, 1, 'a.jpg', '表')")
    End Sub

    Private Function Ids(ByVal dt As DataTable) As Integer()
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("宝物台帳ID"))).ToArray
    End Function

    <Fact>
    Public Sub CreateRecord_dtHoumotsu_RowsOrderAndDisplayColumns()
        宝物()
        Assert.Equal({2, 1, 3}, Ids(CreateRecord_dtHoumotsu(mMain.CnData, Nothing)))
        ' The _Bunrui variant orders differently: 3, 1, 2, with both category-1 records before
        ' record 2.
        Assert.Equal({3, 1, 2}, Ids(CreateRecord_dtHoumotsu_Bunrui(mMain.CnData, Nothing)))
        Dim dt As DataTable = CreateRecord_dtHoumotsu(mMain.CnData, {1, 0})   ' r122 の渡し方
        Assert.Equal(1, dt.Rows.Count)
        Dim r As DataRow = dt.Rows(0)
        Assert.Equal("絵画 > 仏画", r("作品分類表示"))
        ' 作者名 and 作者役割 are parallel "|" lists: 山田 takes 筆, 田中 takes the empty role, and the pairs
        ' are joined with ／.
        Assert.Equal("山田 筆／田中", r("作者表示"))
        Assert.Equal("重要文化財", r("文化財指定"))
        Assert.Equal("東京都千代田区", r("文化財指定行政"))
        Assert.Equal("重文-12", r("文化財指定番号"))
        ' The date combines the western year, the 和暦 year in parentheses, the month and the day.
        ' Record 2, where all of these are Null, gives "".
        Assert.Equal("1950(昭和25)年3月1日", r("文化財指定年月日"))
        Assert.Equal("寛永3年", r("製作年月"))
        Assert.Equal("日本", r("製作国時代表示"))
        Assert.Equal("○", r("貸出用写真ネガフィルム"))
        Assert.Equal(DBNull.Value, r("貸出用写真スライド"))
        ' Each YN flag set to 1 gives ○ and adds its name to the ／-joined display. A flag that is
        ' not set leaves its column DBNull.
        Assert.Equal("ネガフィルム／電子データ", r("貸出用写真表示"))
        Assert.Equal("a.jpg／b.pdf", r("ファイル"))
        ' 作品画像 is a.jpg, and the attachment named a.jpg carries the comment 表.
        Assert.Equal("表", r("作品画像コメント"))
        Dim r2 As DataRow = CreateRecord_dtHoumotsu(mMain.CnData, {2}).Rows(0)
        Assert.Equal("彫刻", r2("作品分類表示"))
        Assert.Equal("", r2("文化財指定年月日"))
    End Sub

    <Fact>
    Public Sub FormatFunctions_Branches()
        Assert.Equal("2020年03月05日", SeirekiFormat(#3/5/2020#))
        Assert.Equal("", SeirekiFormat("未定"))
        Assert.Equal("1,234,567", KingakuFormat(1234567))
        Assert.Equal("", KingakuFormat(DBNull.Value))
        Assert.Equal("未定", KingakuFormat("未定"))
        ' The death year 9999 is shown as 存命; an empty or Nothing year is shown as 不明.
        Assert.Equal("1900年 ～ 1980年", 生没年表示("1900", "1980"))
        Assert.Equal("不明 ～ 存命", 生没年表示("", "9999"))
        Assert.Equal("1900年 ～ 不明", 生没年表示("1900", Nothing))
        Assert.Equal("500 B", FileSizeFormat(500))
        ' 1572864 is 1.5 × 1048576, so it is shown in MB with one decimal place.
        Assert.Equal("1.5 MB", FileSizeFormat(1572864))
    End Sub

    <Fact>
    Public Sub OpenWithDefaultApp_HandsWhatMonoCannotOpenToXdgOpen()
        ' A stand-in xdg-open that records its argument.
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & dir & "/opened""" & vbLf)
        ' chmod makes the script executable, so it can be found and run as a command.
        Process.Start("chmod", "+x """ & dir & "/xdg-open""").WaitForExit()
        File.WriteAllText(Path.Combine(dir, "a b.jpg"), "")
        Dim url As String = "http://www.google.co.jp/search?q=%e9%9b%aa", pathVar As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting dir first in PATH makes this script win over any system xdg-open. PATH is
        ' restored after both calls.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & pathVar)
        ' A path with a backslash and a space must reach xdg-open as dir/a b.jpg, with the space
        ' kept in one argument.
        OpenWithDefaultApp(dir & "\a b.jpg")
        OpenWithDefaultApp(url)
        Environment.SetEnvironmentVariable("PATH", pathVar)
        Dim opened As String = Path.Combine(dir, "opened")
        ' The script runs in its own process, so this waits up to 50 × 100 ms for both lines to be
        ' written.
        For i As Integer = 1 To 50
            If File.Exists(opened) AndAlso File.ReadAllLines(opened).Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The two launches may finish in either order, so the lines are sorted first: the path
        ' (False) comes before the URL (True).
        Assert.Equal({dir & "/a b.jpg", url}, File.ReadAllLines(opened).OrderBy(Function(l) l.StartsWith("http")))
    End Sub
End Class
