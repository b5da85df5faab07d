<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class r124_図版目録A4
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.LabelTitle = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.分類見出し = New DataDynamics.ActiveReports.TextBox
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分類見出し, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.LabelTitle})
        Me.PageHeader.Height = 0.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'LabelTitle
        '
        Me.LabelTitle.CharacterSpacing = 5.0!
        Me.LabelTitle.Height = 0.3!
        Me.LabelTitle.HyperLink = Nothing
        Me.LabelTitle.Left = 0.0!
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Style = "font-family: ＭＳ Ｐ明朝; font-size: 15.75pt; text-align: center; text-decoration: underline"
        Me.LabelTitle.Text = "図版目録"
        Me.LabelTitle.Top = 0.1!
        Me.LabelTitle.Width = 7.25!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.分類見出し, Me.Shape1, Me.Picture1, Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3, Me.Line1})
        Me.Detail.Height = 2.5!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        '分類見出し
        '
        Me.分類見出し.Height = 0.0!
        Me.分類見出し.Left = 0.0!
        Me.分類見出し.Name = "分類見出し"
        Me.分類見出し.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: bold; vertical-align: middle"
        Me.分類見出し.Text = Nothing
        Me.分類見出し.Top = 0.0!
        Me.分類見出し.Width = 7.25!
        '
        'Shape1
        '
        Me.Shape1.Height = 2.3!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.1!
        Me.Shape1.Width = 3.4!
        '
        'Picture1
        '
        Me.Picture1.Height = 2.1!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 0.1!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 0.2!
        Me.Picture1.Width = 3.2!
        '
        'Label1
        '
        Me.Label1.Height = 0.3!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.6!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; vertical-align: top"
        Me.Label1.Text = "整理番号"
        Me.Label1.Top = 0.2!
        Me.Label1.Width = 0.9!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.3!
        Me.TextBox1.Left = 4.5!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox1.Text = "整理番号"
        Me.TextBox1.Top = 0.2!
        Me.TextBox1.Width = 2.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.3!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.6!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; vertical-align: top"
        Me.Label2.Text = "作品名"
        Me.Label2.Top = 0.6!
        Me.Label2.Width = 0.9!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.3!
        Me.TextBox2.Left = 4.5!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox2.Text = "作品名"
        Me.TextBox2.Top = 0.6!
        Me.TextBox2.Width = 2.75!
        '
        'Label3
        '
        Me.Label3.Height = 0.3!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.6!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; vertical-align: top"
        Me.Label3.Text = "作者"
        Me.Label3.Top = 1.0!
        Me.Label3.Width = 0.9!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.3!
        Me.TextBox3.Left = 4.5!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox3.Text = "作者表示"
        Me.TextBox3.Top = 1.0!
        Me.TextBox3.Width = 2.75!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.45!
        Me.Line1.Width = 7.25!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.25!
        Me.Line1.Y1 = 2.45!
        Me.Line1.Y2 = 2.45!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.3!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageNumber} / {PageCount} ページ"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 1.875!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "text-align: center; vertical-align: top"
        Me.ReportInfo1.Top = 0.1!
        Me.ReportInfo1.Width = 3.5!
        '
        'r124_図版目録A4
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.25!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; co" & _
                    "lor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分類見出し, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents LabelTitle As DataDynamics.ActiveReports.Label
    Private WithEvents 分類見出し As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
End Class
