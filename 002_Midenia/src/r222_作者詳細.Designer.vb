<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class r222_作者詳細
    Inherits DataDynamics.ActiveReports.ActiveReport

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'OLE デザイナーで必要です。
    'スタンドアロンのセクションはセクションコントロールとしてドキュメントに追加できます。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'メモ            : 次のプロシージャは、OLE デザイナーで必要です。
    '変更するには、OLE デザイナーを使用してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(r222_作者詳細))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.LabelTitle = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.LabelTitle})
        Me.PageHeader.Height = 0.625!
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
        Me.LabelTitle.Text = "作者詳細情報"
        Me.LabelTitle.Top = 0.125!
        Me.LabelTitle.Width = 3.5!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3, Me.Label4, Me.TextBox4, Me.Label5, Me.TextBox5, Me.Label6, Me.TextBox6, Me.Label7, Me.TextBox7, Me.Label8, Me.TextBox8})
        Me.Detail.Height = 2.5!
        Me.Detail.Name = "Detail"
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
        Me.Label1.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label1.Text = "作者名"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.313!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.292!
        Me.TextBox1.Left = 1.685!
        Me.TextBox1.LineSpacing = 2.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox1.Text = "作者名"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 5.188001!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.292!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.375!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label2.Text = "ふりがな"
        Me.Label2.Top = 0.292!
        Me.Label2.Width = 1.313!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.292!
        Me.TextBox2.Left = 1.685!
        Me.TextBox2.LineSpacing = 2.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox2.Text = "作者名かな"
        Me.TextBox2.Top = 0.292!
        Me.TextBox2.Width = 5.188002!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.292!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.375!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label3.Text = "英語名"
        Me.Label3.Top = 0.584!
        Me.Label3.Width = 1.313!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.292!
        Me.TextBox3.Left = 1.685!
        Me.TextBox3.LineSpacing = 2.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox3.Text = "作者名英語"
        Me.TextBox3.Top = 0.584!
        Me.TextBox3.Width = 5.188002!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.292!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.375!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label4.Text = "生没年"
        Me.Label4.Top = 0.876!
        Me.Label4.Width = 1.313!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.292!
        Me.TextBox4.Left = 1.685!
        Me.TextBox4.LineSpacing = 2.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.876!
        Me.TextBox4.Width = 5.188002!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.292!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.375!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label5.Text = "解説 和文"
        Me.Label5.Top = 1.168!
        Me.Label5.Width = 1.313!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.292!
        Me.TextBox5.Left = 1.685!
        Me.TextBox5.LineSpacing = 2.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox5.Text = "解説和文"
        Me.TextBox5.Top = 1.168!
        Me.TextBox5.Width = 5.188002!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.292!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.375!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label6.Text = "解説 英文"
        Me.Label6.Top = 1.46!
        Me.Label6.Width = 1.313!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.292!
        Me.TextBox6.Left = 1.685!
        Me.TextBox6.LineSpacing = 2.0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox6.Text = "解説英文"
        Me.TextBox6.Top = 1.46!
        Me.TextBox6.Width = 5.188002!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.292!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.375!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label7.Text = "展示文 和文"
        Me.Label7.Top = 1.752!
        Me.Label7.Width = 1.313!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.292!
        Me.TextBox7.Left = 1.685!
        Me.TextBox7.LineSpacing = 2.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox7.Text = "展示キャプション和文"
        Me.TextBox7.Top = 1.752!
        Me.TextBox7.Width = 5.188002!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.292!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.375!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-all" & _
            "ign: center; vertical-align: middle"
        Me.Label8.Text = "展示文 英文"
        Me.Label8.Top = 2.044!
        Me.Label8.Width = 1.313!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.292!
        Me.TextBox8.Left = 1.685!
        Me.TextBox8.LineSpacing = 2.0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox8.Text = "展示キャプション英文"
        Me.TextBox8.Top = 2.044!
        Me.TextBox8.Width = 5.188002!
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
        'r222_作者詳細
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" & _
                    "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents LabelTitle As DataDynamics.ActiveReports.Label
    Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
End Class
