' Stand-in for GrapeCity.Win.Editors.GcComboBox (InputMan-style multi-column combo box) with its
' DropDownButton/SideButtonBase and settings objects. A ComboBox whose items are ListItems: the list
' shows their columns side by side, the box shows SubItems(TextSubItemIndex) and SelectedValue is
' SubItems(ValueSubItemIndex).Value. DataSource takes a DataTable or DataView (the rows become items).
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public MustInherit Class SideButtonBase
        Inherits Component
    End Class

    Public Class DropDownButton
        Inherits SideButtonBase

        ''' <summary>
        ''' The constructor does nothing and nothing wires this button to the list or draws it,
        ''' unlike InputMan, where a DropDownButton appears on the box and opens the drop-down.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Property Name As String = ""
    End Class

    Public Class SideButtonCollection
        Private ReadOnly _list As New List(Of SideButtonBase)

        ''' <summary>
        ''' The buttons are only kept in a list that nothing reads, so no side button appears,
        ''' whereas InputMan shows the added buttons beside the text.
        ''' </summary>
        Public Sub AddRange(buttons As SideButtonBase())
            _list.AddRange(buttons)
        End Sub
    End Class

    Public Class DropDownSettings
        Public Property AllowResize As Boolean = True
    End Class

    Public Class SpinSettings
        Public Property Wrap As Boolean
    End Class

    Public Class GcComboBox
        Inherits ComboBox
        Implements ISupportInitialize, IListHost

        Private ReadOnly _items As ListItemCollection
        Private ReadOnly _columns As ListColumnCollection
        Private ReadOnly _view As 一覧表示
        Private ReadOnly _dropDown As New DropDownSettings
        Private ReadOnly _listHeaderPane As New ListHeaderPaneSettings
        Private ReadOnly _sideButtons As New SideButtonCollection
        Private ReadOnly _spin As New SpinSettings
        Private ReadOnly _statusBar As New StatusBarSettings
        Private _textSubItemIndex As Integer
        Private _before As String = ""
        Private _adjusting As Boolean

        Public Sub New()
            _items = New ListItemCollection(Me, MyBase.Items)
            _columns = New ListColumnCollection(Me)
            _view = New 一覧表示(Me, Me, _items)
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = Font.Height + 2
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Shadows ReadOnly Property Items As ListItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property ListColumns As ListColumnCollection
            Get
                Return _columns
            End Get
        End Property

        ''' <summary>DataTable か DataView。行が項目になる。</summary>
        Public Shadows Property DataSource As Object
            Get
                Return _view.DataSource
            End Get
            Set(value As Object)
                _view.設定(value)
            End Set
        End Property

        Public Property TextSubItemIndex As Integer
            Get
                Return _textSubItemIndex
            End Get
            Set(value As Integer)
                _textSubItemIndex = value
                Invalidate()
            End Set
        End Property

        Public Property ValueSubItemIndex As Integer

        ''' <summary>選ばれた項目の SubItems(ValueSubItemIndex).Value。何も選ばれていなければ Nothing。</summary>
        Public Shadows Property SelectedValue As Object
            Get
                Dim li As ListItem = TryCast(SelectedItem, ListItem)
                If li Is Nothing Then Return Nothing
                Return li.値(ValueSubItemIndex)
            End Get
            Set(value As Object)
                SelectedIndex = 値の位置(value)
            End Set
        End Property

        Private Function 値の位置(value As Object) As Integer
            If value Is Nothing Then Return -1
            For i As Integer = 0 To _items.Count - 1
                Dim v As Object = _items(i).値(ValueSubItemIndex)
                If Object.Equals(v, value) Then Return i
            Next
            If TypeOf value Is DBNull Then Return -1
            ' 型違い（Int16 と Int32、数値と文字列など）は文字列で比べる。
            For i As Integer = 0 To _items.Count - 1
                Dim v As Object = _items(i).値(ValueSubItemIndex)
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso v.ToString = value.ToString Then Return i
            Next
            Return -1
        End Function

        ''' <summary>
        ''' These properties are only stored and nothing here reads them, so ReadOnly does not stop
        ''' typing or selection, BorderStyle changes no border, and ContentAlignment does not move
        ''' the text, which OnDrawItem always draws left and vertically centred; in InputMan these
        ''' settings take effect.
        ''' </summary>
        Public Property BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Public Property ContentAlignment As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property HighlightText As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property MaxLengthUnit As LengthUnit = LengthUnit.Char
        Public Property UseCompatibleDrawing As Boolean

        Public Shadows ReadOnly Property DropDown As DropDownSettings
            Get
                Return _dropDown
            End Get
        End Property

        ''' <summary>
        ''' The header pane settings are kept, but no column header row is drawn above the list,
        ''' whereas InputMan can show one.
        ''' </summary>
        Public ReadOnly Property ListHeaderPane As ListHeaderPaneSettings
            Get
                Return _listHeaderPane
            End Get
        End Property

        Public ReadOnly Property SideButtons As SideButtonCollection
            Get
                Return _sideButtons
            End Get
        End Property

        Public ReadOnly Property Spin As SpinSettings
            Get
                Return _spin
            End Get
        End Property

        Public ReadOnly Property StatusBar As StatusBarSettings
            Get
                Return _statusBar
            End Get
        End Property

        Private ReadOnly Property 列 As ListColumnCollection Implements IListHost.列
            Get
                Return _columns
            End Get
        End Property

        Private Sub 列変更() Implements IListHost.列変更
            _view.読込()
            _view.幅クリア()
            Invalidate()
        End Sub

        Private Sub 項目変更(item As ListItem) Implements IListHost.項目変更
            _view.幅クリア()
            Invalidate()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ItemHeight = Font.Height + 2
            _view.幅クリア()
        End Sub

        ' 一覧には列を並べ、入力欄には TextSubItemIndex の列を描く。
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < _items.Count Then
                Dim li As ListItem = _items(e.Index)
                Dim color As Color = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor)
                If (e.State And DrawItemState.ComboBoxEdit) <> 0 Then
                    TextRenderer.DrawText(e.Graphics, li.ToString, Font, e.Bounds, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.NoPrefix)
                Else
                    _view.描画(e.Graphics, e.Bounds, li, _items, color)
                End If
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            Dim w As Integer = _view.全幅(_items) + SystemInformation.VerticalScrollBarWidth + 4
            DropDownWidth = Math.Max(Width, w)
            MyBase.OnDropDown(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If HighlightText AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then SelectAll()
        End Sub

        ' 入力できるコンボでは、打たれた文字に MaxLength（MaxLengthUnit の単位）を当てる。
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _adjusting AndAlso DropDownStyle <> ComboBoxStyle.DropDownList AndAlso ContainsFocus AndAlso MaxLength > 0 AndAlso MaxLengthUnit <> LengthUnit.Char Then
                Dim caret As Integer
                Dim s As String = 入力制限.調整(_before, Text, "", MaxLength, MaxLengthUnit, caret)
                If s <> Text Then
                    _adjusting = True
                    Text = s
                    SelectionStart = Math.Min(caret, s.Length)
                    _adjusting = False
                    Return
                End If
            End If
            _before = Text
            MyBase.OnTextChanged(e)
        End Sub
    End Class

End Namespace
