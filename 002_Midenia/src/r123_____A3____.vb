Public Class r123_宝物目録A3袋とじ
    Inherits DataDynamics.ActiveReports.ActiveReport
    Public Title As String
    Public BunruiGroup As Boolean
    Public NullPrint As Boolean
    Public calfld() As String
    Public calcap() As String
    Public RecordIds() As Integer
End Class
