' Stand-in for DDCssLib (the report engine's style-sheet library): StyleSheetRule, the named CSS-like rules
' a report's StyleSheet holds ("Normal" gives every control its default font), and the parser of those
' "key: value; ..." strings that the report controls' Style uses too.
Namespace DDCssLib

    Public Class StyleSheetRule

        Public ReadOnly Property Css As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property BasedOn As String

        Public Sub New(css As String, name As String)
            Me.New(css, name, Nothing)
        End Sub

        Public Sub New(css As String, name As String, basedOn As String)
            Me.Css = css
            Me.Name = name
            Me.BasedOn = basedOn
        End Sub

    End Class

    ''' <summary>Splits "key: value; key: value" into lower-case keys and trimmed values; later keys win.</summary>
    Friend Module CssParser

        Friend Sub ParseInto(css As String, into As Dictionary(Of String, String))
            If String.IsNullOrEmpty(css) Then Return
            For Each part In css.Split(";"c)
                Dim i = part.IndexOf(":"c)
                If i <= 0 Then Continue For
                into(part.Substring(0, i).Trim().ToLowerInvariant()) = part.Substring(i + 1).Trim()
            Next
        End Sub

    End Module

End Namespace
