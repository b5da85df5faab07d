' Keeps the application's shared state: settings read from and written to an XML file beside the
' executable, the data and attachment folders derived from those settings, one OLE DB connection
' to the Access file, and the main forms. LoadAppSetting must run first, because DbConnect builds
' its path from DataFileDir and CheckLicense reads the keys and corporate name from AppSetting.
' CheckLicense binds the license key to the CD key, the corporate name and the machine id from
' GetOSVolumeSerialNumber.
Imports System.IO
Imports System.Xml.Serialization

Module mMain
    Public CRLF As String = Environment.NewLine
    Public CRLF2 As String = Environment.NewLine & Environment.NewLine

    Public xmlFile As String = Path.Combine(My.Application.Info.DirectoryPath, "MideniaSetting.xml")
    Public AppSetting As cAppSetting            '設定
    Public CnData As OleDb.OleDbConnection      'データベース接続
    Public fMain As f000_Main                   'メインウィンドウ
    Public fMainImage As f001_MainImage         '背景
    Public fMainMenu As f002_MainMenu           'メニュー
    Public HelpFilePath As String = Path.Combine(My.Application.Info.DirectoryPath, "Midenia.chm")
    Public DataFileDir As String                'データフォルダ
    Public AttachedFileDir As String            '添付ファイルフォルダ
    Public DataFileName As String = "Midenia.mdb"
    Public EditMode As Boolean = False          'True:管理者モード False:閲覧者モード
    Public imageext As String() = {".jpg", ".jpeg", ".png", ".gif", ".bmp", ".tif", ".tiff", ".JPG", ".JPEG", ".PNG", ".GIF", ".BMP", ".TIF", ".TIFF"}

    Public Const WM_SETREDRAW As Integer = &HB

    ' 描画の停止と再開（user32 の SendMessage の代わりに、対象コントロールのレイアウトを止めて再開する）
    Public Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim ctl As Control = Control.FromHandle(hWnd)
        ' Only WM_SETREDRAW on a handle with a WinForms control behind it has an effect, and
        ' anything else returns 0. Each wParam 0 call needs a later nonzero call, because layout
        ' stays suspended until it is resumed.
        If ctl Is Nothing OrElse Msg <> WM_SETREDRAW Then Return 0
        If wParam = 0 Then
            ctl.SuspendLayout()
        Else
            ctl.ResumeLayout()
        End If
        Return 1
    End Function

    ' 管理者パスワードの暗号化キー
    Public Function EncPassword() As String
        Return "<ADMIN-PASSWORD-KEY>"
    End Function

    Public Function SaveAppSetting() As Boolean
        Try
            Dim xmlSerializer As New XmlSerializer(GetType(cAppSetting))
            Using fs As New FileStream(xmlFile, FileMode.Create)
                xmlSerializer.Serialize(fs, AppSetting)
            End Using
            Return True
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
        Return False
    End Function

    Public Function LoadAppSetting() As Boolean
        Try
            ' A missing file gives default settings. A file that fails to deserialize leaves
            ' AppSetting unchanged and makes the method return False.
            If File.Exists(xmlFile) Then
                Dim xmlSerializer As New XmlSerializer(GetType(cAppSetting))
                Using fs As New FileStream(xmlFile, FileMode.Open)
                    AppSetting = DirectCast(xmlSerializer.Deserialize(fs), cAppSetting)
                End Using
            Else
                AppSetting = New cAppSetting()
            End If
            'データフォルダ（未設定の場合は実行フォルダの親フォルダの DATA）
            If String.IsNullOrEmpty(AppSetting.DataFileDir) Then
                ' Example: started from C:\App\bin, the data goes to C:\App\DATA. The default is
                ' saved at once, and a failed save is shown without changing the True result.
                AppSetting.DataFileDir = Path.Combine(Path.GetDirectoryName(Application.StartupPath), "DATA")
                SaveAppSetting()
            End If
            DataFileDir = AppSetting.DataFileDir
            AttachedFileDir = Path.Combine(DataFileDir, "AttachedFile")
            Return True
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
        Return False
    End Function

    Public Sub DbConnect()
        ' An open failure, such as a missing Midenia.mdb, is not caught here and reaches the
        ' caller.
        CnData = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(DataFileDir, DataFileName))
        CnData.Open()
    End Sub

    Public Sub DbDisconnect()
        ' Calling it twice, or before DbConnect, does nothing because the field is cleared at the
        ' end.
        If CnData Is Nothing Then Exit Sub
        CnData.Close()
        CnData.Dispose()
        CnData = Nothing
    End Sub

    ' ライセンスの確認
    ' 1:CDキー未登録または不正 2:ライセンスキー未登録 3:ライセンスキー不一致 4:認証済み
    Public Function CheckLicense(ByVal showMessage As Boolean) As Integer
        Dim result As Integer
        Dim strMsg As String = ""
        ' Hyphens are dropped and a missing key counts as empty, so ABCD-1234 and ABCD1234 are the
        ' same key.
        Dim cdKey As String = If(AppSetting.CDKey, "").Replace("-", "")
        Dim licenseKey As String = If(AppSetting.LicenseKey, "").Replace("-", "")
        If cdKey.Length = 0 OrElse Not CheckStringCheckSum(cdKey) Then
            result = 1
            strMsg = "CDキーが登録されていないか、正しくありません。"
        ElseIf licenseKey.Length = 0 Then
            result = 2
            strMsg = "ライセンスキーが登録されていません。"
        ElseIf BFDecode("<LICENSE-DECODE-KEY>", licenseKey) <> cdKey & CorpNameConv(If(AppSetting.法人名, "")) & GetOSVolumeSerialNumber() Then
            result = 3
            strMsg = "ライセンスキーが正しくありません。"
        Else
            result = 4
        End If
        If showMessage AndAlso result < 4 Then
            MessageBox.Show(strMsg, "ライセンス認証", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return result
    End Function

    Public Function GetOSProductName() As String
        Return Environment.OSVersion.VersionString
    End Function

    ' PCの識別子（16進8桁）
    Public Function GetOSVolumeSerialNumber() As String
        Const idFile As String = "/etc/machine-id"
        ' With no id file the id is empty. An id shorter than 8 characters after trimming makes
        ' Substring throw, and 3f9a0c12... gives 3F9A0C12.
        If Not File.Exists(idFile) Then Return ""
        Return File.ReadAllText(idFile).Trim.Substring(0, 8).ToUpper
    End Function
End Module
