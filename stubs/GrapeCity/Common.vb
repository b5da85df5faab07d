' Stand-in for GrapeCity.Win.Common (InputMan-style controls): the label alignment and gradient types
' that Midenia's designers set on GcLabel. Values as the designers use them (CType(5, TextHAlign) is
' Justify, CType(2, TextVAlign) is Middle, CType(0, GradientStyle) is None).
Imports System.Drawing.Drawing2D

Namespace GrapeCity.Win.Common

    Public Enum TextHAlign
        Left = 0
        Center = 1
        Right = 2
        Justify = 5
    End Enum

    Public Enum TextVAlign
        Bottom = 1
        Middle = 2
    End Enum

    Public Enum GradientStyle
        None = 0
        DarkToLight = 1
        ForwardDiagonal = 2
        Vertical = 3
    End Enum

    Public Enum GradientDirection
        Horizontal = 1
        Vertical = 2
        Downward = 3
        ToTop = 4
        Forward = 5
    End Enum

    ''' <summary>
    ''' 背景のグラデーション。Style が None のときは塗らない。
    ''' </summary>
    Public Class GradientEffect
        Private ReadOnly _style As GradientStyle
        Private ReadOnly _direction As GradientDirection
        Private ReadOnly _color1 As Color
        Private ReadOnly _color2 As Color

        Public Sub New(style As GradientStyle, direction As GradientDirection, color1 As Color, color2 As Color)
            _style = style
            _direction = direction
            _color1 = color1
            _color2 = color2
        End Sub

        ''' <summary>rect をグラデーションで塗る。塗らなかったときは False。</summary>
        Friend Function Paint(g As Graphics, rect As Rectangle) As Boolean
            If _style = GradientStyle.None OrElse rect.Width <= 0 OrElse rect.Height <= 0 Then Return False
            Dim angle As Single
            Select Case _style
                Case GradientStyle.ForwardDiagonal
                    angle = 45
                Case GradientStyle.Vertical
                    angle = 90
                Case Else
                    angle = If(_direction = GradientDirection.Horizontal OrElse _direction = GradientDirection.Forward, 0, 90)
            End Select
            Dim c1 As Color = _color1
            Dim c2 As Color = _color2
            If _direction = GradientDirection.ToTop Then
                c1 = _color2
                c2 = _color1
            End If
            Using br As New LinearGradientBrush(rect, c1, c2, angle)
                g.FillRectangle(br, rect)
            End Using
            Return True
        End Function
    End Class

End Namespace
