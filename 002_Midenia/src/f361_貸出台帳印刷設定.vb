' Lets the user print the loan ledger report, either every record or only the current search
' results of the loan list form. Load restores the radio button chosen last time from T098_印刷設定,
' keyed by the form name. Load also copies that form's record count and WHERE clause. FormClosed
' writes the current choice back to the same row. The owner form stays hidden from Load until
' FormClosed.
Imports System.Data.OleDb
Imports System.Diagnostics.Debug
Imports System.Runtime.InteropServices.Marshal

Public Class f361_貸出台帳印刷設定

    ''' <summary>
    ''' WHERE clause copied from f311_貸出一覧 in Load; it stays Nothing if that form is not found, and
    ''' concatenating Nothing with &amp; adds nothing.
    ''' </summary>
    Private SqlWhere As String

    Private Sub f361_貸出台帳印刷設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' **************************************************************************************************
        ' * フォームタイトルバーのアイコンを設定
        ' **************************************************************************************************
        Me.Icon = My.Resources.Resources.Midenia_Icon

        Dim SqlStr As String
        Dim Cmd As OleDbCommand
        Dim Dr As OleDbDataReader

        Try
            ' The owner is made visible again in the Finally of FormClosed.
            Me.Owner.Visible = False

            ' ラジオボタンの初期値を設定
            rdoTargetAll.Checked = True

            '前回の設定を復元 --------------------------------------------------------
            SqlStr = "SELECT T098_印刷設定.* " &
                     "FROM T098_印刷設定 " &
                     "WHERE FormName='" & Me.Name & "'"
            Cmd = New OleDbCommand(SqlStr, CnData)
            Dr = Cmd.ExecuteReader()
            ' If no row exists or Op1 names no button in the group, rdoTargetAll stays checked.
            If (Dr.Read()) Then
                For Each Ctl As Control In grpPrintTarget.Controls
                    If Ctl.Name = Dr("Op1").ToString Then
                        DirectCast(Ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next
            End If
            Dr.Close()

            ' 親画面で保存されていた印刷SQLを取得
            Dim f As f311_貸出一覧
            f = mSystem.GetForm("f311_貸出一覧")
            If (f IsNot Nothing) Then

                ' コントロールに値を設定
                rdoTargetSearch.Text = rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", f.RecordCnt))

                ' 印刷対象("検索結果") が選択された際のSQL
                SqlWhere = f.SqlWhere
            End If

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
            ' Closing after an error still raises FormClosed, so the owner is shown again.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub f361_貸出台帳印刷設定_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim SqlStr As String
        Dim Cmd As OleDbCommand
        Dim Da As OleDbDataAdapter
        Dim CB As OleDbCommandBuilder
        Dim Ds As DataSet
        Dim Dt As DataTable
        Dim Dr As DataRow

        Try
            ' テーブル「T098_印刷設定」を取得
            SqlStr = "SELECT T098_印刷設定.* " &
                     "FROM T098_印刷設定 " &
                     "WHERE FormName='" & Me.Name & "'"
            Cmd = New OleDbCommand(SqlStr, CnData)
            Da = New OleDbDataAdapter(Cmd)
            ' The command builder supplies the INSERT and UPDATE commands that Da.Update needs for
            ' this single-table select.
            CB = New OleDbCommandBuilder(Da)
            Ds = New DataSet
            Da.Fill(Ds)
            Dt = Ds.Tables(0)

            ' With no saved row, a new row keyed by the form name is added, and Da.Update inserts
            ' it; otherwise row 0 is updated.
            If (Dt.Rows.Count = 0) Then
                ' 未登録だった場合、レコードを追加
                Dt.Rows.Add(Dt.NewRow)
                Dr = Dt.Rows(0)
                Dr("FormName") = Me.Name
            Else
                Dr = Dt.Rows(0)
            End If

            For Each Ctl As Control In grpPrintTarget.Controls
                ' Every control in the group is cast to GcRadioButton; any other control type
                ' throws, and the catch skips saving.
                If DirectCast(Ctl, GrapeCity.Win.Buttons.GcRadioButton).Checked Then
                    Dr("Op1") = Ctl.Name
                    Exit For
                End If
            Next

            Da.Update(Ds)

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        Finally
            Me.Owner.Visible = True
        End Try

    End Sub

    Private Sub btn印刷_Click(sender As Object, e As EventArgs) Handles btn印刷.Click
        Try
            Dim SqlStr, SqlWhereNow As String

            ' SqlWhere must already contain the WHERE keyword, because it is placed directly after
            ' the FROM clause.
            If (rdoTargetSearch.Checked) Then
                ' 検索結果
                SqlWhereNow = SqlWhere
            Else
                ' 全て
                SqlWhereNow = ""
            End If

            ' SQL文を設定
            SqlStr = "SELECT T300_貸出台帳.* " &
                    "FROM T300_貸出台帳 " &
                    SqlWhereNow &
                    " ORDER BY T300_貸出台帳.貸出日 DESC, T300_貸出台帳.貸出台帳ID DESC"

            ' レポートのインスタンスを取得
            Dim rpt As New r321_貸出一覧

            With rpt
                ' レコードソースの設定
                .RecordSource = SqlStr
            End With

            ' PrintViewerのインスタンスを取得
            Using Pv As New f090_PrintViewer()

                ' タイトルの設定
                Pv.Text = "貸出一覧情報"

                ' レポートの設定
                Pv.ActiveReport = rpt

                ' レポートを表示する
                Pv.ShowDialog()
            End Using
            ' ShowDialog blocks until the viewer closes, so the report is disposed only after
            ' viewing.
            rpt.Dispose()

        Catch ex As Exception
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        ' Closing raises FormClosed, which saves the selected print target.
        Me.Close()
    End Sub

End Class
