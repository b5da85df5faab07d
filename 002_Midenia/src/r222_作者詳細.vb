' Prints a one-record detail report for the row of T200_作者台帳 whose ID is in RecordId. ReportStart
' loads that row through the shared connection CnData and binds TextBox1–8 to their fields. It
' also stacks TextBox5–8 and their labels at zero height. Detail_Format writes the birth–death
' text into TextBox4, and Detail_BeforePrint aligns each label with its text box and hides pairs
' of zero height. If no row matches, NoData cancels printing.
Imports System.Data.OleDb 'System.Data を参照設定する必要あり

Public Class r222_作者詳細
    ''' <summary>
    ''' Must be set before the report starts; it is concatenated into the WHERE clause as a number.
    ''' </summary>
    Public RecordId As Integer
    '-----------------------------------------------------
    '対象データがないときに発生します。
    '-----------------------------------------------------
    Private Sub r222_作者詳細_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        '対象レコードがない場合、印刷をキャンセル
        Me.Cancel()
    End Sub

    '-----------------------------------------------------
    'レポートが開始されたときに発生します。
    '-----------------------------------------------------
    Private Sub r222_作者詳細_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim mySQL As String
        Dim myCommand As OleDbCommand
        Dim myAdapter As OleDbDataAdapter
        Dim myReportData As New DataSet
        Dim i As Integer
        Dim widthWork As Single

        'レポート用データの取得
        mySQL = "SELECT * FROM T200_作者台帳 WHERE 作者台帳ID=" & Me.RecordId

        myCommand = New OleDbCommand(mySQL, CnData)
        myAdapter = New OleDbDataAdapter(myCommand)
        myAdapter.Fill(myReportData)

        'レポートのデータソースを設定
        Me.DataSource = myReportData
        Me.DataMember = myReportData.Tables(0).TableName

        'データフィールドの設定
        For i = 1 To 8
            Dim t = CType(Detail.Controls("TextBox" & CStr(i)), DataDynamics.ActiveReports.TextBox)
            ' Each text box's design-time Text holds the name of the field it binds to.
            t.DataField = t.Text
        Next

        '空文字のtextboxを非表示にする
        widthWork = Label5.Top

        For i = 5 To 8

            Dim lb = CType(Detail.Controls("Label" & CStr(i)), DataDynamics.ActiveReports.Label)
            Dim t = CType(Detail.Controls("TextBox" & CStr(i)), DataDynamics.ActiveReports.TextBox)

            'TextBoxを重ねる
            t.Top = widthWork
            ' Zero height, with each later pair placed 0.00001 lower, keeps TextBox5–8 stacked in
            ' their original order at Label5's position.
            t.Height = 0

            lb.Top = widthWork
            lb.Height = 0
            widthWork += 0.00001

        Next
        'Detailのサイズを再設定
        Me.Detail.Height = Label5.Top + 0.15

    End Sub

    '生没年の整形
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim s1 As String
        Dim s2 As String
        Dim s3 As String

        '生no年
        s1 = Me.Fields("生西暦年").Value.ToString
        ' A DBNull field converts to an empty string, which counts as missing here.
        s2 = Me.Fields("生和暦年").Value.ToString
        ' For example, 1900 and 明治33 give "1900年（明治33年）"; an empty western year gives "不明" even if
        ' the era year is set.
        If s1.Length > 0 Then
            s1 = s1 & "年"
            If s2.Length > 0 Then
                s1 = s1 & "（" & s2 & "年）"
            End If
        Else
            s1 = "不明"
        End If

        '没no年
        s3 = Me.Fields("没西暦年").Value.ToString
        s2 = Me.Fields("没和暦年").Value.ToString
        If s3.Length > 0 Then

            ' The death year 9999 prints as 存命, and the era year is not shown.
            If s3 = "9999" Then
                s3 = "存命"
            Else
                s3 = s3 & "年"
                If s2.Length > 0 Then
                    s3 = s3 & "（" & s2 & "年）"
                End If
            End If
        Else
            s3 = "不明"
        End If
        ' For example, "1900年（明治33年） ～ 存命".
        Me.TextBox4.Text = s1 + " ～ " + s3

    End Sub

    'スタイル設定
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        Dim lb As DataDynamics.ActiveReports.Label
        Dim tx As DataDynamics.ActiveReports.TextBox

        For i As Integer = 1 To 8

            'Label
            lb = CType(Detail.Controls("Label" & CStr(i)), DataDynamics.ActiveReports.Label)
            tx = CType(Detail.Controls("TextBox" & CStr(i)), DataDynamics.ActiveReports.TextBox)

            'Labelのサイズを変更
            lb.Top = tx.Top
            lb.Height = tx.Height
            ' A label is shown only while its text box has nonzero height, so pairs 5–8 stay
            ' hidden unless their height changes after ReportStart.
            lb.Visible = (tx.Height > 0)
            tx.Visible = (tx.Height > 0)

        Next

    End Sub
End Class
