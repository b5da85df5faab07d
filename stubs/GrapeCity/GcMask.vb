' Stand-in for GrapeCity.Win.Editors.GcMask (InputMan-style masked box). A TextBox whose text follows
' Fields: pattern fields take their characters ("\D" = digits, up to MaxLength each) and literal
' fields sit between them, so f022's postal code reads "123-4567". A literal appears once the next
' field has a character; an empty box has empty Text.
Imports System.ComponentModel
Imports System.Text
Imports GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class MaskFieldCollection
        Friend ReadOnly List As New List(Of MaskField)
        Private ReadOnly _owner As GcMask

        Friend Sub New(owner As GcMask)
            _owner = owner
        End Sub

        Public Sub AddRange(fields As MaskField())
            List.AddRange(fields)
            _owner.整形()
        End Sub
    End Class

    Public Class GcMask
        Inherits TextBox
        Implements ISupportInitialize

        Private ReadOnly _fields As MaskFieldCollection
        Private _highlightText As HighlightText
        Private _adjusting As Boolean

        Public Sub New(container As IContainer)
            _fields = New MaskFieldCollection(Me)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Fields As MaskFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public Property FormatProvider As IFormatProvider

        Public Property HighlightText As HighlightText
            Get
                Return _highlightText
            End Get
            Set(value As HighlightText)
                _highlightText = value
            End Set
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If _highlightText = HighlightText.All Then SelectAll()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _adjusting AndAlso 整形() Then Return
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Text を Fields に合わせて組み直す。組み直したときは True。</summary>
        Friend Function 整形() As Boolean
            Dim patterns As New List(Of MaskPatternField)
            For Each f As MaskField In _fields.List
                If TypeOf f Is MaskPatternField Then patterns.Add(CType(f, MaskPatternField))
            Next
            If patterns.Count = 0 Then Return False

            ' 受け付ける文字だけを順に拾う（カーソル前の数も数える）。
            Dim chars As New List(Of Char)
            Dim beforeCaret As Integer = 0
            Dim caret As Integer = SelectionStart
            For i As Integer = 0 To Text.Length - 1
                Dim c As Char = 入力制限.半角(Text(i))
                If patterns.Exists(Function(p) p.Accepts(c)) Then
                    chars.Add(c)
                    If i < caret Then beforeCaret += 1
                End If
            Next

            Dim sb As New StringBuilder
            Dim pos As Integer = 0
            Dim newCaret As Integer = 0
            For Each f As MaskField In _fields.List
                If pos >= chars.Count Then Exit For
                If TypeOf f Is MaskLiteralField Then
                    sb.Append(CType(f, MaskLiteralField).Text)
                Else
                    Dim pf As MaskPatternField = CType(f, MaskPatternField)
                    Dim n As Integer = 0
                    While pos < chars.Count AndAlso (pf.MaxLength <= 0 OrElse n < pf.MaxLength) AndAlso pf.Accepts(chars(pos))
                        sb.Append(chars(pos))
                        pos += 1
                        n += 1
                        If pos = beforeCaret Then newCaret = sb.Length
                    End While
                End If
            Next

            ' 入りきらずに落とした文字の後ろにカーソルがあったときは末尾へ。
            If beforeCaret >= pos Then newCaret = sb.Length

            Dim s As String = sb.ToString
            If s = Text Then Return False
            _adjusting = True
            Text = s
            SelectionStart = Math.Min(newCaret, s.Length)
            _adjusting = False
            Return True
        End Function
    End Class

End Namespace
