<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class r221_作者一覧
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    Public RecordSource As String
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(r221_作者一覧))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.LabelTitle = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.LabelTitle, Me.Label4, Me.Label2, Me.Label3, Me.Label1})
        Me.PageHeader.Height = 0.8958332!
        Me.PageHeader.Name = "PageHeader"
        '
        'LabelTitle
        '
        Me.LabelTitle.CharacterSpacing = 5.0!
        Me.LabelTitle.Height = 0.25!
        Me.LabelTitle.HyperLink = Nothing
        Me.LabelTitle.Left = 1.875!
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Style = "font-size: 15.75pt; font-style: italic; text-align: center; text-decoration: unde" & _
            "rline"
        Me.LabelTitle.Text = "作者一覧情報"
        Me.LabelTitle.Top = 0.125!
        Me.LabelTitle.Width = 3.5!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.292!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.437!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-a" & _
            "lign: center; vertical-align: middle"
        Me.Label4.Text = "生没年"
        Me.Label4.Top = 0.625!
        Me.Label4.Width = 1.438!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.292!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.062!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-a" & _
            "lign: center; vertical-align: middle"
        Me.Label2.Text = "ふりがな"
        Me.Label2.Top = 0.625!
        Me.Label2.Width = 1.687!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.292!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.75!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-a" & _
            "lign: center; vertical-align: middle"
        Me.Label3.Text = "英語名"
        Me.Label3.Top = 0.625!
        Me.Label3.Width = 1.687!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.292!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-a" & _
            "lign: center; vertical-align: middle"
        Me.Label1.Text = "作者名"
        Me.Label1.Top = 0.625!
        Me.Label1.Width = 1.687!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.Detail.Height = 0.2916665!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.292!
        Me.TextBox1.Left = 0.375!
        Me.TextBox1.LineSpacing = 2.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox1.Text = "作者名"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.687!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.292!
        Me.TextBox2.Left = 2.062!
        Me.TextBox2.LineSpacing = 2.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox2.Text = "作者名かな"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.688!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.292!
        Me.TextBox3.Left = 3.75!
        Me.TextBox3.LineSpacing = 2.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox3.Text = "作者名英語"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 1.687!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.292!
        Me.TextBox4.Left = 5.437!
        Me.TextBox4.LineSpacing = 2.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: center; vertical-align: to" & _
            "p"
        Me.TextBox4.Text = "生没年"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 1.438!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.3750001!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageNumber} / {PageCount} ページ"
        Me.ReportInfo1.Height = 0.25!
        Me.ReportInfo1.Left = 1.875!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "text-align: center; vertical-align: top"
        Me.ReportInfo1.Top = 0.125!
        Me.ReportInfo1.Width = 3.5!
        '
        'r221_作者一覧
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents LabelTitle As DataDynamics.ActiveReports.Label
    Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
End Class
