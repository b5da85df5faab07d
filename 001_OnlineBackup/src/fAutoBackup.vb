''' <summary>
''' Edits the auto-backup flag: on load the checkbox mirrors the stored setting, and on close the
''' choice is saved and the owning fMenu's status box, info label and error marker are updated
''' before the owner is shown at this dialog's position.
''' </summary>
Public Class fAutoBackup
    Private Sub fAutoBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Flag As Boolean

        Flag = OnlineBackup.mMain.AppSetting.AutoBackup

        chkAutoBackup.Checked = Flag

        ' The dialog must be shown with an owner, or reading Owner here throws.
        Me.Location = Me.Owner.Location
    End Sub

    Private Sub fAutoBackup_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim f As fMenu

        ' Saving happens on any close, so there is no cancel path.
        OnlineBackup.mMain.AppSetting.AutoBackup = chkAutoBackup.Checked
        OnlineBackup.mMain.SaveAppSetting()

        f = CType(Me.Owner, fMenu)
        If chkAutoBackup.Checked = True Then
            f.tbxAutoBackup.Text = "有効"
            f.lblBackupInfo.Visible = False
            ' An empty message clears the error marker when backup is enabled.
            f.ErrorProvider1.SetError(f.tbxAutoBackup, "")
        Else
            f.tbxAutoBackup.Text = "無効"
            f.lblBackupInfo.Visible = True
            f.ErrorProvider1.SetError(f.tbxAutoBackup, f.lblBackupInfo.Text)
        End If

        Me.Owner.Location = Me.Location
        Me.Owner.Show()
        Me.Owner.Refresh()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
