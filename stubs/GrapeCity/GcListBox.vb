' Stand-in for GrapeCity.Win.Editors.GcListBox (InputMan-style multi-column list box). A ListBox
' whose items are ListItems drawn column by column; with ShowCheckBox each row has a check box whose
' state is ListItem.Checked (clicking the box or pressing Space toggles it). DataSource takes a
' DataTable or DataView bound through Columns' DataPropertyName.
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class GcListBox
        Inherits ListBox
        Implements ISupportInitialize, IListHost

        Private ReadOnly _items As ListItemCollection
        Private ReadOnly _columns As ListColumnCollection
        Private ReadOnly _view As 一覧表示
        Private ReadOnly _listHeaderPane As New ListHeaderPaneSettings
        Private ReadOnly _statusBar As New StatusBarSettings
        Private _showCheckBox As Boolean

        Public Sub New()
            _items = New ListItemCollection(Me, MyBase.Items)
            _columns = New ListColumnCollection(Me)
            _view = New 一覧表示(Me, Me, _items)
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = Font.Height + 4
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

        Public ReadOnly Property Columns As ListColumnCollection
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

        Public Property ShowCheckBox As Boolean
            Get
                Return _showCheckBox
            End Get
            Set(value As Boolean)
                _showCheckBox = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' ScrollBars is only stored, so the ListBox keeps its own scroll bar behaviour, unlike
        ''' InputMan, where this setting picks which scroll bars are shown.
        ''' </summary>
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical

        ''' <summary>
        ''' The header pane settings are kept, but no column header row is drawn above the rows,
        ''' whereas InputMan can show one.
        ''' </summary>
        Public ReadOnly Property ListHeaderPane As ListHeaderPaneSettings
            Get
                Return _listHeaderPane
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

        Private ReadOnly Property 箱幅 As Integer
            Get
                Return If(_showCheckBox, ItemHeight, 0)
            End Get
        End Property

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ItemHeight = Font.Height + 4
            _view.幅クリア()
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < _items.Count Then
                Dim li As ListItem = _items(e.Index)
                Dim r As Rectangle = e.Bounds
                If _showCheckBox Then
                    Dim size As Integer = Math.Min(13, r.Height - 2)
                    Dim box As New Rectangle(r.Left + (箱幅 - size) \ 2, r.Top + (r.Height - size) \ 2, size, size)
                    ControlPaint.DrawCheckBox(e.Graphics, box, If(li.Checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                    r = New Rectangle(r.Left + 箱幅, r.Top, r.Width - 箱幅, r.Height)
                End If
                Dim color As Color = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor)
                _view.描画(e.Graphics, r, li, _items, color)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If _showCheckBox AndAlso e.Button = MouseButtons.Left AndAlso e.X < 箱幅 Then
                Dim index As Integer = IndexFromPoint(e.Location)
                If index >= 0 Then _items(index).Checked = Not _items(index).Checked
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If _showCheckBox AndAlso e.KeyCode = Keys.Space AndAlso SelectedIndex >= 0 Then
                _items(SelectedIndex).Checked = Not _items(SelectedIndex).Checked
                e.Handled = True
            End If
        End Sub
    End Class

End Namespace
