Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' 印刷設定（f090_PrintViewer の「設定」ボタンから開く）。レポートの余白（インチ）・向き・用紙と、
''' インストールされているプリンターから印刷先を選ぶ。OK でレポートに設定して返す。
''' </summary>
Public Class f091_PrintSetting

    ' 用紙サイズ（名前、PaperKind、幅×高さ インチ）
    ReadOnly PaperName() As String = {"A3", "A4", "A5", "B4 (JIS)", "B5 (JIS)", "レター"}
    ''' <summary>
    ''' The three arrays are parallel, so index i in each describes the same paper.
    ''' </summary>
    ReadOnly PaperKinds() As PaperKind = {PaperKind.A3, PaperKind.A4, PaperKind.A5, PaperKind.B4, PaperKind.B5, PaperKind.Letter}
    ''' <summary>
    ''' Each row is width then height in inches, portrait order. For example, row 1 (A4) is 8.267716
    ''' by 11.69291, which is 210 by 297 mm.
    ''' </summary>
    ReadOnly PaperSizes(,) As Single = {{11.69291, 16.53543}, {8.267716, 11.69291}, {5.826772, 8.267716}, {10.11811, 14.33071}, {7.165354, 10.11811}, {8.5, 11}}

    ''' <summary>設定するレポート</summary>
    Public Property ActiveReport As DataDynamics.ActiveReports.ActiveReport

    Private Sub f091_PrintSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon

        Try
            '余白
            With Me.ActiveReport.PageSettings.Margins
                ' A value outside a control's Minimum–Maximum range throws. That goes to the
                ' Catch, which closes the form.
                Me.numTop.Value = CDec(.Top)
                Me.numBottom.Value = CDec(.Bottom)
                Me.numLeft.Value = CDec(.Left)
                Me.numRight.Value = CDec(.Right)
            End With

            '印刷の向き
            If Me.ActiveReport.PageSettings.Orientation = PageOrientation.Landscape Then
                Me.rdoLandscape.Checked = True
            Else
                ' Any orientation other than landscape shows as portrait.
                Me.rdoPortrait.Checked = True
            End If

            '用紙サイズ
            For i As Integer = 0 To PaperName.Length - 1
                Dim li As New GrapeCity.Win.Editors.ListItem
                li.Text = PaperName(i)
                ' The array index is kept in Tag, so btnOK_Click can map the chosen item back to
                ' PaperKinds and PaperSizes.
                li.Tag = i
                Me.cmbPaper.Items.Add(li)
                ' If the report's paper kind is not in the list, nothing is selected and OK leaves
                ' the paper unchanged.
                If PaperKinds(i) = Me.ActiveReport.PageSettings.PaperKind Then Me.cmbPaper.SelectedIndex = i
            Next

            'プリンター（UserData が True なら既定のプリンター）
            Dim DefaultPrinter As String = New PrinterSettings().PrinterName
            Dim Current As String = DefaultPrinter
            ' An unset UserData converts to False, so the report's own printer is used. True means
            ' the default printer's name is matched instead.
            If Not CType(Me.ActiveReport.UserData, Boolean) Then Current = Me.ActiveReport.Document.Printer.PrinterName
            For Each Prt As String In PrinterSettings.InstalledPrinters
                Dim li As New GrapeCity.Win.Editors.ListItem
                li.Text = Prt
                Me.cmbPrinter.Items.Add(li)
                ' The new item is last, so its index is Count - 1. A printer that is no longer
                ' installed leaves nothing selected.
                If Prt = Current Then Me.cmbPrinter.SelectedIndex = Me.cmbPrinter.Items.Count - 1
            Next

        Catch ex As Exception
            ShowErrorMessage(ex)
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            With Me.ActiveReport.PageSettings
                .Margins.Top = CSng(Me.numTop.Value)
                .Margins.Bottom = CSng(Me.numBottom.Value)
                .Margins.Left = CSng(Me.numLeft.Value)
                .Margins.Right = CSng(Me.numRight.Value)
                .Orientation = If(Me.rdoLandscape.Checked, PageOrientation.Landscape, PageOrientation.Portrait)
                If Me.cmbPaper.SelectedIndex > -1 Then
                    Dim i As Integer = CInt(Me.cmbPaper.Items(Me.cmbPaper.SelectedIndex).Tag)
                    .PaperKind = PaperKinds(i)
                    ' Width and height are always written in portrait order. The orientation is
                    ' set separately above.
                    .PaperWidth = PaperSizes(i, 0)
                    .PaperHeight = PaperSizes(i, 1)
                End If
            End With

            '既定のプリンターなら UserData を True（保存しない）、それ以外は False（プリンター名を保存）
            If Me.cmbPrinter.SelectedIndex > -1 Then
                Dim Prt As String = Me.cmbPrinter.Items(Me.cmbPrinter.SelectedIndex).Text
                Me.ActiveReport.Document.Printer.PrinterName = Prt
                Me.ActiveReport.UserData = (Prt = New PrinterSettings().PrinterName)
            End If

            ' Errors skip this, so the dialog stays open and the caller does not get OK.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btnキャンセル_Click(sender As Object, e As EventArgs) Handles btnキャンセル.Click
        ' The report is left untouched, since nothing is written back until OK.
        Me.Close()
    End Sub

End Class
