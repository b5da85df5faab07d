''' <summary>
''' Shows the corporation details held in mMain.AppSetting for editing and writes them back on
''' confirmation. Load hides the owner form and FormClosed shows it again, so the owner stays hidden
''' while the dialog is open. OK requires six fields to be filled, asks for a Yes/No confirmation,
''' then copies all nine values back, calls mMain.SaveAppSetting and closes with DialogResult.OK.
''' Cancel, or any other close, leaves AppSetting unchanged.
''' </summary>
Public Class f022_法人情報編集

    Private Sub f022_法人情報編集_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.HelpProvider1.HelpNamespace = mMain.HelpFilePath
        Me.Icon = My.Resources.Midenia_Icon
        Try
            If Me.Owner IsNot Nothing Then
                Me.Owner.Visible = False
            End If
            法人名.Text = mMain.AppSetting.法人名
            役職名.Text = mMain.AppSetting.役職名
            代表者氏名.Text = mMain.AppSetting.代表者氏名
            郵便番号.Text = mMain.AppSetting.郵便番号
            住所１.Text = mMain.AppSetting.住所１
            住所２.Text = mMain.AppSetting.住所２
            TEL.Text = mMain.AppSetting.TEL
            FAX.Text = mMain.AppSetting.FAX
            MAIL.Text = mMain.AppSetting.MAIL
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
            ' If Load fails, the form is hidden before it closes; FormClosed still makes the owner
            ' visible again.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub f022_法人情報編集_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            If Me.Owner IsNot Nothing Then
                ' This runs on every close path, including Cancel and a failed Load.
                Me.Owner.Visible = True
            End If
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub 郵便番号_TextChanged(sender As Object, e As EventArgs) Handles 郵便番号.TextChanged
        Dim str As String
        str = mZipCode.ZipToAddress(郵便番号.Text)
        ' An empty lookup keeps the typed address. Load sets 郵便番号 before 住所１, so the saved 住所１
        ' replaces any looked-up value.
        If str.Length > 0 Then 住所１.Text = str
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            Dim msg As String

            msg = ""
            ' Names of missing fields run together, e.g. an empty 法人名 and TEL give "「法人名」「TEL」
            ' に値を入力してください。". 住所２, FAX and MAIL may stay empty.
            If 法人名.Text.Length = 0 Then msg += "「法人名」"
            If 役職名.Text.Length = 0 Then msg += "「役職名」"
            If 代表者氏名.Text.Length = 0 Then msg += "「代表者氏名」"
            If 郵便番号.Text.Length = 0 Then msg += "「郵便番号」"
            If 住所１.Text.Length = 0 Then msg += "「住所１」"
            If TEL.Text.Length = 0 Then msg += "「TEL」"
            If msg.Length > 0 Then
                MessageBox.Show(msg + " に値を入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If MessageBox.Show("法人情報を保存しますか？", "保存の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                mMain.AppSetting.法人名 = 法人名.Text
                mMain.AppSetting.役職名 = 役職名.Text
                mMain.AppSetting.代表者氏名 = 代表者氏名.Text
                mMain.AppSetting.郵便番号 = 郵便番号.Text
                mMain.AppSetting.住所１ = 住所１.Text
                mMain.AppSetting.住所２ = 住所２.Text
                mMain.AppSetting.TEL = TEL.Text
                mMain.AppSetting.FAX = FAX.Text
                mMain.AppSetting.MAIL = MAIL.Text
                Call mMain.SaveAppSetting()
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
