' Stand-in for GrapeCity.Win.Editors.GcTextBox (InputMan-style text box) and the enums it takes.
' A TextBox that also filters typed text by Format ("9" digits, "A" capitals, "H" half-width),
' counts MaxLength in Shift_JIS bytes or text elements as MaxLengthUnit says, selects all on entry
' when HighlightText is set, and gives GetLineCount for multi-line boxes.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text

Namespace GrapeCity.Win.Editors

    Public Enum LengthUnit
        [Byte] = 0
        Element = 1
        [Char] = 2
        Character = 2
    End Enum

    Public Enum EllipsisMode
        Auto = 0
        EllipsisEnd = 1
        EllipsisPath = 2
    End Enum

    Public Enum HighlightText
        All = 1
    End Enum

    ''' <summary>
    ''' 入力された部分だけに書式と最大長を当てる共通処理。
    ''' </summary>
    Friend Module 入力制限

        Private _sjis As Encoding

        Friend Function 長さ(s As String, unit As LengthUnit) As Integer
            Select Case unit
                Case LengthUnit.Byte
                    If _sjis Is Nothing Then _sjis = Encoding.GetEncoding("shift_jis")
                    Return _sjis.GetByteCount(s)
                Case LengthUnit.Element
                    Return New StringInfo(s).LengthInTextElements
                Case Else
                    Return s.Length
            End Select
        End Function

        ''' <summary>全角の英数記号・空白を半角にする。</summary>
        Friend Function 半角(c As Char) As Char
            Dim code As Integer = AscW(c)
            If code >= &HFF01 AndAlso code <= &HFF5E Then Return ChrW(code - &HFEE0)
            If code = &H3000 Then Return " "c
            Return c
        End Function

        ''' <summary>Format の文字種（9 = 半角数字, A = 半角英大文字, H = 半角文字）に合う文字だけを残す。</summary>
        Friend Function 書式適用(s As String, fmt As String) As String
            If String.IsNullOrEmpty(fmt) Then Return s
            Dim sb As New StringBuilder
            For Each ch As Char In s
                Dim c As Char = 半角(ch)
                If fmt.Contains("A") AndAlso c >= "a"c AndAlso c <= "z"c AndAlso Not fmt.Contains("H") Then c = Char.ToUpperInvariant(c)
                Dim code As Integer = AscW(c)
                If (fmt.Contains("9") AndAlso c >= "0"c AndAlso c <= "9"c) _
                    OrElse (fmt.Contains("A") AndAlso c >= "A"c AndAlso c <= "Z"c) _
                    OrElse (fmt.Contains("H") AndAlso ((code >= &H20 AndAlso code <= &H7E) OrElse (code >= &HFF61 AndAlso code <= &HFF9F))) Then
                    sb.Append(c)
                End If
            Next
            Return sb.ToString
        End Function

        ''' <summary>
        ''' before から after への変更のうち、挿入された部分に書式を当て、最大長を超える分を挿入の末尾から落とす。
        ''' 戻り値は調整後の文字列、caret は挿入部分の直後。
        ''' </summary>
        Friend Function 調整(before As String, after As String, fmt As String, maxLength As Integer, unit As LengthUnit, ByRef caret As Integer) As String
            Dim p As Integer = 0
            Dim limit As Integer = Math.Min(before.Length, after.Length)
            While p < limit AndAlso before(p) = after(p)
                p += 1
            End While
            Dim s As Integer = 0
            While s < limit - p AndAlso before(before.Length - 1 - s) = after(after.Length - 1 - s)
                s += 1
            End While
            Dim head As String = after.Substring(0, p)
            Dim tail As String = after.Substring(after.Length - s)
            Dim ins As String = 書式適用(after.Substring(p, after.Length - p - s), fmt)
            If maxLength > 0 Then
                While ins.Length > 0 AndAlso 長さ(head & ins & tail, unit) > maxLength
                    ins = ins.Substring(0, ins.Length - 1)
                End While
            End If
            caret = p + ins.Length
            Return head & ins & tail
        End Function
    End Module

    Public Class GcTextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private _contentAlignment As ContentAlignment = ContentAlignment.TopLeft
        Private _before As String = ""
        Private _adjusting As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>文字の横位置は TextAlign に写す（縦位置は TextBox では持たない）。</summary>
        Public Property ContentAlignment As ContentAlignment
            Get
                Return _contentAlignment
            End Get
            Set(value As ContentAlignment)
                _contentAlignment = value
                Select Case value
                    Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                        TextAlign = HorizontalAlignment.Center
                    Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                        TextAlign = HorizontalAlignment.Right
                    Case Else
                        TextAlign = HorizontalAlignment.Left
                End Select
            End Set
        End Property

        ''' <summary>
        ''' Ellipsis, EllipsisString and LineSpace are only stored and nothing here reads them.
        ''' Overflowing text is not shortened with an ellipsis, and multi-line text keeps the
        ''' TextBox's own line spacing, unlike InputMan, where these settings change how the text is
        ''' drawn.
        ''' </summary>
        Public Property Ellipsis As EllipsisMode
        Public Property EllipsisString As String = ""
        Public Property Format As String = ""
        Public Property HighlightText As Boolean
        Public Property LineSpace As Integer
        Public Property MaxLengthUnit As LengthUnit = LengthUnit.Char

        ''' <summary>表示上の行数（折り返しも数える）。空なら 1。</summary>
        Public Function GetLineCount() As Integer
            If TextLength = 0 Then Return 1
            Try
                ' Mono numbers the lines from 1, .NET from 0: count from the first character's line.
                Return GetLineFromCharIndex(TextLength - 1) - GetLineFromCharIndex(0) + 1
            Catch ex As Exception
                Return Math.Max(1, Lines.Length)
            End Try
        End Function

        ''' <summary>複数行のときは表示されている行すべての高さ（TextBox は 1 行分しか返さない）。</summary>
        Public Shadows ReadOnly Property PreferredHeight As Integer
            Get
                If Not Multiline OrElse TextLength = 0 Then Return MyBase.PreferredHeight
                Return MyBase.PreferredHeight + GetPositionFromCharIndex(TextLength - 1).Y - GetPositionFromCharIndex(0).Y
            End Get
        End Property

        ' Mono の TextBox は自前の ContextMenu（元に戻す/切り取り…）を持ち、それが ContextMenuStrip より先に出る。フォームのメニューが付いたら外す。
        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            If ContextMenuStrip IsNot Nothing Then ContextMenu = Nothing
            MyBase.OnContextMenuStripChanged(e)
        End Sub

        ' Mono の TextBoxBase は 1 行のボックスを文字の高さに固める（SetBoundsCore と、フォント変更・ハンドル作成時の FixupHeight）。
        ' InputMan のボックスはデザイナの高さで置かれるので、1 行なら Control の SetBoundsCore を直に呼び、固める呼び出しは無視する。
        Private Shared ReadOnly ControlSetBoundsCore As Action(Of Control, Integer, Integer, Integer, Integer, BoundsSpecified) = NonVirtualSetBoundsCore()
        Private _fixing As Boolean

        Private Shared Function NonVirtualSetBoundsCore() As Action(Of Control, Integer, Integer, Integer, Integer, BoundsSpecified)
            Dim m As New Reflection.Emit.DynamicMethod("SetBoundsCore", Nothing, {GetType(Control), GetType(Integer), GetType(Integer), GetType(Integer), GetType(Integer), GetType(BoundsSpecified)}, GetType(GcTextBox), True)
            Dim il As Reflection.Emit.ILGenerator = m.GetILGenerator()
            For i As Short = 0 To 5
                il.Emit(Reflection.Emit.OpCodes.Ldarg, i)
            Next
            il.Emit(Reflection.Emit.OpCodes.Call, GetType(Control).GetMethod("SetBoundsCore", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance))
            il.Emit(Reflection.Emit.OpCodes.Ret)
            Return CType(m.CreateDelegate(GetType(Action(Of Control, Integer, Integer, Integer, Integer, BoundsSpecified))), Action(Of Control, Integer, Integer, Integer, Integer, BoundsSpecified))
        End Function

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If Multiline Then
                MyBase.SetBoundsCore(x, y, width, height, specified)
            ElseIf Not _fixing Then
                ControlSetBoundsCore(Me, x, y, width, height, specified)
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            _fixing = True
            MyBase.OnHandleCreated(e)
            _fixing = False
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            _fixing = True
            MyBase.OnFontChanged(e)
            _fixing = False
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If HighlightText Then SelectAll()
        End Sub

        ' 利用者の入力（フォーカスがあるとき）にだけ書式と最大長を当てる。コードが入れた値（DB の値など）は切らない。
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _adjusting AndAlso ContainsFocus AndAlso (Format <> "" OrElse (MaxLength > 0 AndAlso MaxLengthUnit <> LengthUnit.Char)) Then
                Dim caret As Integer
                Dim s As String = 入力制限.調整(_before, Text, Format, MaxLength, MaxLengthUnit, caret)
                If s <> Text Then
                    _adjusting = True
                    Text = s
                    SelectionStart = Math.Min(caret, TextLength)
                    _adjusting = False
                    Return
                End If
            End If
            _before = Text
            MyBase.OnTextChanged(e)
        End Sub
    End Class

End Namespace
