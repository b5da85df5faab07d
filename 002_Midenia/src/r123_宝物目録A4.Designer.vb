<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class r123_宝物目録A4
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームは Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(r123_宝物目録A4))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.a1 = New DataDynamics.ActiveReports.TextBox
        Me.a2 = New DataDynamics.ActiveReports.TextBox
        Me.a3 = New DataDynamics.ActiveReports.TextBox
        Me.a4 = New DataDynamics.ActiveReports.TextBox
        Me.a5 = New DataDynamics.ActiveReports.TextBox
        Me.a6 = New DataDynamics.ActiveReports.TextBox
        Me.a7 = New DataDynamics.ActiveReports.TextBox
        Me.a8 = New DataDynamics.ActiveReports.TextBox
        Me.a9 = New DataDynamics.ActiveReports.TextBox
        Me.a10 = New DataDynamics.ActiveReports.TextBox
        Me.a11 = New DataDynamics.ActiveReports.TextBox
        Me.a12 = New DataDynamics.ActiveReports.TextBox
        Me.a13 = New DataDynamics.ActiveReports.TextBox
        Me.a14 = New DataDynamics.ActiveReports.TextBox
        Me.a15 = New DataDynamics.ActiveReports.TextBox
        Me.a16 = New DataDynamics.ActiveReports.TextBox
        Me.a17 = New DataDynamics.ActiveReports.TextBox
        Me.a18 = New DataDynamics.ActiveReports.TextBox
        Me.a19 = New DataDynamics.ActiveReports.TextBox
        Me.a20 = New DataDynamics.ActiveReports.TextBox
        Me.a21 = New DataDynamics.ActiveReports.TextBox
        Me.a22 = New DataDynamics.ActiveReports.TextBox
        Me.a23 = New DataDynamics.ActiveReports.TextBox
        Me.a24 = New DataDynamics.ActiveReports.TextBox
        Me.a25 = New DataDynamics.ActiveReports.TextBox
        Me.a26 = New DataDynamics.ActiveReports.TextBox
        Me.a27 = New DataDynamics.ActiveReports.TextBox
        Me.a28 = New DataDynamics.ActiveReports.TextBox
        Me.b1 = New DataDynamics.ActiveReports.TextBox
        Me.b2 = New DataDynamics.ActiveReports.TextBox
        Me.b3 = New DataDynamics.ActiveReports.TextBox
        Me.b4 = New DataDynamics.ActiveReports.TextBox
        Me.b5 = New DataDynamics.ActiveReports.TextBox
        Me.b6 = New DataDynamics.ActiveReports.TextBox
        Me.b7 = New DataDynamics.ActiveReports.TextBox
        Me.b8 = New DataDynamics.ActiveReports.TextBox
        Me.a29 = New DataDynamics.ActiveReports.TextBox
        Me.b9 = New DataDynamics.ActiveReports.TextBox
        Me.b10 = New DataDynamics.ActiveReports.TextBox
        Me.b11 = New DataDynamics.ActiveReports.TextBox
        Me.b12 = New DataDynamics.ActiveReports.TextBox
        Me.b13 = New DataDynamics.ActiveReports.TextBox
        Me.b14 = New DataDynamics.ActiveReports.TextBox
        Me.b15 = New DataDynamics.ActiveReports.TextBox
        Me.b16 = New DataDynamics.ActiveReports.TextBox
        Me.b17 = New DataDynamics.ActiveReports.TextBox
        Me.b18 = New DataDynamics.ActiveReports.TextBox
        Me.b19 = New DataDynamics.ActiveReports.TextBox
        Me.b20 = New DataDynamics.ActiveReports.TextBox
        Me.b21 = New DataDynamics.ActiveReports.TextBox
        Me.b22 = New DataDynamics.ActiveReports.TextBox
        Me.b23 = New DataDynamics.ActiveReports.TextBox
        Me.b24 = New DataDynamics.ActiveReports.TextBox
        Me.b25 = New DataDynamics.ActiveReports.TextBox
        Me.b26 = New DataDynamics.ActiveReports.TextBox
        Me.b27 = New DataDynamics.ActiveReports.TextBox
        Me.b28 = New DataDynamics.ActiveReports.TextBox
        Me.b29 = New DataDynamics.ActiveReports.TextBox
        Me.a30 = New DataDynamics.ActiveReports.TextBox
        Me.a31 = New DataDynamics.ActiveReports.TextBox
        Me.b30 = New DataDynamics.ActiveReports.TextBox
        Me.b31 = New DataDynamics.ActiveReports.TextBox
        Me.a32 = New DataDynamics.ActiveReports.TextBox
        Me.b32 = New DataDynamics.ActiveReports.TextBox
        Me.a33 = New DataDynamics.ActiveReports.TextBox
        Me.a34 = New DataDynamics.ActiveReports.TextBox
        Me.a35 = New DataDynamics.ActiveReports.TextBox
        Me.a36 = New DataDynamics.ActiveReports.TextBox
        Me.a37 = New DataDynamics.ActiveReports.TextBox
        Me.a38 = New DataDynamics.ActiveReports.TextBox
        Me.a39 = New DataDynamics.ActiveReports.TextBox
        Me.a40 = New DataDynamics.ActiveReports.TextBox
        Me.a41 = New DataDynamics.ActiveReports.TextBox
        Me.a42 = New DataDynamics.ActiveReports.TextBox
        Me.a43 = New DataDynamics.ActiveReports.TextBox
        Me.a44 = New DataDynamics.ActiveReports.TextBox
        Me.a45 = New DataDynamics.ActiveReports.TextBox
        Me.a46 = New DataDynamics.ActiveReports.TextBox
        Me.a47 = New DataDynamics.ActiveReports.TextBox
        Me.a48 = New DataDynamics.ActiveReports.TextBox
        Me.a49 = New DataDynamics.ActiveReports.TextBox
        Me.a50 = New DataDynamics.ActiveReports.TextBox
        Me.a51 = New DataDynamics.ActiveReports.TextBox
        Me.a52 = New DataDynamics.ActiveReports.TextBox
        Me.a53 = New DataDynamics.ActiveReports.TextBox
        Me.a54 = New DataDynamics.ActiveReports.TextBox
        Me.a55 = New DataDynamics.ActiveReports.TextBox
        Me.a56 = New DataDynamics.ActiveReports.TextBox
        Me.a57 = New DataDynamics.ActiveReports.TextBox
        Me.a58 = New DataDynamics.ActiveReports.TextBox
        Me.a59 = New DataDynamics.ActiveReports.TextBox
        Me.a60 = New DataDynamics.ActiveReports.TextBox
        Me.b33 = New DataDynamics.ActiveReports.TextBox
        Me.b34 = New DataDynamics.ActiveReports.TextBox
        Me.b35 = New DataDynamics.ActiveReports.TextBox
        Me.b36 = New DataDynamics.ActiveReports.TextBox
        Me.b37 = New DataDynamics.ActiveReports.TextBox
        Me.b38 = New DataDynamics.ActiveReports.TextBox
        Me.b39 = New DataDynamics.ActiveReports.TextBox
        Me.b40 = New DataDynamics.ActiveReports.TextBox
        Me.a61 = New DataDynamics.ActiveReports.TextBox
        Me.b41 = New DataDynamics.ActiveReports.TextBox
        Me.b42 = New DataDynamics.ActiveReports.TextBox
        Me.b43 = New DataDynamics.ActiveReports.TextBox
        Me.b44 = New DataDynamics.ActiveReports.TextBox
        Me.b45 = New DataDynamics.ActiveReports.TextBox
        Me.b46 = New DataDynamics.ActiveReports.TextBox
        Me.b47 = New DataDynamics.ActiveReports.TextBox
        Me.b48 = New DataDynamics.ActiveReports.TextBox
        Me.b49 = New DataDynamics.ActiveReports.TextBox
        Me.b50 = New DataDynamics.ActiveReports.TextBox
        Me.b51 = New DataDynamics.ActiveReports.TextBox
        Me.b52 = New DataDynamics.ActiveReports.TextBox
        Me.b53 = New DataDynamics.ActiveReports.TextBox
        Me.b54 = New DataDynamics.ActiveReports.TextBox
        Me.b55 = New DataDynamics.ActiveReports.TextBox
        Me.b56 = New DataDynamics.ActiveReports.TextBox
        Me.b57 = New DataDynamics.ActiveReports.TextBox
        Me.b58 = New DataDynamics.ActiveReports.TextBox
        Me.b59 = New DataDynamics.ActiveReports.TextBox
        Me.b60 = New DataDynamics.ActiveReports.TextBox
        Me.b61 = New DataDynamics.ActiveReports.TextBox
        Me.a62 = New DataDynamics.ActiveReports.TextBox
        Me.a63 = New DataDynamics.ActiveReports.TextBox
        Me.b62 = New DataDynamics.ActiveReports.TextBox
        Me.b63 = New DataDynamics.ActiveReports.TextBox
        Me.a64 = New DataDynamics.ActiveReports.TextBox
        Me.b64 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo
        CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.a1, Me.a2, Me.a3, Me.a4, Me.a5, Me.a6, Me.a7, Me.a8, Me.a9, Me.a10, Me.a11, Me.a12, Me.a13, Me.a14, Me.a15, Me.a16, Me.a17, Me.a18, Me.a19, Me.a20, Me.a21, Me.a22, Me.a23, Me.a24, Me.a25, Me.a26, Me.a27, Me.a28, Me.b1, Me.b2, Me.b3, Me.b4, Me.b5, Me.b6, Me.b7, Me.b8, Me.a29, Me.b9, Me.b10, Me.b11, Me.b12, Me.b13, Me.b14, Me.b15, Me.b16, Me.b17, Me.b18, Me.b19, Me.b20, Me.b21, Me.b22, Me.b23, Me.b24, Me.b25, Me.b26, Me.b27, Me.b28, Me.b29, Me.a30, Me.a31, Me.b30, Me.b31, Me.a32, Me.b32, Me.a33, Me.a34, Me.a35, Me.a36, Me.a37, Me.a38, Me.a39, Me.a40, Me.a41, Me.a42, Me.a43, Me.a44, Me.a45, Me.a46, Me.a47, Me.a48, Me.a49, Me.a50, Me.a51, Me.a52, Me.a53, Me.a54, Me.a55, Me.a56, Me.a57, Me.a58, Me.a59, Me.a60, Me.b33, Me.b34, Me.b35, Me.b36, Me.b37, Me.b38, Me.b39, Me.b40, Me.a61, Me.b41, Me.b42, Me.b43, Me.b44, Me.b45, Me.b46, Me.b47, Me.b48, Me.b49, Me.b50, Me.b51, Me.b52, Me.b53, Me.b54, Me.b55, Me.b56, Me.b57, Me.b58, Me.b59, Me.b60, Me.b61, Me.a62, Me.a63, Me.b62, Me.b63, Me.a64, Me.b64})
        Me.Detail.Height = 10.5!
        Me.Detail.Name = "Detail"
        '
        'a1
        '
        Me.a1.CanGrow = False
        Me.a1.Height = 1.0!
        Me.a1.Left = 6.76!
        Me.a1.Name = "a1"
        Me.a1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a1.Text = Nothing
        Me.a1.Top = 0.5!
        Me.a1.Width = 0.21!
        '
        'a2
        '
        Me.a2.CanGrow = False
        Me.a2.Height = 1.0!
        Me.a2.Left = 6.55!
        Me.a2.Name = "a2"
        Me.a2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a2.Text = Nothing
        Me.a2.Top = 0.5!
        Me.a2.Width = 0.21!
        '
        'a3
        '
        Me.a3.CanGrow = False
        Me.a3.Height = 1.0!
        Me.a3.Left = 6.34!
        Me.a3.Name = "a3"
        Me.a3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a3.Text = Nothing
        Me.a3.Top = 0.5!
        Me.a3.Width = 0.21!
        '
        'a4
        '
        Me.a4.CanGrow = False
        Me.a4.Height = 1.0!
        Me.a4.Left = 6.13!
        Me.a4.Name = "a4"
        Me.a4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a4.Text = Nothing
        Me.a4.Top = 0.5!
        Me.a4.Width = 0.21!
        '
        'a5
        '
        Me.a5.CanGrow = False
        Me.a5.Height = 1.0!
        Me.a5.Left = 5.92!
        Me.a5.Name = "a5"
        Me.a5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a5.Text = Nothing
        Me.a5.Top = 0.5!
        Me.a5.Width = 0.21!
        '
        'a6
        '
        Me.a6.CanGrow = False
        Me.a6.Height = 1.0!
        Me.a6.Left = 5.71!
        Me.a6.Name = "a6"
        Me.a6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a6.Text = Nothing
        Me.a6.Top = 0.5!
        Me.a6.Width = 0.21!
        '
        'a7
        '
        Me.a7.CanGrow = False
        Me.a7.Height = 1.0!
        Me.a7.Left = 5.5!
        Me.a7.Name = "a7"
        Me.a7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a7.Text = Nothing
        Me.a7.Top = 0.5!
        Me.a7.Width = 0.21!
        '
        'a8
        '
        Me.a8.CanGrow = False
        Me.a8.Height = 1.0!
        Me.a8.Left = 5.29!
        Me.a8.Name = "a8"
        Me.a8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a8.Text = Nothing
        Me.a8.Top = 0.5!
        Me.a8.Width = 0.21!
        '
        'a9
        '
        Me.a9.CanGrow = False
        Me.a9.Height = 1.0!
        Me.a9.Left = 5.08!
        Me.a9.Name = "a9"
        Me.a9.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a9.Text = Nothing
        Me.a9.Top = 0.5!
        Me.a9.Width = 0.21!
        '
        'a10
        '
        Me.a10.CanGrow = False
        Me.a10.Height = 1.0!
        Me.a10.Left = 4.87!
        Me.a10.Name = "a10"
        Me.a10.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a10.Text = Nothing
        Me.a10.Top = 0.5!
        Me.a10.Width = 0.21!
        '
        'a11
        '
        Me.a11.CanGrow = False
        Me.a11.Height = 1.0!
        Me.a11.Left = 4.66!
        Me.a11.Name = "a11"
        Me.a11.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a11.Text = Nothing
        Me.a11.Top = 0.5!
        Me.a11.Width = 0.21!
        '
        'a12
        '
        Me.a12.CanGrow = False
        Me.a12.Height = 1.0!
        Me.a12.Left = 4.45!
        Me.a12.Name = "a12"
        Me.a12.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a12.Text = Nothing
        Me.a12.Top = 0.5!
        Me.a12.Width = 0.21!
        '
        'a13
        '
        Me.a13.CanGrow = False
        Me.a13.Height = 1.0!
        Me.a13.Left = 4.24!
        Me.a13.Name = "a13"
        Me.a13.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a13.Text = Nothing
        Me.a13.Top = 0.5!
        Me.a13.Width = 0.21!
        '
        'a14
        '
        Me.a14.CanGrow = False
        Me.a14.Height = 1.0!
        Me.a14.Left = 4.03!
        Me.a14.Name = "a14"
        Me.a14.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a14.Text = Nothing
        Me.a14.Top = 0.5!
        Me.a14.Width = 0.21!
        '
        'a15
        '
        Me.a15.CanGrow = False
        Me.a15.Height = 1.0!
        Me.a15.Left = 3.82!
        Me.a15.Name = "a15"
        Me.a15.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a15.Text = Nothing
        Me.a15.Top = 0.5!
        Me.a15.Width = 0.21!
        '
        'a16
        '
        Me.a16.CanGrow = False
        Me.a16.Height = 1.0!
        Me.a16.Left = 3.61!
        Me.a16.Name = "a16"
        Me.a16.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a16.Text = Nothing
        Me.a16.Top = 0.5!
        Me.a16.Width = 0.21!
        '
        'a17
        '
        Me.a17.CanGrow = False
        Me.a17.Height = 1.0!
        Me.a17.Left = 3.4!
        Me.a17.Name = "a17"
        Me.a17.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a17.Text = Nothing
        Me.a17.Top = 0.5!
        Me.a17.Width = 0.21!
        '
        'a18
        '
        Me.a18.CanGrow = False
        Me.a18.Height = 1.0!
        Me.a18.Left = 3.19!
        Me.a18.Name = "a18"
        Me.a18.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a18.Text = Nothing
        Me.a18.Top = 0.5!
        Me.a18.Width = 0.21!
        '
        'a19
        '
        Me.a19.CanGrow = False
        Me.a19.Height = 1.0!
        Me.a19.Left = 2.98!
        Me.a19.Name = "a19"
        Me.a19.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a19.Text = Nothing
        Me.a19.Top = 0.5!
        Me.a19.Width = 0.21!
        '
        'a20
        '
        Me.a20.CanGrow = False
        Me.a20.Height = 1.0!
        Me.a20.Left = 2.77!
        Me.a20.Name = "a20"
        Me.a20.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a20.Text = Nothing
        Me.a20.Top = 0.5!
        Me.a20.Width = 0.21!
        '
        'a21
        '
        Me.a21.CanGrow = False
        Me.a21.Height = 1.0!
        Me.a21.Left = 2.56!
        Me.a21.Name = "a21"
        Me.a21.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a21.Text = Nothing
        Me.a21.Top = 0.5!
        Me.a21.Width = 0.21!
        '
        'a22
        '
        Me.a22.CanGrow = False
        Me.a22.Height = 1.0!
        Me.a22.Left = 2.35!
        Me.a22.Name = "a22"
        Me.a22.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a22.Text = Nothing
        Me.a22.Top = 0.5!
        Me.a22.Width = 0.21!
        '
        'a23
        '
        Me.a23.CanGrow = False
        Me.a23.Height = 1.0!
        Me.a23.Left = 2.14!
        Me.a23.Name = "a23"
        Me.a23.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a23.Text = Nothing
        Me.a23.Top = 0.5!
        Me.a23.Width = 0.21!
        '
        'a24
        '
        Me.a24.CanGrow = False
        Me.a24.Height = 1.0!
        Me.a24.Left = 1.93!
        Me.a24.Name = "a24"
        Me.a24.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a24.Text = Nothing
        Me.a24.Top = 0.5!
        Me.a24.Width = 0.21!
        '
        'a25
        '
        Me.a25.CanGrow = False
        Me.a25.Height = 1.0!
        Me.a25.Left = 1.72!
        Me.a25.Name = "a25"
        Me.a25.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a25.Text = Nothing
        Me.a25.Top = 0.5!
        Me.a25.Width = 0.21!
        '
        'a26
        '
        Me.a26.CanGrow = False
        Me.a26.Height = 1.0!
        Me.a26.Left = 1.51!
        Me.a26.Name = "a26"
        Me.a26.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a26.Text = Nothing
        Me.a26.Top = 0.5!
        Me.a26.Width = 0.21!
        '
        'a27
        '
        Me.a27.CanGrow = False
        Me.a27.Height = 1.0!
        Me.a27.Left = 1.3!
        Me.a27.Name = "a27"
        Me.a27.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a27.Text = Nothing
        Me.a27.Top = 0.5!
        Me.a27.Width = 0.21!
        '
        'a28
        '
        Me.a28.CanGrow = False
        Me.a28.Height = 1.0!
        Me.a28.Left = 1.09!
        Me.a28.Name = "a28"
        Me.a28.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a28.Text = Nothing
        Me.a28.Top = 0.5!
        Me.a28.Width = 0.21!
        '
        'b1
        '
        Me.b1.CanGrow = False
        Me.b1.Height = 3.75!
        Me.b1.Left = 6.76!
        Me.b1.Name = "b1"
        Me.b1.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b1.Text = Nothing
        Me.b1.Top = 1.5!
        Me.b1.Width = 0.2100002!
        '
        'b2
        '
        Me.b2.CanGrow = False
        Me.b2.Height = 3.75!
        Me.b2.Left = 6.55!
        Me.b2.Name = "b2"
        Me.b2.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b2.Text = Nothing
        Me.b2.Top = 1.5!
        Me.b2.Width = 0.2100002!
        '
        'b3
        '
        Me.b3.CanGrow = False
        Me.b3.Height = 3.75!
        Me.b3.Left = 6.34!
        Me.b3.Name = "b3"
        Me.b3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b3.Text = Nothing
        Me.b3.Top = 1.5!
        Me.b3.Width = 0.2100002!
        '
        'b4
        '
        Me.b4.CanGrow = False
        Me.b4.Height = 3.75!
        Me.b4.Left = 6.13!
        Me.b4.Name = "b4"
        Me.b4.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b4.Text = Nothing
        Me.b4.Top = 1.5!
        Me.b4.Width = 0.2100002!
        '
        'b5
        '
        Me.b5.CanGrow = False
        Me.b5.Height = 3.75!
        Me.b5.Left = 5.93!
        Me.b5.Name = "b5"
        Me.b5.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b5.Text = Nothing
        Me.b5.Top = 1.5!
        Me.b5.Width = 0.2100002!
        '
        'b6
        '
        Me.b6.CanGrow = False
        Me.b6.Height = 3.75!
        Me.b6.Left = 5.71!
        Me.b6.Name = "b6"
        Me.b6.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b6.Text = Nothing
        Me.b6.Top = 1.5!
        Me.b6.Width = 0.2100002!
        '
        'b7
        '
        Me.b7.CanGrow = False
        Me.b7.Height = 3.75!
        Me.b7.Left = 5.5!
        Me.b7.Name = "b7"
        Me.b7.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b7.Text = Nothing
        Me.b7.Top = 1.5!
        Me.b7.Width = 0.2100002!
        '
        'b8
        '
        Me.b8.CanGrow = False
        Me.b8.Height = 3.75!
        Me.b8.Left = 5.29!
        Me.b8.Name = "b8"
        Me.b8.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b8.Text = Nothing
        Me.b8.Top = 1.5!
        Me.b8.Width = 0.2100002!
        '
        'a29
        '
        Me.a29.CanGrow = False
        Me.a29.Height = 1.0!
        Me.a29.Left = 0.8800001!
        Me.a29.Name = "a29"
        Me.a29.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a29.Text = Nothing
        Me.a29.Top = 0.5!
        Me.a29.Width = 0.21!
        '
        'b9
        '
        Me.b9.CanGrow = False
        Me.b9.Height = 3.75!
        Me.b9.Left = 5.08!
        Me.b9.Name = "b9"
        Me.b9.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b9.Text = Nothing
        Me.b9.Top = 1.5!
        Me.b9.Width = 0.2100002!
        '
        'b10
        '
        Me.b10.CanGrow = False
        Me.b10.Height = 3.75!
        Me.b10.Left = 4.87!
        Me.b10.Name = "b10"
        Me.b10.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b10.Text = Nothing
        Me.b10.Top = 1.5!
        Me.b10.Width = 0.2100002!
        '
        'b11
        '
        Me.b11.CanGrow = False
        Me.b11.Height = 3.75!
        Me.b11.Left = 4.66!
        Me.b11.Name = "b11"
        Me.b11.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b11.Text = Nothing
        Me.b11.Top = 1.5!
        Me.b11.Width = 0.2100002!
        '
        'b12
        '
        Me.b12.CanGrow = False
        Me.b12.Height = 3.75!
        Me.b12.Left = 4.45!
        Me.b12.Name = "b12"
        Me.b12.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b12.Text = Nothing
        Me.b12.Top = 1.5!
        Me.b12.Width = 0.2100002!
        '
        'b13
        '
        Me.b13.CanGrow = False
        Me.b13.Height = 3.75!
        Me.b13.Left = 4.24!
        Me.b13.Name = "b13"
        Me.b13.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b13.Text = Nothing
        Me.b13.Top = 1.5!
        Me.b13.Width = 0.2100002!
        '
        'b14
        '
        Me.b14.CanGrow = False
        Me.b14.Height = 3.75!
        Me.b14.Left = 4.03!
        Me.b14.Name = "b14"
        Me.b14.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b14.Text = Nothing
        Me.b14.Top = 1.5!
        Me.b14.Width = 0.2100002!
        '
        'b15
        '
        Me.b15.CanGrow = False
        Me.b15.Height = 3.75!
        Me.b15.Left = 3.82!
        Me.b15.Name = "b15"
        Me.b15.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b15.Text = Nothing
        Me.b15.Top = 1.5!
        Me.b15.Width = 0.2100002!
        '
        'b16
        '
        Me.b16.CanGrow = False
        Me.b16.Height = 3.75!
        Me.b16.Left = 3.61!
        Me.b16.Name = "b16"
        Me.b16.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b16.Text = Nothing
        Me.b16.Top = 1.5!
        Me.b16.Width = 0.2100002!
        '
        'b17
        '
        Me.b17.CanGrow = False
        Me.b17.Height = 3.75!
        Me.b17.Left = 3.4!
        Me.b17.Name = "b17"
        Me.b17.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b17.Text = Nothing
        Me.b17.Top = 1.5!
        Me.b17.Width = 0.2100002!
        '
        'b18
        '
        Me.b18.CanGrow = False
        Me.b18.Height = 3.75!
        Me.b18.Left = 3.19!
        Me.b18.Name = "b18"
        Me.b18.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b18.Text = Nothing
        Me.b18.Top = 1.5!
        Me.b18.Width = 0.2100002!
        '
        'b19
        '
        Me.b19.CanGrow = False
        Me.b19.Height = 3.75!
        Me.b19.Left = 2.98!
        Me.b19.Name = "b19"
        Me.b19.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b19.Text = Nothing
        Me.b19.Top = 1.5!
        Me.b19.Width = 0.2100002!
        '
        'b20
        '
        Me.b20.CanGrow = False
        Me.b20.Height = 3.75!
        Me.b20.Left = 2.77!
        Me.b20.Name = "b20"
        Me.b20.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b20.Text = Nothing
        Me.b20.Top = 1.5!
        Me.b20.Width = 0.2100002!
        '
        'b21
        '
        Me.b21.CanGrow = False
        Me.b21.Height = 3.75!
        Me.b21.Left = 2.56!
        Me.b21.Name = "b21"
        Me.b21.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b21.Text = Nothing
        Me.b21.Top = 1.5!
        Me.b21.Width = 0.2100002!
        '
        'b22
        '
        Me.b22.CanGrow = False
        Me.b22.Height = 3.75!
        Me.b22.Left = 2.35!
        Me.b22.Name = "b22"
        Me.b22.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b22.Text = Nothing
        Me.b22.Top = 1.5!
        Me.b22.Width = 0.2100002!
        '
        'b23
        '
        Me.b23.CanGrow = False
        Me.b23.Height = 3.75!
        Me.b23.Left = 2.14!
        Me.b23.Name = "b23"
        Me.b23.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b23.Text = Nothing
        Me.b23.Top = 1.5!
        Me.b23.Width = 0.2100002!
        '
        'b24
        '
        Me.b24.CanGrow = False
        Me.b24.Height = 3.75!
        Me.b24.Left = 1.925!
        Me.b24.Name = "b24"
        Me.b24.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b24.Text = Nothing
        Me.b24.Top = 1.5!
        Me.b24.Width = 0.2100002!
        '
        'b25
        '
        Me.b25.CanGrow = False
        Me.b25.Height = 3.75!
        Me.b25.Left = 1.715!
        Me.b25.Name = "b25"
        Me.b25.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b25.Text = Nothing
        Me.b25.Top = 1.5!
        Me.b25.Width = 0.2100002!
        '
        'b26
        '
        Me.b26.CanGrow = False
        Me.b26.Height = 3.75!
        Me.b26.Left = 1.505!
        Me.b26.Name = "b26"
        Me.b26.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b26.Text = Nothing
        Me.b26.Top = 1.5!
        Me.b26.Width = 0.2100002!
        '
        'b27
        '
        Me.b27.CanGrow = False
        Me.b27.Height = 3.75!
        Me.b27.Left = 1.3!
        Me.b27.Name = "b27"
        Me.b27.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b27.Text = Nothing
        Me.b27.Top = 1.5!
        Me.b27.Width = 0.2100002!
        '
        'b28
        '
        Me.b28.CanGrow = False
        Me.b28.Height = 3.75!
        Me.b28.Left = 1.09!
        Me.b28.Name = "b28"
        Me.b28.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b28.Text = Nothing
        Me.b28.Top = 1.5!
        Me.b28.Width = 0.2100002!
        '
        'b29
        '
        Me.b29.CanGrow = False
        Me.b29.Height = 3.75!
        Me.b29.Left = 0.8799998!
        Me.b29.Name = "b29"
        Me.b29.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b29.Text = Nothing
        Me.b29.Top = 1.5!
        Me.b29.Width = 0.2100002!
        '
        'a30
        '
        Me.a30.CanGrow = False
        Me.a30.Height = 1.0!
        Me.a30.Left = 0.67!
        Me.a30.Name = "a30"
        Me.a30.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a30.Text = Nothing
        Me.a30.Top = 0.5!
        Me.a30.Width = 0.21!
        '
        'a31
        '
        Me.a31.CanGrow = False
        Me.a31.Height = 1.0!
        Me.a31.Left = 0.46!
        Me.a31.Name = "a31"
        Me.a31.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a31.Text = Nothing
        Me.a31.Top = 0.5!
        Me.a31.Width = 0.21!
        '
        'b30
        '
        Me.b30.CanGrow = False
        Me.b30.Height = 3.75!
        Me.b30.Left = 0.6699997!
        Me.b30.Name = "b30"
        Me.b30.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b30.Text = Nothing
        Me.b30.Top = 1.5!
        Me.b30.Width = 0.2100002!
        '
        'b31
        '
        Me.b31.CanGrow = False
        Me.b31.Height = 3.75!
        Me.b31.Left = 0.4599997!
        Me.b31.Name = "b31"
        Me.b31.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b31.Text = Nothing
        Me.b31.Top = 1.5!
        Me.b31.Width = 0.2100002!
        '
        'a32
        '
        Me.a32.CanGrow = False
        Me.a32.Height = 1.0!
        Me.a32.Left = 0.25!
        Me.a32.Name = "a32"
        Me.a32.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a32.Text = Nothing
        Me.a32.Top = 0.5!
        Me.a32.Width = 0.21!
        '
        'b32
        '
        Me.b32.CanGrow = False
        Me.b32.Height = 3.75!
        Me.b32.Left = 0.2499997!
        Me.b32.Name = "b32"
        Me.b32.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b32.Text = Nothing
        Me.b32.Top = 1.5!
        Me.b32.Width = 0.2100002!
        '
        'a33
        '
        Me.a33.CanGrow = False
        Me.a33.Height = 1.0!
        Me.a33.Left = 6.76!
        Me.a33.Name = "a33"
        Me.a33.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a33.Text = Nothing
        Me.a33.Top = 5.5!
        Me.a33.Width = 0.2100002!
        '
        'a34
        '
        Me.a34.CanGrow = False
        Me.a34.Height = 1.0!
        Me.a34.Left = 6.55!
        Me.a34.Name = "a34"
        Me.a34.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a34.Text = Nothing
        Me.a34.Top = 5.5!
        Me.a34.Width = 0.2100002!
        '
        'a35
        '
        Me.a35.CanGrow = False
        Me.a35.Height = 1.0!
        Me.a35.Left = 6.34!
        Me.a35.Name = "a35"
        Me.a35.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a35.Text = Nothing
        Me.a35.Top = 5.5!
        Me.a35.Width = 0.2100002!
        '
        'a36
        '
        Me.a36.CanGrow = False
        Me.a36.Height = 1.0!
        Me.a36.Left = 6.13!
        Me.a36.Name = "a36"
        Me.a36.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a36.Text = Nothing
        Me.a36.Top = 5.5!
        Me.a36.Width = 0.2100002!
        '
        'a37
        '
        Me.a37.CanGrow = False
        Me.a37.Height = 1.0!
        Me.a37.Left = 5.92!
        Me.a37.Name = "a37"
        Me.a37.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a37.Text = Nothing
        Me.a37.Top = 5.5!
        Me.a37.Width = 0.2100002!
        '
        'a38
        '
        Me.a38.CanGrow = False
        Me.a38.Height = 1.0!
        Me.a38.Left = 5.71!
        Me.a38.Name = "a38"
        Me.a38.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a38.Text = Nothing
        Me.a38.Top = 5.5!
        Me.a38.Width = 0.2100002!
        '
        'a39
        '
        Me.a39.CanGrow = False
        Me.a39.Height = 1.0!
        Me.a39.Left = 5.5!
        Me.a39.Name = "a39"
        Me.a39.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a39.Text = Nothing
        Me.a39.Top = 5.5!
        Me.a39.Width = 0.2100002!
        '
        'a40
        '
        Me.a40.CanGrow = False
        Me.a40.Height = 1.0!
        Me.a40.Left = 5.29!
        Me.a40.Name = "a40"
        Me.a40.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a40.Text = Nothing
        Me.a40.Top = 5.5!
        Me.a40.Width = 0.2100002!
        '
        'a41
        '
        Me.a41.CanGrow = False
        Me.a41.Height = 1.0!
        Me.a41.Left = 5.08!
        Me.a41.Name = "a41"
        Me.a41.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a41.Text = Nothing
        Me.a41.Top = 5.5!
        Me.a41.Width = 0.2100002!
        '
        'a42
        '
        Me.a42.CanGrow = False
        Me.a42.Height = 1.0!
        Me.a42.Left = 4.87!
        Me.a42.Name = "a42"
        Me.a42.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a42.Text = Nothing
        Me.a42.Top = 5.5!
        Me.a42.Width = 0.2100002!
        '
        'a43
        '
        Me.a43.CanGrow = False
        Me.a43.Height = 1.0!
        Me.a43.Left = 4.66!
        Me.a43.Name = "a43"
        Me.a43.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a43.Text = Nothing
        Me.a43.Top = 5.5!
        Me.a43.Width = 0.2100002!
        '
        'a44
        '
        Me.a44.CanGrow = False
        Me.a44.Height = 1.0!
        Me.a44.Left = 4.45!
        Me.a44.Name = "a44"
        Me.a44.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a44.Text = Nothing
        Me.a44.Top = 5.5!
        Me.a44.Width = 0.2100002!
        '
        'a45
        '
        Me.a45.CanGrow = False
        Me.a45.Height = 1.0!
        Me.a45.Left = 4.24!
        Me.a45.Name = "a45"
        Me.a45.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a45.Text = Nothing
        Me.a45.Top = 5.5!
        Me.a45.Width = 0.2100002!
        '
        'a46
        '
        Me.a46.CanGrow = False
        Me.a46.Height = 1.0!
        Me.a46.Left = 4.03!
        Me.a46.Name = "a46"
        Me.a46.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a46.Text = Nothing
        Me.a46.Top = 5.5!
        Me.a46.Width = 0.2100002!
        '
        'a47
        '
        Me.a47.CanGrow = False
        Me.a47.Height = 1.0!
        Me.a47.Left = 3.82!
        Me.a47.Name = "a47"
        Me.a47.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a47.Text = Nothing
        Me.a47.Top = 5.5!
        Me.a47.Width = 0.2100002!
        '
        'a48
        '
        Me.a48.CanGrow = False
        Me.a48.Height = 1.0!
        Me.a48.Left = 3.61!
        Me.a48.Name = "a48"
        Me.a48.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a48.Text = Nothing
        Me.a48.Top = 5.5!
        Me.a48.Width = 0.2100002!
        '
        'a49
        '
        Me.a49.CanGrow = False
        Me.a49.Height = 1.0!
        Me.a49.Left = 3.4!
        Me.a49.Name = "a49"
        Me.a49.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a49.Text = Nothing
        Me.a49.Top = 5.5!
        Me.a49.Width = 0.2100002!
        '
        'a50
        '
        Me.a50.CanGrow = False
        Me.a50.Height = 1.0!
        Me.a50.Left = 3.19!
        Me.a50.Name = "a50"
        Me.a50.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a50.Text = Nothing
        Me.a50.Top = 5.5!
        Me.a50.Width = 0.2100002!
        '
        'a51
        '
        Me.a51.CanGrow = False
        Me.a51.Height = 1.0!
        Me.a51.Left = 2.98!
        Me.a51.Name = "a51"
        Me.a51.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a51.Text = Nothing
        Me.a51.Top = 5.5!
        Me.a51.Width = 0.2100002!
        '
        'a52
        '
        Me.a52.CanGrow = False
        Me.a52.Height = 1.0!
        Me.a52.Left = 2.77!
        Me.a52.Name = "a52"
        Me.a52.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a52.Text = Nothing
        Me.a52.Top = 5.5!
        Me.a52.Width = 0.2100002!
        '
        'a53
        '
        Me.a53.CanGrow = False
        Me.a53.Height = 1.0!
        Me.a53.Left = 2.56!
        Me.a53.Name = "a53"
        Me.a53.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a53.Text = Nothing
        Me.a53.Top = 5.5!
        Me.a53.Width = 0.2100002!
        '
        'a54
        '
        Me.a54.CanGrow = False
        Me.a54.Height = 1.0!
        Me.a54.Left = 2.35!
        Me.a54.Name = "a54"
        Me.a54.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a54.Text = Nothing
        Me.a54.Top = 5.5!
        Me.a54.Width = 0.2100002!
        '
        'a55
        '
        Me.a55.CanGrow = False
        Me.a55.Height = 1.0!
        Me.a55.Left = 2.145!
        Me.a55.Name = "a55"
        Me.a55.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a55.Text = Nothing
        Me.a55.Top = 5.5!
        Me.a55.Width = 0.2100002!
        '
        'a56
        '
        Me.a56.CanGrow = False
        Me.a56.Height = 1.0!
        Me.a56.Left = 1.925!
        Me.a56.Name = "a56"
        Me.a56.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a56.Text = Nothing
        Me.a56.Top = 5.5!
        Me.a56.Width = 0.2100002!
        '
        'a57
        '
        Me.a57.CanGrow = False
        Me.a57.Height = 1.0!
        Me.a57.Left = 1.715!
        Me.a57.Name = "a57"
        Me.a57.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a57.Text = Nothing
        Me.a57.Top = 5.5!
        Me.a57.Width = 0.2100002!
        '
        'a58
        '
        Me.a58.CanGrow = False
        Me.a58.Height = 1.0!
        Me.a58.Left = 1.505!
        Me.a58.Name = "a58"
        Me.a58.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a58.Text = Nothing
        Me.a58.Top = 5.5!
        Me.a58.Width = 0.2100002!
        '
        'a59
        '
        Me.a59.CanGrow = False
        Me.a59.Height = 1.0!
        Me.a59.Left = 1.3!
        Me.a59.Name = "a59"
        Me.a59.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a59.Text = Nothing
        Me.a59.Top = 5.5!
        Me.a59.Width = 0.2100002!
        '
        'a60
        '
        Me.a60.CanGrow = False
        Me.a60.Height = 1.0!
        Me.a60.Left = 1.09!
        Me.a60.Name = "a60"
        Me.a60.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a60.Text = Nothing
        Me.a60.Top = 5.5!
        Me.a60.Width = 0.2100002!
        '
        'b33
        '
        Me.b33.CanGrow = False
        Me.b33.Height = 3.75!
        Me.b33.Left = 6.76!
        Me.b33.Name = "b33"
        Me.b33.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b33.Text = Nothing
        Me.b33.Top = 6.5!
        Me.b33.Width = 0.2100002!
        '
        'b34
        '
        Me.b34.CanGrow = False
        Me.b34.Height = 3.75!
        Me.b34.Left = 6.55!
        Me.b34.Name = "b34"
        Me.b34.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b34.Text = Nothing
        Me.b34.Top = 6.5!
        Me.b34.Width = 0.2100002!
        '
        'b35
        '
        Me.b35.CanGrow = False
        Me.b35.Height = 3.75!
        Me.b35.Left = 6.34!
        Me.b35.Name = "b35"
        Me.b35.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b35.Text = Nothing
        Me.b35.Top = 6.5!
        Me.b35.Width = 0.2100002!
        '
        'b36
        '
        Me.b36.CanGrow = False
        Me.b36.Height = 3.75!
        Me.b36.Left = 6.13!
        Me.b36.Name = "b36"
        Me.b36.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b36.Text = Nothing
        Me.b36.Top = 6.5!
        Me.b36.Width = 0.2100002!
        '
        'b37
        '
        Me.b37.CanGrow = False
        Me.b37.Height = 3.75!
        Me.b37.Left = 5.92!
        Me.b37.Name = "b37"
        Me.b37.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b37.Text = Nothing
        Me.b37.Top = 6.5!
        Me.b37.Width = 0.2100002!
        '
        'b38
        '
        Me.b38.CanGrow = False
        Me.b38.Height = 3.75!
        Me.b38.Left = 5.71!
        Me.b38.Name = "b38"
        Me.b38.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b38.Text = Nothing
        Me.b38.Top = 6.5!
        Me.b38.Width = 0.2100002!
        '
        'b39
        '
        Me.b39.CanGrow = False
        Me.b39.Height = 3.75!
        Me.b39.Left = 5.5!
        Me.b39.Name = "b39"
        Me.b39.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b39.Text = Nothing
        Me.b39.Top = 6.5!
        Me.b39.Width = 0.2100002!
        '
        'b40
        '
        Me.b40.CanGrow = False
        Me.b40.Height = 3.75!
        Me.b40.Left = 5.29!
        Me.b40.Name = "b40"
        Me.b40.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b40.Text = Nothing
        Me.b40.Top = 6.5!
        Me.b40.Width = 0.2100002!
        '
        'a61
        '
        Me.a61.CanGrow = False
        Me.a61.Height = 1.0!
        Me.a61.Left = 0.8799998!
        Me.a61.Name = "a61"
        Me.a61.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a61.Text = Nothing
        Me.a61.Top = 5.5!
        Me.a61.Width = 0.2100002!
        '
        'b41
        '
        Me.b41.CanGrow = False
        Me.b41.Height = 3.75!
        Me.b41.Left = 5.08!
        Me.b41.Name = "b41"
        Me.b41.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-font-vertical: tr" & _
            "ue"
        Me.b41.Text = Nothing
        Me.b41.Top = 6.5!
        Me.b41.Width = 0.2100002!
        '
        'b42
        '
        Me.b42.CanGrow = False
        Me.b42.Height = 3.75!
        Me.b42.Left = 4.87!
        Me.b42.Name = "b42"
        Me.b42.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b42.Text = Nothing
        Me.b42.Top = 6.5!
        Me.b42.Width = 0.2100002!
        '
        'b43
        '
        Me.b43.CanGrow = False
        Me.b43.Height = 3.75!
        Me.b43.Left = 4.66!
        Me.b43.Name = "b43"
        Me.b43.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b43.Text = Nothing
        Me.b43.Top = 6.5!
        Me.b43.Width = 0.2100002!
        '
        'b44
        '
        Me.b44.CanGrow = False
        Me.b44.Height = 3.75!
        Me.b44.Left = 4.45!
        Me.b44.Name = "b44"
        Me.b44.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b44.Text = Nothing
        Me.b44.Top = 6.5!
        Me.b44.Width = 0.2100002!
        '
        'b45
        '
        Me.b45.CanGrow = False
        Me.b45.Height = 3.75!
        Me.b45.Left = 4.24!
        Me.b45.Name = "b45"
        Me.b45.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b45.Text = Nothing
        Me.b45.Top = 6.5!
        Me.b45.Width = 0.2100002!
        '
        'b46
        '
        Me.b46.CanGrow = False
        Me.b46.Height = 3.75!
        Me.b46.Left = 4.03!
        Me.b46.Name = "b46"
        Me.b46.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b46.Text = Nothing
        Me.b46.Top = 6.5!
        Me.b46.Width = 0.2100002!
        '
        'b47
        '
        Me.b47.CanGrow = False
        Me.b47.Height = 3.75!
        Me.b47.Left = 3.82!
        Me.b47.Name = "b47"
        Me.b47.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b47.Text = Nothing
        Me.b47.Top = 6.5!
        Me.b47.Width = 0.2100002!
        '
        'b48
        '
        Me.b48.CanGrow = False
        Me.b48.Height = 3.75!
        Me.b48.Left = 3.61!
        Me.b48.Name = "b48"
        Me.b48.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b48.Text = Nothing
        Me.b48.Top = 6.5!
        Me.b48.Width = 0.2100002!
        '
        'b49
        '
        Me.b49.CanGrow = False
        Me.b49.Height = 3.75!
        Me.b49.Left = 3.4!
        Me.b49.Name = "b49"
        Me.b49.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b49.Text = Nothing
        Me.b49.Top = 6.5!
        Me.b49.Width = 0.2100002!
        '
        'b50
        '
        Me.b50.CanGrow = False
        Me.b50.Height = 3.75!
        Me.b50.Left = 3.19!
        Me.b50.Name = "b50"
        Me.b50.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b50.Text = Nothing
        Me.b50.Top = 6.5!
        Me.b50.Width = 0.2100002!
        '
        'b51
        '
        Me.b51.CanGrow = False
        Me.b51.Height = 3.75!
        Me.b51.Left = 2.98!
        Me.b51.Name = "b51"
        Me.b51.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b51.Text = Nothing
        Me.b51.Top = 6.5!
        Me.b51.Width = 0.2100002!
        '
        'b52
        '
        Me.b52.CanGrow = False
        Me.b52.Height = 3.75!
        Me.b52.Left = 2.77!
        Me.b52.Name = "b52"
        Me.b52.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b52.Text = Nothing
        Me.b52.Top = 6.5!
        Me.b52.Width = 0.2100002!
        '
        'b53
        '
        Me.b53.CanGrow = False
        Me.b53.Height = 3.75!
        Me.b53.Left = 2.56!
        Me.b53.Name = "b53"
        Me.b53.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b53.Text = Nothing
        Me.b53.Top = 6.5!
        Me.b53.Width = 0.2100002!
        '
        'b54
        '
        Me.b54.CanGrow = False
        Me.b54.Height = 3.75!
        Me.b54.Left = 2.35!
        Me.b54.Name = "b54"
        Me.b54.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b54.Text = Nothing
        Me.b54.Top = 6.5!
        Me.b54.Width = 0.2100002!
        '
        'b55
        '
        Me.b55.CanGrow = False
        Me.b55.Height = 3.75!
        Me.b55.Left = 2.145!
        Me.b55.Name = "b55"
        Me.b55.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b55.Text = Nothing
        Me.b55.Top = 6.5!
        Me.b55.Width = 0.2100002!
        '
        'b56
        '
        Me.b56.CanGrow = False
        Me.b56.Height = 3.75!
        Me.b56.Left = 1.925!
        Me.b56.Name = "b56"
        Me.b56.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b56.Text = Nothing
        Me.b56.Top = 6.5!
        Me.b56.Width = 0.2100002!
        '
        'b57
        '
        Me.b57.CanGrow = False
        Me.b57.Height = 3.75!
        Me.b57.Left = 1.715!
        Me.b57.Name = "b57"
        Me.b57.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b57.Text = Nothing
        Me.b57.Top = 6.5!
        Me.b57.Width = 0.2100002!
        '
        'b58
        '
        Me.b58.CanGrow = False
        Me.b58.Height = 3.75!
        Me.b58.Left = 1.505!
        Me.b58.Name = "b58"
        Me.b58.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; ddo-font-vertical: tr" & _
            "ue"
        Me.b58.Text = Nothing
        Me.b58.Top = 6.5!
        Me.b58.Width = 0.2100002!
        '
        'b59
        '
        Me.b59.CanGrow = False
        Me.b59.Height = 3.75!
        Me.b59.Left = 1.3!
        Me.b59.Name = "b59"
        Me.b59.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b59.Text = Nothing
        Me.b59.Top = 6.5!
        Me.b59.Width = 0.2100002!
        '
        'b60
        '
        Me.b60.CanGrow = False
        Me.b60.Height = 3.75!
        Me.b60.Left = 1.09!
        Me.b60.Name = "b60"
        Me.b60.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b60.Text = Nothing
        Me.b60.Top = 6.5!
        Me.b60.Width = 0.2100002!
        '
        'b61
        '
        Me.b61.CanGrow = False
        Me.b61.Height = 3.75!
        Me.b61.Left = 0.8799998!
        Me.b61.Name = "b61"
        Me.b61.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b61.Text = Nothing
        Me.b61.Top = 6.5!
        Me.b61.Width = 0.2100002!
        '
        'a62
        '
        Me.a62.CanGrow = False
        Me.a62.Height = 1.0!
        Me.a62.Left = 0.6699997!
        Me.a62.Name = "a62"
        Me.a62.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a62.Text = Nothing
        Me.a62.Top = 5.5!
        Me.a62.Width = 0.2100002!
        '
        'a63
        '
        Me.a63.CanGrow = False
        Me.a63.Height = 1.0!
        Me.a63.Left = 0.4599997!
        Me.a63.Name = "a63"
        Me.a63.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a63.Text = Nothing
        Me.a63.Top = 5.5!
        Me.a63.Width = 0.2100002!
        '
        'b62
        '
        Me.b62.CanGrow = False
        Me.b62.Height = 3.75!
        Me.b62.Left = 0.6699997!
        Me.b62.Name = "b62"
        Me.b62.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b62.Text = Nothing
        Me.b62.Top = 6.5!
        Me.b62.Width = 0.2100002!
        '
        'b63
        '
        Me.b63.CanGrow = False
        Me.b63.Height = 3.75!
        Me.b63.Left = 0.4599997!
        Me.b63.Name = "b63"
        Me.b63.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b63.Text = Nothing
        Me.b63.Top = 6.5!
        Me.b63.Width = 0.2100002!
        '
        'a64
        '
        Me.a64.CanGrow = False
        Me.a64.Height = 1.0!
        Me.a64.Left = 0.2499997!
        Me.a64.Name = "a64"
        Me.a64.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.a64.Text = Nothing
        Me.a64.Top = 5.5!
        Me.a64.Width = 0.2100002!
        '
        'b64
        '
        Me.b64.CanGrow = False
        Me.b64.Height = 3.75!
        Me.b64.Left = 0.2499997!
        Me.b64.Name = "b64"
        Me.b64.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; ddo-font-vertical: true"
        Me.b64.Text = Nothing
        Me.b64.Top = 6.5!
        Me.b64.Width = 0.2100002!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.15!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageNumber} / {PageCount} ページ"
        Me.ReportInfo1.Height = 0.15!
        Me.ReportInfo1.Left = 1.875!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "text-align: center; vertical-align: top"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.5!
        '
        'r123_宝物目録A4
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
        Me.Script = "Sub ActiveReport_PageStart" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bla" & _
                    "ck; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
    Private WithEvents a1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a19 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a20 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a21 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b19 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b20 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b21 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a34 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a35 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a37 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a38 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a39 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a40 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a41 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a42 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a43 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a44 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a45 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a46 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a47 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a48 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a49 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a50 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a51 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a52 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a53 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a54 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a55 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a56 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a57 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a58 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a59 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a60 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b34 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b35 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b37 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b38 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b39 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b40 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a61 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b41 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b42 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b43 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b44 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b45 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b46 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b47 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b48 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b49 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b50 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b51 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b52 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b53 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b54 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b55 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b56 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b57 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b58 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b59 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b60 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b61 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a62 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a63 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b62 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b63 As DataDynamics.ActiveReports.TextBox
    Private WithEvents a64 As DataDynamics.ActiveReports.TextBox
    Private WithEvents b64 As DataDynamics.ActiveReports.TextBox
End Class
