Imports Midenia

' The treasure reference window (f121), its editor (f122), the era converter (f901) and the
' loan-history sub-report (r122_宝物詳細サブ), driven through their buttons as a user would.
Public Class TreasureTests

    ''' <summary>
    ''' Shows the form inside the main MDI window and pumps the message queue once, so events queued
    ''' by Show, such as Shown, run before the test touches the form.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(f As T) As T
        f.MdiParent = mMain.fMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Editor(id As Integer) As f122_宝物編集
        Return Open(New f122_宝物編集 With {.RecordId = id})
    End Function

    ''' <summary>
    ''' Raises the protected OnDragDrop of the editor's file-add label through reflection, with a
    ''' FileDrop data object, so the files arrive as they would from a real drop, with no dragging.
    ''' </summary>
    Private Shared Sub DropFiles(f As f122_宝物編集, ParamArray files() As String)
        Dim args As New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.lblFileAdd, {args})
    End Sub

    ''' <summary>
    ''' Writes a 200 by 100 PNG and a text file into the data folder, image first. The editor later
    ''' shows width 200 and takes the first file as the work's image.
    ''' </summary>
    Private Shared Function NewFiles() As String()
        Dim dir As String = mMain.DataFileDir
        Dim img As String = Path.Combine(dir, "picture.png")
        Using bmp As New Bitmap(200, 100)
            bmp.Save(img, Imaging.ImageFormat.Png)
        End Using
        Dim txt As String = Path.Combine(dir, "memo.txt")
        File.WriteAllText(txt, "memo")
        Return {img, txt}
    End Function

    <Fact>
    Public Sub NewTreasureIsSavedShownPrintedEditedAndDeleted()
        MideniaApp.StartMain()
        mMain.EditMode = True
        ' Adds one author row with ID 1, so the first author box resolves to it. The reference
        ' window later holds 1 in that box's Tag.
        mSystem.ExecuteSql(mMain.CnData, "INSERT INTO T200_作者台帳 (作者台帳ID, 作者名) VALUES (1, '雪舟')")
        Dim files() As String = NewFiles()

        ' New record: two authors (the second row appears when the first is filled), two files.
        Dim f As f122_宝物編集 = Editor(-1)
        f.整理番号.Text = "A-1"
        f.作品名.Text = "山水図"
        f.作者名0.Text = "雪舟"
        Assert.True(f.作者名候補.Visible)
        f.作者役割0.SelectedIndex = 0
        ' Author rows past the first are built at run time, so they are reached by name. Filling
        ' row 1 makes row 2 appear.
        CType(mSystem.GetControl(f, "作者名1"), Control).Text = "周文"
        Assert.NotNull(mSystem.GetControl(f, "作者名2"))
        f.製作和暦年.Text = "室町"
        f.作品分類1ID.SelectedIndex = 1
        DropFiles(f, files)
        Assert.Equal("picture.png", f.ファイル名0.Text)
        Assert.Equal("200", f.Wide0.Text)
        ' The new record already has ID 1 before it is saved, and the queries below use that ID.
        Dim id As Integer = f.RecordId
        Assert.Equal(1, id)
        Answer(Sub() f.btn保存F.PerformClick(), Yes)
        Assert.True(f.IsDisposed)
        Assert.Equal("雪舟|周文", Query("SELECT 作者名 FROM T100_宝物台帳 WHERE 宝物台帳ID=1"))
        Assert.Equal("picture.png", Query("SELECT 作品画像 FROM T100_宝物台帳 WHERE 宝物台帳ID=1"))
        Assert.Equal(2, mSystem.DCount(mMain.CnData, "T110_添付ファイル", "宝物台帳ID=1"))
        ' Attachments go to a folder named by the record ID padded to six digits, so ID 1 gives
        ' 000001.
        Dim dir As String = Path.Combine(mMain.AttachedFileDir, "000001")
        Assert.True(File.Exists(Path.Combine(dir, "memo.txt")))

        ' A loan of it, then its reference window shows every part.
        mSystem.ExecuteSql(mMain.CnData, "INSERT INTO T300_貸出台帳 (貸出台帳ID, 貸出件名, 貸出日, 返却確認YN) VALUES (5, '特別展', #2020/04/01#, True)")
        mSystem.ExecuteSql(mMain.CnData, "INSERT INTO T310_貸出明細 (貸出明細ID, 貸出台帳ID, 番号, 宝物台帳ID, 貸出作品YN) VALUES (1, 5, 1, 1, True)")
        Dim r As f121_宝物参照 = Open(New f121_宝物参照 With {.RecordId = id})
        Assert.Equal("山水図", r.作品名.Text)
        Assert.Equal(1, r.作者名0.Tag)
        Assert.Equal("周文", mSystem.GetControl(r, "作者名1").Text)
        ' With only the era box filled, the year label is that text plus 年. After conversion it
        ' shows the western year with the era in brackets.
        Assert.Equal("室町年", r.製作年月.Text)
        ' Both paths are normalised to backslashes, so the check holds whichever separator
        ' Path.Combine used.
        Assert.Equal(Path.Combine(dir, "picture.png").Replace("/", "\"), r.作品画像.Tag.ToString.Replace("/", "\"))
        Assert.Equal("memo.txt", mSystem.GetControl(r, "ファイル名1").Text)
        Assert.Equal("特別展", mSystem.GetControl(r, "貸出件名1").Text)
        Assert.Equal("作品", mSystem.GetControl(r, "媒体種類1").Text)

        ' Print: the detail report with the loan-history sub-report.
        Dim pages As Integer = -1
        Answer(Sub() r.btn印刷.PerformClick(), Yes,
            Sub(v As f090_PrintViewer)
                pages = v.ActiveReport.Document.Pages.Count
                Assert.Equal("宝物詳細情報", v.Text)
                v.Close()
            End Sub)
        Assert.True(pages > 0)
        Dim subRpt As New r122_宝物詳細サブ With {.RecordId = id}
        subRpt.Run()
        Assert.Equal("特別展", CType(subRpt.DataSource, DataSet).Tables(0).Rows(0)("貸出件名"))

        ' Edit from the reference window: remove the first author, convert a year, save.
        r.btn編集.PerformClick()
        f = mSystem.GetForm("f122_宝物編集")
        Assert.Equal("雪舟", f.作者名0.Text)
        ' Removing row 0 shifts the author rows up by one and drops the trailing empty row.
        f.btn作者削除0.PerformClick()
        Assert.Equal("周文", f.作者名0.Text)
        Assert.Null(mSystem.GetControl(f, "作者名2"))
        f.製作和暦年.Text = "昭和35"
        ' The converter opens bound to the editor's year boxes. Its era-to-western button writes
        ' 1960 for 昭和35 back into the editor.
        Answer(Sub() f.btn元号西暦変換2.PerformClick(), Yes, Sub(c As f901_元号西暦変換) c.btn元号西暦.PerformClick())
        Assert.Equal("1960", f.製作西暦年.Text)
        Answer(Sub() f.btn保存H.PerformClick(), Yes)
        Assert.Equal("周文", Query("SELECT 作者名 FROM T100_宝物台帳 WHERE 宝物台帳ID=1"))
        ' The column comes back as a Long, so an Integer 1960 would not compare equal.
        Assert.Equal(1960L, Query("SELECT 製作西暦年 FROM T100_宝物台帳 WHERE 宝物台帳ID=1"))

        ' The reopened reference window deletes it with its files.
        r = mSystem.GetForm("f121_宝物参照")
        Assert.Equal("1960(昭和35)年", r.製作年月.Text)
        ' Delete asks with the work's name, then removes the record, its attachment rows and its
        ' folder, and closes the window.
        Dim msgs = Answer(Sub() r.btn削除.PerformClick(), Yes)
        Assert.Contains("宝物「山水図」を削除しますか？", msgs(0))
        Assert.Equal(0, mSystem.DCount(mMain.CnData, "T100_宝物台帳", "宝物台帳ID=1"))
        Assert.Equal(0, mSystem.DCount(mMain.CnData, "T110_添付ファイル", "宝物台帳ID=1"))
        Assert.False(Directory.Exists(dir))
        Assert.True(r.IsDisposed)
        mMain.fMain.Close()
    End Sub

    <Fact>
    Public Sub EditorRefusesMissingFieldsWarnsOnUnsavedCloseAndKeepsFileRows()
        MideniaApp.StartMain()
        Dim f As f122_宝物編集 = Editor(-1)
        ' Untouched: closes without a question.
        Assert.Empty(Answer(Sub() f.Close(), Yes))
        Assert.True(f.IsDisposed)

        f = Editor(-1)
        ' With neither required field filled, the save gives one message, sets an error on each
        ' field, and leaves the table empty.
        Dim msgs = Answer(Sub() f.btn保存F.PerformClick(), Yes)
        Assert.Equal({"必須項目に値を入力してください。"}, Firsts(msgs))
        Assert.Equal("整理番号は必須項目です。", f.ErrorProvider1.GetError(f.整理番号))
        Assert.Equal("作品名は必須項目です。", f.ErrorProvider1.GetError(f.作品名))
        Assert.Equal(0, mSystem.DCount(mMain.CnData, "T100_宝物台帳", Nothing))

        ' Files: a second file of the same name is refused; removing the first row moves the next up.
        ' The scrolled panel follows the file rows, so the footer stays within reach.
        Dim files() As String = NewFiles()
        DropFiles(f, files)
        ' The outer panel's height follows the file rows and ends at the footer's bottom, both
        ' with two rows and with none.
        Assert.Equal(f.pnlFooter.Bottom, f.pnlOuter.Height)
        Assert.Contains("memo.txt", Answer(Sub() DropFiles(f, files(1)), Yes)(0))
        ' Removing row 0 moves memo.txt up and drops row 1's panel. Removing the last row hides
        ' panel 0 instead.
        f.btnファイル削除0.PerformClick()
        Assert.Equal("memo.txt", f.ファイル名0.Text)
        Assert.Null(mSystem.GetControl(f, "pnlファイル1"))
        f.btnファイル削除0.PerformClick()
        Assert.False(f.pnlファイル0.Visible)
        Assert.Equal(f.pnlFooter.Bottom, f.pnlOuter.Height)

        ' A save that the database refuses is reported and leaves the editor open.
        f.整理番号.Text = "1"
        f.作品名.Text = "x"
        ' When the table refuses the write, the save's error is the second message and the editor
        ' stays open.
        Assert.Contains("refused", Refused("T100_宝物台帳", Sub() f.btn保存F.PerformClick())(1))
        Assert.False(f.IsDisposed)

        ' Unsaved change: answering No keeps the editor open, Yes drops the changes.
        msgs = Answer(Sub() f.Close(), {DialogResult.No})
        Assert.Contains("変更は保存されません。よろしいですか？", msgs(0))
        Assert.False(f.IsDisposed)
        Answer(Sub() f.Close(), Yes)
        Assert.True(f.IsDisposed)
        mMain.fMain.Close()
    End Sub

    ''' <summary>
    ''' Each case fills one box and presses the button for the other direction, and the converter
    ''' writes both boxes and closes. An era's first year is written 元, full-width digits come back
    ''' half-width, and a western year at an era change gives the later era.
    ''' </summary>
    <Theory>
    <InlineData("", "明治元", "1868", "明治元")>
    <InlineData("", "明治45", "1912", "明治45")>
    <InlineData("", "大正元", "1912", "大正元")>
    <InlineData("", "昭和６４", "1989", "昭和64")>
    <InlineData("", "令和5", "2023", "令和5")>
    <InlineData("1926", "", "1926", "昭和元")>
    <InlineData("2018", "", "2018", "平成30")>
    <InlineData("2019", "", "2019", "令和元")>
    Public Sub ConverterWritesBothBoxes(seireki As String, wareki As String, expSeireki As String, expWareki As String)
        Dim s As New GrapeCity.Win.Editors.GcTextBox With {.Text = seireki}
        Dim w As New GrapeCity.Win.Editors.GcTextBox With {.Text = wareki}
        Dim f As New f901_元号西暦変換 With {.cSeireki = s, .cWareki = w}
        f.Show()
        If wareki.Length > 0 Then f.btn元号西暦.PerformClick() Else f.btn西暦元号.PerformClick()
        Assert.Equal(expSeireki, s.Text)
        Assert.Equal(expWareki, w.Text)
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>
    ''' An unknown era, a year past the era's range, year 0 and a year before 1868 each bring a
    ''' message, leave both boxes unchanged and keep the converter open.
    ''' </summary>
    <Theory>
    <InlineData("", "天保3", "元号は")>
    <InlineData("", "大正16", "大正の年は 1 から 15 まで")>
    <InlineData("", "平成0", "平成の年は")>
    <InlineData("1867", "", "西暦年は 1868 から")>
    Public Sub ConverterRefusesUnknownEraOrYear(seireki As String, wareki As String, message As String)
        Dim s As New GrapeCity.Win.Editors.GcTextBox With {.Text = seireki}
        Dim w As New GrapeCity.Win.Editors.GcTextBox With {.Text = wareki}
        Dim f As New f901_元号西暦変換 With {.cSeireki = s, .cWareki = w}
        f.Show()
        Dim msgs = Answer(Sub() If wareki.Length > 0 Then f.btn元号西暦.PerformClick() Else f.btn西暦元号.PerformClick(), Yes)
        Assert.Contains(message, msgs(0))
        Assert.Equal(seireki, s.Text)
        Assert.Equal(wareki, w.Text)
        Assert.False(f.IsDisposed)
        f.Close()
    End Sub
End Class
