' Lets the user choose whether the author ledger report covers every author or only the current
' search results of the author list form, then previews it. Load restores the last choice from
' T098_印刷設定, keyed by this form's Name, and takes the record count and filter from the open
' f211_作者一覧. Print builds the report query from that choice. Closing saves the checked option back
' and shows the owner form again.
Imports System.Data.OleDb

Public Class f261_作者台帳印刷設定
    Private SqlWhere As String

    Private Sub f261_作者台帳印刷設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sql As String
        Dim Cmd As OleDbCommand
        Dim I As f211_作者一覧
        Dim R As OleDb.OleDbDataReader

        'アイコン設定
        Me.Icon = My.Resources.Midenia_Icon

        Try
            '印刷対象は、既定で全て選択
            Owner.Visible = False
            rdoTargetAll.Checked = True

            '印刷設定を取得
            Sql = "SELECT T098_印刷設定.* " & "FROM T098_印刷設定 " & "WHERE FormName='" & Name & "'"
            Cmd = New OleDbCommand(Sql, CnData)
            R = Cmd.ExecuteReader()
            ' Op1 holds the Name of the radio button chosen last time, so a saved row overrides
            ' the All default set above.
            If R.Read = True Then
                For Each oCheck As Control In grpPrintTarget.Controls
                    If oCheck.Name = R("Op1").ToString Then
                        CType(oCheck, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next
            End If
            R.Close()

            I = mSystem.GetForm("f211_作者一覧")
            If I IsNot Nothing Then
                ' Every "0" in the caption is replaced by the formatted count, e.g. RecordCnt 1234
                ' gives "1,234".
                rdoTargetSearch.Text = rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", I.RecordCnt))
                ' The list form's filter is copied so that the search option prints exactly what
                ' the list currently shows.
                SqlWhere = I.SqlWhere
            End If

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub f261_作者台帳印刷設定_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim Sql As String
        Dim Cmd As OleDbCommand
        Dim Da As OleDbDataAdapter
        Dim Cb As OleDbCommandBuilder
        Dim Ds As DataSet
        Dim Dt As DataTable
        Dim Row As DataRow

        Try
            '印刷設定の保存
            Sql = "SELECT T098_印刷設定.* " & "FROM T098_印刷設定 " & "WHERE FormName='" & Name & "'"
            Cmd = New OleDbCommand(Sql, CnData)
            Da = New OleDbDataAdapter(Cmd)
            ' The command builder derives from this SELECT the INSERT or UPDATE that Da.Update
            ' issues.
            Cb = New OleDbCommandBuilder(Da)
            Ds = New DataSet
            Da.Fill(Ds)
            Dt = Ds.Tables(0)
            ' On the first close for this form name, a new row keyed by Name is created.
            If Dt.Rows.Count = 0 Then
                Dt.Rows.Add(Dt.NewRow)
                Row = Dt.Rows(0)
                Row("FormName") = Name
            Else
                Row = Dt.Rows(0)
            End If
            For Each ctl As Control In grpPrintTarget.Controls
                ' Every control in grpPrintTarget is cast to GcRadioButton, so the group is
                ' expected to hold only such buttons.
                If CType(ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True Then
                    Row("Op1") = ctl.Name
                    Exit For
                End If
            Next
            Da.Update(Ds)

            Owner.Visible = True
            Exit Sub
        Catch ex As Exception
            Owner.Visible = True
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn印刷.Click
        Try
            Dim TmpSqlWhere As String
            Dim sqlStr As String

            If rdoTargetSearch.Checked = True Then
                TmpSqlWhere = SqlWhere
            Else
                TmpSqlWhere = ""
            End If

            ' TmpSqlWhere sits between FROM and ORDER BY, so it must be empty or a complete clause
            ' valid at that point.
            sqlStr = "SELECT T200_作者台帳.* " & "FROM T200_作者台帳 " _
                            & TmpSqlWhere _
                            & " ORDER BY T200_作者台帳.作者名かな, " _
                            & "T200_作者台帳.作者名, " _
                            & "T200_作者台帳.作者台帳ID"

            Dim rpt As New r221_作者一覧
            rpt.RecordSource = sqlStr
            Dim p As New f090_PrintViewer
            p.Text = "作者一覧情報"
            p.ActiveReport = rpt
            'プレビュー表示
            p.ShowDialog()
            p.Dispose()
        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
