' Stand-in for the report engine's document (DataDynamics.ActiveReports.Document: Document, its Pages and
' Printer, PageOrientation). Each page keeps what the engine laid out and draws itself to a Bitmap.
Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Class Document

        Public Property Name As String
        Public ReadOnly Property Pages As New PageCollection
        Public ReadOnly Property Printer As New Printer

        ' Raised when a Run() has refilled Pages, so a viewer showing this document redraws.
        Friend Event PagesChanged As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Friend Sub OnPagesChanged()
            RaiseEvent PagesChanged(Me, EventArgs.Empty)
        End Sub

    End Class

    Public Class Printer

        Public ReadOnly Property PrinterSettings As New System.Drawing.Printing.PrinterSettings

        Public Property PrinterName As String
            Get
                Return PrinterSettings.PrinterName
            End Get
            Set(value As String)
                PrinterSettings.PrinterName = value
            End Set
        End Property

    End Class

    Public Class PageCollection
        Implements IEnumerable(Of Page)

        Private ReadOnly _list As New List(Of Page)

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Page
            Get
                Return _list(index)
            End Get
        End Property

        Friend Sub Add(page As Page)
            _list.Add(page)
        End Sub

        Friend Sub Clear()
            For Each p In _list
                p.ReleaseImage()
            Next
            _list.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Page) Implements IEnumerable(Of Page).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function

    End Class

    ''' <summary>One printed page: its size in inches and the items placed on it.</summary>
    Public Class Page

        ''' <summary>Resolution of Image, the picture the viewer shows.</summary>
        Friend Const ScreenDpi As Single = 96
        Private ReadOnly _items As List(Of Global.DataDynamics.ActiveReports.DrawItem)
        Private _image As Bitmap

        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property PageNumber As Integer
        Friend Property PageCount As Integer

        Friend Sub New(width As Single, height As Single, number As Integer, items As List(Of Global.DataDynamics.ActiveReports.DrawItem))
            Me.Width = width
            Me.Height = height
            Me.PageNumber = number
            _items = items
        End Sub

        ''' <summary>The page drawn at screen resolution (made on first use).</summary>
        Public ReadOnly Property Image As Bitmap
            Get
                If _image Is Nothing Then _image = Render(ScreenDpi)
                Return _image
            End Get
        End Property

        ''' <summary>Draws the page on a new white Bitmap of dpi dots per inch.</summary>
        Friend Function Render(dpi As Single) As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, CInt(Width * dpi)), Math.Max(1, CInt(Height * dpi)))
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
                g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
                g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                For Each it In _items
                    it.Draw(g, dpi, PageNumber, PageCount)
                Next
            End Using
            Return bmp
        End Function

        Friend Sub ReleaseImage()
            If _image IsNot Nothing Then _image.Dispose()
            _image = Nothing
        End Sub

    End Class

End Namespace
