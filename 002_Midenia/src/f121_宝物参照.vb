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
    ''' <summary>
    ''' ContextMenuStrip2 serves the file pictures. Its Opening handler cancels the menu whenever
    ''' the source control has no Tag, so only a control whose Tag holds a file path can reach the
    ''' item handlers.
    ''' </summary>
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
    ''' <summary>
    ''' Both ContextMenuStrip1 handlers cast SourceControl to GcTextBox. This menu must therefore be
    ''' attached only to GcTextBox controls; any other owner makes the cast throw, and the error is
    ''' then shown through ShowErrorMessage.
    ''' </summary>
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
    ''' <summary>
    ''' The Tag of 貸出件名 is converted with CInt and becomes the RecordId of the loan view. The
    ''' MouseEnter and MouseLeave handlers switch its text between red and blue as a hover cue.
    ''' </summary>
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

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Openers set RecordId before calling Show, as the edit form's save path does. The value is
    ''' therefore already in place when Load reaches SetRecord.
    ''' </summary>
    Private Sub f121_宝物参照_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HelpProvider1.HelpNamespace = HelpFilePath
        fMain.SetEditModeEnabled()
        SetRecord()
    End Sub

    Private Sub pnlFooter_Layout(sender As Object, e As LayoutEventArgs) Handles pnlFooter.Layout
        ' The outer panel grows or shrinks so that its bottom edge sits exactly at the bottom of
        ' the footer.
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    ''' <summary>
    ''' Handles layout of both flpRow1C and pnlRow1. pnlRow1A takes the lower of two bottoms: the
    ''' right-hand field stack and the delete button. For example, if flpRow1C ends at 310 and btn削除
    ''' ends at 350, the height is 350. pnlFooter_Layout is then called directly, so the outer
    ''' panel's height follows the row's new height.
    ''' </summary>
    Private Sub pnlRow1_Layout(sender As Object, e As LayoutEventArgs) Handles flpRow1C.Layout, pnlRow1.Layout
        ' 左の項目欄は右の画像枠とボタンより短くならない
        pnlRow1A.Height = Math.Max(flpRow1C.Top + flpRow1C.Height, btn削除.Top + btn削除.Height)
        pnlFooter_Layout(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the edit form as an MDI child with the same bounds as fMainImage and passes this
    ''' record's id. The re-layout call afterwards fits the new child. This view stays open until
    ''' the edit form's save closes it and opens a fresh one.
    ''' </summary>
    Private Sub btn編集_Click(sender As Object, e As EventArgs) Handles btn編集.Click
        Dim myForm As New f122_宝物編集
        myForm.Location = fMainImage.Location
        myForm.Size = fMainImage.Size
        myForm.MdiParent = fMain
        myForm.RecordId = RecordId
        myForm.Show()
        fMain.f000_main_Resize(Nothing, Nothing)
    End Sub

    Private Sub btn印刷_Click(sender As Object, e As EventArgs) Handles btn印刷.Click
        Dim myRpt As New r122_宝物詳細
        myRpt.RecordId = RecordId
        Dim myForm As New f090_PrintViewer
        myForm.Text = "宝物詳細情報"
        myForm.ActiveReport = myRpt
        ' ShowDialog does not dispose the form when it closes, so the viewer is disposed
        ' explicitly once the modal loop returns.
        myForm.ShowDialog()
        myForm.Dispose()
    End Sub

    Private Sub btn削除_Click(sender As Object, e As EventArgs) Handles btn削除.Click
        ' 該当レコードを削除（削除確認メッセージ）
        Dim msg As String = "宝物「" & 作品名.Text.Trim & "」を削除しますか？"
        ' Button2 is the default, so pressing Enter answers No and nothing is deleted.
        If MessageBox.Show(msg, "削除の確認",
            MessageBoxButtons.YesNo, MessageBoxIcon.Question,
            MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Try
                ' The T110 attachment rows are removed first and the T100 ledger row second. This
                ' leaves no T110 row keyed to a 宝物台帳ID that no longer exists. OleDb binds the ?
                ' placeholder by position, so the parameter name is only a label.
                Dim cm As New OleDb.OleDbCommand("DELETE FROM T110_添付ファイル WHERE 宝物台帳ID=?", CnData)
                cm.Parameters.Add("宝物台帳ID", OleDb.OleDbType.Integer).Value = RecordId
                cm.ExecuteNonQuery()
                cm = New OleDb.OleDbCommand("DELETE FROM T100_宝物台帳 WHERE 宝物台帳ID=?", CnData)
                cm.Parameters.Add("宝物台帳ID", OleDb.OleDbType.Integer).Value = RecordId
                cm.ExecuteNonQuery()

                '添付ファイルのフォルダを削除
                Dim dir As String = AttachedFileDir & "\" & RecordId.ToString.PadLeft(6, "0")
                ' The attachment folder is named by the record id padded to six digits; for
                ' example, 42 becomes "000042". The Exists check skips records that never had
                ' attachments. The True argument removes the folder together with everything
                ' inside it.
                If IO.Directory.Exists(dir) Then
                    IO.Directory.Delete(dir, True)
                End If

                'f111_宝物一覧のレコードを再表示させる
                Dim f As f111_宝物一覧 = GetForm("f111_宝物一覧")
                ' GetForm yields Nothing when the list form is not open. In that case the list
                ' refresh is skipped, and the view still closes.
                If f IsNot Nothing Then
                    f.UpdateRecord()
                End If

                '自分を閉じる
                Me.Close()
            Catch ex As Exception
                ShowErrorMessage(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A single handler serves both the header and the footer close buttons.
    ''' </summary>
    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じるH.Click, btn閉じるF.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only 作者名0 is wired here. Its Tag is assigned straight to the integer RecordId of the author
    ''' view.
    ''' </summary>
    Private Sub 作者名_MouseClick(sender As Object, e As MouseEventArgs) Handles 作者名0.MouseClick
        Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
        ' 文字列選択中と、作者台帳に無い作者名（Tag なし）は開かない
        If txt.SelectedText.Length = 0 AndAlso txt.Tag IsNot Nothing Then
            Dim f As New f221_作者参照
            f.Location = fMainImage.Location
            f.Size = fMainImage.Size
            f.MdiParent = fMain
            f.RecordId = txt.Tag
            f.Show()
            fMain.f000_main_Resize(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Forwards the same sender, so the path in the work image's Tag is opened exactly as for an
    ''' attachment picture.
    ''' </summary>
    Private Sub 作品画像_Click(sender As Object, e As EventArgs) Handles 作品画像.Click
        ファイル画像_Click(sender, e)
    End Sub

    Private Sub ファイル画像_Click(sender As Object, e As EventArgs) Handles ファイル画像0.Click
        ' Tag は添付ファイルのフルパス（画像の無い作品画像は Nothing）
        Dim pic As PictureBox = sender
        ' A picture without a Tag does nothing on click. Errors from opening the file are shown,
        ' and the form stays as it is.
        If pic.Tag IsNot Nothing Then
            Try
                OpenWithDefaultApp(pic.Tag.ToString)
            Catch ex As Exception
                ShowErrorMessage(ex)
            End Try
        End If
    End Sub

    Private Sub 貸出件名_MouseClick(sender As Object, e As MouseEventArgs) Handles 貸出件名.MouseClick
        Dim ctlc As GrapeCity.Win.Editors.GcTextBox = sender
        If ctlc.SelectedText.Length = 0 AndAlso ctlc.Tag IsNot Nothing Then
            Dim fChild As New f321_貸出参照
            fChild.Location = fMainImage.Location
            fChild.Size = fMainImage.Size
            fChild.MdiParent = fMain
            fChild.RecordId = CInt(ctlc.Tag)
            fChild.Show()
            fMain.f000_main_Resize(Nothing, Nothing)
            貸出件名_MouseLeave(sender, Nothing)
        End If
    End Sub

    Private Sub 貸出件名_MouseEnter(sender As Object, e As EventArgs) Handles 貸出件名.MouseEnter
        Dim ctlc As GrapeCity.Win.Editors.GcTextBox = sender
        ctlc.ForeColor = Color.FromArgb(224, 0, 0)
    End Sub

    Private Sub 貸出件名_MouseLeave(sender As Object, e As EventArgs) Handles 貸出件名.MouseLeave
        Dim ctlc As GrapeCity.Win.Editors.GcTextBox = sender
        ctlc.ForeColor = Color.FromArgb(0, 0, 224)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            Dim ctl As GrapeCity.Win.Editors.GcTextBox = DirectCast(cms.SourceControl, GrapeCity.Win.Editors.GcTextBox)
            ' Each time the menu opens, the enabled states are worked out again from the current
            ' text and selection. Select All is enabled only when there is text and it is not all
            ' selected already; for example, with a length of 5 it is enabled at a selection of 2
            ' and disabled at 5.
            Me.tsmiコピー.Enabled = ctl.SelectionLength > 0
            Me.tsmiすべて選択.Enabled = ctl.Text.Length > 0 And ctl.SelectionLength < ctl.Text.Length
            Me.tsmiGoogleで検索.Enabled = ctl.SelectionLength > 0
        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            Dim ctl As GrapeCity.Win.Editors.GcTextBox = DirectCast(cms.SourceControl, GrapeCity.Win.Editors.GcTextBox)
            ' The menu is closed before the chosen action runs, so it is already gone when the
            ' clipboard, selection or browser action takes place. Each item is identified by its
            ' Name.
            cms.Close()
            Select Case e.ClickedItem.Name
                Case Me.tsmiコピー.Name
                    ctl.Copy()
                Case Me.tsmiすべて選択.Name
                    ctl.SelectAll()
                Case Me.tsmiGoogleで検索.Name
                    ' The selected text is URL-encoded before it is put in the query string; for
                    ' example, "a b" becomes "a+b". The finished search address goes to
                    ' OpenWithDefaultApp, the same helper that opens attachment files.
                    Dim WebStr As String = System.Web.HttpUtility.UrlEncode(ctl.SelectedText)
                    Dim searchUrl As String = "http://www.google.co.jp/search?hl=ja&q=" & WebStr & "&lr=lang_ja"
                    OpenWithDefaultApp(searchUrl)
            End Select
        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' ファイルの無い画像（NoImage）ではメニューを出さない
        Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
        ' The menu is cancelled when it has no source control, or when that control's Tag is
        ' Nothing.
        e.Cancel = cms.SourceControl Is Nothing OrElse cms.SourceControl.Tag Is Nothing
    End Sub

    Private Sub ContextMenuStrip2_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip2.ItemClicked
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            ' The path is read from the Tag before the menu closes. The Opening handler has
            ' already ensured that this Tag is not Nothing.
            Dim strFile As String = cms.SourceControl.Tag.ToString
            cms.Close()
            Select Case e.ClickedItem.Name
                Case Me.tsmiファイルを開く.Name
                    OpenWithDefaultApp(strFile)
                Case Me.tsmiクリップボードへコピー.Name
                    Dim files As New System.Collections.Specialized.StringCollection
                    files.Add(strFile)
                    Clipboard.SetFileDropList(files)
                Case Me.tsmi名前を付けて保存.Name
                    Dim dlg As New SaveFileDialog
                    dlg.FileName = IO.Path.GetFileName(strFile)
                    ' The first filter entry repeats the file's own extension; for "a.jpg" the
                    ' filter is "*.jpg|*.jpg|すべてのファイル (*.*)|*.*".
                    dlg.Filter = "*" & IO.Path.GetExtension(strFile) & "|*" & IO.Path.GetExtension(strFile) & "|すべてのファイル (*.*)|*.*"
                    If dlg.ShowDialog(Me) = DialogResult.OK Then
                        ' Copy overwrites the target, because the save dialog has already asked
                        ' the user about replacing an existing file.
                        IO.File.Copy(strFile, dlg.FileName, True)
                    End If
                Case Me.tsmiプロパティを表示.Name
                    ' SHOP_FILEPATH = 2
                    SHObjectProperties(Me.Handle, 2, strFile, Nothing)
            End Select
        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

End Class
