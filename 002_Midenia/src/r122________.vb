Public Class r122_宝物詳細サブ
    Inherits DataDynamics.ActiveReports.ActiveReport
    Public RecordId As Integer
End Class
