Imports System.Data.OleDb

''' <summary>
''' r122_宝物詳細 のサブレポート。宝物参照画面と同じく、その宝物の貸出記録（貸出件名・貸出日・返却日・
''' 貸し出したもの・返却済）を新しい順に並べる。
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class r122_宝物詳細サブ
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' ID of the treasure record whose loans are listed; it is read at ReportStart.
    ''' </summary>
    Public RecordId As Integer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox()
        Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnDirection = DataDynamics.ActiveReports.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5})
        Me.Detail.Height = 0.292!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.292!
        Me.TextBox1.DataField = "貸出件名"
        Me.TextBox1.LineSpacing = 2.0!
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: left; vertical-align: middle"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 2.55!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.292!
        Me.TextBox2.DataField = "貸出日"
        Me.TextBox2.LineSpacing = 2.0!
        Me.TextBox2.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Left = 2.55!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.2!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.292!
        Me.TextBox3.DataField = "返却日"
        Me.TextBox3.LineSpacing = 2.0!
        Me.TextBox3.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Left = 3.75!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.2!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.292!
        Me.TextBox4.LineSpacing = 2.0!
        Me.TextBox4.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: left; vertical-align: middle"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Left = 4.95!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 1.2!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.292!
        Me.TextBox5.LineSpacing = 2.0!
        Me.TextBox5.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Left = 6.15!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.6!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5})
        Me.ReportHeader1.Height = 0.292!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.292!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.Label1.Text = "貸出件名"
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.55!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.292!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.Label2.Text = "貸出日"
        Me.Label2.Left = 2.55!
        Me.Label2.Name = "Label2"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.2!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.292!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.Label3.Text = "返却日"
        Me.Label3.Left = 3.75!
        Me.Label3.Name = "Label3"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.2!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.292!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.Label4.Text = "種類"
        Me.Label4.Left = 4.95!
        Me.Label4.Name = "Label4"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.2!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.292!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-align: center; vertical-align: middle"
        Me.Label5.Text = "返却"
        Me.Label5.Left = 6.15!
        Me.Label5.Name = "Label5"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.6!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'r122_宝物詳細サブ
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.75!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents ReportHeader1 As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents ReportFooter1 As DataDynamics.ActiveReports.ReportFooter
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label

    Private Sub r122_宝物詳細サブ_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' 宝物参照画面の貸出記録と同じ問い合わせ
        Dim stSQL As String = "SELECT T300_貸出台帳.*, T310_貸出明細.貸出作品YN, T310_貸出明細.貸出ネガフィルムYN, T310_貸出明細.貸出スライドYN, T310_貸出明細.貸出電子データYN FROM T300_貸出台帳 INNER JOIN T310_貸出明細 ON T300_貸出台帳.貸出台帳ID = T310_貸出明細.貸出台帳ID WHERE (((T310_貸出明細.宝物台帳ID)=?)) ORDER BY T300_貸出台帳.貸出日 DESC, T300_貸出台帳.貸出台帳ID DESC;"
        Dim cm As New OleDbCommand(stSQL, mMain.CnData)
        ' OleDb parameters are bound by position, so this single value fills the one "?" in the
        ' query. RecordId must be set before the report runs.
        cm.Parameters.Add("宝物台帳ID", OleDbType.Integer).Value = RecordId
        Dim da As New OleDbDataAdapter(cm)
        Dim ds As New DataSet
        da.Fill(ds)
        ' The filled DataSet becomes the report's data. DataMember names its only table, so each
        ' joined loan row prints as one Detail line.
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName

    End Sub

    ''' <summary>
    ''' Dates are replaced with the 西暦 format. TextBox4 and TextBox5 have no DataField, so they are
    ''' filled here for each row.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        TextBox2.Text = SeirekiFormat(Me.Fields("貸出日").Value)
        TextBox3.Text = SeirekiFormat(Me.Fields("返却日").Value)

        ' The flagged items are joined with "、" in a fixed order. For example, 作品 and スライド set
        ' gives "作品、スライド"; no flags leave the cell empty.
        Dim stRtn As String = ""
        If Me.Fields("貸出作品YN").Value Then
            If stRtn.Length > 0 Then stRtn = stRtn & "、"
            stRtn = stRtn & "作品"
        End If
        If Me.Fields("貸出ネガフィルムYN").Value Then
            If stRtn.Length > 0 Then stRtn = stRtn & "、"
            stRtn = stRtn & "ネガフィルム"
        End If
        If Me.Fields("貸出スライドYN").Value Then
            If stRtn.Length > 0 Then stRtn = stRtn & "、"
            stRtn = stRtn & "スライド"
        End If
        If Me.Fields("貸出電子データYN").Value Then
            If stRtn.Length > 0 Then stRtn = stRtn & "、"
            stRtn = stRtn & "電子データ"
        End If
        TextBox4.Text = stRtn

        ' 返却確認YN comes from T300_貸出台帳.*. A True value shows 返却済, and otherwise the cell is blank.
        TextBox5.Text = If(Me.Fields("返却確認YN").Value, "返却済", "")

    End Sub

End Class
