<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class r122_宝物詳細
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント クラスをオーバーライドして、コンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(r122_宝物詳細))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.LabelTitle = New DataDynamics.ActiveReports.Label()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox()
        Me.Label10 = New DataDynamics.ActiveReports.Label()
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox()
        Me.Label15 = New DataDynamics.ActiveReports.Label()
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox()
        Me.Label16 = New DataDynamics.ActiveReports.Label()
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox()
        Me.Label17 = New DataDynamics.ActiveReports.Label()
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox()
        Me.Label18 = New DataDynamics.ActiveReports.Label()
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox()
        Me.Label19 = New DataDynamics.ActiveReports.Label()
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox()
        Me.Label20 = New DataDynamics.ActiveReports.Label()
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox()
        Me.Label21 = New DataDynamics.ActiveReports.Label()
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox()
        Me.Label22 = New DataDynamics.ActiveReports.Label()
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox()
        Me.Label23 = New DataDynamics.ActiveReports.Label()
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox()
        Me.Label24 = New DataDynamics.ActiveReports.Label()
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox()
        Me.Label25 = New DataDynamics.ActiveReports.Label()
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox()
        Me.Label26 = New DataDynamics.ActiveReports.Label()
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox()
        Me.Label27 = New DataDynamics.ActiveReports.Label()
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox()
        Me.Picture1 = New DataDynamics.ActiveReports.Picture()
        Me.作品画像コメント = New DataDynamics.ActiveReports.TextBox()
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport()
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo()
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品画像コメント, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelTitle.Text = "宝物詳細情報"
        Me.LabelTitle.Top = 0.125!
        Me.LabelTitle.Width = 3.5!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label9, Me.Shape1, Me.Label1, Me.TextBox1, Me.Label2, Me.Label3, Me.TextBox2, Me.TextBox3, Me.Label5, Me.TextBox5, Me.Label6, Me.TextBox6, Me.Label7, Me.TextBox7, Me.Label8, Me.Label4, Me.TextBox4, Me.Label10, Me.TextBox10, Me.Label11, Me.TextBox11, Me.Label12, Me.TextBox12, Me.Label13, Me.TextBox13, Me.Label14, Me.TextBox14, Me.Label15, Me.TextBox15, Me.Label16, Me.TextBox16, Me.Label17, Me.TextBox17, Me.Label18, Me.TextBox18, Me.Label19, Me.TextBox19, Me.Label20, Me.TextBox20, Me.Label21, Me.TextBox21, Me.Label22, Me.TextBox22, Me.Label23, Me.TextBox23, Me.Label24, Me.TextBox24, Me.Label25, Me.TextBox25, Me.Label26, Me.TextBox26, Me.Label27, Me.TextBox27, Me.Picture1, Me.作品画像コメント, Me.SubReport1, Me.TextBox8, Me.TextBox9})
        Me.Detail.Height = 8.543307!
        Me.Detail.Name = "Detail"
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.292!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.25!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label9.Text = "指定番号"
        Me.Label9.Top = 2.337008!
        Me.Label9.Width = 1.25!
        '
        'Shape1
        '
        Me.Shape1.Height = 2.044!
        Me.Shape1.Left = 4.956!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = CType(9.999999!, Single)
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 2.044!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.292!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label1.Text = "整理番号"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.25!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.292!
        Me.TextBox1.Left = 1.5!
        Me.TextBox1.LineSpacing = 2.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox1.Text = "整理番号"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 3.25!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.292!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.25!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label2.Text = "作品分類"
        Me.Label2.Top = 0.292!
        Me.Label2.Width = 1.25!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.292!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.25!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label3.Text = "作品名"
        Me.Label3.Top = 0.5842519!
        Me.Label3.Width = 1.25!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.292!
        Me.TextBox2.Left = 1.5!
        Me.TextBox2.LineSpacing = 2.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox2.Text = "作品分類表示"
        Me.TextBox2.Top = 0.292!
        Me.TextBox2.Width = 3.25!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.292!
        Me.TextBox3.Left = 1.5!
        Me.TextBox3.LineSpacing = 2.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox3.Text = "作品名"
        Me.TextBox3.Top = 0.5842519!
        Me.TextBox3.Width = 3.25!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.292!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label5.Text = "英語名"
        Me.Label5.Top = 1.168504!
        Me.Label5.Width = 1.25!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.292!
        Me.TextBox5.Left = 1.5!
        Me.TextBox5.LineSpacing = 2.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox5.Text = "作品名英語"
        Me.TextBox5.Top = 1.168504!
        Me.TextBox5.Width = 3.25!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.292!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.25!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label6.Text = "作者"
        Me.Label6.Top = 1.46063!
        Me.Label6.Width = 1.25!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.292!
        Me.TextBox6.Left = 1.5!
        Me.TextBox6.LineSpacing = 2.0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox6.Text = "作者表示"
        Me.TextBox6.Top = 1.46063!
        Me.TextBox6.Width = 3.25!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.292!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label7.Text = "文化財指定"
        Me.Label7.Top = 1.752756!
        Me.Label7.Width = 1.25!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.292!
        Me.TextBox7.Left = 1.5!
        Me.TextBox7.LineSpacing = 2.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox7.Text = "文化財指定"
        Me.TextBox7.Top = 1.752756!
        Me.TextBox7.Width = 3.25!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.292!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.25!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label8.Text = "指定行政"
        Me.Label8.Top = 2.044882!
        Me.Label8.Width = 1.25!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.292!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.25!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label4.Text = "ふりがな"
        Me.Label4.Top = 0.876378!
        Me.Label4.Width = 1.25!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.292!
        Me.TextBox4.Left = 1.5!
        Me.TextBox4.LineSpacing = 2.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox4.Text = "作品名かな"
        Me.TextBox4.Top = 0.876378!
        Me.TextBox4.Width = 3.25!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.292!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.25!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label10.Text = "指定年月日"
        Me.Label10.Top = 2.629134!
        Me.Label10.Width = 1.25!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Height = 0.292!
        Me.TextBox10.Left = 1.5!
        Me.TextBox10.LineSpacing = 2.0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox10.Text = "文化財指定年月日"
        Me.TextBox10.Top = 2.629134!
        Me.TextBox10.Width = 3.25!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.292!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.25!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label11.Text = "所蔵者"
        Me.Label11.Top = 2.92126!
        Me.Label11.Width = 1.25!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Height = 0.292!
        Me.TextBox11.Left = 1.5!
        Me.TextBox11.LineSpacing = 2.0!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox11.Text = "所蔵者名"
        Me.TextBox11.Top = 2.92126!
        Me.TextBox11.Width = 3.25!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.292!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.25!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label12.Text = "委託先"
        Me.Label12.Top = 3.213386!
        Me.Label12.Width = 1.25!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Height = 0.292!
        Me.TextBox12.Left = 1.5!
        Me.TextBox12.LineSpacing = 2.0!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox12.Text = "委託先名"
        Me.TextBox12.Top = 3.213386!
        Me.TextBox12.Width = 3.25!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.292!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.25!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label13.Text = "貸出用写真"
        Me.Label13.Top = 3.505512!
        Me.Label13.Width = 1.25!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Height = 0.292!
        Me.TextBox13.Left = 1.5!
        Me.TextBox13.LineSpacing = 2.0!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox13.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox13.Text = "貸出用写真表示"
        Me.TextBox13.Top = 3.505512!
        Me.TextBox13.Width = 3.25!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.292!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.2500001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label14.Text = "ファイル"
        Me.Label14.Top = 3.797638!
        Me.Label14.Width = 1.25!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Height = 0.292!
        Me.TextBox14.Left = 1.5!
        Me.TextBox14.LineSpacing = 2.0!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox14.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox14.Text = "ファイル"
        Me.TextBox14.Top = 3.797638!
        Me.TextBox14.Width = 5.5!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.292!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.2500001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label15.Text = "国・時代"
        Me.Label15.Top = 4.089639!
        Me.Label15.Width = 1.25!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Height = 0.292!
        Me.TextBox15.Left = 1.5!
        Me.TextBox15.LineSpacing = 2.0!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox15.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox15.Text = "製作国時代表示"
        Me.TextBox15.Top = 4.089639!
        Me.TextBox15.Width = 5.5!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.292!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.25!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label16.Text = "製作年月"
        Me.Label16.Top = 4.38189!
        Me.Label16.Width = 1.25!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Height = 0.292!
        Me.TextBox16.Left = 1.5!
        Me.TextBox16.LineSpacing = 2.0!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox16.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox16.Text = "製作年月"
        Me.TextBox16.Top = 4.38189!
        Me.TextBox16.Width = 5.5!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.292!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.2500001!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label17.Text = "製作年代"
        Me.Label17.Top = 4.674016!
        Me.Label17.Width = 1.25!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Height = 0.292!
        Me.TextBox17.Left = 1.5!
        Me.TextBox17.LineSpacing = 2.0!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox17.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox17.Text = "製作年代"
        Me.TextBox17.Top = 4.674016!
        Me.TextBox17.Width = 5.5!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.292!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.2500001!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label18.Text = "材質・技法"
        Me.Label18.Top = 4.966016!
        Me.Label18.Width = 1.25!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Height = 0.292!
        Me.TextBox18.Left = 1.5!
        Me.TextBox18.LineSpacing = 2.0!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox18.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox18.Text = "材質技法"
        Me.TextBox18.Top = 4.966016!
        Me.TextBox18.Width = 5.5!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.292!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.25!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label19.Text = "サイズ"
        Me.Label19.Top = 5.258268!
        Me.Label19.Width = 1.25!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Height = 0.292!
        Me.TextBox19.Left = 1.5!
        Me.TextBox19.LineSpacing = 2.0!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox19.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox19.Text = "サイズ"
        Me.TextBox19.Top = 5.258268!
        Me.TextBox19.Width = 5.5!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.292!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.2500001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label20.Text = "員数"
        Me.Label20.Top = 5.550394!
        Me.Label20.Width = 1.25!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Height = 0.292!
        Me.TextBox20.Left = 1.5!
        Me.TextBox20.LineSpacing = 2.0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox20.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox20.Text = "員数"
        Me.TextBox20.Top = 5.550394!
        Me.TextBox20.Width = 5.5!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.292!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.2500001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label21.Text = "付属物"
        Me.Label21.Top = 5.842395!
        Me.Label21.Width = 1.25!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Height = 0.292!
        Me.TextBox21.Left = 1.5!
        Me.TextBox21.LineSpacing = 2.0!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox21.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox21.Text = "付属物"
        Me.TextBox21.Top = 5.842395!
        Me.TextBox21.Width = 5.5!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.292!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.25!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label22.Text = "讃・銘・遺文"
        Me.Label22.Top = 6.134645!
        Me.Label22.Width = 1.25!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Height = 0.292!
        Me.TextBox22.Left = 1.5!
        Me.TextBox22.LineSpacing = 2.0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox22.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox22.Text = "讃銘遺文"
        Me.TextBox22.Top = 6.134645!
        Me.TextBox22.Width = 5.5!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.292!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.25!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label23.Text = "解説 和文"
        Me.Label23.Top = 6.426772!
        Me.Label23.Width = 1.25!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Height = 0.292!
        Me.TextBox23.Left = 1.5!
        Me.TextBox23.LineSpacing = 2.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox23.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox23.Text = "解説和文"
        Me.TextBox23.Top = 6.426772!
        Me.TextBox23.Width = 5.5!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.292!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.25!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label24.Text = "解説 英文"
        Me.Label24.Top = 6.718898!
        Me.Label24.Width = 1.25!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Height = 0.292!
        Me.TextBox24.Left = 1.5!
        Me.TextBox24.LineSpacing = 2.0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox24.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox24.Text = "解説英文"
        Me.TextBox24.Top = 6.718898!
        Me.TextBox24.Width = 5.5!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.292!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.25!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label25.Text = "展示文 和文"
        Me.Label25.Top = 7.011024!
        Me.Label25.Width = 1.25!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Height = 0.292!
        Me.TextBox25.Left = 1.5!
        Me.TextBox25.LineSpacing = 2.0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox25.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox25.Text = "展示キャプション和文"
        Me.TextBox25.Top = 7.011024!
        Me.TextBox25.Width = 5.5!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.292!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.25!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label26.Text = "展示文 英文"
        Me.Label26.Top = 7.303149!
        Me.Label26.Width = 1.25!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Height = 0.292!
        Me.TextBox26.Left = 1.5!
        Me.TextBox26.LineSpacing = 2.0!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox26.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox26.Text = "展示キャプション英文" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox26.Top = 7.303149!
        Me.TextBox26.Width = 5.5!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.292!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.25!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align" & _
    ": center; vertical-align: middle"
        Me.Label27.Text = "備考"
        Me.Label27.Top = 7.595275!
        Me.Label27.Width = 1.25!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Height = 0.292!
        Me.TextBox27.Left = 1.5!
        Me.TextBox27.LineSpacing = 2.0!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox27.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox27.Text = "宝物備考"
        Me.TextBox27.Top = 7.595275!
        Me.TextBox27.Width = 5.5!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.8!
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 5.085!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 0.124!
        Me.Picture1.Width = 1.8!
        '
        '作品画像コメント
        '
        Me.作品画像コメント.Height = 0.292!
        Me.作品画像コメント.Left = 4.956!
        Me.作品画像コメント.LineSpacing = 2.0!
        Me.作品画像コメント.Name = "作品画像コメント"
        Me.作品画像コメント.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.作品画像コメント.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.作品画像コメント.Text = "作品画像コメント"
        Me.作品画像コメント.Top = 2.044!
        Me.作品画像コメント.Width = 2.044!
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.5!
        Me.SubReport1.Left = 0.2500001!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 8.036837!
        Me.SubReport1.Width = 6.75!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.292126!
        Me.TextBox8.Left = 1.5!
        Me.TextBox8.LineSpacing = 2.0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox8.Text = "文化財指定行政"
        Me.TextBox8.Top = 2.044882!
        Me.TextBox8.Width = 3.25!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Height = 0.2921261!
        Me.TextBox9.Left = 1.5!
        Me.TextBox9.LineSpacing = 2.0!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 4, 2, 4)
        Me.TextBox9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; vertical-align: top"
        Me.TextBox9.Text = "文化財指定番号"
        Me.TextBox9.Top = 2.337008!
        Me.TextBox9.Width = 3.25!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.375!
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
        'r122_宝物詳細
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
        Me.Script = "Sub ActiveReport_PageStart" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End" & _
    " Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: norm" & _
            "al; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品画像コメント, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents LabelTitle As DataDynamics.ActiveReports.Label
    Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox19 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents 作品画像コメント As DataDynamics.ActiveReports.TextBox
    Private WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
End Class
