<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class r023_ユーザー登録票
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'ActiveReport はコンポーネント クラスをオーバーライドします。クラスを表示するため、このオーバーライドはクリーンナップに使われます。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReports デザイナを使って変更可能です。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(r023_ユーザー登録票))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.LabelTitle = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.法人名 = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.役職名 = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.代表者氏名 = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.郵便番号 = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.住所１ = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.TEL = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.FAX = New DataDynamics.ActiveReports.TextBox
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.MAIL = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.OS = New DataDynamics.ActiveReports.TextBox
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.CDキー = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.住所２ = New DataDynamics.ActiveReports.TextBox
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.法人名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.役職名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.代表者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.住所１, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDキー, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.住所２, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'LabelTitle
        '
        Me.LabelTitle.Height = 0.3438977!
        Me.LabelTitle.HyperLink = Nothing
        Me.LabelTitle.Left = 0.625!
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Style = "font-family: ＭＳ Ｐゴシック; font-size: 20pt; font-style: normal; t" & _
            "ext-align: center; text-decoration: none; text-justify: auto; ddo-char-set: 1" & _
            ""
        Me.LabelTitle.Text = "禅の至宝　ユーザー登録票"
        Me.LabelTitle.Top = 0.7500001!
        Me.LabelTitle.Width = 6.0!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape2, Me.Shape1, Me.Label1, Me.法人名, Me.Label2, Me.役職名, Me.Label3, Me.代表者氏名, Me.Label4, Me.郵便番号, Me.Label5, Me.住所１, Me.Label6, Me.TEL, Me.Label7, Me.FAX, Me.Label8, Me.MAIL, Me.Label9, Me.LabelTitle, Me.Label11, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.OS, Me.Label18, Me.CDキー, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label10, Me.住所２})
        Me.Detail.Height = 9.989583!
        Me.Detail.Name = "Detail"
        '
        'Shape2
        '
        Me.Shape2.Height = 0.9370003!
        Me.Shape2.Left = 0.625!
        Me.Shape2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 5.062!
        Me.Shape2.Width = 6.0!
        '
        'Shape1
        '
        Me.Shape1.Height = 2.687!
        Me.Shape1.Left = 0.625!
        Me.Shape1.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 1.75!
        Me.Shape1.Width = 6.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.1876666!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label1.Text = "法人名"
        Me.Label1.Top = 2.000001!
        Me.Label1.Width = 0.9999999!
        '
        '法人名
        '
        Me.法人名.Height = 0.187!
        Me.法人名.Left = 2.125!
        Me.法人名.Name = "法人名"
        Me.法人名.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.法人名.Text = "法人名"
        Me.法人名.Top = 2.0!
        Me.法人名.Width = 4.375!
        '
        'Label2
        '
        Me.Label2.Height = 0.188!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label2.Text = "役職名"
        Me.Label2.Top = 2.25!
        Me.Label2.Width = 1.0!
        '
        '役職名
        '
        Me.役職名.Height = 0.187!
        Me.役職名.Left = 2.125!
        Me.役職名.LineSpacing = 2.0!
        Me.役職名.Name = "役職名"
        Me.役職名.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.役職名.Text = "役職名"
        Me.役職名.Top = 2.25!
        Me.役職名.Width = 4.375!
        '
        'Label3
        '
        Me.Label3.Height = 0.188!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label3.Text = "代表者氏名"
        Me.Label3.Top = 2.5!
        Me.Label3.Width = 1.0!
        '
        '代表者氏名
        '
        Me.代表者氏名.Height = 0.187!
        Me.代表者氏名.Left = 2.125!
        Me.代表者氏名.LineSpacing = 2.0!
        Me.代表者氏名.Name = "代表者氏名"
        Me.代表者氏名.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.代表者氏名.Text = "代表者氏名"
        Me.代表者氏名.Top = 2.5!
        Me.代表者氏名.Width = 4.375!
        '
        'Label4
        '
        Me.Label4.Height = 0.188!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label4.Text = "郵便番号"
        Me.Label4.Top = 2.75!
        Me.Label4.Width = 1.0!
        '
        '郵便番号
        '
        Me.郵便番号.Height = 0.187!
        Me.郵便番号.Left = 2.125!
        Me.郵便番号.LineSpacing = 2.0!
        Me.郵便番号.Name = "郵便番号"
        Me.郵便番号.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.郵便番号.Text = "郵便番号"
        Me.郵便番号.Top = 2.75!
        Me.郵便番号.Width = 4.375!
        '
        'Label5
        '
        Me.Label5.Height = 0.188!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label5.Text = "住所１"
        Me.Label5.Top = 3.0!
        Me.Label5.Width = 1.0!
        '
        '住所１
        '
        Me.住所１.Height = 0.187!
        Me.住所１.Left = 2.125!
        Me.住所１.LineSpacing = 2.0!
        Me.住所１.Name = "住所１"
        Me.住所１.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.住所１.Text = "住所１"
        Me.住所１.Top = 3.0!
        Me.住所１.Width = 4.375!
        '
        'Label6
        '
        Me.Label6.Height = 0.188!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label6.Text = "TEL"
        Me.Label6.Top = 3.500001!
        Me.Label6.Width = 1.0!
        '
        'TEL
        '
        Me.TEL.Height = 0.187!
        Me.TEL.Left = 2.125!
        Me.TEL.LineSpacing = 2.0!
        Me.TEL.Name = "TEL"
        Me.TEL.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.TEL.Text = "TEL"
        Me.TEL.Top = 3.5!
        Me.TEL.Width = 4.375!
        '
        'Label7
        '
        Me.Label7.Height = 0.188!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label7.Text = "FAX"
        Me.Label7.Top = 3.75!
        Me.Label7.Width = 1.0!
        '
        'FAX
        '
        Me.FAX.Height = 0.187!
        Me.FAX.Left = 2.125!
        Me.FAX.LineSpacing = 2.0!
        Me.FAX.Name = "FAX"
        Me.FAX.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.FAX.Text = "FAX"
        Me.FAX.Top = 3.75!
        Me.FAX.Width = 4.375!
        '
        'Label8
        '
        Me.Label8.Height = 0.188!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label8.Text = "MAIL"
        Me.Label8.Top = 4.0!
        Me.Label8.Width = 1.0!
        '
        'MAIL
        '
        Me.MAIL.Height = 0.187!
        Me.MAIL.Left = 2.125!
        Me.MAIL.LineSpacing = 2.0!
        Me.MAIL.Name = "MAIL"
        Me.MAIL.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.MAIL.Text = "MAIL"
        Me.MAIL.Top = 4.0!
        Me.MAIL.Width = 4.375!
        '
        'Label9
        '
        Me.Label9.Height = 0.3749999!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7500001!
        Me.Label9.LineSpacing = 1.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label9.Text = "この用紙を FAX または 郵送 のいずれかで「禅の至宝サポート係」までお送りください" & _
            "ますようお願いいたします。"
        Me.Label9.Top = 6.562!
        Me.Label9.Width = 6.0!
        '
        'Label11
        '
        Me.Label11.Height = 0.1869997!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label11.Text = "※"
        Me.Label11.Top = 6.562!
        Me.Label11.Width = 0.25!
        '
        'Label13
        '
        Me.Label13.Height = 0.229!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 2.125!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ Ｐゴシック; font-size: 14pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label13.Text = "FAX  000-000-0000"
        Me.Label13.Top = 7.624!
        Me.Label13.Width = 4.25!
        '
        'Label14
        '
        Me.Label14.Height = 0.2289995!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.125!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ Ｐゴシック; font-size: 14pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label14.Text = "〒000-0000"
        Me.Label14.Top = 8.499001!
        Me.Label14.Width = 4.25!
        '
        'Label15
        '
        Me.Label15.Height = 0.2289995!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.125!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ Ｐゴシック; font-size: 14pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label15.Text = "見本県見本市見本町1-1 見本ビル内"
        Me.Label15.Top = 8.749001!
        Me.Label15.Width = 4.25!
        '
        'Label16
        '
        Me.Label16.Height = 0.2289995!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.125!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ Ｐゴシック; font-size: 14pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label16.Text = "公益財団法人 見本研究所"
        Me.Label16.Top = 8.998001!
        Me.Label16.Width = 4.25!
        '
        'Label17
        '
        Me.Label17.Height = 0.2289995!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.125!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ Ｐゴシック; font-size: 14pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label17.Text = "禅の至宝サポート係 行"
        Me.Label17.Top = 9.248001!
        Me.Label17.Width = 4.25!
        '
        'OS
        '
        Me.OS.Height = 0.187!
        Me.OS.Left = 2.125!
        Me.OS.LineSpacing = 2.0!
        Me.OS.Name = "OS"
        Me.OS.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.OS.Text = "OS"
        Me.OS.Top = 5.562!
        Me.OS.Width = 4.375!
        '
        'Label18
        '
        Me.Label18.Height = 0.188!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label18.Text = "OS"
        Me.Label18.Top = 5.562!
        Me.Label18.Width = 1.0!
        '
        'CDキー
        '
        Me.CDキー.Height = 0.187!
        Me.CDキー.Left = 2.125!
        Me.CDキー.LineSpacing = 2.0!
        Me.CDキー.Name = "CDキー"
        Me.CDキー.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.CDキー.Text = "CDキー"
        Me.CDキー.Top = 5.312!
        Me.CDキー.Width = 4.375!
        '
        'Label19
        '
        Me.Label19.Height = 0.188!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label19.Text = "CDキー"
        Me.Label19.Top = 5.312!
        Me.Label19.Width = 1.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.1876666!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.625!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top"
        Me.Label20.Text = "登録情報"
        Me.Label20.Top = 1.5!
        Me.Label20.Width = 1.0!
        '
        'Label21
        '
        Me.Label21.Height = 0.1876666!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.625!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top"
        Me.Label21.Text = "使用環境"
        Me.Label21.Top = 4.812!
        Me.Label21.Width = 1.0!
        '
        'Label22
        '
        Me.Label22.Height = 0.1869997!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.687!
        Me.Label22.LineSpacing = 1.0!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 1"
        Me.Label22.Text = "【FAXの場合】"
        Me.Label22.Top = 7.312!
        Me.Label22.Width = 1.125!
        '
        'Label23
        '
        Me.Label23.Height = 0.187!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.687!
        Me.Label23.LineSpacing = 1.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 1"
        Me.Label23.Text = "【郵送の場合】"
        Me.Label23.Top = 8.187!
        Me.Label23.Width = 1.125!
        '
        'Label24
        '
        Me.Label24.Height = 0.1869997!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.937!
        Me.Label24.LineSpacing = 1.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label24.Text = "この用紙を下記の番号へ送信してください。"
        Me.Label24.Top = 7.312!
        Me.Label24.Width = 4.438!
        '
        'Label25
        '
        Me.Label25.Height = 0.1869997!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.937!
        Me.Label25.LineSpacing = 1.0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top; ddo-char-set: 1"
        Me.Label25.Text = "この用紙を封書で下記の住所へ送付してください。"
        Me.Label25.Top = 8.188002!
        Me.Label25.Width = 4.438!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label10
        '
        Me.Label10.Height = 0.188!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text" & _
            "-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label10.Text = "住所２"
        Me.Label10.Top = 3.25!
        Me.Label10.Width = 1.0!
        '
        '住所２
        '
        Me.住所２.Height = 0.1870001!
        Me.住所２.Left = 2.125!
        Me.住所２.LineSpacing = 2.0!
        Me.住所２.Name = "住所２"
        Me.住所２.Style = "font-family: ＭＳ Ｐゴシック; font-size: 12pt; vertical-align: top; ddo-" & _
            "char-set: 1"
        Me.住所２.Text = "住所２"
        Me.住所２.Top = 3.25!
        Me.住所２.Width = 4.375!
        '
        'r023_ユーザー登録票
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color:" & _
                    " Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LabelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.法人名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.役職名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.代表者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.住所１, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDキー, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.住所２, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents LabelTitle As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents 法人名 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents 役職名 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents 代表者氏名 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents 郵便番号 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents 住所１ As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents TEL As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents FAX As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents MAIL As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents OS As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents CDキー As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents 住所２ As DataDynamics.ActiveReports.TextBox
End Class
