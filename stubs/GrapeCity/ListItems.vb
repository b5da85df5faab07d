' Stand-in for the list types of GrapeCity.Win.Editors (InputMan-style controls): ListItem, SubItem,
' ListColumn and the collections behind GcComboBox.Items/ListColumns and GcListBox.Items/Columns.
' A ListItem holds one SubItem per column; Text is SubItems(0). Rows of a DataTable/DataView given as
' DataSource become ListItems, one SubItem per ListColumn (by DataPropertyName) or, without columns,
' per table column.
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    ''' <summary>項目と列を持つ一覧コントロール（GcComboBox と GcListBox）。</summary>
    Friend Interface IListHost
        ReadOnly Property 列 As ListColumnCollection
        Sub 列変更()
        Sub 項目変更(item As ListItem)
    End Interface

    Public Class SubItem
        Private _value As Object
        Friend Item As ListItem

        Public Sub New()
        End Sub

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                If Item IsNot Nothing Then Item.変更()
            End Set
        End Property
    End Class

    Public Class SubItemCollection
        Private ReadOnly _owner As ListItem
        Private ReadOnly _list As New List(Of SubItem)

        Friend Sub New(owner As ListItem)
            _owner = owner
        End Sub

        Public Sub AddRange(items As SubItem())
            For Each si As SubItem In items
                Add(si)
            Next
        End Sub

        Friend Sub Add(si As SubItem)
            si.Item = _owner
            _list.Add(si)
            _owner.変更()
        End Sub

        Friend ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Friend Function Item(index As Integer) As SubItem
            Return _list(index)
        End Function
    End Class

    Public Class ListItem
        Private ReadOnly _subItems As SubItemCollection
        Private _checked As Boolean
        Friend Host As IListHost

        Public Sub New()
            _subItems = New SubItemCollection(Me)
        End Sub

        Public ReadOnly Property SubItems As SubItemCollection
            Get
                Return _subItems
            End Get
        End Property

        Public Property Tag As Object

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                変更()
            End Set
        End Property

        ''' <summary>SubItems(0) の値。</summary>
        Public Property Text As String
            Get
                Return 文字列(0)
            End Get
            Set(value As String)
                If _subItems.Count = 0 Then _subItems.Add(New SubItem)
                _subItems.Item(0).Value = value
            End Set
        End Property

        Friend Function 値(index As Integer) As Object
            If index < 0 OrElse index >= _subItems.Count Then Return Nothing
            Return _subItems.Item(index).Value
        End Function

        Friend Function 文字列(index As Integer) As String
            Dim v As Object = 値(index)
            If v Is Nothing Then Return ""
            Return v.ToString
        End Function

        Friend Sub 変更()
            If Host IsNot Nothing Then Host.項目変更(Me)
        End Sub

        ' 一覧コントロールはこの文字列を項目の表示文字列として使う（コンボは TextSubItemIndex の列）。
        Public Overrides Function ToString() As String
            Dim cb As GcComboBox = TryCast(Host, GcComboBox)
            If cb IsNot Nothing Then Return 文字列(cb.TextSubItemIndex)
            Return Text
        End Function
    End Class

    ''' <summary>Items。基底の ObjectCollection に ListItem を出し入れし、項目に持ち主を教える。</summary>
    Public Class ListItemCollection
        Implements IEnumerable

        Private ReadOnly _host As IListHost
        Private ReadOnly _items As IList

        Friend Sub New(host As IListHost, items As IList)
            _host = host
            _items = items
        End Sub

        Public Sub Add(item As ListItem)
            item.Host = _host
            _items.Add(item)
        End Sub

        Public Sub AddRange(items As ListItem())
            For Each item As ListItem In items
                Add(item)
            Next
        End Sub

        Public Sub Insert(index As Integer, item As ListItem)
            item.Host = _host
            _items.Insert(index, item)
        End Sub

        Public Sub Remove(item As ListItem)
            _items.Remove(item)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ListItem
            Get
                Return CType(_items(index), ListItem)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator
        End Function

        Friend Sub Clear()
            _items.Clear()
        End Sub
    End Class

    Public Class ListColumnHeader
        Public Property Text As String = ""
    End Class

    Public Class ListColumn
        Inherits Component

        Private _dataPropertyName As String = ""
        Private _visible As Boolean = True
        Private _width As Integer
        Private ReadOnly _header As New ListColumnHeader
        Friend Host As IListHost

        Public Sub New()
        End Sub

        Public Property DataPropertyName As String
            Get
                Return _dataPropertyName
            End Get
            Set(value As String)
                _dataPropertyName = If(value, "")
                If Host IsNot Nothing Then Host.列変更()
            End Set
        End Property

        Public ReadOnly Property Header As ListColumnHeader
            Get
                Return _header
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Host IsNot Nothing Then Host.列変更()
            End Set
        End Property

        ''' <summary>0 は中身に合わせた幅。</summary>
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                If Host IsNot Nothing Then Host.列変更()
            End Set
        End Property
    End Class

    Public Class ListColumnCollection
        Private ReadOnly _host As IListHost
        Private ReadOnly _list As New List(Of ListColumn)

        Friend Sub New(host As IListHost)
            _host = host
        End Sub

        Public Sub Add(column As ListColumn)
            column.Host = _host
            _list.Add(column)
            _host.列変更()
        End Sub

        Public Sub AddRange(columns As ListColumn())
            For Each c As ListColumn In columns
                Add(c)
            Next
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ListColumn
            Get
                Return _list(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
    End Class

    Public Class ListHeaderPaneSettings
        Public Property Height As Integer
        Public Property Visible As Boolean = True
    End Class

    Public Class StatusBarSettings
        Public Property Text As String = ""
    End Class

    ''' <summary>DataSource の行を ListItem にし、項目を列に分けて描く共通処理。</summary>
    Friend Class 一覧表示
        Private ReadOnly _host As IListHost
        Private ReadOnly _owner As Control
        Private _dataSource As Object
        Private _view As DataView
        Private _widths As Integer()
        Private ReadOnly _items As ListItemCollection

        Friend Sub New(host As IListHost, owner As Control, items As ListItemCollection)
            _host = host
            _owner = owner
            _items = items
        End Sub

        Friend ReadOnly Property DataSource As Object
            Get
                Return _dataSource
            End Get
        End Property

        ''' <summary>DataTable か DataView を受け取り、行の変更にも追随する。</summary>
        Friend Sub 設定(value As Object)
            If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf 行変更
            _dataSource = value
            _view = Nothing
            If TypeOf value Is DataView Then
                _view = CType(value, DataView)
            ElseIf TypeOf value Is DataTable Then
                _view = CType(value, DataTable).DefaultView
            End If
            If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf 行変更
            読込()
        End Sub

        Private Sub 行変更(sender As Object, e As ListChangedEventArgs)
            読込()
        End Sub

        ' 行を読み直す（列の定義が変わったときも）。
        Friend Sub 読込()
            If _view Is Nothing Then Return
            Dim items As ListItemCollection = _items
            Dim cols As ListColumnCollection = _host.列
            Dim table As DataTable = _view.Table
            Dim lc As ListControl = TryCast(_owner, ListControl)
            Dim selected As Integer = If(lc IsNot Nothing, lc.SelectedIndex, -1)
            items.Clear()
            For Each row As DataRowView In _view
                Dim li As New ListItem
                If cols.Count > 0 Then
                    For i As Integer = 0 To cols.Count - 1
                        Dim name As String = cols(i).DataPropertyName
                        Dim si As New SubItem
                        If name <> "" AndAlso table.Columns.Contains(name) Then si.Value = row(name)
                        li.SubItems.Add(si)
                    Next
                Else
                    For i As Integer = 0 To table.Columns.Count - 1
                        Dim si As New SubItem
                        si.Value = row(i)
                        li.SubItems.Add(si)
                    Next
                End If
                items.Add(li)
            Next
            ' 行が増減しても選択位置は保つ。
            If lc IsNot Nothing AndAlso selected >= 0 AndAlso selected < items.Count Then lc.SelectedIndex = selected
            幅クリア()
        End Sub

        Friend Sub 幅クリア()
            _widths = Nothing
        End Sub

        ''' <summary>描く列の番号（列定義があれば Visible の列、なければ全 SubItem）。</summary>
        Private Function 表示列(items As ListItemCollection) As List(Of Integer)
            Dim result As New List(Of Integer)
            Dim cols As ListColumnCollection = _host.列
            If cols.Count > 0 Then
                For i As Integer = 0 To cols.Count - 1
                    If cols(i).Visible Then result.Add(i)
                Next
            Else
                Dim n As Integer = 0
                For Each li As ListItem In items
                    n = Math.Max(n, li.SubItems.Count)
                Next
                For i As Integer = 0 To n - 1
                    result.Add(i)
                Next
            End If
            Return result
        End Function

        Private Function 列幅(items As ListItemCollection, shown As List(Of Integer)) As Integer()
            If _widths IsNot Nothing AndAlso _widths.Length = shown.Count Then Return _widths
            Dim cols As ListColumnCollection = _host.列
            Dim w(shown.Count - 1) As Integer
            For k As Integer = 0 To shown.Count - 1
                Dim i As Integer = shown(k)
                If cols.Count > i AndAlso cols(i).Width > 0 Then
                    w(k) = cols(i).Width
                Else
                    For Each li As ListItem In items
                        w(k) = Math.Max(w(k), TextRenderer.MeasureText(li.文字列(i), _owner.Font).Width + 6)
                    Next
                End If
            Next
            _widths = w
            Return w
        End Function

        ''' <summary>全列の幅の合計（ドロップダウンの幅に使う）。</summary>
        Friend Function 全幅(items As ListItemCollection) As Integer
            Dim shown As List(Of Integer) = 表示列(items)
            Return 列幅(items, shown).Sum()
        End Function

        ''' <summary>項目を列ごとに区切って描く。列が一つなら幅いっぱいに描く。</summary>
        Friend Sub 描画(g As Graphics, bounds As Rectangle, item As ListItem, items As ListItemCollection, color As Color)
            Dim shown As List(Of Integer) = 表示列(items)
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
            If shown.Count <= 1 Then
                Dim text As String = If(shown.Count = 1, item.文字列(shown(0)), item.Text)
                TextRenderer.DrawText(g, text, _owner.Font, bounds, color, flags)
                Return
            End If
            Dim w As Integer() = 列幅(items, shown)
            Dim x As Integer = bounds.Left
            For k As Integer = 0 To shown.Count - 1
                Dim cw As Integer = If(k = shown.Count - 1, Math.Max(w(k), bounds.Right - x), w(k))
                TextRenderer.DrawText(g, item.文字列(shown(k)), _owner.Font, New Rectangle(x, bounds.Top, cw, bounds.Height), color, flags)
                x += cw
                If k < shown.Count - 1 Then
                    Using p As New Pen(SystemColors.ControlLight)
                        g.DrawLine(p, x - 2, bounds.Top, x - 2, bounds.Bottom - 1)
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace
