''' <summary>
''' Password-change dialog: the caller sets OldPass before showing it (empty means no current
''' password). OK checks the old entry against mStringEnc.DecryptString(OldPass, EncPassword),
''' requires the two new entries to match, then stores the encrypted new password in NewPass and
''' returns DialogResult OK.
''' </summary>
Public Class f011_パスワード設定
    Public OldPass As String
    Public NewPass As String

    Private Sub f011_パスワード設定_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon       'アイコン

        ' OldPass must not be Nothing here, or Length throws.
        If OldPass.Length = 0 Then
            古いパスワード.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As EventArgs) Handles btnOK.Click
        ErrorProvider1.Clear()
        If OldPass.Length > 0 AndAlso 古いパスワード.Text <> mStringEnc.DecryptString(OldPass, EncPassword) Then
            System.Windows.Forms.MessageBox.Show("古いパスワードの内容を確認してください。", "入力内容の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ErrorProvider1.SetError(古いパスワード, "パスワードを確認してください。")
            古いパスワード.Focus()
            Exit Sub
        End If

        ' Two empty entries also match, so an empty new password is accepted.
        If 新しいパスワード1.Text <> 新しいパスワード2.Text Then
            System.Windows.Forms.MessageBox.Show("新しいパスワードの内容を確認してください。", "入力内容の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ErrorProvider1.SetError(新しいパスワード1, "パスワードが一致しません。")
            ErrorProvider1.SetError(新しいパスワード2, "パスワードが一致しません。")
            新しいパスワード1.Focus()
            Exit Sub
        End If

        NewPass = mStringEnc.EncryptString(新しいパスワード1.Text, EncPassword)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' NewPass stays unset and DialogResult is not OK.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
