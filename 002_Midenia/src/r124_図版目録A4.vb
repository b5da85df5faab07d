''' <summary>
''' 図版目録（A4縦）。宝物ごとに、f164_図版目録キャッシュ作成が作った画像キャッシュ
''' （%TEMP%\Midenia\Print\&lt;ID 6桁&gt;\&lt;作品画像&gt;）の図版と、整理番号・作品名・作者を並べる。
''' 表題はページヘッダーに、作品分類毎に印刷するときは分類の変わり目に見出しを付ける。
''' </summary>
Public Class r124_図版目録A4
    ''' <summary>
    ''' Title, BunruiGroup and RecordIds must be set before the report runs, because ReportStart
    ''' reads them to build the data.
    ''' </summary>
    Public Title As String
    Public BunruiGroup As Boolean
    Public RecordIds() As Integer

    '直前に見出しを付けた作品分類
    Private Bunrui As String

    Private Sub r124_図版目録A4_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' An empty selection then yields no pages instead of a single blank detail.
        Me.Cancel()
    End Sub

    Private Sub r124_図版目録A4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim dtHoumotsu As DataTable
        If BunruiGroup = True Then
            dtHoumotsu = mFunc02.CreateRecord_dtHoumotsu_Bunrui(mMain.CnData, RecordIds)
        Else
            dtHoumotsu = mFunc02.CreateRecord_dtHoumotsu(mMain.CnData, RecordIds)
        End If
        Dim ds As New DataSet
        ds.Tables.Add(dtHoumotsu)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName

        'デザイナの Text が列名
        Me.TextBox1.DataField = Me.TextBox1.Text
        ' This runs before any record is bound, while Text still holds the designer's column name.
        Me.TextBox2.DataField = Me.TextBox2.Text
        Me.TextBox3.DataField = Me.TextBox3.Text

        '表題
        If Not String.IsNullOrEmpty(Title) Then Me.LabelTitle.Text = Title
        ' The sentinel is reset on each run so that the first record normally gets a heading. A
        ' first classification of exactly "-" gets none.
        Bunrui = "-"
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '図版はキャッシュから（ないときは NoImage）
        Dim imagefile As String = Me.Fields("作品画像ファイル名").Value.ToString
        Dim cacheimagefile As String = IO.Path.Combine(IO.Path.GetTempPath, "Midenia", "Print", Me.Fields("宝物台帳ID").Value.ToString.PadLeft(6, "0"c), imagefile)
        If imagefile.Length > 0 AndAlso IO.File.Exists(cacheimagefile) Then
            ' The copy lets the Using block dispose the file-backed bitmap, so the cache file is
            ' not held open.
            Using bmp As New Bitmap(cacheimagefile)
                Me.Picture1.Image = New Bitmap(bmp)
            End Using
        Else
            Me.Picture1.Image = My.Resources.NoImage()
        End If

        '作品分類が変わったら見出しを付け、その分だけ下げる
        If BunruiGroup AndAlso Me.Fields("作品分類1").Value.ToString <> Bunrui Then
            Bunrui = Me.Fields("作品分類1").Value.ToString
            ' An empty classification still becomes the current one but prints no heading, so a
            ' run of unclassified records gets none.
            If Bunrui.Length > 0 Then
                Me.分類見出し.Text = Bunrui
                Me.分類見出し.Height = 0.3
                ' Every other control, lines included, drops 0.3 so the 0.3-high heading fits
                ' above them, and the section grows by the same amount.
                For Each ctl As DataDynamics.ActiveReports.ARControl In Me.Detail.Controls
                    If ctl IsNot Me.分類見出し Then ctl.Top += 0.3!
                Next
                Me.Detail.Height += 0.3!
            End If
        End If
    End Sub
End Class
