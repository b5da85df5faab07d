''' <summary>
''' Prints a list of loans from a query supplied by the caller. When the report starts, it runs the
''' SQL in RecordSource on mMain.CnData and binds the report to the first result table. For each
''' detail row, it then formats the dates, the returned flag, the count and the amount into text
''' boxes. If the query returns no rows, the report cancels itself.
''' </summary>
Public Class r321_貸出一覧

    ''' <summary>
    ''' SQL text run as an OleDb command, so the caller must set it before the report starts.
    ''' </summary>
    Public RecordSource As String 'データソース

    Private Sub r321_貸出一覧_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData

        '該当するデータがない場合
        Me.Cancel()

    End Sub

    Private Sub r321_貸出一覧_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        'データ設定
        Dim cmdData As New OleDb.OleDbCommand(Me.RecordSource, mMain.CnData)
        Dim adpData As New OleDb.OleDbDataAdapter(cmdData)
        Dim dstData As New DataSet

        'データ取得
        adpData.Fill(dstData)

        '帳票にデータソースをバインド
        Me.DataSource = dstData
        Me.DataMember = dstData.Tables(0).TableName

        '項目をバインド
        TextBox1.DataField = Me.TextBox1.Text

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Me.TextBox2.Text = SeirekiFormat(Me.Fields("貸出日").Value)
        Me.TextBox3.Text = SeirekiFormat(Me.Fields("返却日").Value)

        ' A true value shows 返却済 and any other value leaves the cell blank.
        If Me.Fields("返却確認YN").Value Then
            Me.TextBox4.Text = "返却済"
        Else
            Me.TextBox4.Text = ""
        End If

        ' Non-numeric values, such as Null, are left blank instead of being passed to
        ' KingakuFormat.
        If IsNumeric(Me.Fields("貸出点数").Value) Then
            Me.TextBox5.Text = KingakuFormat(Me.Fields("貸出点数").Value)
        Else
            Me.TextBox5.Text = ""
        End If

        If IsNumeric(Me.Fields("貸出金額").Value) Then
            Me.TextBox6.Text = KingakuFormat(Me.Fields("貸出金額").Value)
        Else
            Me.TextBox6.Text = ""
        End If

    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint

        '明細行の行間に枠線を表示する
        Me.TextBox1.Height = Me.Detail.Height
        Me.TextBox2.Height = Me.Detail.Height
        Me.TextBox3.Height = Me.Detail.Height
        Me.TextBox4.Height = Me.Detail.Height
        Me.TextBox5.Height = Me.Detail.Height
        Me.TextBox6.Height = Me.Detail.Height

    End Sub

End Class
