<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f111_宝物一覧
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細製作国時代1ID As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細製作国時代2ID As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton5 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細文化財指定ID As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton6 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiすべて選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiGoogleで検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lbl貸出中 As System.Windows.Forms.Label
    Friend WithEvents 貸出中 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 詳細文化財指定番号 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名候補 As GrapeCity.Win.Editors.GcListBox
    Friend WithEvents ListColumn1 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents 詳細所蔵者名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton8 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 詳細委託先名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton9 As GrapeCity.Win.Editors.DropDownButton

    ''' <summary>
    ''' 宝物一覧に表示する件数
    ''' </summary>
    Const ListViewCnt As Integer = 50

    ''' <summary>
    ''' 検索対象のレコード総数
    ''' </summary>
    Public RecordCnt As Integer

    ''' <summary>
    ''' 検索対象の宝物IDを格納する。
    ''' </summary>
    Public RecordIds As Integer()

    ''' <summary>
    ''' The As clause covers both names, so Pages and Page are both Integer, and each is 0 until
    ''' assigned.
    ''' </summary>
    Private Pages, Page As Integer

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to its events. It is Nothing
    ''' until assigned, and as a reference it shares whichever text box it is set to rather than
    ''' holding a copy.
    ''' </summary>
    Private SakusyaCtl As GrapeCity.Win.Editors.GcTextBox

    Public Sub UpdateRecord()
        SetRecord()
    End Sub

    Private Sub pnlFooter_Layout(sender As Object, e As LayoutEventArgs) Handles pnlFooter.Layout
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

End Class
