' Prints one lending-ledger record as an ActiveReports report, and the caller must set RecordId
' before it runs. ReportStart loads the matching row into a DataSet and binds TextBox1 to TextBox8
' to columns. Detail_Format then rewrites dates, return status, counts and amounts and attaches a
' sub-report for the same RecordId. Detail_BeforePrint lines each label up with its text box.
Imports Midenia.mMain
Imports Midenia.mSystem
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Public Class r322_貸出詳細

    '呼び出し元から確定データ配列の管理番号がわたること
    Public RecordId As Integer

    Private Sub r322_貸出詳細_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' When the query returns no row, the report is cancelled rather than rendered.
        Me.Cancel()
    End Sub

    Private Sub r322_貸出詳細_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '帳票出力用のデータを取得(テーブル作成）
        Dim Sql As String = "SELECT * FROM T300_貸出台帳 WHERE 貸出台帳ID=" & RecordId
        Dim Cmd As New OleDbCommand(Sql, CnData)
        Dim RsDs As New OleDbDataAdapter(Cmd)
        Dim Ds As New DataSet()
        RsDs.Fill(Ds)

        'データソースのセット
        Me.DataSource = Ds
        Me.DataMember = Ds.Tables(0).TableName

        'データフィールドに各列を当てはめる
        Dim i As Integer
        For i = 1 To 8
            ' Each text box's design-time Text is used as its column name, so changing that text
            ' changes the binding.
            With CType(Me.Detail.Controls("TextBox" & i), DataDynamics.ActiveReports.TextBox)
                .DataField = .Text
            End With
        Next

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        TextBox2.Text = SeirekiFormat(Fields("貸出日").Value) '貸出日
        TextBox3.Text = SeirekiFormat(Fields("返却日").Value) '返却日
        ' A true flag shows the returned mark, and false clears the box.
        If Fields("返却確認YN").Value Then
            TextBox4.Text = "返却済"
        Else
            TextBox4.Text = ""
        End If
        ' If the value is not numeric, TextBox5 keeps its bound value without the unit suffix.
        If IsNumeric(Fields("貸出点数").Value) Then
            TextBox5.Text = KingakuFormat(Fields("貸出点数").Value) & "点"
        End If
        If IsNumeric(Fields("貸出金額").Value) Then
            TextBox6.Text = KingakuFormat(Fields("貸出金額").Value) & "円"
        End If

        'サブレポートのソース指定
        Dim Report As New r322_貸出詳細サブ
        Report.RecordId = RecordId
        SubReport1.Report = Report

    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        '2行表示でテキストの高さが変わった場合にラベルの高さ、上端を合わせる
        Dim i As Integer
        For i = 1 To 8
            ' Label i is paired with TextBox i by number, so each pair must share an index.
            With CType(Me.Detail.Controls("Label" & i), DataDynamics.ActiveReports.Label)
                .Top = CType(Me.Detail.Controls("TextBox" & i), DataDynamics.ActiveReports.TextBox).Top
                .Height = CType(Me.Detail.Controls("TextBox" & i), DataDynamics.ActiveReports.TextBox).Height
            End With
        Next
    End Sub

End Class
