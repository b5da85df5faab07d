' Restores backed-up data files from an SFTP server into the local data folder while this form
' shows progress. On Load it derives the login and encryption values from the stored license key,
' finds the data folder in an XML settings file, stops if any file there is locked, and connects.
' On Shown it reads the remote list file for the target. It then downloads each accepted file into
' the temp folder, decrypts it into one reused temp file and unzips it into a staging DATA folder,
' and finally copies that folder over the real data folder. The TransferProgress handler drives
' the bar from byte counters that the download loop advances.
Imports Rebex.Net
Public Class fDownloading
    Private SftpCon As Sftp

    Private LicenseKey As String
    Private UserName As String
    Private UserPassword As String
    Private EncPassword As String
    '------------------------------------------------------------------
    'バックアップファイル
    Private BkLocalDirectory As String
    ''' <summary>
    ''' The %UserName% token is replaced in Load, so every remote path built in Shown depends on
    ''' Load having run first.
    ''' </summary>
    Private BkRemoteDirectory As String = "/home/%UserName%/s1obackup"
    ''' <summary>
    ''' The trailing separator is cut off because the code always appends "\" itself, e.g.
    ''' "C:\Temp\" becomes "C:\Temp".
    ''' </summary>
    Private BkTempDirectory As String = System.IO.Path.GetTempPath.Substring(0, System.IO.Path.GetTempPath.Length - 1)
    ''' <summary>
    ''' GetTempFileName creates this file when the form is constructed, and every downloaded file is
    ''' decrypted into it, overwriting the previous content.
    ''' </summary>
    Private BkTempFile As String = System.IO.Path.GetTempFileName

    ''' <summary>
    ''' One record per accepted list line: server file name, local file name, destination and source
    ''' folders, and the size and time taken from the server listing.
    ''' </summary>
    Private Structure FileList
        Dim LocalName As String
        Dim RemoteName As String
        Dim LocalDir As String
        Dim RemoteDir As String
        Dim Length As Long
        Dim LastWriteTime As Date
        Dim BkFlg As Boolean
    End Structure
    ''' <summary>
    ''' Adding a Structure to an ArrayList boxes a copy, so reusing one FileList variable for every
    ''' list line is harmless.
    ''' </summary>
    Private BKRemoteFileList As New ArrayList
    ''' <summary>
    ''' The Local counters hold files and bytes finished so far; the Remote counters hold the totals
    ''' for the whole restore.
    ''' </summary>
    Private BkLocalFileCount As Integer
    Private BkLocalFileSize As Long
    Private BkRemoteFileCount As Integer
    Private BkRemoteFileSize As Long

    ''' <summary>
    ''' The listed size of the file being downloaded, used to weight its partial progress.
    ''' </summary>
    Private CurrentFileSize As Long

    Private BkTarget As String
    '------------------------------------------------------------------

    Private Function MkDir(ByVal path As String) As Boolean
        If Not System.IO.Directory.Exists(path) Then
            Dim path1 As String = path.Substring(0, path.LastIndexOf("\"))
            If path1.Length > 2 Then If Not MkDir(path1) Then Return False
            Try
                System.IO.Directory.CreateDirectory(path)
            Catch ex As Exception
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Same recursion for server paths split on "/"; it stops at the empty string, e.g. "/home/u/x"
    ''' goes to "/home/u" and then "/home", whose parent is "".
    ''' </summary>
    Private Function sftpMkDir(ByVal path As String) As Boolean
        If Not SftpCon.DirectoryExists(path) Then
            Dim path1 As String = path.Substring(0, path.LastIndexOf("/"))
            If path1.Length > 0 Then If Not sftpMkDir(path1) Then Return False
            Try
                SftpCon.CreateDirectory(path)
            Catch ex As Exception
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Both paths are normalised with GetFullPath and compared case-insensitively, so "C:\T\..\X"
    ''' is outside "C:\T" and "C:\TX" is not taken as inside it. Paths that GetFullPath rejects
    ''' count as outside.
    ''' </summary>
    Private Function IsInsideFolder(ByVal path As String, ByVal baseFolder As String) As Boolean
        Try
            Dim fullPath As String = System.IO.Path.GetFullPath(path).TrimEnd(System.IO.Path.DirectorySeparatorChar)
            Dim basePath As String = System.IO.Path.GetFullPath(baseFolder).TrimEnd(System.IO.Path.DirectorySeparatorChar)
            Return fullPath.Equals(basePath, StringComparison.OrdinalIgnoreCase) _
                OrElse fullPath.StartsWith(basePath & System.IO.Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub GetBKRemoteFileList(ByVal remoteDirectory As String, ByVal localDirectory As String)
        'データファイルリストを取得
        Dim BkRemoteFileListAll As SftpItemCollection
        ' The listing of the file subfolder is the lookup for each entry's size and modification
        ' time.
        BkRemoteFileListAll = SftpCon.GetList(remoteDirectory & "/file")

        ' The list file is named by the target given to the constructor.
        Dim ListFileName As String = remoteDirectory & "/list/" & BkTarget
        Dim LocalFile As String = System.IO.Path.GetTempFileName()

        If SftpCon.FileExists(ListFileName) Then
            'バックアップ用データファイルをダウンロード
            SftpCon.GetFile(ListFileName, LocalFile)

            'SJISで読み手込み
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift_jis")
            Dim objSr As System.IO.StreamReader = New System.IO.StreamReader(LocalFile, enc)

            Dim strRead As String
            Dim strReads() As String
            Dim bkLineItem As FileList
            Dim BkRemoteFileInfo As SftpItem
            While objSr.Peek() >= 0
                strRead = objSr.ReadLine()
                ' Each line is tab-separated: field 0 is the server name, field 1 the local file
                ' name, field 2 a subfolder appended to localDirectory.
                strReads = strRead.Split(vbTab)
                BkRemoteFileInfo = BkRemoteFileListAll.Item(strReads(0))
                'データファイルレコード
                bkLineItem.LocalName = strReads(1)
                bkLineItem.RemoteName = strReads(0)
                bkLineItem.LocalDir = localDirectory & strReads(2)
                ' Built from the field rather than the parameter; Shown passes the same value.
                bkLineItem.RemoteDir = BkRemoteDirectory & "/file"
                bkLineItem.Length = BkRemoteFileInfo.Size
                bkLineItem.LastWriteTime = BkRemoteFileInfo.Modified
                ' An entry is skipped unless its download name stays inside the temp folder
                ' without being that folder, and its destination folder and file stay inside
                ' localDirectory; a name like "..\x" is dropped.
                If Not IsInsideFolder(BkTempDirectory & "\" & bkLineItem.LocalName, BkTempDirectory) _
                    OrElse System.IO.Path.GetFullPath(BkTempDirectory).TrimEnd(System.IO.Path.DirectorySeparatorChar).Equals(System.IO.Path.GetFullPath(BkTempDirectory & "\" & bkLineItem.LocalName).TrimEnd(System.IO.Path.DirectorySeparatorChar), StringComparison.OrdinalIgnoreCase) _
                    OrElse Not IsInsideFolder(bkLineItem.LocalDir, localDirectory) _
                    OrElse Not IsInsideFolder(bkLineItem.LocalDir & "\" & bkLineItem.LocalName, localDirectory) Then
                    Continue While
                End If
                BKRemoteFileList.Add(bkLineItem)
            End While
            objSr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True if any file in the tree cannot be opened for reading, searching subfolders
    ''' recursively; a missing folder returns False.
    ''' </summary>
    Private Function CheckBKLocalFileUsing(ByVal path As String) As Boolean
        If System.IO.Directory.Exists(path) Then
            Dim dir As New System.IO.DirectoryInfo(path)

            'ファイルの確認
            For Each fi As System.IO.FileInfo In dir.GetFiles()
                Try
                    Dim sr As System.IO.StreamReader
                    ' Opening fails when another process holds the file without read sharing,
                    ' which is taken as in use.
                    sr = New System.IO.StreamReader(fi.FullName)
                    sr.Close()
                Catch ex As Exception
                    Return True
                End Try
            Next

            'フォルダの確認
            For Each di As System.IO.DirectoryInfo In dir.GetDirectories()
                If CheckBKLocalFileUsing(path & "\" & di.Name) Then Return True
            Next
        End If
        Return False
    End Function

    Public Sub UpdateProgress(ByVal LocalPath As String, ByVal BytesTotal As Long, ByVal BytesTransferred As Long, ByVal BytesPerSecond As Long)
        ' Finished bytes plus the current file's fraction, over the total. Example: total 1000,
        ' finished 400, current file 200 with 50 of 100 transferred gives (400 + 100) / 1000, half
        ' of Maximum.
        pbar.Value = pbar.Maximum * (BkLocalFileSize + CurrentFileSize * BytesTransferred / BytesTotal) / BkRemoteFileSize
        Label2.Text = String.Format("{0:#,##0} ファイル 中の {1:#,##0} ファイル をコピーしています...", BkRemoteFileCount, BkLocalFileCount + 1)
        Label3.Text = System.IO.Path.GetFileName(LocalPath)
        If BytesPerSecond = 0 Then
            Label4.Text = ""
        Else
            Label4.Text = String.Format("{0:#,##0} KB/s", BytesPerSecond / 1024)
        End If
        ' Downloads run on the UI thread, so DoEvents keeps the form painting during a transfer.
        Application.DoEvents()
    End Sub

    Private Sub SftpCon_TransferProgress(ByVal sender As Object, ByVal e As Rebex.Net.SftpTransferProgressEventArgs)
        ' Transfers from the info and list folders are left out so the bar measures only data
        ' files.
        If Not (e.RemotePath Like BkRemoteDirectory & "/info/*" Or e.RemotePath Like BkRemoteDirectory & "/list/*") Then
            UpdateProgress(e.LocalPath, e.BytesTotal, e.BytesTransferred, e.BytesPerSecond)
        End If
    End Sub

    Public Sub New(ByVal Target As String)
        ' この呼び出しはデザイナーに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        BkTarget = Target
    End Sub

    Private Sub fDownLoading_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Load が中止した（Close 済み）場合は何もしない（Mono は Load 中に閉じたフォームにも Shown を発生させる）
        If Me.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        'データファイルリストを取得
        GetBKRemoteFileList(BkRemoteDirectory, BkTempDirectory & "\DATA")

        'バックアップするファイルサイズの計算
        BkRemoteFileCount = 0
        BkRemoteFileSize = 0
        Dim BkRemoteFile As FileList
        ' The totals are taken after filtering, so skipped entries never count toward progress.
        For Each BkRemoteFile In BKRemoteFileList
            BkRemoteFileCount += 1
            BkRemoteFileSize += BkRemoteFile.Length
        Next

        ' Clearing the staging folder keeps leftovers from an earlier run from being copied into
        ' the data folder.
        If System.IO.Directory.Exists(BkTempDirectory & "\DATA") Then
            System.IO.Directory.Delete(BkTempDirectory & "\DATA", True)
        End If

        Dim BkRemoteFileInfo As FileList

        For Each BkRemoteFileInfo In BKRemoteFileList
            CurrentFileSize = BkRemoteFileInfo.Length
            'バックアップ用データファイルをダウンロード
            Try
                SftpCon.GetFile(BkRemoteFileInfo.RemoteDir & "/" & BkRemoteFileInfo.RemoteName, BkTempDirectory & "\" & BkRemoteFileInfo.LocalName)
            Catch ex As InvalidOperationException
                ' These two exception types end the restore without a message and without closing
                ' the form.
                Exit Sub
            Catch ex As SftpException
                Exit Sub
            Catch ex As Exception
                strMsg = "ファイルのダウンロードに失敗しました。処理を中止します。" & Environment.NewLine & Environment.NewLine _
                & "エラー内容：" & ex.Message
                MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                SftpCon.Disconnect()
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
                Exit Sub
            End Try

            'ダウンロードしたファイルの復元
            mFileEnc.DecryptFile(BkTempDirectory & "\" & BkRemoteFileInfo.LocalName, BkTempFile, EncPassword)

            'Dataファイルの保存
            Call MkDir(BkRemoteFileInfo.LocalDir)
            Dim zip As New ICSharpCode.SharpZipLib.Zip.FastZip
            zip.RestoreAttributesOnExtract = True
            zip.RestoreDateTimeOnExtract = True
            ' The same derived value serves as the decryption password and the zip password.
            zip.Password = EncPassword
            zip.ExtractZip(BkTempFile, BkRemoteFileInfo.LocalDir, Nothing)
            ' The server's modification time is applied to the file named LocalName in the
            ' destination folder, overriding the time restored from the archive.
            System.IO.File.SetLastWriteTime(BkRemoteFileInfo.LocalDir & "\" & BkRemoteFileInfo.LocalName, BkRemoteFileInfo.LastWriteTime)

            ' Counters advance only after extraction, so UpdateProgress measures the next file
            ' from this new baseline.
            BkLocalFileCount += 1
            BkLocalFileSize += BkRemoteFileInfo.Length
            Application.DoEvents()

        Next

        ' Nothing was extracted (no list, or every entry skipped): the data folder is kept and the
        ' restore is cancelled.
        If Not System.IO.Directory.Exists(BkTempDirectory & "\DATA") Then
            ' The cancel handler disconnects and closes the form with Cancel.
            btnCancel_Click(Nothing, Nothing)
            Exit Sub
        End If

        ' The data folder is replaced only after every listed file has been extracted. The old
        ' copy goes to the Recycle Bin; a data folder that does not exist yet is simply created.
        If System.IO.Directory.Exists(BkLocalDirectory) Then My.Computer.FileSystem.DeleteDirectory(BkLocalDirectory, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        My.Computer.FileSystem.CopyDirectory(BkTempDirectory & "\DATA", BkLocalDirectory)

        Try
            ' Disconnect errors are ignored because the data folder has already been replaced.
            SftpCon.Disconnect()
        Catch ex As Exception

        End Try

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub fDownLoading_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""

        LicenseKey = AppSetting.LicenseKey
        UserName = BFDecode("<LICENSE-DECODE-KEY>", LicenseKey.Replace("-", ""))
        UserPassword = EncryptString(UserName, "<USER-PASSWORD-KEY>")
        ' The remote path is fixed here, before Shown builds any server path from it.
        BkRemoteDirectory = BkRemoteDirectory.Replace("%UserName%", UserName)

        EncPassword = EncryptString(UserName, "YOUR-ENCRYPTION-KEY")


        BkLocalDirectory = ""
        ' Reads line by line and strips the tags as text, so "<DataFileDir>D:\Data</DataFileDir>"
        ' yields "D:\Data"; only the first such trimmed line is used.
        Dim objSr As System.IO.StreamReader = New System.IO.StreamReader(xmlFileMidenia)
        Dim strRead As String
        While objSr.Peek() >= 0
            strRead = objSr.ReadLine.Trim()
            If strRead Like "<DataFileDir>*" Then
                BkLocalDirectory = strRead.Replace("<DataFileDir>", "").Replace("</DataFileDir>", "")
                Exit While
            End If
        End While
        objSr.Close()
        If BkLocalDirectory.Length = 0 Then
            ' Falls back to the parent of the startup folder, e.g. "C:\App\bin" gives
            ' "C:\App\DATA".
            BkLocalDirectory = Application.StartupPath.Substring(0, Application.StartupPath.LastIndexOf(System.IO.Path.DirectorySeparatorChar)) + "\DATA"
        End If

        ' The lock check runs before connecting, so a locked file stops the restore without
        ' touching the server.
        If CheckBKLocalFileUsing(BkLocalDirectory) Then
            strMsg = "リストア対象に使用中のファイルがあります。リストア処理を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：リストア処理の中止", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        Label2.Text = "バックアップサーバーに接続しています..."
        Try
            SftpCon = New Sftp()
            SftpCon.Timeout = Timeout
            SftpCon.Connect(ServerAddress, ServerPort)
            SftpCon.Login(UserName, UserPassword)
            ' The progress handler is attached only after login succeeds.
            AddHandler SftpCon.TransferProgress, AddressOf SftpCon_TransferProgress
        Catch ex As Exception
            strMsg = "バックアップサーバーの接続に失敗しました。処理を中止します。" & Environment.NewLine & Environment.NewLine _
            & "エラー内容：" & ex.Message
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Exit Sub
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Also used by Shown when nothing was extracted, so it ends every cancelled restore the
        ' same way.
        SftpCon.Disconnect()
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
