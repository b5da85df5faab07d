Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports Midenia

' Print settings, reports, print preview and text export, driven through the menus' own buttons.
Public Class PrintTests

    ' Clicks save and answers the save dialog with fileName; returns the messages.
    Private Shared Function SaveAs(save As Button, fileName As String) As List(Of String)
        ' The form handler takes the save dialog, types fileName into its editable drop-down box,
        ' and clicks the dialog's accept button.
        Return Answer(Sub() save.PerformClick(), Nothing,
            Sub(f As Form)
                ' The only DropDown-style ComboBox is taken as the file name box. First throws if
                ' the dialog has none.
                AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                CType(f.AcceptButton, Button).PerformClick()
            End Sub)
    End Function

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Depth-first, each parent before its own children, so nested controls in panels and
        ' toolbars are found.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ' Three treasures, three authors and three loans.
    Private Shared Sub StartWithData()
        ' The new main window's first resize must not reach the previous window's menu.
        If mMain.fMain IsNot Nothing AndAlso Not mMain.fMain.IsDisposed Then mMain.fMain.Close()
        mMain.fMainMenu = Nothing
        mMain.fMainImage = Nothing
        MideniaApp.StartMain()
        ' A comma in 花鳥図, 屏風 exercises CSV quoting. 雪舟|周文 with 筆| gives one author with a role and
        ' one without.
        Query("INSERT INTO T100_宝物台帳 (宝物台帳ID, 整理番号, 作品分類1ID, 作品名, 作者名, 作者役割, 所蔵者名, 作品画像) VALUES " &
             "(1, 'A-001', 2, '薬師如来坐像', '運慶', '作', '東寺', 'a.png'), (2, 'A-002', 1, '山水図', '雪舟|周文', '筆|', '本坊', NULL), " &
             "(3, 'A-003', 1, '花鳥図, 屏風', '狩野永徳', '', '别院', NULL)")
        ' The death years cover a year, an empty one and 9999. The かな names sort いまのひと, うんけい,
        ' せっしゅう.
        Query("INSERT INTO T200_作者台帳 (作者台帳ID, 作者名, 作者名かな, 作者名英語, 生西暦年, 没西暦年) VALUES " &
             "(1, '運慶', 'うんけい', 'Unkei', '1150', '1224'), (2, '雪舟', 'せっしゅう', 'Sesshu', '1420', ''), (3, '今の人', 'いまのひと', 'Ima', '1950', '9999')")
        ' The loans mix Null return dates, counts and amounts. Their 貸出日 values fall in April,
        ' July and October.
        Query("INSERT INTO T300_貸出台帳 (貸出台帳ID, 貸出件名, 貸出日, 返却日, 返却確認YN, 貸出点数, 貸出金額) VALUES " &
             "(1, '春の特別展', '2020-04-01', '2020-05-31', 1, 3, 150000), (2, '夏の企画展', '2020-07-01', NULL, 0, 1, NULL), (3, '秋の名品展', '2020-10-01', NULL, 0, NULL, 2000)")
    End Sub

    ' Opens menu (a print menu form) as the list does, and runs drive on the settings dialog it opens.
    Private Shared Sub FromMenu(Of TMenu As {Form, New}, TSettings As Form)(click As Func(Of TMenu, Button), drive As Action(Of TSettings))
        ' The menu is shown modally, owned by the main window. Its handler clicks the chosen
        ' button; the settings handler then drives and closes the dialog that click opens, and
        ' after that the menu is closed.
        Answer(Sub() Call New TMenu().ShowDialog(mMain.fMain), Nothing,
            Sub(m As TMenu)
                click(m).PerformClick()
                m.Close()
            End Sub,
            Sub(s As TSettings)
                drive(s)
                s.Close()
            End Sub)
    End Sub

    ' Clicks print and returns the report the preview showed (with its page count), closing the preview.
    Private Shared Function Preview(print As Button) As ActiveReport
        ' Set inside the viewer handler before the viewer closes, so the report stays readable
        ' after the preview is gone.
        Dim rpt As ActiveReport = Nothing
        Answer(Sub() print.PerformClick(), Nothing,
            Sub(v As f090_PrintViewer)
                rpt = v.ActiveReport
                v.Close()
            End Sub)
        Return rpt
    End Function

    ' The sheet each page goes to the printer on (CUPS's PDF printer; handed to a preview controller, not printed).
    Private Shared Function Sheets(rpt As ActiveReport) As List(Of String)
        ' Each page is rendered through a PrintDocument with a PreviewPrintController, so nothing
        ' is sent to a printer. Each page records its paper name, its size in hundredths of an
        ' inch, and " turned" when the page settings say landscape.
        Dim found As New List(Of String)
        Using v As New Viewer.Viewer With {.Document = rpt.Document},
              pd = v.NewPrintDocument(rpt.Document.Printer.PrinterSettings, 0, rpt.Document.Pages.Count - 1)
            pd.PrintController = New PreviewPrintController
            AddHandler pd.PrintPage, Sub(o, e) found.Add(e.PageSettings.PaperSize.PaperName & " " & e.PageSettings.PaperSize.Width & "x" &
                                                         e.PageSettings.PaperSize.Height & If(e.PageSettings.Landscape, " turned", ""))
            pd.Print()
        End Using
        Return found
    End Function

    Private Shared Function Rows(rpt As ActiveReport) As DataRowCollection
        ' The report's DataSource is a DataSet, and DataMember names the table it prints.
        Return CType(rpt.DataSource, DataSet).Tables(rpt.DataMember).Rows
    End Function

    ''' <summary>
    ''' Only the items 作品名 and 作者 are checked. The choice is saved in T098 as the "|"-joined item
    ''' texts (Op2) and the chosen target radio's name (Op1).
    ''' </summary>
    <Fact>
    Public Sub TreasureLedgerPrintsChosenFieldsAndKeepsTheChoice()
        StartWithData()
        Dim rpt As ActiveReport = Nothing
        FromMenu(Of f116_宝物印刷, f161_宝物台帳印刷設定)(Function(m) m.btnReport1,
            Sub(s)
                s.rdoTargetAll.Checked = True
                For Each itm As GrapeCity.Win.Editors.ListItem In s.lstPrintItem.Items
                    itm.Checked = (itm.Text = "作品名" OrElse itm.Text = "作者")
                Next
                rpt = Preview(s.btn印刷)
            End Sub)
        Assert.IsType(Of r121_宝物一覧)(rpt)
        Assert.True(rpt.Document.Pages.Count > 0)
        Assert.Equal({"薬師如来坐像", "山水図", "花鳥図, 屏風"}, Rows(rpt).Cast(Of DataRow).Select(Function(r) r("作品名").ToString))
        Assert.Equal("雪舟 筆／周文", Rows(rpt)(1)("作者表示"))
        ' The item 作者 is printed through the 作者表示 field. Sorting by length makes the check
        ' independent of control order: 作品名 (3 characters) comes before 作者表示 (4).
        Dim shown = rpt.Sections(1).Controls.OfType(Of TextBox).Where(Function(t) t.Visible).Select(Function(t) t.DataField)
        Assert.Equal({"作品名", "作者表示"}, shown.OrderBy(Function(x) x.Length))
        Assert.Equal("作品名|作者", Query("SELECT Op2 FROM T098_印刷設定 WHERE FormName='f161_宝物台帳印刷設定'"))
        Assert.Equal("rdoTargetAll", Query("SELECT Op1 FROM T098_印刷設定 WHERE FormName='f161_宝物台帳印刷設定'"))
    End Sub

    <Fact>
    Public Sub TreasureCatalogueA4AndA3HoldTitleAndRecords()
        StartWithData()
        Dim a4 As ActiveReport = Nothing, a3 As ActiveReport = Nothing
        FromMenu(Of f116_宝物印刷, f162_宝物目録印刷設定)(Function(m) m.btnReport2,
            Sub(s)
                s.rdoTargetAll.Checked = True
                s.Op5.Text = "名品目録"
                s.Op6.Checked = True
                ' Index 0 gives the A4 report and index 1 the A3 bound one. Op4 keeps the text of
                ' the last choice.
                s.Op4.SelectedIndex = 0
                a4 = Preview(s.btn印刷)
                s.Op4.SelectedIndex = 1
                a3 = Preview(s.btn印刷)
            End Sub)
        For Each rpt In {a4, a3}
            Dim cells = Rows(rpt).Cast(Of DataRow).SelectMany(Function(r) r.ItemArray).Select(Function(v) v.ToString).ToList()
            Assert.Contains("名品目録", cells)
            Assert.Contains("薬師如来坐像", cells)
            Assert.Contains("東寺", cells)
            ' Grouped by category: 絵画 (id 1) comes before 彫刻 (id 2).
            Assert.True(cells.IndexOf("絵画") < cells.IndexOf("彫刻"))
            Assert.True(rpt.Document.Pages.Count > 0)
        Next
        Assert.IsType(Of r123_宝物目録A3袋とじ)(a3)
        ' The A4 page is taller than it is wide, while the A3 page is wider than 16.
        Assert.True(a4.Document.Pages(0).Width < a4.Document.Pages(0).Height)
        Assert.True(a3.Document.Pages(0).Width > 16)
        Assert.Equal("A3横長縦書（袋とじ）", Query("SELECT Op4 FROM T098_印刷設定 WHERE FormName='f162_宝物目録印刷設定'"))
    End Sub

    ''' <summary>
    ''' Printing puts a copy of the attached image in a temporary cache. The 100x50 bitmap ends up
    ''' 640x320, scaled by 6.4 with its ratio kept.
    ''' </summary>
    <Fact>
    Public Sub IllustratedCatalogueUsesTheImageCache()
        StartWithData()
        Dim dir = Path.Combine(mMain.AttachedFileDir, "000001")
        Directory.CreateDirectory(dir)
        Using bmp As New Bitmap(100, 50)
            bmp.Save(Path.Combine(dir, "a.png"))
        End Using
        Dim cache = Path.Combine(Path.GetTempPath(), "Midenia", "Print", "000001", "a.png")
        ' The cached file is deleted first, so the size check sees the file this run wrote.
        If File.Exists(cache) Then File.Delete(cache)
        Dim reports As New List(Of ActiveReport)
        FromMenu(Of f116_宝物印刷, f163_図版目録印刷設定)(Function(m) m.btnReport3,
            Sub(s)
                s.rdoTargetAll.Checked = True
                s.Op5.Text = "図版"
                For i = 0 To 1
                    ' Both layouts are printed from one dialog: index 0 gives the A4 report and
                    ' index 1 the A3 bound one.
                    s.Op4.SelectedIndex = i
                    reports.Add(Preview(s.btn印刷))
                Next
            End Sub)
        Using img As New Bitmap(cache)
            Assert.Equal(New Size(640, 320), img.Size)
        End Using
        Assert.IsType(Of r124_図版目録A4)(reports(0))
        Assert.IsType(Of r124_図版目録A3袋とじ)(reports(1))
        For Each rpt In reports
            ' Both layouts list the records in 整理番号 order.
            Assert.Equal({"A-001", "A-002", "A-003"}, Rows(rpt).Cast(Of DataRow).Select(Function(r) r("整理番号").ToString))
            Assert.True(rpt.Document.Pages.Count > 0)
        Next
        Assert.True(reports(1).Document.Pages(0).Width > 16)
        ' Every page of the landscape A3 report prints on a whole A3 sheet laid landscape.
        Assert.Equal(Enumerable.Repeat("A3 1654x1169", reports(1).Document.Pages.Count), Sheets(reports(1)))
        Assert.True(reports(1).Document.Pages.Count > 1)
    End Sub

    <Fact>
    Public Sub AuthorAndLoanListsPrintTheirRecords()
        StartWithData()
        Dim authors As ActiveReport = Nothing, loans As ActiveReport = Nothing
        FromMenu(Of f216_作者印刷, f261_作者台帳印刷設定)(Function(m) m.btnReport1, Sub(s) authors = Preview(s.btn印刷))
        FromMenu(Of f316_貸出印刷, f361_貸出台帳印刷設定)(Function(m) m.btnReport1, Sub(s) loans = Preview(s.btn印刷))
        ' Authors come in かな order. Loans come in the reverse of both their id order and their 貸出日
        ' order.
        Assert.Equal({"いまのひと", "うんけい", "せっしゅう"}, Rows(authors).Cast(Of DataRow).Select(Function(r) r("作者名かな").ToString))
        Assert.Equal({"秋の名品展", "夏の企画展", "春の特別展"}, Rows(loans).Cast(Of DataRow).Select(Function(r) r("貸出件名").ToString))
        Assert.True(authors.Document.Pages.Count > 0 AndAlso loans.Document.Pages.Count > 0)
        Assert.Equal("rdoTargetAll", Query("SELECT Op1 FROM T098_印刷設定 WHERE FormName='f361_貸出台帳印刷設定'"))
    End Sub

    ' Each list is searched and its print menu opened while it is the open list; only the records it shows are printed.
    <Fact>
    Public Sub SearchResultsPrintOnlyTheRecordsTheListShows()
        ' Each search runs on the list the menu just opened. With rdoTargetSearch, the print takes
        ' only the records that list currently shows.
        StartWithData()
        ' DoEvents lets the MDI child finish opening before GetForm looks it up by name.
        mMain.fMainMenu.btn宝物一覧.PerformClick() : Application.DoEvents()
        Dim t = CType(mSystem.GetForm("f111_宝物一覧"), f111_宝物一覧)
        ' "図" matches 山水図 and 花鳥図, 屏風, but not 薬師如来坐像.
        t.簡単キーワード.Text = "図" : t.btn簡単検索実行.PerformClick()
        Dim r1 As ActiveReport = Nothing, r2 As ActiveReport = Nothing, r3 As ActiveReport = Nothing
        FromMenu(Of f116_宝物印刷, f161_宝物台帳印刷設定)(Function(m) m.btnReport1, Sub(s)
                                                                                 s.rdoTargetSearch.Checked = True
                                                                                 r1 = Preview(s.btn印刷)
                                                                             End Sub)
        mMain.fMainMenu.btn作者一覧.PerformClick() : Application.DoEvents()
        Dim a = CType(mSystem.GetForm("f211_作者一覧"), f211_作者一覧)
        a.検索キーワード.Text = "雪舟" : a.btn検索実行.PerformClick()
        FromMenu(Of f216_作者印刷, f261_作者台帳印刷設定)(Function(m) m.btnReport1, Sub(s)
                                                                                 s.rdoTargetSearch.Checked = True
                                                                                 r2 = Preview(s.btn印刷)
                                                                             End Sub)
        mMain.fMainMenu.btn貸出一覧.PerformClick() : Application.DoEvents()
        Dim l = CType(mSystem.GetForm("f311_貸出一覧"), f311_貸出一覧)
        l.検索キーワード.Text = "特別" : l.btn検索実行.PerformClick()
        FromMenu(Of f316_貸出印刷, f361_貸出台帳印刷設定)(Function(m) m.btnReport1, Sub(s)
                                                                                 s.rdoTargetSearch.Checked = True
                                                                                 r3 = Preview(s.btn印刷)
                                                                             End Sub)
        Assert.Equal({"山水図", "花鳥図, 屏風"}, Rows(r1).Cast(Of DataRow).Select(Function(r) r("作品名").ToString))
        Assert.Equal({"雪舟"}, Rows(r2).Cast(Of DataRow).Select(Function(r) r("作者名").ToString))
        Assert.Equal({"春の特別展"}, Rows(r3).Cast(Of DataRow).Select(Function(r) r("貸出件名").ToString))
    End Sub

    <Fact>
    Public Sub ExportsWriteEveryRowWithAHeader()
        StartWithData()
        Dim dir = Path.Combine(Path.GetTempPath(), "export-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim messages As New List(Of String)
        FromMenu(Of f116_宝物印刷, f169_宝物テキスト出力設定)(Function(m) m.btnExport,
            Sub(s)
                s.rdoTargetAll.Checked = True
                messages.AddRange(SaveAs(s.btn保存, Path.Combine(dir, "t.csv")))
                messages.AddRange(SaveAs(s.btn保存, Path.Combine(dir, "t.xls")))
            End Sub)
        FromMenu(Of f216_作者印刷, f269_作者テキスト出力設定)(Function(m) m.btnExport,
            Sub(s)
                messages.AddRange(SaveAs(s.btn保存, Path.Combine(dir, "a.csv")))
                messages.AddRange(SaveAs(s.btn保存, Path.Combine(dir, "a.xls")))
            End Sub)
        FromMenu(Of f316_貸出印刷, f369_貸出テキスト出力設定)(Function(m) m.btnExport,
            Sub(s) messages.AddRange(SaveAs(s.btn保存, Path.Combine(dir, "l.csv"))))
        ' Five saves give five completion messages; a failed save would leave the count short.
        Assert.Equal(5, messages.Where(Function(x) x.Contains("テキスト出力を完了しました。")).Count)

        Dim sjis = System.Text.Encoding.GetEncoding("shift_jis")
        Dim t = File.ReadAllLines(Path.Combine(dir, "t.csv"), sjis)
        ' Four lines: one header and the three records.
        Assert.Equal(4, t.Length)
        Assert.StartsWith("整理番号,作品分類1,作品分類2,作品名,", t(0))
        ' Row 3 is A-003. Its empty 作品分類2 leaves two commas together, and its name is quoted
        ' because it contains a comma.
        Assert.StartsWith("A-003,絵画,,""花鳥図, 屏風"",", t(3))
        Assert.Contains(",雪舟 筆／周文,", t(2))
        Dim a = File.ReadAllLines(Path.Combine(dir, "a.csv"), sjis)
        Assert.Equal(4, a.Length)
        Assert.StartsWith("作者台帳ID,作者名,作者名かな,", a(0))
        ' The first author row is id 3, so the author export follows the かな order, not the id
        ' order.
        Assert.StartsWith("3,今の人,いまのひと,Ima,1950,", a(1))
        Dim l = File.ReadAllLines(Path.Combine(dir, "l.csv"), sjis)
        Assert.Equal(4, l.Length)
        Assert.Contains("秋の名品展", l(1))

        For Each x In {"t.xls", "a.xls"}
            Using fs = File.OpenRead(Path.Combine(dir, x))
                Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
                ' LastRowNum is zero-based, so 3 means the header row plus three records.
                Assert.Equal(3, sheet.LastRowNum)
                Assert.Equal(If(x = "t.xls", "整理番号", "作者台帳ID"), sheet.GetRow(0).GetCell(0).StringCellValue)
                ' The treasure sheet starts at A-001, and the author sheet starts at id 3, as in
                ' the CSV.
                Assert.Equal(If(x = "t.xls", "A-001", "3"), sheet.GetRow(1).GetCell(0).ToString)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub UnwritableExportFileGivesFalse()
        StartWithData()
        Dim bad = Path.Combine(Path.GetTempPath(), "no-such-dir-" & Guid.NewGuid().ToString("N"), "x")
        ' The file's folder does not exist. Both exports return False rather than throwing.
        Assert.False(mExport.ExportCsv("SELECT * FROM T200_作者台帳", bad & ".csv"))
        Assert.False(mExport.ExportXls("SELECT * FROM T200_作者台帳", bad & ".xls"))
    End Sub

    <Fact>
    Public Sub PageSetupChangeIsKeptForTheNextPreview()
        StartWithData()
        Dim margins As New List(Of Single)
        Dim pages As New List(Of Single)
        For i = 0 To 1
            ' A fresh local in each pass, so the lambda sees this pass's value and not the loop
            ' variable.
            Dim first = (i = 0)
            FromMenu(Of f216_作者印刷, f261_作者台帳印刷設定)(Function(m) m.btnReport1,
                Sub(s) Answer(Sub() s.btn印刷.PerformClick(), Nothing,
                    Sub(v As f090_PrintViewer)
                        If first Then
                            Dim strip = AllControls(v).OfType(Of ToolStrip)().First()
                            ' The viewer's toolbar offers no コピー item.
                            Assert.DoesNotContain(strip.Items.Cast(Of ToolStripItem), Function(x) x.Text = "コピー")
                            strip.Items.Cast(Of ToolStripItem)().First(Function(x) x.Text = "設定(&U)...").PerformClick()
                            ' Read after the setup dialog has closed, so the width is that of the
                            ' page laid out landscape.
                            pages.Add(v.ActiveReport.Document.Pages(0).Width)
                        End If
                        margins.Add(v.ActiveReport.PageSettings.Margins.Top)
                        v.Close()
                    End Sub,
                    Sub(p As f091_PrintSetting)
                        p.numTop.Value = 1.25D
                        p.rdoLandscape.Checked = True
                        p.btnOK.PerformClick()
                    End Sub))
        Next
        Assert.Equal({1.25F, 1.25F}, margins)
        Assert.True(pages(0) > 11)
        ' The margin is stored per report, keyed by r221_作者一覧.
        Assert.Equal(1.25, CDbl(Query("SELECT MarginsTop FROM T099_ページ設定 WHERE ReportName='r221_作者一覧'")))
    End Sub

End Class
