Imports System.Data.OleDb

''' <summary>
''' Prints the items of one loan record as a grid: a grey header row of column titles, then one
''' bordered row per item. ReportStart queries the items for RecordId over the shared connection
''' mMain.CnData and binds the first table as the data source. TextBox1 and TextBox2 take number and
''' title straight from their DataFields, while Detail_Format fills TextBox3 from four yes/no flags
''' on each row.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class r322_貸出詳細サブ
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' ID of the loan record whose items are listed; it is read at ReportStart.
    ''' </summary>
    Public RecordId As Integer

    ''' <summary>
    ''' The disposing branch frees nothing of its own; all cleanup is left to the base ActiveReport.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(r322_貸出詳細サブ))
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox()
        Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnDirection = DataDynamics.ActiveReports.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label6, Me.Label5, Me.Label4, Me.TextBox1, Me.TextBox2, Me.TextBox3})
        Me.Detail.Height = 0.2921259!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.292!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.785433!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Text = ""
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.722441!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.292!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.4051181!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Text = ""
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 4.380315!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.292!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0102362!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Text = ""
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.3948819!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "番号"
        Me.TextBox1.Height = 0.230315!
        Me.TextBox1.Left = 0.04133863!
        Me.TextBox1.LineSpacing = 2.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: center; vertical-align: top"
        Me.TextBox1.Text = "番号"
        Me.TextBox1.Top = 0.03582677!
        Me.TextBox1.Width = 0.3334646!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "作品名"
        Me.TextBox2.Height = 0.230315!
        Me.TextBox2.Left = 0.4358268!
        Me.TextBox2.LineSpacing = 2.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: left; vertical-align: top"
        Me.TextBox2.Text = "作品名"
        Me.TextBox2.Top = 0.03582677!
        Me.TextBox2.Width = 4.311418!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.230315!
        Me.TextBox3.Left = 4.816142!
        Me.TextBox3.LineSpacing = 2.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 2, 2)
        Me.TextBox3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; text-align: left; vertical-align: top"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.03582677!
        Me.TextBox3.Width = 1.661024!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label2, Me.Label3})
        Me.ReportHeader1.Height = 0.3023622!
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
        Me.Label1.Left = 0.01023622!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-" & _
            "align: center; vertical-align: middle"
        Me.Label1.Text = "番号"
        Me.Label1.Top = 0.01023622!
        Me.Label1.Width = 0.3948819!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2921259!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.4051181!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-" & _
            "align: center; vertical-align: middle"
        Me.Label2.Text = "作品名"
        Me.Label2.Top = 0.01023622!
        Me.Label2.Width = 4.380315!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.292!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.785433!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; font-family: ＭＳ Ｐゴシック; font-size: 11.25pt; text-" & _
            "align: center; vertical-align: middle"
        Me.Label3.Text = "種類"
        Me.Label3.Top = 0.01023622!
        Me.Label3.Width = 1.722449!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'r322_貸出詳細サブ
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.692914!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents ReportHeader1 As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents ReportFooter1 As DataDynamics.ActiveReports.ReportFooter
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label4, Label5 and Label6 carry no text; they are bordered boxes at the same left and width
    ''' as header Label1, Label2 and Label3, so each detail row's cells line up under the header
    ''' columns.
    ''' </summary>
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label

    Private Sub r322_貸出詳細サブ_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim stSQL As String
        ' RecordId must be set before the report starts. Only that loan's rows are read, ordered
        ' by item number.
        stSQL = "SELECT * FROM T310_貸出明細 WHERE 貸出台帳ID=" & RecordId & " ORDER BY 番号"
        Dim cm As New OleDbCommand(stSQL, mMain.CnData)
        Dim da As New OleDbDataAdapter(cm)
        Dim ds As New DataSet
        ' Fill opens the connection itself if it is closed and restores it afterwards; an id with
        ' no rows gives an empty table, so only the header prints.
        da.Fill(ds)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName

    End Sub

    ''' <summary>
    ''' Runs once per detail row, reading that row's flag fields before it is drawn.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim stRtn As String = ""

        ' Joins the lent kinds in a fixed order with "、". For example, if work and slides are both
        ' set, the cell shows "作品、スライド". If no flag is set, the 種類 cell is left empty.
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

        ' TextBox3 has no DataField, so this is the only place its text is set.
        TextBox3.Text = stRtn

    End Sub

End Class
