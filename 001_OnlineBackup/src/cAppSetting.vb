''' <summary>
''' Holds the backup program's settings: a Boolean flag and a license key that starts as an empty
''' string rather than Nothing.
''' </summary>
Public Class cAppSetting
    Public Property AutoBackup As Boolean
    Public Property LicenseKey As String = ""
End Class
