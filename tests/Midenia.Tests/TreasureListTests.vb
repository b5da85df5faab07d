Imports System.Reflection
Imports Midenia

' The treasure list (f111_宝物一覧): opened from the menu on a database filled here.
Public Class TreasureListTests

    ' 宝物 rows: id, name, authors and roles ("|"-lists), 文化財指定ID; the first one gets a 300x200 image.
    Private Shared Sub AddTreasure(id As Integer, name As String, authors As String, roles As String, designation As Integer, Optional image As Boolean = False)
        Query("INSERT INTO T100_宝物台帳 (宝物台帳ID, 整理番号, 作品名, 作者名, 作者役割, 文化財指定ID, 作品分類1ID, 作品画像) VALUES (?, ?, ?, ?, ?, ?, 1, ?)",
                id, "A-" & id.ToString("000"), name, authors, roles, designation, If(image, "img.png", CObj(DBNull.Value)))
        If image Then
            Dim dir As String = Path.Combine(mMain.AttachedFileDir, id.ToString.PadLeft(6, "0"c))
            Directory.CreateDirectory(dir)
            Using bmp As New Bitmap(300, 200)
                bmp.Save(Path.Combine(dir, "img.png"), Imaging.ImageFormat.Png)
            End Using
        End If
    End Sub

    Private Shared Sub AddAuthor(id As Integer, name As String, kana As String)
        Query("INSERT INTO T200_作者台帳 (作者台帳ID, 作者名, 作者名かな) VALUES (?, ?, ?)", id, name, kana)
    End Sub

    ' The list as the menu button opens it.
    Private Shared Function OpenList() As f111_宝物一覧
        mMain.fMainMenu.btn宝物一覧.PerformClick()
        Application.DoEvents()
        Return CType(mSystem.GetForm("f111_宝物一覧"), f111_宝物一覧)
    End Function

    ' Runs one of the list's event handlers as its control raises it.
    Private Shared Sub Raise(f As Form, handler As String, sender As Object, e As EventArgs)
        f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, New Object() {sender, e})
        Application.DoEvents()
    End Sub

    Private Shared Function Shown(f As f111_宝物一覧) As List(Of String)
        Dim names As New List(Of String)
        For i As Integer = 1 To 50
            Dim pnl As Control = f.pnlItems.Controls("pnlItem" & i)
            If pnl.Visible Then names.Add(pnl.Controls("作品名" & i).Text)
        Next
        Return names
    End Function

    <Fact>
    Public Sub ListShowsTreasuresWithImagesAuthorsAndSearchChoices()
        Dim main As f000_Main = MideniaApp.StartMain()
        AddTreasure(1, "青磁花生", "雪舟|周文", "筆|賛", 1, image:=True)
        AddTreasure(2, "白磁壺", "運慶", "作", 2)
        AddTreasure(3, "青銅鏡", "", "", 2)

        Dim f As f111_宝物一覧 = OpenList()

        Assert.Same(main, f.MdiParent)
        Assert.Equal({"青磁花生", "白磁壺", "青銅鏡"}, Shown(f))
        Assert.Equal("検索結果（ 3 件中 1～3 件を表示 ）", f.lbl検索結果件数H.Text)
        Assert.Equal("雪舟 筆／周文 賛", f.pnlItems.Controls("pnlItem1").Controls("作者1").Text)
        Assert.Equal("絵画", f.pnlItems.Controls("pnlItem1").Controls("作品分類1").Text)
        Assert.Equal(New Size(180, 120), CType(f.pnlItems.Controls("pnlItem1").Controls("作品画像1"), PictureBox).Image.Size)
        ' The items stand one under another, and the page ends below the last.
        Assert.Equal(f.pnlItems.Controls("pnlItem1").Bottom + 10, f.pnlItems.Controls("pnlItem2").Top)
        Assert.Equal(3 * 200, f.pnlItems.Height)
        Assert.Equal(f.pnlFooter.Bottom, f.pnlOuter.Height)
        ' Detailed-search choices, each with a blank first row meaning "any".
        Assert.Equal(8, f.詳細作品分類1ID.Items.Count)
        Assert.Equal("", f.詳細作品分類1ID.Items(0).ToString)
        Assert.Equal("絵画", f.詳細作品分類1ID.Items(1).ToString)
        Assert.Equal("仏画", f.詳細作品分類2ID.Items(1).ToString)
        Assert.Equal({"", "日本", "中国", "朝鮮"}, f.詳細製作国時代1ID.Items.Cast(Of Object).Select(Function(o) o.ToString))
        Assert.Equal("縄文", f.詳細製作国時代2ID.Items(1).ToString)
        Assert.Equal(7, f.詳細文化財指定ID.Items.Count)
        Assert.Equal(1, f.詳細所蔵者名.Items.Count)
        Assert.Equal(0, f.詳細委託先名.SelectedIndex)
        ' Viewer mode leaves adding off; the menu button does not open a second list.
        Assert.False(f.btn宝物追加H.Enabled)
        mMain.fMainMenu.btn宝物一覧.PerformClick()
        Assert.Single(main.MdiChildren.OfType(Of f111_宝物一覧))
        main.Close()
    End Sub

    <Fact>
    Public Sub EmptyRegistryShowsNoCountAndNoMatchSaysSo()
        Dim main As f000_Main = MideniaApp.StartMain()
        Dim f As f111_宝物一覧 = OpenList()
        Assert.Empty(Shown(f))
        Assert.Equal("", f.lbl検索結果件数H.Text)
        Assert.False(f.pnlItemsFooter.Visible)
        ' Mono never shows a window again once it was 0 high, so the empty list keeps 1 for a treasure saved later.
        Assert.Equal(1, f.pnlItems.Height)

        AddTreasure(1, "青磁花生", "雪舟", "筆", 1)
        f.簡単キーワード.Text = "金"
        f.btn簡単検索実行.PerformClick()
        Assert.Empty(Shown(f))
        Assert.Equal("条件に一致する宝物は見つかりませんでした。", f.lbl検索結果件数H.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub SimpleSearchNarrowsTheListAndEnterRunsIt()
        Dim main As f000_Main = MideniaApp.StartMain()
        AddTreasure(1, "青磁花生", "雪舟", "筆", 1)
        AddTreasure(2, "白磁壺", "運慶", "作", 2)
        AddTreasure(3, "青銅鏡", "", "", 2)
        Dim f As f111_宝物一覧 = OpenList()

        f.簡単キーワード.Text = "青"
        f.btn簡単検索実行.PerformClick()
        Assert.Equal({"青磁花生", "青銅鏡"}, Shown(f))

        ' Authors count, and Enter in the box searches.
        f.簡単キーワード.Text = "運慶"
        Raise(f, "簡単キーワード_KeyDown", f.簡単キーワード, New KeyEventArgs(Keys.Enter))
        Assert.Equal({"白磁壺"}, Shown(f))

        ' An empty keyword shows all; other keys do not search.
        f.簡単キーワード.Text = ""
        Raise(f, "簡単キーワード_KeyDown", f.簡単キーワード, New KeyEventArgs(Keys.A))
        Assert.Equal({"白磁壺"}, Shown(f))
        f.btn簡単検索実行.PerformClick()
        Assert.Equal(3, Shown(f).Count)

        ' UpdateRecord (after an edit) repeats the current search.
        f.簡単キーワード.Text = "青"
        f.btn簡単検索実行.PerformClick()
        AddTreasure(4, "青花皿", "", "", 1)
        f.UpdateRecord()
        Assert.Equal({"青磁花生", "青銅鏡", "青花皿"}, Shown(f))
        main.Close()
    End Sub

    <Fact>
    Public Sub DetailedSearchNarrowsByEveryCriterionTogether()
        Dim main As f000_Main = MideniaApp.StartMain()
        AddTreasure(1, "青磁花生", "雪舟|周文", "筆|賛", 1)
        AddTreasure(2, "白磁壺", "運慶", "作", 2)
        AddTreasure(3, "青銅鏡", "雪村", "作", 2)
        AddAuthor(1, "雪舟", "せっしゅう")
        AddAuthor(2, "雪村", "せっそん")
        AddAuthor(3, "運慶", "うんけい")
        Dim f As f111_宝物一覧 = OpenList()

        Raise(f, "lnk検索_LinkClicked", f.lnk詳細検索, Nothing)
        Assert.True(f.pnl詳細検索.Visible)
        Assert.False(f.pnl簡単検索.Visible)
        ' The simple keyword no longer counts.
        f.簡単キーワード.Text = "青"

        f.詳細文化財指定ID.SelectedIndex = 2
        f.btn詳細検索実行.PerformClick()
        Assert.Equal({"白磁壺", "青銅鏡"}, Shown(f))

        ' Typing an author offers the matching authors; clicking one fills the box.
        f.詳細作者名.Text = "雪"
        Assert.True(f.作者名候補.Visible)
        Assert.Equal({"雪舟", "雪村"}, f.作者名候補.Items.Cast(Of GrapeCity.Win.Editors.ListItem).Select(Function(li) li.Text))
        f.作者名候補.SelectedIndex = 1
        Raise(f, "作者名候補_MouseClick", f.作者名候補, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("雪村", f.詳細作者名.Text)
        Assert.False(f.作者名候補.Visible)
        f.btn詳細検索実行.PerformClick()
        Assert.Equal({"青銅鏡"}, Shown(f))

        ' No author matches: no list. Clearing every criterion shows all.
        f.詳細作者名.Text = "狩野"
        Assert.False(f.作者名候補.Visible)
        f.詳細作者名.Text = ""
        f.詳細文化財指定ID.SelectedIndex = 0
        f.btn詳細検索実行.PerformClick()
        Assert.Equal(3, Shown(f).Count)

        ' Back to the simple search, whose keyword counts again.
        Raise(f, "lnk検索_LinkClicked", f.lnk簡単検索, Nothing)
        f.btn簡単検索実行.PerformClick()
        Assert.Equal({"青磁花生", "青銅鏡"}, Shown(f))
        main.Close()
    End Sub

    <Fact>
    Public Sub PagingMovesThroughThePages()
        Dim main As f000_Main = MideniaApp.StartMain()
        For i As Integer = 1 To 120
            AddTreasure(i, "宝物" & i.ToString("000"), "", "", 1)
        Next
        Dim f As f111_宝物一覧 = OpenList()
        Assert.Equal(50, Shown(f).Count)
        Assert.Equal("検索結果（ 120 件中 1～50 件を表示 ）", f.lbl検索結果件数H.Text)
        Assert.Equal({"1", "2", "3"}, {f.lblPageNavi0H.Text, f.lblPageNavi1H.Text, f.lblPageNavi2H.Text})
        Assert.False(f.lblPagenaviPH.Visible)

        ' The current page does nothing; the hover colours only the others.
        Raise(f, "lblPagenavi_Click", f.lblPageNavi0F, EventArgs.Empty)
        Assert.Equal("宝物001", Shown(f)(0))
        Raise(f, "lblPagenavi_MouseEnter", f.lblPageNavi0H, EventArgs.Empty)
        Assert.Equal(Color.White, f.lblPageNavi0H.ForeColor)
        Raise(f, "lblPagenavi_MouseEnter", f.lblPageNavi1H, EventArgs.Empty)
        Assert.Equal(Color.Crimson, f.lblPageNavi1H.ForeColor)
        Raise(f, "lblPagenavi_MouseLeave", f.lblPageNavi1H, EventArgs.Empty)
        Assert.Equal(SystemColors.ControlText, f.lblPageNavi1H.ForeColor)

        Raise(f, "lblPagenavi_Click", f.lblPageNavi1H, EventArgs.Empty)
        Assert.Equal("宝物051", Shown(f)(0))
        Assert.Equal("検索結果（ 120 件中 51～100 件を表示 ）", f.lbl検索結果件数F.Text)

        ' Next from the footer reaches the last, short page.
        Raise(f, "lblPagenavi_Click", f.lblPageNaviNF, EventArgs.Empty)
        Assert.Equal(20, Shown(f).Count)
        Assert.Equal("宝物101", Shown(f)(0))
        Assert.False(f.lblPageNaviNH.Visible)
        Assert.Equal(20 * 200, f.pnlItems.Height)

        Raise(f, "lblPagenavi_Click", f.lblPagenaviPH, EventArgs.Empty)
        Assert.Equal("宝物051", Shown(f)(0))
        ' A new search starts again at page 1.
        f.btn簡単検索実行.PerformClick()
        Assert.Equal("宝物001", Shown(f)(0))
        main.Close()
    End Sub

    <Fact>
    Public Sub ItemOpensItsReferenceWindow()
        Dim main As f000_Main = MideniaApp.StartMain()
        AddTreasure(7, "青磁花生", "雪舟", "筆", 1)
        AddTreasure(9, "白磁壺", "運慶", "作", 2)
        Dim f As f111_宝物一覧 = OpenList()
        Dim name2 As Control = f.pnlItems.Controls("pnlItem2").Controls("作品名2")

        Raise(f, "作品名_MouseEnter", name2, EventArgs.Empty)
        Assert.Equal(Color.FromArgb(224, 0, 0), name2.ForeColor)
        Raise(f, "作品名_MouseClick", name2, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Dim r As f121_宝物参照 = main.MdiChildren.OfType(Of f121_宝物参照).Single
        Assert.Equal(9, r.RecordId)
        Assert.Equal(Color.FromArgb(0, 0, 224), name2.ForeColor)
        r.Close()

        Raise(f, "作品画像_MouseClick", f.pnlItems.Controls("pnlItem1").Controls("作品画像1"), New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(7, main.MdiChildren.OfType(Of f121_宝物参照).Single.RecordId)
        main.Close()
    End Sub

    <Fact>
    Public Sub ButtonsOpenAddingAndPrinting()
        Dim main As f000_Main = MideniaApp.StartMain()
        Dim f As f111_宝物一覧 = OpenList()
        mMain.EditMode = True
        main.SetEditModeEnabled()
        Assert.True(f.btn宝物追加H.Enabled)

        f.btn宝物追加H.PerformClick()
        Dim ed As f122_宝物編集 = main.MdiChildren.OfType(Of f122_宝物編集).Single
        Assert.True(ed.RecordAdd)
        ed.Close()

        ' The print form is modal: note it and close it.
        Dim opened As String = Nothing
        Answer(Sub() f.btn宝物印刷H.PerformClick(), Nothing,
            Sub(p As f116_宝物印刷)
                opened = p.Name
                p.Close()
            End Sub)
        Assert.Equal("f116_宝物印刷", opened)
        main.Close()
    End Sub
End Class
