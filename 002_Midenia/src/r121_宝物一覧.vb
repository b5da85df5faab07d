' Builds an ActiveReports report with one detail section per record loaded for RecordIds, showing
' only the label/textbox pairs whose data field is listed in calfld. ReportStart binds the data,
' hides unlisted pairs at zero height, stacks the remaining pairs top to bottom through func1 and
' sizes the section. Detail_Format then sets the picture for each record and moves Shape1 and
' Picture1 to -99, and Detail_BeforePrint puts them back. calfld and RecordIds must be set before
' the report runs.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class r121_宝物一覧

    Public calfld() As String
    Public RecordIds() As Integer

    ''' <summary>
    ''' Aligns the pair at top, gives the label the textbox's height and returns the next free y;
    ''' e.g. top 1.2 with height 0.2 returns 1.4, while a hidden pair of height 0 returns top
    ''' unchanged.
    ''' </summary>
    Private Function func1(ByVal lbl As Label, ByVal tbx As TextBox, ByVal top As Single) As Single

        With lbl
            .Top = top
            .Height = tbx.Height
        End With

        tbx.Top = top

        top = lbl.Top + lbl.Height

        Return top

    End Function

    Private Sub r121_宝物一覧_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        'データが存在しないときは、読み込み段階でキャンセルする

        Me.Cancel()

    End Sub

    Private Sub r121_宝物一覧_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        'y座標の初期化
        Dim y As Single

        'レコード読み込みの用意
        Dim tblwk As DataTable = CreateRecord_dtHoumotsu(CnData, RecordIds)
        Dim ds As New DataSet
        ds.Tables.Add(tblwk)

        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName

        'データフィールドの設定
        Dim i As Integer = 1
        Dim ctl As TextBox
        For i = 1 To 27
            ctl = Me.Detail.Controls("TextBox" & i)
            ' Each textbox's design-time Text holds the name of its data field.
            ctl.DataField = ctl.Text
        Next

        'その文フィールドにないコントロールは非表示にする

        Dim wlabel As Label
        Dim wtext As TextBox

        For i = 1 To 27

            wlabel = Me.Detail.Controls("Label" & i)
            wtext = Me.Detail.Controls("TextBox" & i)

            ' calfld must not be Nothing here, since Array.IndexOf rejects a null array.
            If Array.IndexOf(calfld, wtext.DataField) = -1 Then

                wlabel.Visible = False
                wlabel.Height = 0
                wtext.Visible = False
                wtext.Height = 0

            End If

        Next

        'コントロールの配置
        Dim p As Label
        Dim t As TextBox

        For i = 1 To 27

            p = Me.Detail.Controls("Label" & i)
            t = Me.Detail.Controls("TextBox" & i)

            y = func1(p, t, y)

        Next

        ' Keeps the section at least as tall as the bottom of Shape1.
        If y < Shape1.Top + Shape1.Height Then y = Shape1.Top + Shape1.Height

        余白.Top = y
        Line1.Top = y + 0.15

        y = 余白.Top + 余白.Height

        Me.Detail.Height = y


    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If Me.Fields("宝物台帳ID").Value Is Nothing = False Then

            If Me.Fields("作品画像ファイル名").Value.ToString.Length > 0 Then

                Me.Picture1.Image = GetThumbnailImage180(Me.Fields("宝物台帳ID").Value.ToString, Me.Fields("作品画像ファイル名").Value.ToString)

            Else

                ' A record with an empty image file name gets the NoImage resource instead.
                Me.Picture1.Image = My.Resources.NoImage()

            End If


        End If

        Shape1.Top = -99
        Picture1.Top = -99

    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint

        '元に戻す
        Shape1.Top = 0
        ' Restores the positions that Detail_Format set to -99.
        Picture1.Top = 0.124

    End Sub
End Class
