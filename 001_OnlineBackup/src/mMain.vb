Imports System.Xml.Serialization
Imports System.IO

Module mMain
    ''' <summary>
    ''' CRLF2 separates the message from the location line in mSystem.ShowErrorMessage.
    ''' </summary>
    Public CRLF As String = Environment.NewLine
    Public CRLF2 As String = Environment.NewLine & Environment.NewLine
    Public strMsg As String

    ''' <summary>
    ''' The settings file sits beside the executable; both SaveAppSetting and LoadAppSetting use
    ''' this path.
    ''' </summary>
    Public xmlFile As String = Path.Combine(My.Application.Info.DirectoryPath, "OnlineBackupSetting.xml")
    Public xmlFileMidenia As String = Path.Combine(My.Application.Info.DirectoryPath, "MideniaSetting.xml")
    Public AppSetting As cAppSetting '設定
    Public ServerAddress As String
    Public ServerPort As Integer = 22
    Public StatusAddress As String = My.Settings.StatusAddress
    Public Timeout As Integer = 30 * 1000
    ''' <summary>
    ''' Serializes AppSetting to XML, replacing any existing file. It returns True on success, or
    ''' shows the error and returns False.
    ''' </summary>
    Public Function SaveAppSetting() As Boolean
        Try
            If Not Directory.Exists(Path.GetDirectoryName(xmlFile)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(xmlFile))
            End If
            Dim xmlSerializer As New System.Xml.Serialization.XmlSerializer(GetType(cAppSetting))
            Dim fs As New System.IO.FileStream(xmlFile, System.IO.FileMode.Create)
            xmlSerializer.Serialize(fs, AppSetting)
            fs.Close()
            Return True
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' AppSetting stays Nothing until assigned. A missing file yields a default cAppSetting and
    ''' True, while a read or deserialization failure shows the error, returns False and leaves
    ''' AppSetting unchanged.
    ''' </summary>
    Public Function LoadAppSetting() As Boolean
        Try
            If File.Exists(xmlFile) Then
                Dim xmlSerializer As New System.Xml.Serialization.XmlSerializer(GetType(cAppSetting))
                Using fs As New System.IO.FileStream(xmlFile, System.IO.FileMode.Open)
                    AppSetting = DirectCast(xmlSerializer.Deserialize(fs), cAppSetting)
                End Using
            Else
                AppSetting = New cAppSetting()
            End If
            Return True
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
        Return False
    End Function

End Module
