''' <summary>
''' Runs a backup of the data file folder while the database is disconnected: loading the form
''' disconnects it, and closing the form by any path reconnects it. On confirmation, any existing
''' JKBACKUP folder under the chosen folder is sent to the recycle bin, the data folder is copied
''' into it and the two folders are compared. A matching copy closes the form. A mismatch or
''' exception shows a warning and keeps the form open.
''' </summary>
Public Class f013_バックアップ作成

    Private Sub f013_バックアップ作成_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        HelpProvider1.HelpNamespace = mMain.HelpFilePath

        '--- アイコン設定
        Me.Icon = My.Resources.Midenia_Icon

        'アプリケーション名置換
        GcLabel1.Text = GcLabel1.Text.Replace("宝物管理", My.Resources.SYS_TITLE)

        'データベース切断
        mMain.DbDisconnect()

    End Sub

    Private Sub f013_バックアップ作成_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        'データベース再接続
        mMain.DbConnect()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Dim iMsg As String
        ' Stays False if anything throws, so the failure warning follows the error message.
        Dim bolResultFlg As Boolean = False

        iMsg = "バックアップファイルの作成を行ないますか？"
        If MessageBox.Show(iMsg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = vbYes Then
            Try
                Dim strBackupDir As String

                ' For example, a chosen folder of C:\Data gives C:\Data\JKBACKUP.
                strBackupDir = CType(指定フォルダ.Text + "\JKBACKUP", String)

                ' カーソルをビジー状態にする
                Cursor.Current = Cursors.WaitCursor

                'フォルダがある場合は削除する
                If System.IO.Directory.Exists(strBackupDir) Then
                    ' Because the user-cancel option is DoNothing, cancelling an error dialog
                    ' raises no exception here.
                    My.Computer.FileSystem.DeleteDirectory(strBackupDir,
                                                           Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs,
                                                           Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin,
                                                           Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                End If

                ' 指定フォルダがない場合、強制的に作成する
                mSynchronizeDirectory.CopyDirectory(mMain.DataFileDir, strBackupDir, False, True)

                ' Success depends only on this comparison of the backup against the source.
                bolResultFlg = mSynchronizeDirectory.CompareDirectory(strBackupDir, mMain.DataFileDir)

            Catch ex As Exception
                ShowErrorMessage(ex)
            Finally
                ' カーソルを元に戻す
                Cursor.Current = Cursors.Default
            End Try

            If bolResultFlg = True Then
                iMsg = "バックアップファイルの作成を完了しました。"
                MessageBox.Show(iMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Closing fires FormClosed, which reconnects the database.
                Me.Close()
            Else
                iMsg = "バックアップファイルの作成に失敗しました。処理を中止します。"
                MessageBox.Show(iMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
