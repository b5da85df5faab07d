' Stand-in for the report engine's sections and collections (DataDynamics.ActiveReports: Section, Detail,
' PageHeader, PageFooter, ReportHeader, ReportFooter, the section's Controls and the report's Sections).
Namespace DataDynamics.ActiveReports

    Public MustInherit Class Section

        Public Property Name As String
        ''' <summary>Inches; after Format the engine leaves the grown height here for BeforePrint.</summary>
        Public Property Height As Single
        Public Property CanGrow As Boolean = True
        ''' <summary>
        ''' The engine never reads this: a section that fits on a page always moves whole to the
        ''' next page, and a taller one is cut between its items, whatever this is set to;
        ''' ActiveReports splits a section across pages unless KeepTogether is True.
        ''' </summary>
        Public Property KeepTogether As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property Controls As New ControlCollection

        ''' <summary>Raised for each record after the data is put in the bound controls, before growth.</summary>
        Public Event Format As EventHandler
        ''' <summary>Raised after growth, just before the section is drawn.</summary>
        Public Event BeforePrint As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub

    End Class

    Public Class Detail
        Inherits Section
        ''' <summary>
        ''' Both are only stored; the engine lays the Detail out in one column, while ActiveReports
        ''' uses them to arrange a multi-column Detail.
        ''' </summary>
        Public Property ColumnSpacing As Single
        Public Property ColumnDirection As ColumnDirection
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    ''' <summary>A section's controls, in drawing order, found by index or by Name.</summary>
    Public Class ControlCollection
        Implements IEnumerable(Of ARControl)

        Private ReadOnly _list As New List(Of ARControl)

        Public Sub Add(control As ARControl)
            _list.Add(control)
        End Sub

        Public Sub AddRange(controls As ARControl())
            _list.AddRange(controls)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As ARControl
            Get
                Return _list(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As ARControl
            Get
                For Each c In _list
                    If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Throw New ArgumentException("No control named " & name & " in this section.", NameOf(name))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of ARControl) Implements IEnumerable(Of ARControl).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function

    End Class

    Public Class SectionCollection
        Implements IEnumerable(Of Section)

        Private ReadOnly _list As New List(Of Section)

        Public Sub Add(section As Section)
            _list.Add(section)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Return _list(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Section) Implements IEnumerable(Of Section).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function

    End Class

End Namespace
