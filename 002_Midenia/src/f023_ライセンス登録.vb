''' <summary>
''' A license registration form that displays the stored company name, CD key, license key and
''' license check result, and opens dialogs to enter a key, edit company details, send registration
''' info or print a registration sheet. The key-entry and company-edit dialogs are modal, and the
''' display is rebuilt from AppSetting after each one closes. Closing this form makes its owner
''' visible again.
''' </summary>
Public Class f023_ライセンス登録
    Private Sub ライセンス情報表示()
        Try
            法人名.Text = AppSetting.法人名
            CDキー.Text = AppSetting.CDKey
            ライセンスキー.Text = AppSetting.LicenseKey
            If ライセンスキー.Text.Length = 0 Then
                ライセンスキー.Text = "未登録"
            End If
            ' Only a CheckLicense(False) result of 4 counts as authenticated; any other value
            ' shows the failure text.
            Select Case CheckLicense(False)
                Case 4
                    認証状態.Text = "ラインセンス認証完了"
                Case Else
                    認証状態.Text = "ラインセンス認証不可"
            End Select
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f023_ライセンス登録_Load(sender As Object, e As EventArgs) Handles Me.Load
        HelpProvider1.HelpNamespace = HelpFilePath
        Me.Icon = Global.Midenia.My.Resources.Resources.Midenia_Icon
        ライセンス情報表示()
    End Sub

    Private Sub f023_ライセンス登録_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' If no Owner was set, the resulting exception is passed to ShowErrorMessage.
            Me.Owner.Visible = True
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn情報送信_Click(sender As Object, e As EventArgs) Handles btn情報送信.Click
        Dim f24 As New f024_登録情報送信
        f24.ShowDialog(Me)
        f24.Dispose()
    End Sub

    Private Sub btn用紙印刷_Click(sender As Object, e As EventArgs) Handles btn用紙印刷.Click
        'ライセンス登録票印刷
        Dim rpt As New r023_ユーザー登録票
        Dim vw As New f090_PrintViewer
        vw.Text = "ユーザー登録票"
        vw.ActiveReport = rpt
        vw.ShowDialog()
        vw.Dispose()
    End Sub

    Private Sub キー登録_Click(sender As Object, e As EventArgs) Handles キー登録.Click
        Dim f021 As New f025_ライセンスキー入力
        f021.ShowDialog(Me)
        f021.Dispose()
        ライセンス情報表示()
    End Sub

    Private Sub 法人情報編集_Click(sender As Object, e As EventArgs) Handles 法人情報編集.Click
        Dim fB As New f022_法人情報編集
        fB.ShowDialog(Me)
        fB.Dispose()
        ライセンス情報表示()
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub

End Class
