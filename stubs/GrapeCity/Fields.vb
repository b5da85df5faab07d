' Stand-in for GrapeCity.Win.Editors.Fields (InputMan-style controls): the mask fields that build
' GcMask's pattern (f022 postal code: three digits, "-", four digits).
Namespace GrapeCity.Win.Editors.Fields

    Public MustInherit Class MaskField
    End Class

    ''' <summary>Pattern "\D" = 半角数字。MaxLength 文字まで受け付ける。</summary>
    Public Class MaskPatternField
        Inherits MaskField

        Public Property Pattern As String = ""
        Public Property MinLength As Integer
        Public Property MaxLength As Integer

        Friend Function Accepts(c As Char) As Boolean
            If Pattern.Contains("\D") Then Return c >= "0"c AndAlso c <= "9"c
            Return True
        End Function
    End Class

    Public Class MaskLiteralField
        Inherits MaskField

        Public Property Text As String = ""
    End Class

End Namespace
