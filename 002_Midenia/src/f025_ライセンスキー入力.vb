''' <summary>
''' Edits the CD key and license key held in the shared settings. It shows the stored values, checks
''' the CD key's format and check character, and saves both keys only if that check passes. The
''' license key itself is not validated.
''' </summary>
Public Class f025_ライセンスキー入力

    Private Sub f025_ライセンスキー入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HelpProvider1.HelpNamespace = HelpFilePath
        Me.Icon = My.Resources.Midenia_Icon
        '登録済みのキーを表示
        CDキー.Text = AppSetting.CDKey
        ライセンスキー.Text = AppSetting.LicenseKey
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim strMsg As String
        ' Trimmed and upper-cased first, so lowercase input passes the pattern and is stored in
        ' upper case.
        Dim strCDKey As String = CDキー.Text.Trim.ToUpper

        ' Clears any error icon left from an earlier attempt.
        ErrorProvider1.Clear()
        'CDキーの未入力チェック
        If strCDKey.Length = 0 Then
            strMsg = "CDキーが入力されていません。"
            MessageBox.Show(strMsg, "入力内容の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ErrorProvider1.SetError(CDキー, strMsg)
            CDキー.Focus()
            Exit Sub
        End If

        'CDキーの書式（123-45678-90123）と最後の文字（チェック文字）の確認
        If Not System.Text.RegularExpressions.Regex.IsMatch(strCDKey, "^[0-9A-Z]{3}-[0-9A-Z]{5}-[0-9A-Z]{5}$") _
                OrElse Not CheckStringCheckSum(strCDKey.Replace("-", "")) Then
            ' Either a pattern failure or a checksum failure gives this same message. The checksum
            ' runs on the 13 characters left after the hyphens are removed.
            strMsg = "CDキーが正しくありません。入力内容を確認してください。"
            MessageBox.Show(strMsg, "入力内容の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ErrorProvider1.SetError(CDキー, "CDキーが正しくありません。")
            CDキー.Focus()
            Exit Sub
        End If

        'キーの保存（ライセンスキーはＥメール等で受け取ってから入力する）
        AppSetting.CDKey = strCDKey
        AppSetting.LicenseKey = ライセンスキー.Text.Trim
        ' If saving fails the dialog stays open, though the settings object already holds the new
        ' values.
        If SaveAppSetting() Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
