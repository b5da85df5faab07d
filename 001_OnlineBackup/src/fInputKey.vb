''' <summary>
''' Accepts a license key. A blank or whitespace-only entry shows an error and puts focus back in
''' the box. Otherwise the trimmed key goes into the shared settings, the settings are saved, and
''' the dialog result is set to OK.
''' </summary>
Public Class fInputKey
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'ライセンスキーの未入力チェック
        If tbxLicenseKey.Text.Trim.Length = 0 Then
            strMsg = "ライセンスキーが入力されていません。"
            MessageBox.Show(strMsg, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            tbxLicenseKey.Focus()
            Exit Sub
        End If

        'ライセンスキーの保存
        AppSetting.LicenseKey = tbxLicenseKey.Text.Trim
        SaveAppSetting()

        Me.DialogResult = DialogResult.OK
    End Sub
End Class
