' Lets the user pick an online backup and restore the data files from it. On load, the form reads
' the license key, derives the SFTP user name and password from it, and opens a connection. While
' connected, it checks the expiration marker, then lists manual and automatic backups from the
' info folder. It disconnects before the user chooses. The restore itself is handed to
' fDownloading, and this form is hidden until that dialog returns.
Imports Rebex.Net
Imports System.Security
Imports System.IO

Public Class fRestore
    '-----------------------------------------------------------------------
    ' モジュールレベル変数
    '-----------------------------------------------------------------------
    Dim SftpCon As Sftp
    Dim LicenseKey As String
    Dim UserName As String
    Dim UserPassword As String
    ''' <summary>
    ''' %UserName% is a placeholder that the load handler replaces with the decoded user name.
    ''' </summary>
    Dim BkRemoteDirectory As String = "/home/%UserName%/s1obackup"

    '-----------------------------------------------------------------------
    ' バックアップ先からテキストファイルを取得する
    '-----------------------------------------------------------------------
    Private Function sftpGetVal(ByVal remotePath As String) As String
        ' A temporary local file receives the download, and it is deleted on both branches.
        Dim tmp As String = Path.GetTempFileName

        ' A missing remote file yields an empty string rather than an exception, and only the
        ' first line of an existing file is returned.
        If SftpCon.FileExists(remotePath) Then
            SftpCon.GetFile(remotePath, tmp)
            Dim sr As New StreamReader(tmp)
            Dim RetVal As String = sr.ReadLine()
            sr.Close()
            File.Delete(tmp)
            Return RetVal
        Else
            File.Delete(tmp)
            Return ""
        End If
    End Function

    '-----------------------------------------------------------------------
    ' フォームロード
    '-----------------------------------------------------------------------
    Private Sub fRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ライセンスキー：mMain
        LicenseKey = AppSetting.LicenseKey
        If LicenseKey.Length = 0 Then
            'ライセンスキーが入力されていない場合は処理中断
            strMsg = "ライセンスキーが入力されていません。処理を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Environment.Exit ends the whole process, not just this form.
            Environment.Exit(0)
        End If

        'ユーザー名(mBlowfish）/パスワード(mStringEnc)
        UserName = BFDecode("<LICENSE-DECODE-KEY>", LicenseKey.Replace("-", ""))
        ' The decoded name must be "s1b" followed by exactly five digits, otherwise the key is
        ' rejected.
        If UserName Like "s1b#####" = False Then
            'ライセンスキーが不正な場合は処理中断
            strMsg = "ライセンスキーに問題があります。処理を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)
        End If
        ' The login password is computed from the user name, so it depends only on the license
        ' key.
        UserPassword = EncryptString(UserName, "<USER-PASSWORD-KEY>")

        'リモートディレクトリ名(ユーザー名デフォルトを置換)
        BkRemoteDirectory = BkRemoteDirectory.Replace("%UserName%", UserName)

        'SFTP接続オープン
        Try
            SftpCon = New Sftp
            SftpCon.Timeout = Timeout
            SftpCon.Connect(ServerAddress, ServerPort)
            SftpCon.Login(UserName, UserPassword)
        Catch ex As Exception
            strMsg = "バックアップサーバーの接続に失敗しました。処理を中止します。" _
                   & Environment.NewLine & Environment.NewLine _
                   & "エラー内容：" & ex.Message
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)
        End Try

        'ライセンス有効チェック
        Dim ExperationDate As String = sftpGetVal(BkRemoteDirectory & "/expiration")
        If ExperationDate.Length = 0 Then
            ' Assigning 0 to the string stores "0", so a missing or empty expiration file is
            ' treated as expired by the next check.
            ExperationDate = 0
        End If

        If ExperationDate = "0" Then
            'ライセンスの有効期間が切れている場合は、復元を行なわずに終了する
            strMsg = "ライセンス有効期間が終了しました。バックアップから復元を中止します。"
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：バックアップから復元の中止", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Closing here stops the load, so no listing is fetched.
            Me.Close()
            Exit Sub
        End If

        ' A two-element row buffer is reused for every list item: index 0 holds the formatted
        ' backup time and index 1 holds the info file name.
        Dim tmpList(1) As String

        'バックアップフォルダのチェック
        If SftpCon.DirectoryExists(BkRemoteDirectory) = False Then
            SftpCon.CreateDirectory(BkRemoteDirectory)
        End If

        'バックアップ一覧情報表示
        Try
            '手動バックアップに関する情報を表示
            Dim filelist As SftpItemCollection
            Dim li As ListViewItem
            filelist = SftpCon.GetList(BkRemoteDirectory & "/info")
            For Each fi As SftpItem In filelist
                ' Manual backups are files named "manual-" plus two digits and go into the first
                ' list group.
                If fi.IsFile And fi.Name Like "manual-##" Then
                    Dim bkDate As String = sftpGetVal(BkRemoteDirectory & "/info/" & fi.Name)
                    ' Each info file's first line must parse as a date, or the catch below aborts
                    ' the program.
                    Dim bkDT As Date = Date.Parse(bkDate)
                    tmpList(0) = bkDT.ToString("yyyy-MM-dd HH:mm:ss")
                    tmpList(1) = fi.Name
                    li = New ListViewItem(tmpList)
                    li.Group = lvBackupList.Groups(0)
                    lvBackupList.Items.Add(li)
                End If
            Next

            '自動バックアップに関する情報を表示
            For Each fi As SftpItem In filelist
                ' Automatic backups are files named four digits, dash, two digits, dash, two
                ' digits, and go into the second group.
                If fi.IsFile And fi.Name Like "####-##-##" Then
                    Dim bkDate As String = sftpGetVal(BkRemoteDirectory & "/info/" & fi.Name)
                    Dim bkDT As Date = Date.Parse(bkDate)

                    tmpList(0) = bkDT.ToString("yyyy-MM-dd HH:mm:ss")
                    tmpList(1) = fi.Name
                    li = New ListViewItem(tmpList)
                    li.Group = lvBackupList.Groups(1)
                    lvBackupList.Items.Add(li)
                End If
            Next
            ' The list is sorted after both passes, and toggling Visible re-displays it.
            lvBackupList.Sort()
            lvBackupList.Visible = False
            lvBackupList.Visible = True


        Catch ex As Exception
            strMsg = "バックアップファイル情報の取得に失敗しました。処理を中止します。" _
                   & Environment.NewLine & Environment.NewLine _
                   & "エラー内容：" & ex.Message
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)
        End Try

        'SFTP接続切断
        Try
            ' Errors on disconnect are ignored, because the listing has already been read.
            SftpCon.Disconnect()
        Catch ex As Exception

        End Try

        Me.Location = Owner.Location
    End Sub

    Private Sub fRestore_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Hands this form's position back to the owner and shows it again, mirroring the placement
        ' copied from the owner at load.
        Owner.Location = Me.Location
        Owner.Show()
        Owner.Refresh()
    End Sub

    '-----------------------------------------------------------------------
    ' ボタンイベント
    '-----------------------------------------------------------------------
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        If lvBackupList.SelectedItems.Count = 0 Then
            strMsg = "復元を行なう対象のバックアップファイルを選択してください。"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        strMsg = "「" & lvBackupList.SelectedItems(0).Text & "」のバックアップファイルから禅の至宝のデータファイルを復元しますか？" _
                & Environment.NewLine _
                & "禅の至宝のデータファイルを復元すると既存のデータファイルは削除されますので十分ご注意ください。"
        ' Button2 makes "No" the default, so pressing Enter does not start a destructive restore.
        If MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
            Exit Sub
        End If

        'オンラインから復元を実行
        Me.Hide()
        ' Column 1, the info file name, identifies the backup to fDownloading, while the
        ' confirmation above shows column 0, the time.
        Dim f As New fDownloading(lvBackupList.SelectedItems(0).SubItems(1).Text)
        Select Case f.ShowDialog(Me)
            Case DialogResult.OK
                strMsg = "データファイルの復元を完了しました。"
                MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                f.Dispose()
                Me.Close()
            ' On cancel this form reappears so another backup can be chosen.
            Case DialogResult.Cancel
                strMsg = "データファイルの復元を中止しました。"
                MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                f.Dispose()
                Me.Show()
                Me.Refresh()
        End Select
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
