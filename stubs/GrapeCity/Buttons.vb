' Stand-in for GrapeCity.Win.Buttons (InputMan-style controls): GcButton, GcCheckBox, GcRadioButton
' are the WinForms controls under the names Midenia uses (f222 compares GetType.Name with "GcCheckBox");
' GcLabel adds GradientEffect, TextHAlign and TextVAlign.
Imports GrapeCity.Win.Common

Namespace GrapeCity.Win.Buttons

    Public Class GcButton
        Inherits Button

        ' Mono draws no caption when a line of the (CJK fallback) font is taller than its inner text
        ' area, which leaves 28-px buttons blank; the face is drawn without the caption, then the
        ' caption over the whole client area.
        Private _painting As Boolean

        Public Overrides Property Text As String
            Get
                If _painting Then Return ""
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            _painting = True
            Try
                MyBase.OnPaint(e)
            Finally
                _painting = False
            End Try
            Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center,
                                                .HotkeyPrefix = Drawing.Text.HotkeyPrefix.Show}
                Using br As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                    e.Graphics.DrawString(Text, Font, br, ClientRectangle, sf)
                End Using
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' In this stub GcCheckBox and GcRadioButton add no members to the WinForms CheckBox and
    ''' RadioButton, whereas the library's controls carry their own appearance properties.
    ''' </summary>
    Public Class GcCheckBox
        Inherits CheckBox
    End Class

    Public Class GcRadioButton
        Inherits RadioButton
    End Class

    Public Class GcLabel
        Inherits Label

        Private _gradientEffect As GradientEffect
        Private _textHAlign As TextHAlign = TextHAlign.Left
        Private _textVAlign As TextVAlign = TextVAlign.Middle

        Public Property GradientEffect As GradientEffect
            Get
                Return _gradientEffect
            End Get
            Set(value As GradientEffect)
                _gradientEffect = value
                Invalidate()
            End Set
        End Property

        Public Property TextHAlign As TextHAlign
            Get
                Return _textHAlign
            End Get
            Set(value As TextHAlign)
                _textHAlign = value
                SetAlign()
            End Set
        End Property

        Public Property TextVAlign As TextVAlign
            Get
                Return _textVAlign
            End Get
            Set(value As TextVAlign)
                _textVAlign = value
                SetAlign()
            End Set
        End Property

        Private Sub SetAlign()
            Dim bottom As Boolean = (_textVAlign = TextVAlign.Bottom)
            Select Case _textHAlign
                Case TextHAlign.Center
                    TextAlign = If(bottom, ContentAlignment.BottomCenter, ContentAlignment.MiddleCenter)
                Case TextHAlign.Right
                    TextAlign = If(bottom, ContentAlignment.BottomRight, ContentAlignment.MiddleRight)
                Case Else
                    TextAlign = If(bottom, ContentAlignment.BottomLeft, ContentAlignment.MiddleLeft)
            End Select
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If _gradientEffect Is Nothing OrElse Not _gradientEffect.Paint(e.Graphics, ClientRectangle) Then
                MyBase.OnPaintBackground(e)
            End If
        End Sub

        ' Justify は文字を幅いっぱいに均等に並べる（例: "解説 和文"）。
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If _textHAlign <> TextHAlign.Justify OrElse Text.Length < 2 OrElse AutoSize Then
                MyBase.OnPaint(e)
                Return
            End If
            Dim r As Rectangle = ClientRectangle
            r.Inflate(-Padding.Horizontal \ 2 - 2, 0)
            Dim widths(Text.Length - 1) As Integer
            Dim total As Integer = 0
            For i As Integer = 0 To Text.Length - 1
                widths(i) = TextRenderer.MeasureText(e.Graphics, Text(i).ToString, Font, Size.Empty, TextFormatFlags.NoPadding).Width
                total += widths(i)
            Next
            Dim gap As Single = Math.Max(0, (r.Width - total) / (Text.Length - 1))
            Dim y As Integer
            If _textVAlign = TextVAlign.Bottom Then
                y = r.Bottom - Font.Height - Padding.Bottom
            Else
                y = r.Top + (r.Height - Font.Height) \ 2
            End If
            Dim x As Single = r.Left
            Dim color As Color = If(Enabled, ForeColor, SystemColors.GrayText)
            For i As Integer = 0 To Text.Length - 1
                TextRenderer.DrawText(e.Graphics, Text(i).ToString, Font, New Point(CInt(x), y), color, TextFormatFlags.NoPadding)
                x += widths(i) + gap
            Next
        End Sub
    End Class

End Namespace
