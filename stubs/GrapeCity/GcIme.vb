' Stand-in for GrapeCity.Win.Editors.GcIme (InputMan-style IME helper) and its enums. SetKanaMode
' turns the control's IME to hiragana; SetReadingStringOutput records where the reading of the typed
' text should go. The reading comes from the Windows IME, which X11/Mono does not give, so no
' reading is written there.
Namespace GrapeCity.Win.Editors

    Public Enum KanaMode
        Hiragana = 1
    End Enum

    Public Enum ReadingStringOutputMode
        Assign = 0
        Hiragana = 1
    End Enum

    Public Class ReadingStringOutput
        Friend ReadOnly Target As Control
        Friend ReadOnly Mode As ReadingStringOutputMode

        Public Sub New(target As Control, mode As ReadingStringOutputMode)
            Me.Target = target
            Me.Mode = mode
        End Sub
    End Class

    Public Class GcIme
        Inherits System.ComponentModel.Component

        Private ReadOnly _outputs As New Dictionary(Of Control, ReadingStringOutput)

        Public Sub New()
        End Sub

        Public Sub SetKanaMode(ctl As Control, mode As KanaMode)
            If mode = KanaMode.Hiragana Then ctl.ImeMode = ImeMode.Hiragana
        End Sub

        Public Sub SetReadingStringOutput(ctl As Control, output As ReadingStringOutput)
            _outputs(ctl) = output
        End Sub
    End Class

End Namespace
