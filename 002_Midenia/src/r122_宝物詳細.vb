''' <summary>
''' Prints the details of one record, chosen by RecordId, with a picture and a sub-report.
''' ReportStart loads the record into a one-table DataSet. It binds each TextBox to the field named
''' by its design-time Text and collapses rows 14–27 to zero height, stacked at Label14's top.
''' Detail_Format sets the image, attaches the sub-report and parks the shape, picture and comment
''' at Top -99. Detail_BeforePrint restores those positions and aligns each label with its TextBox,
''' hiding any pair whose height is still 0.
''' </summary>
Public Class r122_宝物詳細
    ''' <summary>
    ''' Must be set before the report runs; it selects the record and is passed on to the
    ''' sub-report.
    ''' </summary>
    Public RecordId As Integer

    '============================================================================================
    '印刷先頭
    '============================================================================================
    Private Sub r122_宝物詳細_NoData(sender As Object, e As EventArgs) Handles Me.NoData
        ' Cancelling here stops the report when the data source has no rows.
        Me.Cancel()
    End Sub

    Private Sub r122_宝物詳細_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' cID(1) has two elements; only index 0 is set, so index 1 stays 0.
        Dim cID(1) As Integer
        cID(0) = Me.RecordId
        Dim dt As DataTable = CreateRecord_dtHoumotsu(CnData, cID)

        Dim s As DataSet = New DataSet
        s.Tables.Add(dt)
        Me.DataSource = s
        Me.DataMember = s.Tables(0).TableName

        '-------------------------------------------------------------------
        'テキストボックスに、テストを繋げる
        '-------------------------------------------------------------------
        Dim o As DataDynamics.ActiveReports.TextBox
        For index = 1 To 27
            o = Me.Detail.Controls("TextBox" & index)
            ' The design-time Text holds the field name, so copying it into DataField binds the
            ' box; TextBox1 to TextBox27 must all exist in Detail.
            o.DataField = o.Text
        Next
        作品画像コメント.DataField = 作品画像コメント.Text


        '-------------------------------------------------------------------
        '高さの自動調整
        '-------------------------------------------------------------------
        Dim top As Single = Me.Label14.Top

        For index = 14 To 27
            Dim labelObj As DataDynamics.ActiveReports.Label = Me.Detail.Controls("Label" & index)
            Dim textBoxObj As DataDynamics.ActiveReports.TextBox = Me.Detail.Controls("TextBox" & index)
            textBoxObj.Top = top
            textBoxObj.Height = 0.0
            labelObj.Top = top
            labelObj.Height = 0.0
            ' The tiny step keeps the rows in order at almost the same position, e.g. Label14.Top
            ' 1.0 puts row 27 at 1.00013.
            top = top + 0.00001
        Next

        ' The sub-report sits 0.2 below the stacked rows, and the section ends at its bottom.
        Me.SubReport1.Top = Me.Label14.Top + 0.2
        Me.Detail.Height = Me.SubReport1.Top + Me.SubReport1.Height
    End Sub

    '============================================================================================
    '項目の書式設定の適用後に発生します。
    '============================================================================================
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If Me.Fields("宝物台帳ID").Value IsNot Nothing Then
            ' A record with an empty image file name gets the NoImage resource instead of a
            ' thumbnail.
            If Me.Fields("作品画像ファイル名").Value.ToString().Length > 0 Then
                Me.Picture1.Image = mFunc01.GetThumbnailImage180(Me.Fields("宝物台帳ID").Value.ToString(), Me.Fields("作品画像ファイル名").Value.ToString())
            Else
                Me.Picture1.Image = My.Resources.NoImage
            End If
        End If

        ' A new sub-report instance is created on every Format, always using the same RecordId.
        Dim SubReport As New r122_宝物詳細サブ
        SubReport.RecordId = Me.RecordId
        Me.SubReport1.Report = SubReport

        ' These -99 positions hold only until BeforePrint puts the controls back at their printed
        ' positions.
        Me.Shape1.Top = -99
        Me.Picture1.Top = -99
        Me.作品画像コメント.Top = -99
    End Sub
    '============================================================================================
    '項目に含まれる出力結果が書式設定され、印刷の準備が完了したときに発生します。
    '============================================================================================
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint

        '-------------------------------------------------------------------
        '高さの自動調整
        '-------------------------------------------------------------------
        For index = 1 To 27
            Dim labelObj As DataDynamics.ActiveReports.Label = Me.Detail.Controls("Label" & index)
            Dim textBoxObj As DataDynamics.ActiveReports.TextBox = Me.Detail.Controls("TextBox" & index)
            labelObj.Top = textBoxObj.Top
            labelObj.Height = textBoxObj.Height
            ' A height of 0 means the row stayed collapsed, so both its label and its TextBox are
            ' hidden.
            labelObj.Visible = (textBoxObj.Height > 0)
            textBoxObj.Visible = textBoxObj.Height > 0
        Next
        Me.Shape1.Top = 0
        Me.Picture1.Top = 0.124
        Me.作品画像コメント.Top = 2.044
    End Sub
End Class
