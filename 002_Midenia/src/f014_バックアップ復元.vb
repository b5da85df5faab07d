''' <summary>
''' The database stays disconnected for as long as this dialog is open, and FormClosed reconnects it
''' however the dialog closes, Cancel included.
''' </summary>
Public Class f014_バックアップ復元

    ''' <summary>
    ''' 画面が読み込まれた時の処理
    ''' </summary>
    Private Sub f014_バックアップ復元_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ヘルプファイルの設定
        HelpProvider1.HelpNamespace = HelpFilePath

        ' タイトルバーのアイコンを設定
        Me.Icon = My.Resources.Midenia_Icon

        ' タイトル文字列を設定
        Me.GcLabel1.Text = Me.GcLabel1.Text.Replace("宝物管理", My.Resources.SYS_TITLE)

        ' データベースの接続を停止する
        DbDisconnect()

    End Sub

    ''' <summary>
    ''' 画面が閉じられた時の処理
    ''' </summary>
    Private Sub f014_バックアップ復元_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' データベースを接続
        DbConnect()

    End Sub

    ''' <summary>
    ''' [バックアップファイルを復元]ボタンが押された時の処理
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Dim Msg As String
        ' Result is False if any step throws, and that leads to the failure message below.
        Dim Result As Boolean = False

        ' 確認メッセージを表示
        Msg = "バックアップファイルの復元を行ないますか？" & _
            "この処理を行なうと、既存のデータファイルは削除されますので充分ご注意ください。"
        ' The default button is No, so pressing Enter does not start the restore.
        If MessageBox.Show(Msg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

            Try
                Dim BackupDirecory As String = 指定フォルダ.Text

                ' 一時的にカーソルを変更する
                Cursor.Current = Cursors.WaitCursor

                ' バックアップファイルからデータを復元する
                CopyDirectory(BackupDirecory, Midenia.DataFileDir & ".Restore", False, True)

                ' バックアップフォルダと復元用にコピーしたフォルダを比較する。
                Result = CompareDirectory(BackupDirecory, Midenia.DataFileDir & ".Restore")

                ' 比較結果が一致したか
                If Result Then
                    ' The copy goes into .Restore first, so the current data is moved aside only after
                    ' the copy matches the backup. A file left in .Restore by an earlier run fails the
                    ' comparison, and Directory.Move throws over a leftover .Delete folder.
                    System.IO.Directory.Move(Midenia.DataFileDir, Midenia.DataFileDir & ".Delete")
                    Try
                        System.IO.Directory.Move(Midenia.DataFileDir & ".Restore", Midenia.DataFileDir)
                    Catch
                        System.IO.Directory.Move(Midenia.DataFileDir & ".Delete", Midenia.DataFileDir)
                        Throw
                    End Try

                    ' The old data is removed only when the comparison matches and the restored
                    ' copy is in place. Otherwise the current data stays live.
                    My.Computer.FileSystem.DeleteDirectory( _
                        Midenia.DataFileDir & ".Delete", _
                        FileIO.UIOption.OnlyErrorDialogs, _
                        FileIO.RecycleOption.SendToRecycleBin, _
                        FileIO.UICancelOption.DoNothing)
                End If

            Catch ex As Exception
                Result = False
                ShowErrorMessage(ex)
            Finally
                ' カーソルを元に戻す
                Cursor.Current = Cursors.Default
            End Try

            If Result Then
                ' 確認メッセージを表示
                Msg = "バックアップファイルの復元を完了しました。"
                MessageBox.Show(Msg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Closing the dialog reconnects the database, now to the restored data.
                Me.Close()

            Else
                ' 失敗
                Msg = "バックアップファイルの復元に失敗しました。処理を中止します。"
                MessageBox.Show(Msg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If

        End If

    End Sub

    ''' <summary>
    ''' [キャンセル]ボタンが押された時の処理
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' 画面を閉じる
        Me.Close()

    End Sub

End Class
