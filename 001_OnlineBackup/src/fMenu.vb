Imports System.IO

Public Class fMenu
    ''' <summary>
    ''' SFTP session opened in fMenu_Load, used by sftpGetVal to read the expiration file, then
    ''' disconnected at the end of Load. It stays Nothing until Load creates it.
    ''' </summary>
    Private SftpCon As Rebex.Net.Sftp

    ''' <summary>
    ''' Template path; Load replaces %UserName% once with the decoded user name, so s1b12345 gives
    ''' /home/s1b12345/s1obackup.
    ''' </summary>
    Private BkRemoteDirectory As String = "/home/%UserName%/s1obackup"

    ''' <summary>
    ''' Returns the first line of a remote file by downloading it to a local temp file, or "" when
    ''' the remote file does not exist. SftpCon must already be connected and logged in.
    ''' </summary>
    Private Function sftpGetVal(ByVal remotePath As String) As String
        ' GetTempFileName creates an empty file, so the later File.Delete has a file to remove
        ' whether or not the download ran.
        Dim tempf As String = Path.GetTempFileName()
        Dim ret As String

        If (SftpCon.FileExists(remotePath)) Then
            SftpCon.GetFile(remotePath, tempf)

            Dim sr As StreamReader = New StreamReader(tempf)
            ' Only the first line is kept; the value files are expected to hold a single value.
            ret = sr.ReadLine()

            sr.Close()
        Else
            ret = ""
        End If

        File.Delete(tempf)
        Return ret
    End Function

    ''' <summary>
    ''' Runs the startup sequence in order: settings, auto-backup status, license key (prompting if
    ''' none), user name decoding, server lookup, SFTP login, then reading the days remaining. A
    ''' missing key, a bad key or a failed server lookup ends the process. A failed login only
    ''' disables backup and restore.
    ''' </summary>
    Private Sub fMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'システム設定のロード
        LoadAppSetting()

        ' Set to False when the SFTP login fails; the expiration step then shows "-" and disables
        ' the backup and restore buttons.
        Dim bContinue As Boolean = True

        'バージョンの表示
        lblVer.Text = "Ver " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & My.Application.Info.Version.Build

        ErrorProvider1.SetIconPadding(tbxAutoBackup, 5)
        ErrorProvider1.SetIconPadding(tbxExpiration, 25)

        '自動バックアップ設定 及び　ライセンスキー の取得
        Dim bAutoBk As Boolean = AppSetting.AutoBackup
        Dim sLicenseKey As String = AppSetting.LicenseKey

        '自動バックアップ設定の画面への反映
        If bAutoBk Then
            '自動バックアップ有効
            tbxAutoBackup.Text = "有効"

            '自動バックアップの無効についてのメッセージを非表示にする
            lblBackupInfo.Visible = False

            '自動バックアップの状態についてのエラーメッセージ（非表示）
            ErrorProvider1.SetError(tbxAutoBackup, "")
        Else
            '自動バックアップ無効
            tbxAutoBackup.Text = "無効"

            '自動バックアップの無効についてのメッセージを表示する
            lblBackupInfo.Visible = True

            '自動バックアップの状態についてのエラーメッセージ
            ErrorProvider1.SetError(tbxAutoBackup, lblBackupInfo.Text)
        End If

        'ライセンスキーの未設定の場合、ライセンスキーの入力をさせる
        If sLicenseKey.Length = 0 Then
            ' After OK the key is read again from AppSetting, so the dialog must store the entered
            ' key there. Cancel exits the application.
            Dim fInputK As New fInputKey
            Dim fResult As DialogResult = fInputK.ShowDialog(Me)
            If fResult = DialogResult.OK Then
                'キーの入力を受けた場合、フォームメニューの表示にもどる
                sLicenseKey = AppSetting.LicenseKey
            Else
                'キャンセルされた場合は処理中止
                Environment.Exit(0)
            End If

            fInputK.Dispose()
        End If

        'ライセンスキーの反映
        tbxLicenseKey.Text = sLicenseKey

        'ライセンスキーの解析（ユーザー名-ライセンスキー デコード）
        Dim sUserName As String = BFDecode("<LICENSE-DECODE-KEY>", sLicenseKey.Replace("-", ""))

        '解析の結果が s1b#####（#は数字）の形式となっているかチェック
        If sUserName Like "s1b#####" = False Then
            '形式に不備があればエラー終了
            strMsg = "ライセンスキーに問題があります。処理を中止します。"
            ' The Like pattern needs "s1b" followed by exactly five digits: s1b00123 passes, while
            ' s1b123 or S1B00123 fails and ends the application.
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            '強制終了
            Environment.Exit(0)
        End If

        'ユーザーパスワード（ユーザー名を暗号化したもの）
        Dim sPw As String = mStringEnc.EncryptString(sUserName, "<USER-PASSWORD-KEY>")

        'バックアップ用リモートディレクトリを設定
        BkRemoteDirectory = BkRemoteDirectory.Replace("%UserName%", sUserName)

        'バックアップサーバー接続情報の取得
        ServerAddress = ""
        ' The server address comes from a status web page fetched with a hidden WebBrowser and a
        ' Basic auth header. It is the inner text of the element whose id equals the user name.
        Try
            Dim wb As New WebBrowser()

            ' Basic認証
            Dim header As String = "Authorization: Basic " + Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes("<STATUS-USER>:<STATUS-PASSWORD>"))
            wb.Navigate(StatusAddress, Nothing, New Byte() {}, header)

            ' Navigation completes only while window messages are pumped, so DoEvents runs in this
            ' loop, polling every 100 ms. The loop has no time limit.
            While wb.ReadyState <> WebBrowserReadyState.Complete
                Application.DoEvents()
                System.Threading.Thread.Sleep(100)
            End While

            ' The title check accepts only the expected page. Any other page leaves ServerAddress
            ' empty, and the check below then ends the application.
            If wb.Document.Title = "s1obk-server" Then
                If wb.Document.All(sUserName).InnerText IsNot Nothing Then
                    'ユーザー名をidとするタグの<innerText>をサーバーアドレスとする
                    ServerAddress = wb.Document.All(sUserName).InnerText
                End If
            End If

            wb.Dispose()
            wb = Nothing

        Catch ex As Exception
            strMsg = "バックアップサーバー接続情報の取得に失敗しました。処理を中止します。" & System.Environment.NewLine & System.Environment.NewLine &
               "エラー内容：" & ex.Message
            MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Environment.Exit(0)

        End Try

        'バックアップサーバー接続情報の確認
        If ServerAddress.Length = 0 Then
            Dim fResult As DialogResult
            strMsg = "バックアップサーバー接続情報の取得に失敗しました。処理を中止します。"
            fResult = MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            'エラー終了
            Environment.Exit(0)
        End If

        If bContinue Then
            'バックアップサーバーへの接続（Sftp接続）
            Try
                SftpCon = New Rebex.Net.Sftp()
                SftpCon.Timeout = Timeout
                SftpCon.Connect(ServerAddress, ServerPort)
                ' The password is the user name encrypted with EncryptString, so the server
                ' account must use that same value.
                SftpCon.Login(sUserName, sPw)

            Catch ex As Exception
                strMsg = "バックアップサーバーの接続に失敗しました。" & System.Environment.NewLine & System.Environment.NewLine &
                    "エラー内容：" & ex.Message

                Dim fResult As DialogResult
                fResult = MessageBox.Show(strMsg, "禅の至宝オンラインバックアップ：エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                bContinue = False
            End Try
        End If

        '有効期限の取得
        If bContinue Then
            '残り日数の取得
            Dim sExpire As String = sftpGetVal(BkRemoteDirectory & "/expiration")
            ' An empty result, such as a missing expiration file, becomes "0", which the checks
            ' below treat as expired.
            If sExpire.Length = 0 Then '取得に失敗した場合はゼロ
                sExpire = 0
            End If

            ' Thousands separators are added, so 1234 is shown as 1,234.
            tbxExpiration.Text = String.Format("{0:#,##0}", Integer.Parse(sExpire))

            ' 0 or less counts as expired, 1 to 15 gives a warning (10 warns), and 16 or more
            ' clears the error icon.
            If Integer.Parse(sExpire) <= 0 Then
                '期限切れだった場合
                strMsg = "有効期限が切れました。有効期限の延長を行なってください。"
                ErrorProvider1.SetError(tbxExpiration, strMsg)

            ElseIf Integer.Parse(sExpire) <= 15 Then
                'まもなく有効期限となる場合
                strMsg = "まもなく有効期限が切れます。有効期限の延長を行なってください。"
                ErrorProvider1.SetError(tbxExpiration, strMsg)

            Else
                '問題なかった場合
                ErrorProvider1.SetError(tbxExpiration, "")

            End If
        Else
            '接続できなかった場合
            tbxExpiration.Text = "-"
            strMsg = "有効期限を確認できませんでした。"
            ErrorProvider1.SetError(tbxExpiration, strMsg)
            ' Without a confirmed expiration, the user cannot start a backup or restore from this
            ' menu.
            btnBackup.Enabled = False
            btnRestore.Enabled = False
        End If

        Try
            ' The session is only needed during Load, so it is closed here. Any exception from
            ' Disconnect is ignored so the menu still opens.
            SftpCon.Disconnect()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnAutoBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoBackup.Click
        'カーソル砂時計の表示
        Cursor.Current = Cursors.WaitCursor

        '自動バックアップ設定ウィンドウの起動
        Dim fAutoBk As New fAutoBackup()
        ' Owner is set before the Hide call because the menu is hidden through the new form's
        ' Owner reference. The new form is shown modeless.
        fAutoBk.Owner = Me
        fAutoBk.Show()
        fAutoBk.Owner.Hide()
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        'カーソル砂時計の表示
        Cursor.Current = Cursors.WaitCursor

        'バックアップウィンドウの起動
        Dim fBkup As New fBackup()
        fBkup.Owner = Me
        fBkup.Show()
        fBkup.Owner.Hide()
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        'カーソル砂時計の表示
        Cursor.Current = Cursors.WaitCursor

        '復元ウィンドウの起動
        Dim fRest As New fRestore()
        fRest.Owner = Me
        fRest.Show()
        fRest.Owner.Hide()
    End Sub

    Private Sub lnkRequest_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRequest.LinkClicked
        Try
            ' Tag holds the address to open. A Win32Exception, raised where the address cannot go
            ' to a default application, makes the code retry through xdg-open.
            Process.Start(lnkRequest.Tag.ToString())
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono は（ファイルでない）URL を既定のアプリで開けないので、デスクトップのオープナーに渡す
            Process.Start("xdg-open", lnkRequest.Tag.ToString())
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
