' Runs the report's RecordSource query on CnData at report start and binds the first result table.
' Each detail row then gets a birth–death year text, and an empty result cancels the report.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports System.Data.OleDb
Public Class r221_作者一覧
    Private Sub r221_作者一覧_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' Cancelling here stops the report when the query returns no rows.
        Me.Cancel()
    End Sub
    Private Sub r221_作者一覧_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim sSQL As String = RecordSource
        Dim cmd As OleDbCommand = New OleDbCommand(sSQL, CnData)
        Dim f As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        Dim ds As DataSet = New DataSet
        f.Fill(ds)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName
        'ここにデータバインドの例を示します。 Examples:
        Me.TextBox1.DataField = Me.TextBox1.Text
        Me.TextBox2.DataField = Me.TextBox2.Text
        Me.TextBox3.DataField = Me.TextBox3.Text

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        TextBox4.Text = 生没年表示(Fields!生西暦年.Value.ToString, Fields!没西暦年.Value.ToString)
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        ' All four boxes take the detail section's height, so they print equally tall.
        TextBox1.Height = Detail.Height
        TextBox2.Height = Detail.Height
        TextBox3.Height = Detail.Height
        TextBox4.Height = Detail.Height
    End Sub
End Class
