' Stand-in for the report viewer's toolbar objects (DataDynamics.ActiveReports.Toolbar: Tool, Button, Separator,
' ButtonStyle, ToolClickEventArgs, the Tools list and the toolbar itself). The Viewer shows the visible tools in
' list order and rebuilds its strip whenever the list or a tool changes.
Imports System.Collections.ObjectModel

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        Image = 0
        TextAndImage = 1
        Text = 2
    End Enum

    Public MustInherit Class Tool

        Private _caption As String
        Private _visible As Boolean = True
        Friend Owner As Toolbar

        ''' <summary>The number ToolClick hands on, telling the tools apart.</summary>
        Public Property Id As Integer

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Owner?.OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Owner?.OnChanged()
            End Set
        End Property

    End Class

    Public Class Button
        Inherits Tool
        Public Property ButtonStyle As ButtonStyle
    End Class

    Public Class Separator
        Inherits Tool
    End Class

    ' The viewer's "page n / N" text among the tools.
    Friend Class PageCounter
        Inherits Tool
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Tool As Tool

        Public Sub New(tool As Tool)
            Me.Tool = tool
        End Sub
    End Class

    Public Class ToolCollection
        Inherits Collection(Of Tool)

        Private ReadOnly _owner As Toolbar

        Friend Sub New(owner As Toolbar)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Tool)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Tool)
            MyBase.SetItem(index, item)
            item.Owner = _owner
            _owner.OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.OnChanged()
        End Sub
    End Class

    Public Class Toolbar

        Private _font As Font

        Public ReadOnly Property Tools As ToolCollection

        Friend Event Changed As EventHandler

        Friend Sub New()
            Tools = New ToolCollection(Me)
        End Sub

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
