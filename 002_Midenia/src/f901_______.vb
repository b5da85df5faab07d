Public Class f901_元号西暦変換
    Inherits System.Windows.Forms.Form
    Public cSeireki As GrapeCity.Win.Editors.GcTextBox
    Public cWareki As GrapeCity.Win.Editors.GcTextBox
End Class
