''' <summary>
''' Exports loan ledgers joined with their detail lines to a CSV or Excel file, covering either
''' every record or only those matching the search currently applied on the f311_貸出一覧 list form. On
''' load it hides the owner form, restores the last chosen target radio button from the T098_印刷設定
''' row keyed by this form's name, and copies the list form's record count and WHERE clause. The
''' save button builds the query from that clause and passes it to mExport. On close it writes the
''' checked radio button's name back to the same settings row and shows the owner again.
''' </summary>
Public Class f369_貸出テキスト出力設定
    '一覧・検索画面のWhere区
    Private SqlWhere As String

    Private Sub f369_貸出テキスト出力設定_Load(sender As Object, e As EventArgs) Handles Me.Load
        Icon = My.Resources.Midenia_Icon

        Try
            '一覧場所の再表示制御
            Me.Owner.Visible = False

            '出力対象初期設定
            rdoTargetAll.Checked = True

            'システムテーブルから印刷設定を読み込む
            Dim sql As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName='" & Me.Name & "'"
            Dim cmd As New OleDb.OleDbCommand(sql, mMain.CnData)
            Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader()
            ' Only the first settings row is used; if none exists, or no control in grpPrintTarget
            ' has the name stored in Op1, the default "all" selection set above stays in effect.
            If dr.Read = True Then
                For Each ctl As Control In Me.grpPrintTarget.Controls
                    If ctl.Name = dr("Op1").ToString Then
                        DirectCast(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next
            End If
            dr.Close()

            '一覧画面の取得
            Dim f311 As f311_貸出一覧 = mSystem.GetForm("f311_貸出一覧")

            ' If the list form is not found, SqlWhere stays Nothing, which concatenates as an
            ' empty string, so a search-only export would export everything.
            If Not f311 Is Nothing Then
                '検索件数をラジオボタンに設定
                rdoTargetSearch.Text = rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", f311.RecordCnt))
                '検索条件をWhere句に設定
                SqlWhere = f311.SqlWhere
            End If

        Catch ex As Exception
            ' Closing here still raises FormClosed, whose Finally block makes the owner visible
            ' again; opacity 0 keeps the half-loaded form from showing first.
            Call mSystem.ShowErrorMessage(ex)
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub f369_貸出テキスト出力設定_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            'システムテーブルに印刷設定を書き込む
            Dim sql As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName='" & Me.Name & "'"
            Dim cmd As New OleDb.OleDbCommand(sql, mMain.CnData)
            Dim adp As New OleDb.OleDbDataAdapter(cmd)
            Dim cb As New OleDb.OleDbCommandBuilder(adp)
            Dim ds As New DataSet
            Dim dt As DataTable
            Dim dr As DataRow
            adp.Fill(ds)
            dt = ds.Tables(0)

            ' With no saved row yet, a new one is added and the command builder turns it into an
            ' INSERT; an existing row becomes an UPDATE.
            If dt.Rows.Count = 0 Then
                dt.Rows.Add(dt.NewRow)
                dr = dt.Rows(0)
                dr("FormName") = Me.Name
            Else
                dr = dt.Rows(0)
            End If

            ' Every control in grpPrintTarget must be a GcRadioButton, otherwise the cast throws
            ' and the setting is not saved.
            For Each ctl As Control In Me.grpPrintTarget.Controls
                If DirectCast(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True Then
                    dr("Op1") = ctl.Name
                    Exit For
                End If
            Next

            adp.Update(ds)

        Catch ex As Exception
            Call mSystem.ShowErrorMessage(ex)
        Finally
            ' Runs on success or error, undoing the hiding done in Load.
            Me.Owner.Visible = True
        End Try
    End Sub

    Private Sub btn保存_Click(sender As Object, e As EventArgs) Handles btn保存.Click
        Try
            'SaveFileDialogの作成
            Dim sfd As New SaveFileDialog()
            With sfd
                .Title = "ファイルを保存"
                .Filter = "CSVファイル (カンマ区切り) (*.csv)|*.csv|Microsoft Excel ファイル (*.xls)|*.xls"
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                .RestoreDirectory = True

                'ダイアログを表示する
                If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Dim Sql As String
                    Dim SqlTarget As String
                    Dim expRet As Boolean

                    If rdoTargetSearch.Checked = True Then
                        SqlTarget = SqlWhere
                    Else
                        SqlTarget = ""
                    End If

                    ' The LEFT JOIN yields one row per detail line; a ledger with no details still
                    ' appears once with empty detail columns. SqlTarget sits between the join and
                    ' ORDER BY, so it must be a complete clause or empty. Rows run newest loan
                    ' date first, then ledger ID descending, then detail number.
                    Sql = "SELECT " & _
                         "T300_貸出台帳.貸出台帳ID, " & _
                         "T300_貸出台帳.貸出件名, " & _
                         "T300_貸出台帳.貸出日, " & _
                         "T300_貸出台帳.返却日, " & _
                         "T300_貸出台帳.返却確認YN, " & _
                         "T300_貸出台帳.貸出点数, " & _
                         "T300_貸出台帳.貸出金額, " & _
                         "T300_貸出台帳.運搬業者名, " & _
                         "T300_貸出台帳.貸出備考, " & _
                         "T310_貸出明細.番号, " & _
                         "T310_貸出明細.作品名, " & _
                         "T310_貸出明細.貸出作品YN, " & _
                         "T310_貸出明細.貸出ネガフィルムYN, " & _
                         "T310_貸出明細.貸出スライドYN, " & _
                         "T310_貸出明細.貸出電子データYN " & _
                        "FROM T300_貸出台帳 " & _
                            "LEFT JOIN T310_貸出明細 " & _
                                "ON T300_貸出台帳.貸出台帳ID = T310_貸出明細.貸出台帳ID " & _
                         SqlTarget & _
                        " ORDER BY T300_貸出台帳.貸出日 DESC, T300_貸出台帳.貸出台帳ID DESC, T310_貸出明細.番号;"

                    ' Any file name not matching *.xls goes to CSV export.
                    If .FileName Like "*.xls" Then
                        expRet = mExport.ExportXls(Sql, .FileName)
                    Else
                        expRet = mExport.ExportCsv(Sql, .FileName)
                    End If

                    If expRet Then
                        MessageBox.Show("テキスト出力を完了しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("テキスト出力に失敗しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If
            End With
        Catch ex As Exception
            Call mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
