' Stand-in for the report engine's controls (DataDynamics.ActiveReports: ARControl, TextBox, Label, ReportInfo,
' Picture, Shape, Line, SubReport, PaddingEx, Border and their enums). Properties hold what the designers and
' handlers set; the engine (Engine.vb) binds, grows and draws them.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    Public Enum BorderLineStyle
        None = 0
        Solid = 1
        Dash = 2
        Dot = 3
    End Enum

    Public Enum LineStyle
        Transparent = 0
        Solid = 1
        Dash = 2
        Dot = 3
    End Enum

    Public Enum SizeModes
        Clip = 0
        Stretch = 1
        Zoom = 2
    End Enum

    Public Enum ColumnDirection
        DownAcross = 0
        AcrossDown = 1
    End Enum

    ''' <summary>Inner spacing of a text control, in points (left, top, right, bottom).</summary>
    Public Structure PaddingEx
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
    End Class

    ''' <summary>Common base of every report control; coordinates are inches within the section.</summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Overridable Property Left As Single
        Public Overridable Property Top As Single
        Public Overridable Property Width As Single
        Public Overridable Property Height As Single
        Public Property Visible As Boolean = True
        ''' <summary>Column of the report's data whose value the engine puts in the control for each record.</summary>
        Public Property DataField As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' The engine saves and restores these so that every record (and every Run) starts from the same layout.
        Friend Overridable Function SaveState() As List(Of Object)
            Return New List(Of Object) From {Left, Top, Width, Height, Visible, DataField}
        End Function

        Friend Overridable Sub RestoreState(s As List(Of Object))
            Left = s(0) : Top = s(1) : Width = s(2) : Height = s(3) : Visible = s(4) : DataField = s(5)
        End Sub

    End Class

    ''' <summary>What TextBox, Label and ReportInfo share: text, CSS-like style, borders, font.</summary>
    Public MustInherit Class ARTextControl
        Inherits ARControl

        Public Property Text As String
        Public Property Style As String
        Public ReadOnly Property Border As New Border
        Public Property LineSpacing As Single
        Public Property CharacterSpacing As Single
        Public Property Padding As PaddingEx
        Public Property HyperLink As String
        ' A font set in code overrides the family, size and weight of Style.
        Friend FontOverride As Font

        Public Property Font As Font
            Get
                If FontOverride IsNot Nothing Then Return FontOverride
                Return ResolvedStyle.Create(Nothing, Style, Nothing).PointFont()
            End Get
            Set(value As Font)
                FontOverride = value
            End Set
        End Property

        Friend Overrides Function SaveState() As List(Of Object)
            Dim s = MyBase.SaveState()
            s.Add(Text) : s.Add(FontOverride) : s.Add(Style)
            Return s
        End Function

        Friend Overrides Sub RestoreState(s As List(Of Object))
            MyBase.RestoreState(s)
            Text = s(6) : FontOverride = s(7) : Style = s(8)
        End Sub

    End Class

    Public Class TextBox
        Inherits ARTextControl
        Public Property CanGrow As Boolean = True
    End Class

    Public Class Label
        Inherits ARTextControl
    End Class

    ''' <summary>Page numbers: FormatString takes {PageNumber} and {PageCount}.</summary>
    Public Class ReportInfo
        Inherits ARTextControl
        Public Property FormatString As String
    End Class

    Public Class Picture
        Inherits ARControl

        Public Property Image As Image
        Public Property ImageData As Object
        Public Property SizeMode As SizeModes
        Public Property HyperLink As String
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property LineStyle As LineStyle = LineStyle.Solid
        Public Property RoundingRadius As Single
    End Class

    ''' <summary>A line from (X1, Y1) to (X2, Y2); Left/Top/Width/Height move and size those ends.</summary>
    Public Class Line
        Inherits ARControl

        Public Property LineStyle As LineStyle = LineStyle.Solid
        Public Property LineWeight As Single = 1
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single

        Public Overrides Property Left As Single
            Get
                Return Math.Min(X1, X2)
            End Get
            Set(value As Single)
                Dim d = value - Left
                X1 += d : X2 += d
            End Set
        End Property

        Public Overrides Property Top As Single
            Get
                Return Math.Min(Y1, Y2)
            End Get
            Set(value As Single)
                Dim d = value - Top
                Y1 += d : Y2 += d
            End Set
        End Property

        Public Overrides Property Width As Single
            Get
                Return Math.Abs(X2 - X1)
            End Get
            Set(value As Single)
                If X2 >= X1 Then X2 = X1 + value Else X1 = X2 + value
            End Set
        End Property

        Public Overrides Property Height As Single
            Get
                Return Math.Abs(Y2 - Y1)
            End Get
            Set(value As Single)
                If Y2 >= Y1 Then Y2 = Y1 + value Else Y1 = Y2 + value
            End Set
        End Property

        Friend Overrides Function SaveState() As List(Of Object)
            Return New List(Of Object) From {X1, Y1, X2, Y2, Visible, DataField}
        End Function

        Friend Overrides Sub RestoreState(s As List(Of Object))
            X1 = s(0) : Y1 = s(1) : X2 = s(2) : Y2 = s(3) : Visible = s(4) : DataField = s(5)
        End Sub

    End Class

    ''' <summary>Runs Report inside the parent section for each parent record and grows to its content.</summary>
    Public Class SubReport
        Inherits ARControl

        Public Property Report As ActiveReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
        ' Items the last run of Report produced, relative to the control's top left, and their height.
        Friend Content As List(Of DrawItem)
        Friend ContentHeight As Single
    End Class

End Namespace
