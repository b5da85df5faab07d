''' <summary>
''' Builds print-preview thumbnails of the ledger's work images in the temp folder. Load only starts
''' the timer, so the work begins after the form is shown. The tick narrows ledger rows to the given
''' RecordIds (all rows when RecordIds is Nothing) and to extensions found in imageext. It then
''' writes each existing image, scaled to fit 640×420, under Midenia\Print\&lt;6-digit ID&gt;. The
''' result is OK on completion, or Cancel if the dialog was cancelled midway.
''' </summary>
Public Class f164_図版目録キャッシュ作成

    Public RecordIds As Integer()

    Private Sub f164_図版目録キャッシュ作成_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Midenia_Icon
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled first so the tick runs once.
        Timer1.Enabled = False
        Dim SQL As String
        SQL = "SELECT T100_宝物台帳.宝物台帳ID, T100_宝物台帳.作品画像 FROM T100_宝物台帳 ORDER BY T100_宝物台帳.整理番号"
        Dim cmd As New System.Data.OleDb.OleDbCommand(SQL, CnData)
        Dim da As New System.Data.OleDb.OleDbDataAdapter(cmd)
        Dim ds As New DataSet()
        da.Fill(ds)
        Dim dt As DataTable = ds.Tables(0)
        If Not RecordIds Is Nothing Then
            For Each dr As DataRow In dt.Rows
                If Array.IndexOf(RecordIds, dr("宝物台帳ID")) = -1 Then
                    ' Delete only marks the row, so the For Each can continue; AcceptChanges then
                    ' drops the marked rows.
                    dr.Delete()
                End If
            Next
            dt.AcceptChanges()
        End If

        '拡張子での絞りこみ
        For Each dr As DataRow In dt.Rows
            Dim imagefile As String = dr("作品画像").ToString
            If Array.IndexOf(imageext, IO.Path.GetExtension(imagefile)) = -1 Then
                dr.Delete()
            End If
        Next
        dt.AcceptChanges()

        ' For example, 100 rows give a maximum of 80.
        ProgressBar1.Maximum = dt.Rows.Count * 0.8
        For Each dr As DataRow In dt.Rows
            ProgressBar1.PerformStep()
            ' DoEvents keeps the form responsive and lets a cancel change DialogResult before the
            ' check below.
            Application.DoEvents()
            If Me.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            Dim imagefile As String = dr("作品画像").ToString
            If Array.IndexOf(imageext, IO.Path.GetExtension(imagefile)) > -1 Then
                ' ID 123 becomes folder "000123".
                Dim orgimagefile As String = IO.Path.Combine(AttachedFileDir, dr("宝物台帳ID").ToString.PadLeft(6, "0"c), dr("作品画像").ToString)
                Dim cacheimagefile As String = IO.Path.Combine(IO.Path.GetTempPath, "Midenia", "Print", dr("宝物台帳ID").ToString.PadLeft(6, "0"c), dr("作品画像").ToString)
                If IO.File.Exists(orgimagefile) Then
                    IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(cacheimagefile))

                    Dim bmp As Bitmap = New Bitmap(orgimagefile)
                    Dim bmp2 As Bitmap
                    Dim wrate As Double = 640 / bmp.Width
                    Dim hrate As Double = 420 / bmp.Height
                    ' The smaller ratio keeps the aspect ratio. For example, 1000×1000 gives
                    ' 420×420, and 320×210 is enlarged to 640×420.
                    Dim rate As Double = Math.Min(wrate, hrate)
                    bmp2 = CreateThumbnail(bmp, bmp.Width * rate, bmp.Height * rate)

                    bmp.Dispose()
                    bmp2.Save(cacheimagefile)
                    bmp2.Dispose()
                End If
            End If
        Next
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
