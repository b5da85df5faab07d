''' <summary>
''' Restores the last-used print options (target, paper size, title, grouping flag) from the
''' T098_印刷設定 row keyed by this form's Name when the form loads, and writes them back to that row
''' when it closes. While it is open the owner form is hidden, and FormClosed shows it again.
''' Printing first runs the f164_図版目録キャッシュ作成 dialog. Only if that returns OK is one of two reports
''' built, chosen by the paper-size text, and shown modally in f090_PrintViewer. The search-results
''' option takes its record count and record IDs from the open f111_宝物一覧 form.
''' </summary>
Public Class f163_図版目録印刷設定

    ''' <summary>
    ''' [ f162_宝物目録印刷設定 ] フォーム Load 処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub f162_宝物目録印刷設定_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        '-- フォームアイコンを設定
        Me.Icon = My.Resources.Midenia_Icon

        Dim SqlStr As String
        Dim Cmd As OleDb.OleDbCommand
        Dim Rs As OleDb.OleDbDataReader
        Dim Form As f111_宝物一覧

        Try
            Me.Owner.Visible = False

            '-- データ取得
            SqlStr = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName='" & Me.Name & "'"
            Cmd = New OleDb.OleDbCommand(SqlStr, CnData)
            Rs = Cmd.ExecuteReader

            ' Only the first matching row is read; with no saved row the controls keep their
            ' designer defaults.
            If Rs.Read Then
                '-- 印刷対象
                For Each ctl As Control In Me.grpPrintTarget.Controls
                    ' Op1 holds the Name of the radio button that was checked. Each child of
                    ' grpPrintTarget is cast to GcRadioButton, so the group must contain only
                    ' those. If no name matches, no button is changed.
                    If ctl.Name = Rs("Op1").ToString Then CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True : Exit For
                Next

                '-- 用紙サイズ
                If Not IsDBNull(Rs("Op4")) Then Me.Op4.Text = Rs("Op4").ToString

                '-- 表題
                If Not IsDBNull(Rs("Op5")) Then Me.Op5.Text = Rs("Op5").ToString

                '-- 作品分類毎に印刷を行う
                If Not IsDBNull(Rs("Op6")) Then Me.Op6.Checked = CType(Rs("Op6"), Boolean)
            End If
            Rs.Close()

            '-- 検索結果（n件）の（n）部分を置き換え
            Form = mSystem.GetForm("f111_宝物一覧")
            If Form IsNot Nothing Then
                ' Every "0" in the caption is replaced by the list form's count with thousands
                ' separators, so a count of 1234 gives "1,234". The caption must therefore contain
                ' "0" only as the placeholder.
                Me.rdoTargetSearch.Text = Me.rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", Form.RecordCnt))
            End If
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
            ' Opacity 0 keeps the form from being seen while it closes after the error.
            Me.Opacity = 0 : Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' [ f162_宝物目録印刷設定 ] フォーム FormClosed 処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub f162_宝物目録印刷設定_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '-- 前回値を保存
        Dim SqlStr As String
        Dim Cmd As OleDb.OleDbCommand
        Dim Da As OleDb.OleDbDataAdapter
        Dim cb As OleDb.OleDbCommandBuilder
        Dim Ds As DataSet
        Dim Dt As DataTable
        Dim Dr As DataRow

        Try
            SqlStr = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName='" & Me.Name & "'"
            Cmd = New OleDb.OleDbCommand(SqlStr, CnData)
            Da = New OleDb.OleDbDataAdapter(Cmd)
            ' The command builder derives the INSERT and UPDATE commands that Da.Update needs from
            ' the SELECT. Updating an existing row requires the table to have a key column.
            cb = New OleDb.OleDbCommandBuilder(Da)
            Ds = New DataSet()
            Da.Fill(Ds)
            Dt = Ds.Tables(0)

            ' With no saved row, a new row is added with FormName set, so Update performs an
            ' insert. Otherwise the first row is modified and updated.
            If Dt.Rows.Count = 0 Then
                Dt.Rows.Add(Dt.NewRow)
                Dr = Dt.Rows(0)
                Dr("FormName") = Me.Name
            Else
                Dr = Dt.Rows(0)
            End If

            '-- 印刷対象
            For Each ctl As Control In Me.grpPrintTarget.Controls
                ' If no button is checked, Op1 keeps its stored value, or stays empty for a new
                ' row.
                If CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked Then
                    Dr("Op1") = ctl.Name : Exit For
                End If
            Next

            '-- 用紙サイズ
            Dr("Op4") = Me.Op4.Text

            '-- 表題
            Dr("Op5") = Me.Op5.Text

            '-- 作品分類で印刷
            Dr("Op6") = Me.Op6.Checked

            ' A failure here is only reported, so closing still proceeds.
            Da.Update(Ds)

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try

        ' This sits outside the Try so the owner becomes visible again even when saving fails.
        Me.Owner.Visible = True
    End Sub

    ''' <summary>
    ''' [ 印刷 ] ボタン Click 処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btn印刷_Click(sender As Object, e As EventArgs) Handles btn印刷.Click

        Try
            Dim f As New f164_図版目録キャッシュ作成


            ' Record IDs are passed only for the search-results option. Otherwise the cache dialog
            ' receives none.
            If Me.rdoTargetSearch.Checked Then
                Dim Form As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
                If Form IsNot Nothing Then
                    f.RecordIds = Form.RecordIds
                End If
            End If
            ' Cancelling the cache dialog skips printing entirely.
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The match is exact on the combo text, so any other value prints nothing.
                Select Case Me.Op4.Text
                    Case "A4縦長縦書"
                        Dim Rpt As New r124_図版目録A4

                        If Me.rdoTargetSearch.Checked Then
                            Dim Form As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
                            If Form IsNot Nothing Then Rpt.RecordIds = Form.RecordIds
                        End If
                        Rpt.Title = Me.Op5.Text
                        Rpt.BunruiGroup = Me.Op6.Checked
                        Dim Viewer As New f090_PrintViewer
                        Viewer.Text = "図版目録（A4）"
                        Viewer.ActiveReport = Rpt
                        Viewer.ShowDialog()
                        ' The viewer is disposed only after its modal dialog has closed.
                        Viewer.Dispose()

                    Case "A3横長縦書（袋とじ）"
                        Dim Rpt As New r124_図版目録A3袋とじ

                        If Me.rdoTargetSearch.Checked Then
                            Dim Form As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
                            If Form IsNot Nothing Then Rpt.RecordIds = Form.RecordIds
                        End If
                        Rpt.Title = Me.Op5.Text
                        Rpt.BunruiGroup = Me.Op6.Checked
                        Dim Viewer As New f090_PrintViewer
                        Viewer.Text = "図版目録（A3袋とじ）"
                        Viewer.ActiveReport = Rpt
                        Viewer.ShowDialog()
                        Viewer.Dispose()
                End Select

            End If
            f.Dispose()
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' [ 閉じる ] ボタン Click 処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub

End Class
