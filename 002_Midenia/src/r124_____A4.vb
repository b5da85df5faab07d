Public Class r124_図版目録A4
    Inherits DataDynamics.ActiveReports.ActiveReport
    Public Title As String
    Public BunruiGroup As Boolean
    Public RecordIds() As Integer
End Class
