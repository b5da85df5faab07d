' Prompts for a password and reports to the caller whether it matched. The caller sets Message
' (shown on the label at load) and Pass, an encrypted stored password, before showing the form. OK
' decrypts Pass with the key from EncPassword and compares it with the typed text. A match sets
' DialogResult to OK and closes the form; a mismatch warns, marks and clears the box, and keeps
' the form open.
Option Strict On
Option Explicit On
Public Class f012_パスワード入力
    '//	汎用パスワード入力画面 ver 6.00
    '**************************************************************************************************
    Public Message As String
    ''' <summary>
    ''' Kept encrypted and decrypted again on every OK click.
    ''' </summary>
    Public Pass As String
    '******************************************************************
    '//	フォーム初期時処理
    '******************************************************************
    Private Sub f012_パスワード入力_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles MyBase.Load
        '----- アイコンの読込 ----------------------------------------------------------------------
        Me.Icon = My.Resources.Midenia_Icon
        '----- メッセージ表示 ----------------------------------------------------------------------
        GcLabel1.Text = Message
    End Sub
    '******************************************************************
    '//	OKボタン押下処理
    '------------------------------------------------------------------
    '引数	：sender As System.Object
    '引数	：e As System.EventArgs
    '戻値	：なし
    '******************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Removes the mark left by an earlier failed try.
        Call ErrorProvider1.Clear()
        If パスワード.Text <> Midenia.mStringEnc.DecryptString(Pass, Midenia.mMain.EncPassword()) Then
            MessageBox.Show("パスワードに誤りがあります。", "パスワードの確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ErrorProvider1.SetError(パスワード, "パスワードに誤りがあります。")
            パスワード.Text = ""
            パスワード.Focus()
        Else
            ' Only this path sets OK, which is how the caller learns the password matched.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Call Me.Close()
        End If
    End Sub
    '******************************************************************
    '//	キャンセルボタン押下処理
    '------------------------------------------------------------------
    '引数	：sender As System.Object
    '引数	：e As System.EventArgs
    '戻値	：なし
    '******************************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Leaves DialogResult unset, so the caller never sees OK from Cancel.
        Call Me.Close()
    End Sub
End Class
