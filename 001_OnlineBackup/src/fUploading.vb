Imports System.IO

''' <summary>
''' Backs up a local data folder to an SFTP server as password-zipped, encrypted copies, showing
''' progress in this dialog. Load works out the account and the local folder, refuses to run if a
''' file there can't be opened or the folder is over the server's size limit, and connects. Shown
''' then lists the files, uploads each changed one under a temporary ".filepart" name, and renames
''' them all once the loop ends. Afterwards it writes an info and a list file as snapshot
''' "manual-00" and renumbers older snapshots, keeping five. Cancel and the closing timer share the
''' connection and DialogResult with the loop.
''' </summary>
Public Class fUploading
    Inherits System.Windows.Forms.Form

#Region "Member Declarations"

    Private SftpCon As Rebex.Net.Sftp

    Private LicenseKey As String

    Private UserName As String
    Private UserPassword As String
    Private EncPassword As String

    Private BkLocalDirectory As String
    ''' <summary>
    ''' The %UserName% placeholder is replaced in Load, so every remote path below must be built
    ''' after Load runs.
    ''' </summary>
    Private BkRemoteDirectory As String = "/home/%UserName%/s1obackup"
    ''' <summary>
    ''' The trailing separator is dropped because later code appends "\" and a file name itself.
    ''' </summary>
    Private BkTempDirectory As String = System.IO.Path.GetTempPath.Substring(0, System.IO.Path.GetTempPath.Length - 1)
    ''' <summary>
    ''' One temporary zip target, overwritten for every file that is uploaded.
    ''' </summary>
    Private BkTempFile As String = System.IO.Path.GetTempFileName

    ''' <summary>
    ''' Holds FileList structures; being value types, an edited element must be written back by
    ''' index for the change to persist.
    ''' </summary>
    Private BKLocalFileList As New ArrayList

    Private BkLocalFileCount As Integer
    Private BkLocalFileSize As Int64
    ''' <summary>
    ''' Counts and bytes of files handled so far, uploaded or skipped, which drive the label and the
    ''' overall progress bar.
    ''' </summary>
    Private BkRemoteFileCount As Integer
    Private BkRemoteFileSize As Int64
    ''' <summary>
    ''' Weight of the file now being transferred: progress events scale their byte counts by it, and
    ''' it is 0 while a file is being zipped.
    ''' </summary>
    Private CurrentFileSize As Int64

    Private Structure FileList
        Dim LocalName As String
        Dim RemoteName As String
        Dim LocalDir As String
        Dim RemoteDir As String
        Dim Length As Int64
        Dim LastWriteTime As DateTime
        ''' <summary>
        ''' True while the file still needs uploading; Shown clears it when an identical remote copy
        ''' exists.
        ''' </summary>
        Dim BkFlg As Boolean
    End Structure


#End Region

#Region "Methods"
    ''' <summary>
    ''' Downloads the remote file to a new temp file and returns its first line, or "" when the
    ''' remote file does not exist.
    ''' </summary>
    Private Function sftpGetVal(ByVal path As String) As String
        Dim tmp As String
        Dim str As String
        Dim rd As System.IO.StreamReader

        tmp = System.IO.Path.GetTempFileName

        If SftpCon.FileExists(path) Then

            SftpCon.GetFile(path, tmp)
            rd = New System.IO.StreamReader(tmp)

            str = rd.ReadLine
            rd.Close()
        Else
            str = ""
        End If

        Return str
    End Function

    ''' <summary>
    ''' Sums file lengths in bytes, recursing into every subfolder; returns 0 for a missing path.
    ''' </summary>
    Private Function GetDirectorySize(ByVal path As String) As Int64
        Dim size As Int64 = 0
        Dim dir As DirectoryInfo
        Dim file As FileInfo
        Dim underDir As DirectoryInfo

        If Directory.Exists(path) Then
            dir = New DirectoryInfo(path)
            For Each file In dir.GetFiles()
                size += file.Length
            Next
            For Each underDir In dir.GetDirectories()
                size += GetDirectorySize(underDir.FullName)
            Next
        End If
        Return size
    End Function

    ''' <summary>
    ''' Creates parents first by recursion; recursion stops once the parent is two characters or
    ''' fewer, e.g. the drive "C:", which is never created.
    ''' </summary>
    Private Function MkDir(ByVal path As String) As Boolean
        If Not Directory.Exists(path) Then
            Dim parentPath As String = path.Substring(0, path.LastIndexOf("\"))
            If parentPath.Length > 2 Then
                If Not MkDir(parentPath) Then
                    Return False
                End If
            End If
            Try
                Directory.CreateDirectory(path)
            Catch ex As Exception
                Return False
            End Try
        End If
        Return True
    End Function


    ''' <summary>
    ''' Remote counterpart of MkDir: recursion stops when the parent is empty, so "/a/b" creates
    ''' "/a" and then "/a/b".
    ''' </summary>
    Private Function sftpMkDir(ByVal path As String) As Boolean
        If Not SftpCon.DirectoryExists(path) Then
            Dim parentPath As String = path.Substring(0, path.LastIndexOf("/"))
            If parentPath.Length > 0 Then
                If Not sftpMkDir(parentPath) Then
                    Return False
                End If
            End If
            Try
                SftpCon.CreateDirectory(path)
            Catch ex As Exception
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Walks the folder tree, adding one entry per file; all entries target the single flat "/file"
    ''' remote folder, so the remote name carries the write time to the millisecond and the length,
    ''' e.g. "a.txt.&lt;17-digit stamp&gt;-1234".
    ''' </summary>
    Private Sub GetBKLocalFileList(ByVal localDirectory As String, ByVal remoteDirectory As String)
        Dim file As FileList
        If Directory.Exists(localDirectory) Then
            Dim dir As DirectoryInfo = New DirectoryInfo(localDirectory)
            For Each getfile In dir.GetFiles()
                file.LocalName = getfile.Name
                file.RemoteName = getfile.Name & "." & getfile.LastWriteTime.ToString("yyyyMMddHHmmssfff") & "-" & getfile.Length

                file.LocalDir = localDirectory
                file.RemoteDir = BkRemoteDirectory & "/file"
                file.Length = getfile.Length
                file.LastWriteTime = getfile.LastWriteTime
                file.BkFlg = True

                BKLocalFileList.Add(file)
            Next getfile
            For Each getdir In dir.GetDirectories()
                GetBKLocalFileList(localDirectory & "\" & getdir.Name, remoteDirectory & "/" & getdir.Name)
            Next getdir
        End If
    End Sub

    ''' <summary>
    ''' Subfolders are processed first, then remote folders with no local counterpart are removed
    ''' and remote files are deleted when the local file is absent or its write time string differs
    ''' from the remote modified time.
    ''' </summary>
    Private Function sftpDeleteItems(ByVal localDirectory As String, ByVal remoteDirectory As String) As Boolean
        Dim remoteItems As Rebex.Net.SftpItemCollection
        remoteItems = SftpCon.GetList(remoteDirectory)

        For Each item As Rebex.Net.SftpItem In remoteItems
            If item.IsDirectory Then
                sftpDeleteItems(localDirectory & "\" & item.Name, remoteDirectory & "/" & item.Name)
            End If
        Next

        For Each item As Rebex.Net.SftpItem In remoteItems
            If item.IsDirectory Then
                If Not Directory.Exists(localDirectory & "\" & item.Name) Then
                    SftpCon.RemoveDirectory(remoteDirectory & "/" & item.Name)
                End If
            Else
                If Not File.Exists(localDirectory & "\" & item.Name) Then
                    SftpCon.DeleteFile(remoteDirectory & "/" & item.Name)
                Else
                    Dim l_dt As DateTime = File.GetLastWriteTime(localDirectory & "\" & item.Name)
                    Dim r_dt As DateTime = item.Modified

                    If l_dt.ToString <> r_dt.ToString Then
                        SftpCon.DeleteFile(remoteDirectory & "/" & item.Name)
                    End If
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' A file counts as in use when opening it for reading throws; the search stops at the first
    ''' such file, and a missing folder gives False.
    ''' </summary>
    Private Function CheckBKLocalFileUsing(ByVal path As String) As Boolean
        If Directory.Exists(path) Then
            Dim dir As DirectoryInfo = New DirectoryInfo(path)
            For Each getfile In dir.GetFiles()
                Try
                    Dim rd As StreamReader = New StreamReader(getfile.FullName)
                    rd.Close()
                Catch ex As Exception
                    Return True
                End Try
            Next getfile

            For Each getdir In dir.GetDirectories()
                If CheckBKLocalFileUsing(path & "\" & getdir.Name) Then
                    Return True
                End If
            Next getdir
        End If
        Return False
    End Function

    Public Sub UpdateProgress(ByVal LocalPath As String, ByVal BytesTotal As Int64, ByVal BytesTransferred As Int64, ByVal BytesPerSecond As Int64)
        Dim currentTransferred As Double = 0
        ' Maps this transfer's bytes onto the original file size, e.g. 500 of 2,000 bytes sent for
        ' a 1,000-byte file counts as 250.
        If BytesTotal <> 0 Then currentTransferred = CDbl(CurrentFileSize) * BytesTransferred / BytesTotal
        If BkLocalFileSize <> 0 Then
            ' Overall fraction is bytes of finished files plus the scaled part of the current one
            ' over all bytes, e.g. (3,000 + 250) / 13,000 of the bar's maximum.
            pbar.Value = pbar.Maximum * (BkRemoteFileSize + currentTransferred) / BkLocalFileSize
        End If
        Label2.Text = System.String.Format("{0:#,##0} ファイル 中の {1:#,##0} ファイル をコピーしています...", BkLocalFileCount, BkRemoteFileCount + 1)
        Label3.Text = System.IO.Path.GetFileName(LocalPath)
        If BytesPerSecond = 0 Then
            Label4.Text = ""
        Else
            Label4.Text = System.String.Format("{0:#,##0} KB/s", BytesPerSecond / 1024)
        End If
        ' Lets the form repaint and lets a Cancel click run between progress events.
        Application.DoEvents()
    End Sub

    Private Sub SftpCon_TransferProgress(ByVal sender As Object, ByVal e As Rebex.Net.SftpTransferProgressEventArgs)
        ' Transfers of the info, list, expiration and sizelimit paths are left out so that
        ' metadata traffic does not move the bar.
        If Not e.RemotePath Like BkRemoteDirectory & "/info/*" And Not e.RemotePath Like BkRemoteDirectory & "/list/*" And Not e.RemotePath = BkRemoteDirectory & "/expiration" And Not e.RemotePath = BkRemoteDirectory & "/sizelimit" Then
            UpdateProgress(e.LocalPath, e.BytesTotal, e.BytesTransferred, e.BytesPerSecond)
        End If
    End Sub

    Private Sub fUpLoading_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Load が中止した（Close 済み）場合は何もしない（Mono は Load 中に閉じたフォームにも Shown を発生させる）
        If Me.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' The list is built only here, after Load has fixed the local folder and the remote root.
        GetBKLocalFileList(BkLocalDirectory, BkRemoteDirectory & "/file")

        ' バックアップファイル数とサイズをカウント
        BkLocalFileCount = 0
        BkLocalFileSize = 0
        For Each bkfile As FileList In BKLocalFileList
            BkLocalFileCount += 1
            BkLocalFileSize += bkfile.Length
        Next bkfile

        ' リモート側にディレクトリが無ければ作成
        sftpMkDir(BkRemoteDirectory & "/info")
        sftpMkDir(BkRemoteDirectory & "/file")
        sftpMkDir(BkRemoteDirectory & "/list")

        ' リモート側にコピー
        Dim i As Integer
        For i = 0 To BKLocalFileList.Count - 1
            Dim bkfile As FileList = BKLocalFileList(i)
            ' A file is skipped only if a remote copy with the same stamped name exists and its
            ' date string equals the local one, which holds after SetFileDateTime below; the
            ' comparison uses default DateTime strings, so differences below that text's
            ' resolution are ignored.
            If SftpCon.FileExists(bkfile.RemoteDir & "/" & bkfile.RemoteName) Then
                Dim localModDate As DateTime = File.GetLastWriteTime(bkfile.LocalDir & "\" & bkfile.LocalName)
                Dim remoteModDate As DateTime = SftpCon.GetFileDateTime(bkfile.RemoteDir & "/" & bkfile.RemoteName)

                If localModDate.ToString = remoteModDate.ToString Then
                    bkfile.BkFlg = False
                    BKLocalFileList(i) = bkfile
                End If
            End If

            If bkfile.BkFlg Then
                ' Zero weight during zipping keeps the bar at the bytes already done while the
                ' file name is shown.
                CurrentFileSize = 0
                UpdateProgress(bkfile.LocalName, bkfile.Length, bkfile.Length, 0)

                Dim fz As New ICSharpCode.SharpZipLib.Zip.FastZip()
                ' パスワードを設定する
                fz.Password = EncPassword
                ' Zips only this one file from its folder without recursing: the filter is the
                ' escaped separator, the name with $ ( ) + [ ^ escaped, and an end anchor.
                fz.CreateZip(BkTempFile, bkfile.LocalDir, False, System.Text.RegularExpressions.Regex.Escape(Path.DirectorySeparatorChar) & bkfile.LocalName.Replace("$", "\$").Replace("(", "\(").Replace(")", "\)").Replace("+", "\+").Replace("[", "\[").Replace("^", "\^") & "$", Nothing)
                ' The zip goes through mFileEnc.EncryptFile into the temp folder under the file's
                ' local name, which is the file actually uploaded.
                mFileEnc.EncryptFile(BkTempFile, BkTempDirectory & "\" & bkfile.LocalName, EncPassword)
                Try
                    ' A ".filepart" left by an interrupted run is removed before uploading again.
                    If SftpCon.FileExists(bkfile.RemoteDir & "/" & bkfile.RemoteName & ".filepart") Then
                        SftpCon.DeleteFile(bkfile.RemoteDir & "/" & bkfile.RemoteName & ".filepart")
                    End If
                    sftpMkDir(bkfile.RemoteDir)

                    ' 進捗を指定
                    CurrentFileSize = bkfile.Length

                    ' Uploading to ".filepart" keeps the final stamped name absent until the
                    ' rename pass after the loop.
                    SftpCon.PutFile(BkTempDirectory & "\" & bkfile.LocalName, bkfile.RemoteDir & "/" & bkfile.RemoteName & ".filepart")
                    ' Copying the local write time onto the remote file is what lets the date
                    ' check above skip it on a later run.
                    SftpCon.SetFileDateTime(bkfile.RemoteDir & "/" & bkfile.RemoteName & ".filepart", bkfile.LastWriteTime)
                Catch ex As InvalidOperationException
                    Exit Sub
                Catch ex As Rebex.Net.SftpException
                    Exit Sub
                Catch ex As Exception
                    strMsg = "ファイルのアップロードに失敗しました。処理を中止します。" & Environment.NewLine & Environment.NewLine & "エラー内容：" & ex.Message
                    MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    SftpCon.Disconnect()
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Me.Close()
                    Exit Sub
                End Try
                BkRemoteFileCount += 1
                BkRemoteFileSize += bkfile.Length
                Application.DoEvents()
            Else
                ' A skipped file is counted at full size so the bar still advances by its bytes;
                ' the short sleep keeps the display readable.
                CurrentFileSize = bkfile.Length
                UpdateProgress(bkfile.LocalName, bkfile.Length, bkfile.Length, 0)

                Threading.Thread.Sleep(50)
                BkRemoteFileCount += 1
                BkRemoteFileSize += bkfile.Length
                Application.DoEvents()
            End If
            ' Cancel, clicked during DoEvents, has disconnected and closed the form.
            If Me.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Next i

        ' Any manual-00 left over is removed first, as the rotation below expects manual-00 to be
        ' only this run's snapshot.
        If SftpCon.FileExists(BkRemoteDirectory & "/info/manual-00") Then SftpCon.DeleteFile(BkRemoteDirectory & "/info/manual-00")
        If SftpCon.FileExists(BkRemoteDirectory & "/list/manual-00") Then SftpCon.DeleteFile(BkRemoteDirectory & "/list/manual-00")

        ' Renames happen only after every upload finished, replacing any existing file of the
        ' final name.
        For i = 0 To BKLocalFileList.Count - 1
            Dim bkfile As FileList = BKLocalFileList(i)
            If bkfile.BkFlg Then
                If SftpCon.FileExists(bkfile.RemoteDir & "/" & bkfile.RemoteName & ".filepart") Then
                    If SftpCon.FileExists(bkfile.RemoteDir & "/" & bkfile.RemoteName) Then
                        SftpCon.DeleteFile(bkfile.RemoteDir & "/" & bkfile.RemoteName)
                    End If
                    SftpCon.Rename(bkfile.RemoteDir & "/" & bkfile.RemoteName & ".filepart", bkfile.RemoteDir & "/" & bkfile.RemoteName)
                End If
            End If
        Next i

        ' infoファイルとlistファイルを作成
        ' ファイルコピー完了後作成する。
        Dim utf8 As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift_jis")

        ' The info file holds just the finish time as "yyyy-MM-dd HH:mm:ss"; both files are
        ' written in Shift_JIS despite the variable name.
        Dim filewr As StreamWriter = New StreamWriter(BkTempDirectory & "\" & "info", False, utf8)
        filewr.Write(Now.ToString("yyyy-MM-dd HH:mm:ss"))
        filewr.Close()

        filewr = New StreamWriter(BkTempDirectory & "\" & "list", False, utf8)

        For i = 0 To BKLocalFileList.Count - 1
            Dim bkfile As FileList = BKLocalFileList(i)
            ' One tab-separated line per file: stamped remote name, local name, and the folder
            ' relative to the backup root, "" for the root itself or e.g. "\sub".
            filewr.WriteLine(bkfile.RemoteName & vbTab & bkfile.LocalName & vbTab & bkfile.LocalDir.Replace(BkLocalDirectory, ""))
        Next i

        filewr.Close()
        SftpCon.PutFile(BkTempDirectory & "\" & "info", BkRemoteDirectory & "/info/manual-00")
        SftpCon.PutFile(BkTempDirectory & "\" & "list", BkRemoteDirectory & "/list/manual-00")

        ' manual-00～manual-04　以外を削除
        Dim manualList As New ArrayList
        Dim remoteItems As Rebex.Net.SftpItemCollection
        ' In Like, "#" matches one digit, so only names such as "manual-03" are taken; the info
        ' folder alone decides which list files are renamed too.
        remoteItems = SftpCon.GetList(BkRemoteDirectory & "/info")
        For Each item As Rebex.Net.SftpItem In remoteItems
            If item.IsFile And item.Name Like "manual-##" Then
                manualList.Add(item.Name)
            End If
        Next item
        For Each item As Rebex.Net.SftpItem In remoteItems
            If item.IsFile And item.Name Like "manual-##" Then
                ' Every snapshot is first moved aside to ".rename" so renumbering cannot collide
                ' with a name still in use.
                SftpCon.Rename(BkRemoteDirectory & "/info/" & item.Name, BkRemoteDirectory & "/info/" & item.Name & ".rename")
                SftpCon.Rename(BkRemoteDirectory & "/list/" & item.Name, BkRemoteDirectory & "/list/" & item.Name & ".rename")
            End If
        Next item
        ' Two-digit names sort the same as their numbers, so the highest-numbered (oldest) are at
        ' the end.
        manualList.Sort()
        While manualList.Count > 5
            ' Trims to five, e.g. manual-00 through manual-05 loses manual-05.
            SftpCon.DeleteFile(BkRemoteDirectory & "/info/" & manualList(manualList.Count - 1).ToString & ".rename")
            SftpCon.DeleteFile(BkRemoteDirectory & "/list/" & manualList(manualList.Count - 1).ToString & ".rename")
            manualList.RemoveAt(manualList.Count - 1)
        End While

        While manualList.Count > 0
            ' Renames from the end, each to its 1-based position: manual-04 becomes manual-05, and
            ' so on down to the new manual-00 becoming manual-01.
            SftpCon.Rename(BkRemoteDirectory & "/info/" & manualList(manualList.Count - 1).ToString & ".rename", BkRemoteDirectory & "/info/manual-" & (manualList.Count).ToString("00"))
            SftpCon.Rename(BkRemoteDirectory & "/list/" & manualList(manualList.Count - 1).ToString & ".rename", BkRemoteDirectory & "/list/manual-" & (manualList.Count).ToString("00"))
            manualList.RemoveAt(manualList.Count - 1)
        End While


        Try
            ' Disconnect errors are ignored, as the backup is already complete by this point.
            SftpCon.Disconnect()
        Catch ex As Exception

        End Try

        ' Cancel is disabled so the finished state can only end through the timer with OK.
        btnCancel.Enabled = False
        Label2.Text = "オンラインバックアップを完了しました。"
        Label3.Text = ""
        Label4.Text = ""
        pbar.Value = pbar.Maximum

        Timer1.Enabled = True

    End Sub

    Private Sub fUpLoading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""

        LicenseKey = AppSetting.LicenseKey

        ' The login name comes from BFDecode of the license key with hyphens removed; the same
        ' name then yields both the login password and the archive password through EncryptString
        ' with different keys.
        UserName = BFDecode("<LICENSE-DECODE-KEY>", LicenseKey.Replace("-", ""))
        UserPassword = mStringEnc.EncryptString(UserName, "<USER-PASSWORD-KEY>")

        BkRemoteDirectory = BkRemoteDirectory.Replace("%UserName%", UserName)

        EncPassword = mStringEnc.EncryptString(UserName, "YOUR-ENCRYPTION-KEY")

        ' XMLファイルからデータファイルがあるフォルダを取得
        Dim rd As StreamReader
        Dim line As String

        BkLocalDirectory = ""
        rd = New StreamReader(xmlFileMidenia)

        ' The settings file is scanned as plain text: the first trimmed line starting with
        ' <DataFileDir> supplies the folder once its tags are stripped, so the element must be on
        ' one line.
        While (rd.Peek() >= 0)
            line = rd.ReadLine().Trim
            If line Like "<DataFileDir>*" Then
                BkLocalDirectory = line.Replace("<DataFileDir>", "").Replace("</DataFileDir>", "")
                Exit While
            End If
        End While
        rd.Close()

        If BkLocalDirectory.Length = 0 Then
            ' Fallback is a DATA folder beside the startup folder, e.g. startup "C:\App\Bin" gives
            ' "C:\App\DATA".
            BkLocalDirectory = Application.StartupPath.Substring(0, Application.StartupPath.LastIndexOf(Path.DirectorySeparatorChar)) & "\DATA"
        End If

        If CheckBKLocalFileUsing(BkLocalDirectory) = True Then
            strMsg = "バックアップ対象に使用中のファイルがあるのでバックアップ処理を中止します。"
            MessageBox.Show(strMsg, "擔雪Ⅱオンラインバックアップ：バックアップ処理の中止", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ' Closing with Cancel during Load is what the Cancel check at the top of Shown
            ' detects.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        Label2.Text = "バックアップサーバーに接続しています..."

        Try
            SftpCon = New Rebex.Net.Sftp()
            SftpCon.Timeout = Timeout
            SftpCon.Connect(ServerAddress, ServerPort)
            SftpCon.Login(UserName, UserPassword)

            ' The handler is attached before the size limit is read, which is why that path is
            ' filtered out in the handler.
            AddHandler SftpCon.TransferProgress, AddressOf SftpCon_TransferProgress

        Catch ex As Exception
            strMsg = "バックアップサーバーの接続に失敗しました。処理を中止します。" & Environment.NewLine & Environment.NewLine & "エラー内容：" & ex.Message
            MessageBox.Show(strMsg, "擔雪Ⅱオンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End Try

        ' サイズの確認
        Dim sizeLimit As String

        sizeLimit = sftpGetVal(BkRemoteDirectory & "/sizelimit")
        ' A missing sizelimit file means 100; the limit is in gigabytes.
        If sizeLimit.Length = 0 Then sizeLimit = 100

        ' Bytes are divided by 1024 three times, e.g. 150 GB against a limit of 100 aborts the
        ' backup.
        If GetDirectorySize(BkLocalDirectory) / 1024 / 1024 / 1024 > Integer.Parse(sizeLimit) Then
            strMsg = System.String.Format("バックアップ対象のファイルサイズが制限値（ {0:#,##0} GB ）を越えているのでバックアップ処理を中止します。" & Environment.NewLine & Environment.NewLine & "制限値の変更や対処方法については、禅の至宝サポート係までお問い合わせください。", Integer.Parse(sizeLimit))
            MessageBox.Show(strMsg, "擔雪Ⅱオンラインバックアップ：バックアップ処理の中止", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Disconnecting lets the upload loop return from DoEvents and see Cancel, or fail into its
        ' silent exits.
        SftpCon.Disconnect()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Fires only after Shown has enabled the timer on success, closing the dialog with OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

#End Region

End Class
