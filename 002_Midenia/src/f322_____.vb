Public Class f322_貸出編集
    Inherits System.Windows.Forms.Form
    Public RecordId As Integer
End Class
