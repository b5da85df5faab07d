' Lists the manual backups kept on an SFTP server for the current license and lets the user start
' a new backup or delete an existing one. On load, the license key is turned into an account name
' and password, the server is logged into, an expiration marker is checked, and each info entry is
' read into the list view before disconnecting. A backup is handed to a separate upload dialog. A
' delete opens its own connection and removes the matching entries under "info" and "list". The
' form needs an owner, whose position it takes on load and hands back on close.
Imports Rebex.Net

Public Class fBackup
    ''' <summary>
    ''' Each server operation creates a fresh instance, logs in and disconnects when done, so no
    ''' connection stays open between button clicks.
    ''' </summary>
    Dim SftpCon As Sftp

    Dim LicenseKey As String
    Dim UserName As String
    Dim UserPassword As String

    ''' <summary>
    ''' The %UserName% placeholder is replaced once the account name is known; afterwards the field
    ''' holds the concrete path, so later replacements change nothing.
    ''' </summary>
    Dim BkRemoteDirectory As String = "/home/%UserName%/s1obackup"

    ''' <summary>
    ''' Downloads the remote file into a temporary file and returns its first line, or an empty
    ''' string when the remote path does not exist. GetTempFileName already creates the file on
    ''' disk, so it is deleted on both branches.
    ''' </summary>
    Private Function sftpGetVal(ByVal path As String) As String
        Dim tempfn = System.IO.Path.GetTempFileName
        If (SftpCon.FileExists(path)) Then
            SftpCon.GetFile(path, tempfn)
            Dim retsr As New System.IO.StreamReader(tempfn)
            Dim retstr As String = retsr.ReadLine()
            retsr.Close()
            System.IO.File.Delete(tempfn)
            Return retstr
        Else
            System.IO.File.Delete(tempfn)
            Return ""
        End If
    End Function

    Private Sub fBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LicenseKey = AppSetting.LicenseKey
        ' Environment.Exit ends the whole process, not just this form, so every fatal check in
        ' this handler stops the application.
        If LicenseKey.Length = 0 Then
            strMsg = "ライセンスキーが入力されていません。処理を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Environment.Exit(0)
        End If

        ' Hyphens are stripped before decoding. The result must be "s1b" plus five digits, because
        ' each "#" in Like matches exactly one digit: "s1b12345" passes, while "s1b1234" fails.
        UserName = BFDecode("<LICENSE-DECODE-KEY>", LicenseKey.Replace("-", ""))
        If Not UserName Like "s1b#####" Then
            strMsg = "ライセンスキーに問題があります。処理を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)
        End If

        ' The password is derived from the account name, so it is never stored separately.
        UserPassword = EncryptString(UserName, "<USER-PASSWORD-KEY>")

        BkRemoteDirectory = BkRemoteDirectory.Replace("%UserName%", UserName)

        Try
            SftpCon = New Sftp
            SftpCon.Timeout = Timeout
            SftpCon.Connect(ServerAddress, ServerPort)
            SftpCon.Login(UserName, UserPassword)
        Catch ex As Exception
            strMsg = "バックアップサーバーの接続に失敗しました。処理を中止します。" + _
                Environment.NewLine + Environment.NewLine + _
                "エラー内容：" + ex.Message
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)
        End Try

        Dim expiration As String = sftpGetVal(BkRemoteDirectory + "/expiration")
        ' An absent or empty marker becomes "0" through implicit conversion, so a missing file is
        ' treated the same as an ended license.
        If expiration.Length = 0 Then expiration = 0

        If expiration = "0" Then
            strMsg = "ライセンス有効期間が終了しました。バックアップを作成を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：バックアップを作成の中止", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        ' Creates the account's backup folder when it does not exist yet.
        If Not SftpCon.DirectoryExists(BkRemoteDirectory) Then
            SftpCon.CreateDirectory(BkRemoteDirectory)
        End If

        Dim parts(1) As String
        Dim lvItem As ListViewItem

        Try
            Dim csftpItemCol As SftpItemCollection = SftpCon.GetList(BkRemoteDirectory + "/info")
            For Each sftpItem As SftpItem In csftpItemCol
                ' "manual-##" requires exactly two digits, so "manual-03" is listed and "manual-3"
                ' is skipped. Each file's first line is parsed as a date; an unparsable value
                ' throws, and the Catch below ends the application.
                If sftpItem.IsFile And sftpItem.Name Like "manual-##" Then
                    Dim strItem = sftpGetVal(BkRemoteDirectory + "/info/" + sftpItem.Name)
                    Dim backuptime As DateTime = DateTime.Parse(strItem)
                    parts(0) = backuptime.ToString("yyyy-MM-dd HH:mm:ss")
                    ' Column 1 keeps the remote file name, which btnDelete_Click uses to build
                    ' both paths it deletes.
                    parts(1) = sftpItem.Name
                    lvItem = New ListViewItem(parts)
                    lvBackupList.Items.Add(lvItem)
                End If
            Next
        Catch ex As Exception
            strMsg = "バックアップファイル情報の取得に失敗しました。処理を中止します。" + _
                Environment.NewLine + Environment.NewLine + _
                "エラー内容：" + ex.Message
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)
        End Try

        ' Errors on disconnect are ignored because the list has already been filled.
        Try : SftpCon.Disconnect() : Catch ex As Exception : End Try

        ' Requires the form to be shown with an owner, since Owner is read here.
        Me.Location = Owner.Location
    End Sub

    ''' <summary>
    ''' Returns the position to the owner and shows it again, undoing the hide the owner is expected
    ''' to do while this form is open.
    ''' </summary>
    Private Sub fBackup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Owner.Location = Me.Location
        Owner.Show()
        Owner.Refresh()
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        strMsg = "禅の至宝のデータファイルをバックアップしますか？" + _
            Environment.NewLine + _
            "バックアップが5件を越えた場合は、一番古いバックアップが削除されます。"

        If MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo, _
               MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Stays hidden while fUploading runs. OK closes this form after the success message,
            ' while Cancel shows it again.
            Me.Hide()

            Dim uploading As New fUploading
            Select Case uploading.ShowDialog(Me)
                Case Windows.Forms.DialogResult.OK
                    strMsg = "データファイルのバックアップを完了しました。"

                    MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    uploading.Dispose()
                    Me.Close()
                Case Windows.Forms.DialogResult.Cancel
                    strMsg = "データファイルのバックアップを中止しました。"

                    MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    uploading.Dispose()

                    Me.Show()
                    Me.Refresh()
            End Select
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lvBackupList.SelectedItems.Count = 0 Then
            strMsg = "削除を行なう対象のバックアップファイルを選択してください。"

            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            strMsg = "「" + lvBackupList.SelectedItems(0).Text + "」のバックアップファイルを削除しますか？" + _
                Environment.NewLine + _
                "一度削除すると元に戻すことはできませんので十分ご注意ください。"

            If MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo, _
                   MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            ' Repeats the license check and login from load because that connection was closed
            ' once the list was filled.
            LicenseKey = AppSetting.LicenseKey
            If LicenseKey.Length = 0 Then
                strMsg = "ライセンスキーが入力されていません。処理を中止します。"
                MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Environment.Exit(0)
            End If

            UserName = BFDecode("<LICENSE-DECODE-KEY>", LicenseKey.Replace("-", ""))
            If Not UserName Like "s1b#####" Then
                strMsg = "ライセンスキーに問題があります。処理を中止します。"
                MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Environment.Exit(0)
            End If

            UserPassword = EncryptString(UserName, "<USER-PASSWORD-KEY>")

            BkRemoteDirectory = BkRemoteDirectory.Replace("%UserName%", UserName)

            Try
                SftpCon = New Sftp
                SftpCon.Timeout = Timeout
                SftpCon.Connect(ServerAddress, ServerPort)
                SftpCon.Login(UserName, UserPassword)
            Catch ex As Exception
                strMsg = "バックアップサーバーの接続に失敗しました。処理を中止します。" + _
                    Environment.NewLine + Environment.NewLine + _
                    "エラー内容：" + ex.Message
                MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Environment.Exit(0)
            End Try

            Try
                ' Both entries share the file name kept in column 1, and the info entry is deleted
                ' first. On any error the row stays in the list.
                SftpCon.DeleteFile(BkRemoteDirectory + "/info/" + lvBackupList.SelectedItems(0).SubItems(1).Text)
                SftpCon.DeleteFile(BkRemoteDirectory + "/list/" + lvBackupList.SelectedItems(0).SubItems(1).Text)
            Catch ex As Exception
                strMsg = "バックアップファイルの削除に失敗しました。" + _
                    Environment.NewLine + Environment.NewLine + _
                    "エラー内容：" + ex.Message
                MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Try : SftpCon.Disconnect() : Catch ex2 As Exception : End Try
                Exit Sub
            End Try

            Try : SftpCon.Disconnect() : Catch ex As Exception : End Try

            ' Only the first selected row is handled, and it is removed locally only after both
            ' remote deletions succeed.
            lvBackupList.SelectedItems(0).Remove()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
