' Stand-in for the report viewer control (DataDynamics.ActiveReports.Viewer: Viewer, ViewType and the
' ReportViewer / TableOfContents settings). It shows the pages of a Document, has a toolbar of 24 built-in tools
' in a fixed order (callers hide them by index and add their own), raises ToolClick with the tool, and prints
' the pages with a PrintDocument on the printer chosen in the print dialog.
Imports System.Drawing.Printing
Imports ARDocument = DataDynamics.ActiveReports.Document.Document
Imports ARPage = DataDynamics.ActiveReports.Document.Page
Imports ARToolbar = DataDynamics.ActiveReports.Toolbar

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal = 0
    End Enum

    Public Class ReportViewerOptions

        Private ReadOnly _owner As Viewer
        Private _zoom As Single = 1

        Friend Sub New(owner As Viewer)
            _owner = owner
        End Sub

        ''' <summary>
        ''' In this stub AllowSplitter, MultiplePageCols, MultiplePageRows and ViewType are only
        ''' stored and nothing reads them, so the viewer always draws just the one shown page with
        ''' no splitter, whereas the library's viewer lays out its pages by these settings.
        ''' </summary>
        Public Property AllowSplitter As Boolean
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType

        ''' <summary>Index of the page shown, from 0.</summary>
        Public Property CurrentPage As Integer
            Get
                Return _owner.PageIndex
            End Get
            Set(value As Integer)
                _owner.ShowPage(value)
            End Set
        End Property

        ''' <summary>-2 fits the whole page in the window, -1 fits its width, otherwise the scale (1 = 100 %).</summary>
        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                If value <> -1 AndAlso value <> -2 Then value = Math.Max(0.1F, Math.Min(8, value))
                _zoom = value
                _owner.RefreshPages()
            End Set
        End Property

    End Class

    Public Class TableOfContentsOptions

        Private ReadOnly _header As System.Windows.Forms.Label
        Private ReadOnly _panel As Panel

        Friend Sub New(panel As Panel, header As System.Windows.Forms.Label)
            _panel = panel
            _header = header
        End Sub

        Public Property Text As String
            Get
                Return _header.Text
            End Get
            Set(value As String)
                _header.Text = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _panel.Width
            End Get
            Set(value As Integer)
                _panel.Width = value
            End Set
        End Property

    End Class

    Public Class Viewer
        Inherits UserControl

        ' Ids of the built-in tools, in their order (index = Id - ToolBase).
        Private Const ToolBase As Integer = 1000
        Private Const ToolToc = 1000, ToolPrint = 1002, ToolCopy = 1004, ToolSave = 1006, ToolZoomOut = 1008,
                      ToolZoomIn = 1009, ToolWholePage = 1010, ToolPageWidth = 1011, ToolFirst = 1013, ToolPrevious = 1014,
                      ToolNext = 1015, ToolLast = 1016, ToolActualSize = 1020, ToolDoubleSize = 1021, ToolRedraw = 1023

        Private ReadOnly _strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _tocPanel As New Panel With {.Dock = DockStyle.Left, .Width = 150, .Visible = False}
        Private ReadOnly _tocHeader As New System.Windows.Forms.Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly _tocList As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
        Private ReadOnly _pages As New PagePanel(Me)
        Private _document As ARDocument
        Private _pageIndex As Integer

        Public ReadOnly Property ReportViewer As ReportViewerOptions
        Public ReadOnly Property TableOfContents As TableOfContentsOptions
        Public ReadOnly Property Toolbar As ARToolbar.Toolbar
        Public Property TabTitleLength As Integer

        ''' <summary>Raised for every tool clicked, after a built-in tool has done its work.</summary>
        Public Event ToolClick(sender As Object, e As ARToolbar.ToolClickEventArgs)

        Public Sub New()
            ReportViewer = New ReportViewerOptions(Me)
            TableOfContents = New TableOfContentsOptions(_tocPanel, _tocHeader)
            Toolbar = New ARToolbar.Toolbar()
            For Each t In New ARToolbar.Tool() {
                    NewButton(ToolToc, "見出し一覧"), New ARToolbar.Separator,
                    NewButton(ToolPrint, "印刷(&P)..."), New ARToolbar.Separator,
                    NewButton(ToolCopy, "コピー"), New ARToolbar.Separator,
                    NewButton(ToolSave, "画像保存..."), New ARToolbar.Separator,
                    NewButton(ToolZoomOut, "縮小"), NewButton(ToolZoomIn, "拡大"),
                    NewButton(ToolWholePage, "ページ全体"), NewButton(ToolPageWidth, "ページ幅"), New ARToolbar.Separator,
                    NewButton(ToolFirst, "|<"), NewButton(ToolPrevious, "<"), NewButton(ToolNext, ">"), NewButton(ToolLast, ">|"),
                    New ARToolbar.PageCounter, New ARToolbar.Separator,
                    New ARToolbar.Separator, NewButton(ToolActualSize, "100%"), NewButton(ToolDoubleSize, "200%"),
                    New ARToolbar.Separator, NewButton(ToolRedraw, "再表示")}
                Toolbar.Tools.Add(t)
            Next
            AddHandler Toolbar.Changed, Sub() BuildStrip()
            AddHandler _tocList.SelectedIndexChanged, Sub() If _tocList.SelectedIndex >= 0 Then ShowPage(_tocList.SelectedIndex)

            _tocPanel.Controls.Add(_tocList)
            _tocPanel.Controls.Add(_tocHeader)
            Controls.Add(_pages)
            Controls.Add(_tocPanel)
            Controls.Add(_strip)
            BuildStrip()
        End Sub

        Private Shared Function NewButton(id As Integer, caption As String) As ARToolbar.Button
            Return New ARToolbar.Button With {.Id = id, .Caption = caption}
        End Function

        ''' <summary>The document shown; a Run() that refills it shows the new pages.</summary>
        Public Property Document As ARDocument
            Get
                Return _document
            End Get
            Set(value As ARDocument)
                If _document IsNot Nothing Then RemoveHandler _document.PagesChanged, AddressOf OnPagesChanged
                _document = value
                If _document IsNot Nothing Then AddHandler _document.PagesChanged, AddressOf OnPagesChanged
                OnPagesChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _document IsNot Nothing Then RemoveHandler _document.PagesChanged, AddressOf OnPagesChanged
            MyBase.Dispose(disposing)
        End Sub

        Private ReadOnly Property PageCount As Integer
            Get
                Return If(_document Is Nothing, 0, _document.Pages.Count)
            End Get
        End Property

        Friend ReadOnly Property PageIndex As Integer
            Get
                Return _pageIndex
            End Get
        End Property

        Friend ReadOnly Property ShownPage As ARPage
            Get
                Return If(_pageIndex < PageCount, _document.Pages(_pageIndex), Nothing)
            End Get
        End Property

        ''' <summary>
        ''' The contents list here is rebuilt with one "N ページ" entry per page, and picking an entry
        ''' shows that page; the library's table of contents lists the document's bookmarks instead.
        ''' </summary>
        Private Sub OnPagesChanged(sender As Object, e As EventArgs)
            _tocList.Items.Clear()
            For i = 1 To PageCount
                _tocList.Items.Add(i & " ページ")
            Next
            ShowPage(_pageIndex)
        End Sub

        Friend Sub ShowPage(index As Integer)
            _pageIndex = Math.Max(0, Math.Min(index, PageCount - 1))
            _pages.AutoScrollPosition = Point.Empty
            BuildStrip()
            RefreshPages()
        End Sub

        Friend Sub RefreshPages()
            _pages.UpdateScrollSize()
            _pages.Invalidate()
        End Sub

        ' Scale of the shown page on screen (1 = actual size at 96 dpi).
        Friend Function PageScale(page As ARPage) As Single
            Dim z = ReportViewer.Zoom
            Dim w = page.Width * ARPage.ScreenDpi, h = page.Height * ARPage.ScreenDpi
            Dim cw = _pages.ClientSize.Width - 2 * PagePanel.Gap, ch = _pages.ClientSize.Height - 2 * PagePanel.Gap
            If z = -2 Then Return Math.Max(0.05F, Math.Min(cw / w, ch / h))
            If z = -1 Then Return Math.Max(0.05F, (cw - SystemInformation.VerticalScrollBarWidth) / w)
            Return z
        End Function

        Private Sub BuildStrip()
            _strip.SuspendLayout()
            _strip.Items.Clear()
            If Toolbar.Font IsNot Nothing Then _strip.Font = Toolbar.Font
            For Each t In Toolbar.Tools
                If Not t.Visible Then Continue For
                If TypeOf t Is ARToolbar.Separator Then
                    _strip.Items.Add(New ToolStripSeparator)
                ElseIf TypeOf t Is ARToolbar.PageCounter Then
                    _strip.Items.Add(New ToolStripLabel(If(PageCount = 0, "0 / 0", (_pageIndex + 1) & " / " & PageCount)))
                Else
                    Dim tool = t
                    Dim item As New ToolStripButton(t.Caption) With {.DisplayStyle = ToolStripItemDisplayStyle.Text}
                    AddHandler item.Click, Sub() OnToolClick(tool)
                    _strip.Items.Add(item)
                End If
            Next
            _strip.ResumeLayout()
        End Sub

        Private Sub OnToolClick(tool As ARToolbar.Tool)
            Select Case tool.Id
                Case ToolToc : _tocPanel.Visible = Not _tocPanel.Visible
                Case ToolPrint : PrintPages()
                Case ToolCopy : If ShownPage IsNot Nothing Then Clipboard.SetImage(ShownPage.Image)
                Case ToolSave : SavePage()
                Case ToolZoomOut : ReportViewer.Zoom = PageScaleOrOne() / 1.25F
                Case ToolZoomIn : ReportViewer.Zoom = PageScaleOrOne() * 1.25F
                Case ToolWholePage : ReportViewer.Zoom = -2
                Case ToolPageWidth : ReportViewer.Zoom = -1
                Case ToolFirst : ShowPage(0)
                Case ToolPrevious : ShowPage(_pageIndex - 1)
                Case ToolNext : ShowPage(_pageIndex + 1)
                Case ToolLast : ShowPage(PageCount - 1)
                Case ToolActualSize : ReportViewer.Zoom = 1
                Case ToolDoubleSize : ReportViewer.Zoom = 2
                Case ToolRedraw : RefreshPages()
            End Select
            RaiseEvent ToolClick(Me, New ARToolbar.ToolClickEventArgs(tool))
        End Sub

        Private Function PageScaleOrOne() As Single
            Return If(ShownPage Is Nothing, 1, PageScale(ShownPage))
        End Function

        Private Sub SavePage()
            If ShownPage Is Nothing Then Return
            Using dlg As New SaveFileDialog With {.Filter = "PNG|*.png", .FileName = (_pageIndex + 1) & ".png"}
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                Using bmp = ShownPage.Render(200)
                    bmp.Save(dlg.FileName, Imaging.ImageFormat.Png)
                End Using
            End Using
        End Sub

        ' Prints the pages (or the range chosen) on the printer chosen in the dialog, which stays the document's.
        Private Sub PrintPages()
            If PageCount = 0 Then Return
            Dim settings = _document.Printer.PrinterSettings
            settings.MinimumPage = 1
            settings.MaximumPage = PageCount
            settings.FromPage = 1
            settings.ToPage = PageCount
            Using dlg As New PrintDialog With {.PrinterSettings = settings, .AllowSomePages = True, .UseEXDialog = True}
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
            End Using
            Dim first = 0, last = PageCount - 1
            If settings.PrintRange = PrintRange.SomePages Then
                first = Math.Max(0, settings.FromPage - 1)
                last = Math.Min(PageCount - 1, settings.ToPage - 1)
            End If
            Using pd = NewPrintDocument(settings, first, last)
                pd.Print()
            End Using
        End Sub

        ' Pages first to last on sheets of the first page's size (Mono prints every page on the sheet set before
        ' printing), the printer's paper of that size where it has one. A landscape page gets that paper turned rather
        ' than Landscape, for which Mono has CUPS turn the page, and every sheet after the first came out sideways.
        Friend Function NewPrintDocument(settings As PrinterSettings, first As Integer, last As Integer) As PrintDocument
            Dim index = first
            Dim pd As New PrintDocument With {.PrinterSettings = settings, .DocumentName = _document.Name}
            Dim w = CInt(_document.Pages(first).Width * 100), h = CInt(_document.Pages(first).Height * 100)
            Dim paper = settings.PaperSizes.Cast(Of PaperSize)().FirstOrDefault(
                Function(p) Math.Abs(p.Width - Math.Min(w, h)) <= 2 AndAlso Math.Abs(p.Height - Math.Max(w, h)) <= 2)
            pd.DefaultPageSettings.PaperSize = If(paper Is Nothing, New PaperSize("Custom", w, h),
                                                  New PaperSize(paper.PaperName, If(w > h, paper.Height, paper.Width), If(w > h, paper.Width, paper.Height)))
            pd.DefaultPageSettings.Landscape = False
            AddHandler pd.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim page = _document.Pages(index)
                    Using bmp = page.Render(200)
                        e.Graphics.DrawImage(bmp, New RectangleF(-e.PageSettings.HardMarginX, -e.PageSettings.HardMarginY, page.Width * 100, page.Height * 100))
                    End Using
                    index += 1
                    e.HasMorePages = index <= last
                End Sub
            Return pd
        End Function

        ' The area the shown page is drawn in, scrolled when it is larger than the window.
        Private Class PagePanel
            Inherits Panel

            Friend Const Gap As Integer = 10
            Private ReadOnly _owner As Viewer

            Friend Sub New(owner As Viewer)
                _owner = owner
                Dock = DockStyle.Fill
                AutoScroll = True
                DoubleBuffered = True
                BackColor = SystemColors.AppWorkspace
            End Sub

            Private Function PageSize(page As ARPage) As Size
                Dim k = _owner.PageScale(page)
                Return New Size(CInt(page.Width * ARPage.ScreenDpi * k), CInt(page.Height * ARPage.ScreenDpi * k))
            End Function

            Friend Sub UpdateScrollSize()
                Dim page = _owner.ShownPage
                If page Is Nothing OrElse _owner.ReportViewer.Zoom = -2 Then
                    AutoScrollMinSize = Size.Empty
                Else
                    Dim s = PageSize(page)
                    AutoScrollMinSize = New Size(s.Width + 2 * Gap, s.Height + 2 * Gap)
                End If
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim page = _owner.ShownPage
                If page Is Nothing Then Return
                Dim s = PageSize(page)
                Dim x = Math.Max(Gap, (ClientSize.Width - s.Width) \ 2) + AutoScrollPosition.X
                Dim y = Gap + AutoScrollPosition.Y
                e.Graphics.FillRectangle(Brushes.DimGray, x + 3, y + 3, s.Width, s.Height)
                e.Graphics.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                e.Graphics.DrawImage(page.Image, New Rectangle(x, y, s.Width, s.Height))
            End Sub

            Protected Overrides Sub OnResize(e As EventArgs)
                MyBase.OnResize(e)
                UpdateScrollSize()
                Invalidate()
            End Sub
        End Class

    End Class

End Namespace
