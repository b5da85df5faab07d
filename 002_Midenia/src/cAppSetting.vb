''' <summary>
''' Holds the application's settings as strings that all start empty: organisation contact details,
''' the CD key, the license key and a data file folder. f024 sends the contact fields and CD key,
''' and f025 edits the two keys.
''' </summary>
Public Class cAppSetting
    Public Property 法人名 As String = ""
    Public Property 役職名 As String = ""
    Public Property 代表者氏名 As String = ""
    Public Property 郵便番号 As String = ""
    Public Property 住所１ As String = ""
    Public Property 住所２ As String = ""
    Public Property TEL As String = ""
    Public Property FAX As String = ""
    Public Property MAIL As String = ""
    Public Property CDKey As String = ""
    Public Property LicenseKey As String = ""
    Public Property DataFileDir As String = ""
End Class
