' Stand-in for the report engine's report class (DataDynamics.ActiveReports.ActiveReport) with its Fields,
' PageSettings and margins. Run() itself (events, binding, growth, pages) is in Engine.vb.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    Partial Public Class ActiveReport
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>Raised first by Run(); handlers set DataSource, DataMember, DataFields and the layout.</summary>
        Public Event ReportStart As EventHandler
        ''' <summary>Raised when the data source has no rows; a handler may Cancel().</summary>
        Public Event NoData As EventHandler

        ''' <summary>A DataSet (table named by DataMember, else its first) or a DataTable; Nothing prints the Detail once.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String
        Public ReadOnly Property Fields As New FieldCollection
        Public ReadOnly Property PageSettings As New ReportPageSettings
        Public ReadOnly Property Sections As New SectionCollection
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        ''' <summary>The pages of the last Run(); the same object is refilled by every Run().</summary>
        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean
        Public Property Script As String
        Public Property ScriptLanguage As String
        Public Property UserData As Object

        ''' <summary>The last page produced by Run(), or Nothing when the run produced none.</summary>
        Public ReadOnly Property CurrentPage As Global.DataDynamics.ActiveReports.Document.Page
            Get
                Dim n = Document.Pages.Count
                Return If(n = 0, Nothing, Document.Pages(n - 1))
            End Get
        End Property

        ''' <summary>Stops the run; called from NoData it leaves the report with no pages.</summary>
        Public Sub Cancel()
            _cancelled = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class Field
        Public ReadOnly Property Name As String
        ''' <summary>The current record's value; DBNull.Value for NULL.</summary>
        Public Property Value As Object = DBNull.Value

        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    ''' <summary>The current record's fields by column name (also Fields!name).</summary>
    Public Class FieldCollection
        Implements IEnumerable(Of Field)

        Private ReadOnly _fields As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(name As String) As Field
            Get
                Dim f As Field = Nothing
                If Not _fields.TryGetValue(name, f) Then
                    f = New Field(name)
                    _fields.Add(name, f)
                End If
                Return f
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _fields.Count
            End Get
        End Property

        Friend Sub Reset(table As DataTable)
            _fields.Clear()
            If table Is Nothing Then Return
            For Each col As DataColumn In table.Columns
                _fields(col.ColumnName) = New Field(col.ColumnName)
            Next
        End Sub

        Friend Sub Load(row As DataRow)
            For Each col As DataColumn In row.Table.Columns
                Item(col.ColumnName).Value = row(col)
            Next
        End Sub

        ' The text a control bound to this field shows: empty for NULL or for a name that is no column.
        Friend Function TextOf(name As String) As String
            Dim f As Field = Nothing
            If Not _fields.TryGetValue(name, f) OrElse f.Value Is Nothing OrElse IsDBNull(f.Value) Then Return ""
            Return Convert.ToString(f.Value)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Field) Implements IEnumerable(Of Field).GetEnumerator
            Return _fields.Values.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _fields.Values.GetEnumerator()
        End Function
    End Class

    ''' <summary>Paper and margins, in inches.</summary>
    Public Class ReportPageSettings
        Public ReadOnly Property Margins As New ReportMargins
        Public Property Orientation As Global.DataDynamics.ActiveReports.Document.PageOrientation
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Public Property PaperWidth As Single = 8.5F
        Public Property PaperHeight As Single = 11.0F
        Public Property DefaultPaperSize As Boolean = True
    End Class

    Public Class ReportMargins
        Public Property Top As Single = 1.0F
        Public Property Bottom As Single = 1.0F
        Public Property Left As Single = 1.0F
        Public Property Right As Single = 1.0F
    End Class

End Namespace
