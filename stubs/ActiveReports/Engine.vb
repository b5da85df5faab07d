' Stand-in for the report engine's run (DataDynamics.ActiveReports.ActiveReport.Run): raises the events in the
' order the reports rely on, binds DataFields, grows text boxes and sub-reports and pushes what lies below them
' down, breaks the bands into pages and keeps each page's items (text, borders, shapes, lines, pictures) for
' drawing. Also the style resolution and the drawing of those items.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports PageOfDocument = DataDynamics.ActiveReports.Document.Page
Imports PageOrientation = DataDynamics.ActiveReports.Document.PageOrientation

Namespace DataDynamics.ActiveReports

    Partial Public Class ActiveReport

        Private Const Tol As Single = 0.0001F
        Private _cancelled As Boolean
        ' Controls and section heights as the designer left them (taken at the first Run, restored at the next)
        ' and as ReportStart left them (restored before each record).
        Private _designState As List(Of List(Of Object))
        Private _pageHeaderBand As Band
        Private _pageFooterBand As Band

        ''' <summary>
        ''' Runs the report: ReportStart, NoData when the data has no rows, then for every record the Detail's
        ''' Format, growth and BeforePrint; then pages. Document is refilled in place, empty when cancelled.
        ''' </summary>
        Public Sub Run()
            Dim bands = FormatBands()
            Document.Pages.Clear()
            If bands IsNot Nothing Then Paginate(bands)
            Document.OnPagesChanged()
        End Sub

        ' The report's bands top to bottom (report header, one per record, report footer), or Nothing when cancelled.
        Friend Function FormatBands() As List(Of Band)
            If _designState Is Nothing Then _designState = SaveAll() Else RestoreAll(_designState)
            _cancelled = False
            _pageHeaderBand = Nothing
            _pageFooterBand = Nothing

            ' Of the report's own events, only ReportStart and NoData are raised, besides each
            ' section's Format and BeforePrint; ActiveReports also raises DataInitialize,
            ' FetchData, PageStart, PageEnd and ReportEnd during a run, and neither FormatBands
            ' nor Paginate raises those.
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            If _cancelled Then Return Nothing

            Dim table = BoundTable()
            Fields.Reset(table)
            Dim rows As New List(Of DataRow)
            If table IsNot Nothing Then
                rows = table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
                If rows.Count = 0 Then
                    RaiseEvent NoData(Me, EventArgs.Empty)
                    If _cancelled Then Return Nothing
                End If
            End If
            Dim runState = SaveAll()

            Dim bands As New List(Of Band)
            If rows.Count > 0 Then Fields.Load(rows(0))
            ' Only report headers, page headers and page footers are picked up in this loop, and
            ' Detail and ReportFooter below it; any other kind of section, such as the group
            ' headers and footers ActiveReports has, is never formatted or printed by this stub.
            For Each sec In Sections
                If TypeOf sec Is ReportHeader Then bands.Add(FormatSection(sec))
                ' The page header and footer are formatted once, with the first record loaded, and
                ' the same items repeat unchanged on every page; ActiveReports formats them again
                ' for each page, raising their Format and BeforePrint each time.
                If TypeOf sec Is PageHeader Then _pageHeaderBand = FormatSection(sec)
                If TypeOf sec Is PageFooter Then _pageFooterBand = FormatSection(sec)
            Next
            Dim detail = Sections.OfType(Of Detail)().FirstOrDefault()
            If detail IsNot Nothing Then
                If table Is Nothing Then
                    bands.Add(FormatSection(detail))
                Else
                    For Each row In rows
                        RestoreAll(runState)
                        Fields.Load(row)
                        bands.Add(FormatSection(detail))
                        If _cancelled Then Return Nothing
                    Next
                End If
            End If
            For Each sec In Sections.OfType(Of ReportFooter)()
                bands.Add(FormatSection(sec))
            Next
            Return bands
        End Function

        Private Function BoundTable() As DataTable
            ' Only a DataTable or a DataSet is read here; any other DataSource, such as a DataView
            ' that ActiveReports also binds to, gives no table, so the Detail is formatted exactly
            ' once and NoData is never raised.
            If TypeOf DataSource Is DataTable Then Return DirectCast(DataSource, DataTable)
            Dim ds = TryCast(DataSource, DataSet)
            If ds Is Nothing Then Return Nothing
            If Not String.IsNullOrEmpty(DataMember) AndAlso ds.Tables.Contains(DataMember) Then Return ds.Tables(DataMember)
            Return If(ds.Tables.Count > 0, ds.Tables(0), Nothing)
        End Function

        Private Function SaveAll() As List(Of List(Of Object))
            Dim all As New List(Of List(Of Object))
            For Each sec In Sections
                all.Add(New List(Of Object) From {sec.Height})
                For Each c In sec.Controls
                    all.Add(c.SaveState())
                Next
            Next
            Return all
        End Function

        Private Sub RestoreAll(all As List(Of List(Of Object)))
            Dim i = 0
            For Each sec In Sections
                sec.Height = all(i)(0) : i += 1
                For Each c In sec.Controls
                    c.RestoreState(all(i)) : i += 1
                Next
            Next
        End Sub

        ' Bind, Format, grow, BeforePrint, then take what is to be drawn.
        Private Function FormatSection(sec As Section) As Band
            If Not sec.Visible Then Return New Band(New List(Of DrawItem), 0)
            For Each c In sec.Controls
                If TypeOf c Is TextBox AndAlso Not String.IsNullOrEmpty(c.DataField) Then
                    DirectCast(c, TextBox).Text = Fields.TextOf(c.DataField)
                End If
            Next
            sec.OnFormat()
            Layout(sec)
            sec.OnBeforePrint()
            Return Capture(sec)
        End Function

        Private ReadOnly Property NormalCss As String
            Get
                Dim rule = StyleSheet.FirstOrDefault(Function(r) r.Name = "Normal")
                Return If(rule Is Nothing, Nothing, rule.Css)
            End Get
        End Property

        ' Text boxes that may grow take the height of their text, sub-reports that of their content; a control
        ' whose top lies at or below a grown control's bottom moves down by that growth, and the section grows.
        Private Sub Layout(sec As Section)
            Dim ctls = sec.Controls.ToList()
            Dim n = ctls.Count
            Dim oTop(n - 1), oBot(n - 1), nH(n - 1), nTop(n - 1), nBot(n - 1) As Single
            For i = 0 To n - 1
                Dim c = ctls(i)
                oTop(i) = c.Top : oBot(i) = c.Top + c.Height : nH(i) = c.Height
                If Not c.Visible Then Continue For
                Dim tb = TryCast(c, TextBox)
                If tb IsNot Nothing AndAlso tb.CanGrow AndAlso Not String.IsNullOrEmpty(tb.Text) Then
                    nH(i) = Math.Max(nH(i), TextHeight(tb))
                End If
                Dim sr = TryCast(c, SubReport)
                If sr IsNot Nothing Then
                    RunSubReport(sr)
                    nH(i) = Math.Max(nH(i), sr.ContentHeight)
                End If
            Next

            Dim order = Enumerable.Range(0, n).OrderBy(Function(i) oTop(i)).ThenBy(Function(i) oBot(i)).ToList()
            Dim done As New List(Of Integer)
            For Each i In order
                Dim shift As Single = 0
                For Each j In done
                    If oTop(j) < oTop(i) AndAlso oBot(j) <= oTop(i) + Tol Then shift = Math.Max(shift, nBot(j) - oBot(j))
                Next
                nTop(i) = oTop(i) + shift
                nBot(i) = nTop(i) + nH(i)
                done.Add(i)
            Next

            Dim lowest As Single = 0
            For i = 0 To n - 1
                lowest = Math.Max(lowest, oBot(i))
            Next
            Dim gap = Math.Max(0, sec.Height - lowest)
            Dim height = sec.Height
            For i = 0 To n - 1
                Dim c = ctls(i)
                If nTop(i) <> oTop(i) Then c.Top = nTop(i)
                If nH(i) <> c.Height Then c.Height = nH(i)
                If nBot(i) > oBot(i) + Tol Then height = Math.Max(height, nBot(i) + gap)
            Next
            If sec.CanGrow Then sec.Height = height
        End Sub

        ' Height in inches the text of tb takes at its width, with its padding.
        Private Function TextHeight(tb As TextBox) As Single
            Dim st = ResolvedStyle.Create(NormalCss, tb.Style, tb.FontOverride)
            Dim pad = tb.Padding
            Dim w = (tb.Width - (pad.Left + pad.Right) / 72.0F) * MeasureDpi
            If w <= 1 Then Return tb.Height
            Using f = st.PixelFont(MeasureDpi), sf = st.Format()
                Dim chars, lines As Integer
                Dim size = Measurer.MeasureString(tb.Text, f, New SizeF(w, 100000.0F), sf, chars, lines)
                ' A text on one line keeps the designed height even where the font's line is a little taller;
                ' a box designed (or set) 0 high grows to its line.
                If lines <= 1 AndAlso tb.Height > 0 Then Return tb.Height
                Return size.Height / MeasureDpi + (pad.Top + pad.Bottom) / 72.0F
            End Using
        End Function

        Private Const MeasureDpi As Single = 96
        Private Shared _measurer As Graphics

        Private Shared ReadOnly Property Measurer As Graphics
            Get
                If _measurer Is Nothing Then
                    _measurer = Graphics.FromImage(New Bitmap(1, 1))
                    _measurer.TextRenderingHint = TextRenderingHint.AntiAlias
                End If
                Return _measurer
            End Get
        End Property

        ' Runs the sub-report for the current parent record; its bands stacked give the control's content.
        Private Shared Sub RunSubReport(sr As SubReport)
            sr.Content = New List(Of DrawItem)
            sr.ContentHeight = 0
            If sr.Report Is Nothing Then Return
            Dim bands = sr.Report.FormatBands()
            If bands Is Nothing Then Return
            Dim y As Single = 0
            For Each b In bands
                sr.Content.AddRange(b.Items.Select(Function(it) it.Offset(0, y)))
                y += b.Height
            Next
            sr.ContentHeight = y
        End Sub

        ' What the section's visible controls draw, relative to the section's top left.
        Private Function Capture(sec As Section) As Band
            Dim items As New List(Of DrawItem)
            Dim normal = NormalCss
            For Each c In sec.Controls
                If Not c.Visible Then Continue For
                Dim r As New RectangleF(c.Left, c.Top, c.Width, c.Height)
                If TypeOf c Is ARTextControl Then
                    If c.Height <= 0 Then Continue For
                    Dim t = DirectCast(c, ARTextControl)
                    Dim st = ResolvedStyle.Create(normal, t.Style, t.FontOverride)
                    If Not st.Back.IsEmpty Then items.Add(New DrawItem With {.Kind = ItemKind.Fill, .Bounds = r, .Style = st})
                    If TypeOf c Is ReportInfo Then
                        items.Add(New DrawItem With {.Kind = ItemKind.PageInfo, .Bounds = r, .Style = st, .Padding = t.Padding, .Text = DirectCast(c, ReportInfo).FormatString})
                    ElseIf Not String.IsNullOrEmpty(t.Text) Then
                        items.Add(New DrawItem With {.Kind = ItemKind.Text, .Bounds = r, .Style = st, .Padding = t.Padding, .Text = t.Text})
                    End If
                    Dim b = t.Border
                    If b.TopStyle <> BorderLineStyle.None OrElse b.BottomStyle <> BorderLineStyle.None OrElse
                       b.LeftStyle <> BorderLineStyle.None OrElse b.RightStyle <> BorderLineStyle.None Then
                        items.Add(New DrawItem With {.Kind = ItemKind.Borders, .Bounds = r,
                                  .Sides = {b.TopStyle, b.BottomStyle, b.LeftStyle, b.RightStyle}})
                    End If
                ElseIf TypeOf c Is Shape Then
                    ' Every Shape becomes a plain rectangle outline of weight 1, while
                    ' ActiveReports' Shape can also be drawn as an ellipse or a rounded rectangle.
                    items.Add(New DrawItem With {.Kind = ItemKind.Rect, .Bounds = r, .LineStyle = DirectCast(c, Shape).LineStyle, .Weight = 1})
                ElseIf TypeOf c Is Line Then
                    Dim l = DirectCast(c, Line)
                    items.Add(New DrawItem With {.Kind = ItemKind.Line, .Bounds = r, .LineStyle = l.LineStyle, .Weight = l.LineWeight,
                              .X1 = l.X1, .Y1 = l.Y1, .X2 = l.X2, .Y2 = l.Y2})
                ElseIf TypeOf c Is Picture Then
                    Dim p = DirectCast(c, Picture)
                    If p.Image IsNot Nothing AndAlso c.Height > 0 Then
                        items.Add(New DrawItem With {.Kind = ItemKind.Image, .Bounds = r, .Image = p.Image, .SizeMode = p.SizeMode})
                    End If
                ElseIf TypeOf c Is SubReport Then
                    Dim sr = DirectCast(c, SubReport)
                    If sr.Content IsNot Nothing Then items.AddRange(sr.Content.Select(Function(it) it.Offset(c.Left, c.Top)))
                End If
            Next
            Return New Band(items, sec.Height)
        End Function

        ' Page header on top of every page, page footer at the bottom, the bands between; a band that does not
        ' fit goes to the next page, one taller than a page is cut between its items.
        Private Sub Paginate(bands As List(Of Band))
            Dim ps = PageSettings
            Dim pw = ps.PaperWidth, ph = ps.PaperHeight
            If (ps.Orientation = PageOrientation.Landscape AndAlso pw < ph) OrElse
               (ps.Orientation = PageOrientation.Portrait AndAlso pw > ph) Then
                Dim t = pw : pw = ph : ph = t
            End If
            Dim m = ps.Margins
            Dim headH = If(_pageHeaderBand Is Nothing, 0, _pageHeaderBand.Height)
            Dim footH = If(_pageFooterBand Is Nothing, 0, _pageFooterBand.Height)
            Dim contentTop = m.Top + headH
            Dim contentBottom = Math.Max(ph - m.Bottom - footH, contentTop + 0.1F)
            Dim capacity = contentBottom - contentTop

            Dim pages As New List(Of List(Of DrawItem))
            Dim items As List(Of DrawItem) = Nothing
            Dim y As Single = 0
            Dim newPage = Sub()
                              items = New List(Of DrawItem)
                              pages.Add(items)
                              y = contentTop
                          End Sub
            newPage()
            For Each band In bands
                Dim b = band
                Do
                    Dim avail = contentBottom - y
                    If b.Height <= avail + Tol Then
                        items.AddRange(b.Items.Select(Function(it) it.Offset(m.Left, y)))
                        y += b.Height
                        Exit Do
                    End If
                    Dim pageEmpty = y <= contentTop + Tol
                    If Not pageEmpty AndAlso b.Height <= capacity + Tol Then
                        newPage()
                        Continue Do
                    End If
                    Dim cut = avail
                    For Each it In b.Items
                        If it.Bounds.Top < cut AndAlso it.Bounds.Bottom > cut + Tol AndAlso it.Bounds.Height <= capacity Then cut = Math.Min(cut, it.Bounds.Top)
                    Next
                    If cut <= Tol Then cut = avail
                    If cut <= Tol Then
                        newPage()
                        Continue Do
                    End If
                    Dim c = cut, top = y
                    items.AddRange(b.Items.Where(Function(it) it.Bounds.Top < c).Select(Function(it) it.Offset(m.Left, top)))
                    b = New Band(b.Items.Where(Function(it) it.Bounds.Top >= c).Select(Function(it) it.Offset(0, -c)).ToList(), b.Height - c)
                    newPage()
                Loop
            Next

            For i = 0 To pages.Count - 1
                Dim all As New List(Of DrawItem)
                If _pageHeaderBand IsNot Nothing Then all.AddRange(_pageHeaderBand.Items.Select(Function(it) it.Offset(m.Left, m.Top)))
                all.AddRange(pages(i))
                If _pageFooterBand IsNot Nothing Then all.AddRange(_pageFooterBand.Items.Select(Function(it) it.Offset(m.Left, ph - m.Bottom - footH)))
                Document.Pages.Add(New PageOfDocument(pw, ph, i + 1, all))
            Next
            For Each p In Document.Pages
                p.PageCount = pages.Count
            Next
        End Sub

    End Class

    ' A formatted section: items relative to its top left, and its height, in inches.
    Friend Class Band
        Friend ReadOnly Items As List(Of DrawItem)
        Friend ReadOnly Height As Single

        Friend Sub New(items As List(Of DrawItem), height As Single)
            Me.Items = items
            Me.Height = height
        End Sub
    End Class

    Friend Enum ItemKind
        Fill
        Text
        PageInfo
        Borders
        Rect
        Line
        Image
    End Enum

    ' One thing drawn on a page, in inches.
    Friend Class DrawItem
        Friend Kind As ItemKind
        Friend Bounds As RectangleF
        Friend Style As ResolvedStyle
        Friend Padding As PaddingEx
        Friend Text As String
        Friend Sides As BorderLineStyle()
        Friend LineStyle As LineStyle
        Friend Weight As Single
        Friend X1, Y1, X2, Y2 As Single
        Friend Image As Image
        Friend SizeMode As SizeModes

        Friend Function Offset(dx As Single, dy As Single) As DrawItem
            Dim it = DirectCast(MemberwiseClone(), DrawItem)
            it.Bounds.Offset(dx, dy)
            it.X1 += dx : it.X2 += dx : it.Y1 += dy : it.Y2 += dy
            Return it
        End Function

        Friend Sub Draw(g As Graphics, dpi As Single, pageNumber As Integer, pageCount As Integer)
            Dim r As New RectangleF(Bounds.X * dpi, Bounds.Y * dpi, Bounds.Width * dpi, Bounds.Height * dpi)
            Dim thin = Math.Max(1.0F, dpi / 96)
            Select Case Kind
                Case ItemKind.Fill
                    Using br As New SolidBrush(Style.Back)
                        g.FillRectangle(br, r)
                    End Using
                Case ItemKind.Text, ItemKind.PageInfo
                    Dim s = Text
                    If Kind = ItemKind.PageInfo Then
                        ' Only {PageNumber} and {PageCount} are replaced; ActiveReports'
                        ' ReportInfo also fills in placeholders such as {RunDateTime}, which stay
                        ' in the drawn text as written in this stub.
                        s = s.Replace("{PageNumber}", pageNumber.ToString()).Replace("{PageCount}", pageCount.ToString())
                    End If
                    Dim inner As New RectangleF(r.X + Padding.Left * dpi / 72, r.Y + Padding.Top * dpi / 72,
                                                r.Width - (Padding.Left + Padding.Right) * dpi / 72, r.Height - (Padding.Top + Padding.Bottom) * dpi / 72)
                    Using f = Style.PixelFont(dpi), sf = Style.Format(), br As New SolidBrush(Style.Fore)
                        ' Not clipped, as the installed font's line can be taller or wider than the designed box; a box
                        ' under two lines of its font high holds one line and is not wrapped.
                        sf.FormatFlags = StringFormatFlags.NoClip Or If(inner.Height < 2 * f.Size, StringFormatFlags.NoWrap, 0)
                        g.DrawString(s, f, br, inner, sf)
                    End Using
                Case ItemKind.Borders
                    DrawSide(g, Sides(0), thin, r.Left, r.Top, r.Right, r.Top)
                    DrawSide(g, Sides(1), thin, r.Left, r.Bottom, r.Right, r.Bottom)
                    DrawSide(g, Sides(2), thin, r.Left, r.Top, r.Left, r.Bottom)
                    DrawSide(g, Sides(3), thin, r.Right, r.Top, r.Right, r.Bottom)
                Case ItemKind.Rect
                    If LineStyle <> LineStyle.Transparent Then
                        Using p = MakePen(LineStyle, thin)
                            g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                        End Using
                    End If
                Case ItemKind.Line
                    If LineStyle <> LineStyle.Transparent Then
                        Using p = MakePen(LineStyle, Math.Max(thin, Weight * dpi / 96))
                            g.DrawLine(p, X1 * dpi, Y1 * dpi, X2 * dpi, Y2 * dpi)
                        End Using
                    End If
                Case ItemKind.Image
                    Select Case SizeMode
                        Case SizeModes.Stretch
                            g.DrawImage(Image, r)
                        Case SizeModes.Zoom
                            Dim k = Math.Min(r.Width / Image.Width, r.Height / Image.Height)
                            Dim w = Image.Width * k, h = Image.Height * k
                            g.DrawImage(Image, r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
                        Case Else
                            Dim state = g.Save()
                            g.SetClip(r)
                            g.DrawImage(Image, r.X, r.Y, Image.Width / Image.HorizontalResolution * dpi, Image.Height / Image.VerticalResolution * dpi)
                            g.Restore(state)
                    End Select
            End Select
        End Sub

        Private Shared Sub DrawSide(g As Graphics, style As BorderLineStyle, width As Single, x1 As Single, y1 As Single, x2 As Single, y2 As Single)
            If style = BorderLineStyle.None Then Return
            Using p = MakePen(CType(style, LineStyle), width)
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub

        ' BorderLineStyle and LineStyle share the values Solid 1, Dash 2, Dot 3.
        Private Shared Function MakePen(style As LineStyle, width As Single) As Pen
            Dim p As New Pen(Color.Black, width)
            If style = LineStyle.Dash Then p.DashStyle = DashStyle.Dash
            If style = LineStyle.Dot Then p.DashStyle = DashStyle.Dot
            Return p
        End Function
    End Class

    ' A control's Style over the report's "Normal" rule, with a font set in code on top.
    Friend Class ResolvedStyle
        Friend Family As String = "MS UI Gothic"
        Friend SizePt As Single = 10
        Friend Bold, Italic, Underline, Vertical As Boolean
        Friend Align As StringAlignment = StringAlignment.Near
        Friend VAlign As StringAlignment = StringAlignment.Near
        Friend Back As Color = Color.Empty
        Friend Fore As Color = Color.Black

        Friend Shared Function Create(normalCss As String, css As String, fontOverride As Font) As ResolvedStyle
            Dim d As New Dictionary(Of String, String)
            DDCssLib.ParseInto(normalCss, d)
            DDCssLib.ParseInto(css, d)
            Dim st As New ResolvedStyle
            Dim v As String = Nothing
            If d.TryGetValue("font-family", v) AndAlso v <> "" Then st.Family = v.Trim(""""c, "'"c)
            If d.TryGetValue("font-size", v) Then
                Dim size As Single
                If Single.TryParse(v.Replace("pt", "").Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, size) AndAlso size > 0 Then st.SizePt = size
            End If
            If d.TryGetValue("font-weight", v) Then st.Bold = v.ToLowerInvariant() = "bold" OrElse Val(v) >= 600
            If d.TryGetValue("font-style", v) Then st.Italic = v.ToLowerInvariant() = "italic"
            If d.TryGetValue("text-decoration", v) Then st.Underline = v.ToLowerInvariant().Contains("underline")
            ' Vertical is set here but Draw never reads it, so text styled vertical is drawn
            ' horizontally, unlike ActiveReports, which draws it top to bottom.
            If d.TryGetValue("ddo-font-vertical", v) Then st.Vertical = v.ToLowerInvariant() = "true"
            If d.TryGetValue("text-align", v) Then
                Select Case v.ToLowerInvariant()
                    Case "center" : st.Align = StringAlignment.Center
                    Case "right" : st.Align = StringAlignment.Far
                End Select
            End If
            If d.TryGetValue("vertical-align", v) Then
                Select Case v.ToLowerInvariant()
                    Case "middle" : st.VAlign = StringAlignment.Center
                    Case "bottom" : st.VAlign = StringAlignment.Far
                End Select
            End If
            If d.TryGetValue("background-color", v) Then st.Back = ParseColor(v, Color.Empty)
            If d.TryGetValue("color", v) Then st.Fore = ParseColor(v, Color.Black)
            If fontOverride IsNot Nothing Then
                st.Family = If(fontOverride.OriginalFontName, fontOverride.Name)
                st.SizePt = fontOverride.SizeInPoints
                st.Bold = fontOverride.Bold
                st.Italic = fontOverride.Italic
                st.Underline = fontOverride.Underline
            End If
            Return st
        End Function

        Private Shared Function ParseColor(v As String, fallback As Color) As Color
            v = v.Trim()
            If v.StartsWith("#") Then
                Try
                    Return ColorTranslator.FromHtml(v)
                Catch ex As Exception
                    Return fallback
                End Try
            End If
            Dim c = Color.FromName(v.Replace("Grey", "Gray").Replace("grey", "gray"))
            Return If(c.IsKnownColor, c, fallback)
        End Function

        Private ReadOnly Property FontStyle As FontStyle
            Get
                Return If(Bold, FontStyle.Bold, FontStyle.Regular) Or If(Italic, FontStyle.Italic, FontStyle.Regular) Or
                       If(Underline, FontStyle.Underline, FontStyle.Regular)
            End Get
        End Property

        ''' <summary>The font as a control's Font gives it, in points.</summary>
        Friend Function PointFont() As Font
            Return New Font(InstalledFamily(Family), SizePt, FontStyle, GraphicsUnit.Point)
        End Function

        ''' <summary>The font for drawing at dpi dots per inch.</summary>
        Friend Function PixelFont(dpi As Single) As Font
            Return New Font(InstalledFamily(Family), SizePt * dpi / 72, FontStyle, GraphicsUnit.Pixel)
        End Function

        Friend Function Format() As StringFormat
            Return New StringFormat With {.Alignment = Align, .LineAlignment = VAlign}
        End Function

        Private Shared _installed As HashSet(Of String)

        ' The Japanese Windows fonts the designers name are usually absent elsewhere: Mincho faces are drawn
        ' with an installed serif CJK font, the others with a sans one, when such a font is there.
        Private Shared Function InstalledFamily(name As String) As String
            If _installed Is Nothing Then
                Using fc As New InstalledFontCollection
                    _installed = New HashSet(Of String)(fc.Families.Select(Function(f) f.Name), StringComparer.OrdinalIgnoreCase)
                End Using
            End If
            If _installed.Contains(name) Then Return name
            Dim serif = name.Contains("明朝") OrElse name.IndexOf("Mincho", StringComparison.OrdinalIgnoreCase) >= 0
            Dim candidates = If(serif, {"Noto Serif CJK JP", "IPAexMincho", "IPAMincho", "Noto Sans CJK JP"},
                                       {"Noto Sans CJK JP", "IPAexGothic", "IPAGothic"})
            For Each c In candidates
                If _installed.Contains(c) Then Return c
            Next
            Return name
        End Function
    End Class

End Namespace
