Public Class f091_PrintSetting
    Inherits System.Windows.Forms.Form
    Public Property ActiveReport As DataDynamics.ActiveReports.ActiveReport
End Class
