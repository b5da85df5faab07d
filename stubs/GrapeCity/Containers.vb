' Stand-in for GrapeCity.Win.Containers (InputMan-style controls): GcRadioGroupBox, a GroupBox that
' the designer wraps in ISupportInitialize.BeginInit/EndInit.
Namespace GrapeCity.Win.Containers

    Public Class GcRadioGroupBox
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
