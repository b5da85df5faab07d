Public Class f321_貸出参照
    Inherits System.Windows.Forms.Form
    Public RecordId As Integer
End Class
