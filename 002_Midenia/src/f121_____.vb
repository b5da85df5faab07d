Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f121_宝物参照
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 展示キャプション英文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl宝物備考 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 宝物備考 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents flpRow2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblファイル As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents btn閉じるH As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents flpRow2A As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlファイル0 As System.Windows.Forms.Panel
    Friend WithEvents コメント0 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ファイル画像0 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiファイルを開く As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiクリップボードへコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi名前を付けて保存 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlファイル未登録 As System.Windows.Forms.Panel
    Friend WithEvents GcTextBox1 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents tsmiプロパティを表示 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファイルピクセル0 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ファイルサイズ0 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ファイル名0 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiすべて選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiGoogleで検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents flpRow4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl貸出記録 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents flp貸出記録 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 貸出件名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 貸出日 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 返却日 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 返却済 As GrapeCity.Win.Editors.GcTextBox
    ''' <summary>
    ''' Panel here, and Label on Label4, carry no namespace, and no Imports in this file covers
    ''' them. They resolve through the project-level import of System.Windows.Forms, so removing
    ''' that import stops these lines compiling.
    ''' </summary>
    Friend WithEvents pnl貸出記録未登録 As Panel
    Friend WithEvents GcTextBox2 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents 媒体種類 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl文化財指定番号 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 文化財指定番号 As GrapeCity.Win.Editors.GcTextBox

    ''' <summary>
    ''' 検索条件データ格納場所
    ''' </summary>
    Public RecordId As Integer

    ''' <summary>
    ''' Binds the shell32 export that opens the Windows properties dialog for a shell object. The
    ''' export has no A or W suffix, so EntryPoint names it exactly. Both strings are forced to
    ''' UTF-16 because DllImport would otherwise marshal them as ANSI. shopObjectType tells the
    ''' shell how to read pszObjectName: SHOP_FILEPATH (2) means a full file path. Passing Nothing
    ''' for pszPropertyPage opens the default page. hwnd is the owner window, and the result is the
    ''' Win32 BOOL, False when the dialog could not be shown.
    ''' </summary>
    <DllImport("shell32.dll", EntryPoint:="SHObjectProperties")> _
    Public Shared Function SHObjectProperties(ByVal hwnd As IntPtr, _
ByVal shopObjectType As UInteger, _
<MarshalAs(UnmanagedType.LPWStr)> ByVal pszObjectName As String, _
<MarshalAs(UnmanagedType.LPWStr)> ByVal pszPropertyPage As String) As Boolean
    End Function

    Private Sub 作者名_MouseClick(sender As Object, e As MouseEventArgs) Handles 作者名0.MouseClick
    End Sub

    Private Sub ファイル画像_Click(sender As Object, e As EventArgs) Handles ファイル画像0.Click
    End Sub

    Private Sub 貸出件名_MouseClick(sender As Object, e As MouseEventArgs) Handles 貸出件名.MouseClick
    End Sub

    Private Sub 貸出件名_MouseEnter(sender As Object, e As EventArgs) Handles 貸出件名.MouseEnter
    End Sub

    Private Sub 貸出件名_MouseLeave(sender As Object, e As EventArgs) Handles 貸出件名.MouseLeave
    End Sub

End Class
