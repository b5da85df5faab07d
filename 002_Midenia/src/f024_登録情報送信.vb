Imports System.Collections.Specialized

''' <summary>
''' Shows the registration details taken from the shared settings, plus an OS identifier, and posts
''' them to the registration address once the user confirms. Load builds the collection once and the
''' send handler reuses it. A load failure closes the form, while a send failure leaves it open.
''' </summary>
Public Class f024_登録情報送信

    Private SendValues As New NameValueCollection     '送信する登録情報

    Private Sub f024_登録情報送信_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HelpProvider1.HelpNamespace = HelpFilePath
        Me.Icon = My.Resources.Midenia_Icon
        Try
            'OSの識別子（ユーザー登録票と同じ：OS名.ボリュームシリアル番号の下6桁）
            Dim sVolumeSerialNumber As String = GetOSVolumeSerialNumber()
            ' Only an 8-character serial is cut down. Substring(2, 6) keeps the last six, so
            ' "1A2B3C4D" becomes "2B3C4D". Any other length is replaced by six zeros.
            If (sVolumeSerialNumber.Length = 8) Then
                sVolumeSerialNumber = sVolumeSerialNumber.Substring(2, 6)
            Else
                sVolumeSerialNumber = "000000"
            End If

            SendValues.Add("法人名", AppSetting.法人名)
            SendValues.Add("役職名", AppSetting.役職名)
            SendValues.Add("代表者氏名", AppSetting.代表者氏名)
            SendValues.Add("郵便番号", AppSetting.郵便番号)
            SendValues.Add("住所１", AppSetting.住所１)
            SendValues.Add("住所２", AppSetting.住所２)
            SendValues.Add("TEL", AppSetting.TEL)
            SendValues.Add("FAX", AppSetting.FAX)
            SendValues.Add("MAIL", AppSetting.MAIL)
            SendValues.Add("CDキー", AppSetting.CDKey)
            SendValues.Add("OS", GetOSProductName() + "." + sVolumeSerialNumber)

            '送信内容の表示
            Dim lines As New List(Of String)
            ' AllKeys keeps insertion order, so the preview lists the fields in the order they
            ' were added.
            For Each key As String In SendValues.AllKeys
                lines.Add(key & "：" & SendValues(key))
            Next
            送信内容.Text = String.Join(CRLF, lines)
        Catch ex As Exception
            ShowErrorMessage(ex)
            ' The form is made invisible before closing, so it does not appear after the error.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub btn送信_Click(sender As Object, e As EventArgs) Handles btn送信.Click
        Dim strMsg As String

        '法人情報とCDキーの確認
        If String.IsNullOrEmpty(AppSetting.法人名) OrElse CheckLicense(False) = 1 Then
            ' An empty organisation name, or a CheckLicense result of 1, blocks sending.
            strMsg = "法人情報とCDキーを登録してから送信してください。"
            MessageBox.Show(strMsg, "入力内容の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If MessageBox.Show("ユーザー登録情報を送信しますか？", "送信の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        Try
            Cursor.Current = Cursors.WaitCursor
            Using wc As New System.Net.WebClient With {.Encoding = System.Text.Encoding.UTF8}
                ' The values are posted as form fields in UTF-8. Any network or server error goes
                ' to the Catch, which restores the cursor before showing the message.
                wc.UploadValues(My.Settings.RegistrationAddress, "POST", SendValues)
            End Using
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            strMsg = "ユーザー登録情報の送信に失敗しました。処理を中止します。" & CRLF2 & "エラー内容：" & ex.Message
            MessageBox.Show(strMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Reached only on success, because the Catch exits.
        Cursor.Current = Cursors.Default

        strMsg = "ユーザー登録情報を送信しました。" & CRLF2 & "後ほど弊所よりＥメールでライセンスキーをお送りいたします。"
        MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
