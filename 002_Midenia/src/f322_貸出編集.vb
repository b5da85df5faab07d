''' <summary>
''' Edits one loan (a T300_貸出台帳 row) and its numbered detail lines (T310_貸出明細 rows), for new and
''' existing loans alike. On load, LordRecord reads both tables and keeps an untouched copy in bds
''' and a working copy in ads. It fills the header controls by column name and has SetItems build
''' one row of generated controls per detail line, each control carrying its DataRow in Tag. Adding
''' or deleting a line first copies the check boxes back with UpdateItems, then changes ads and
''' rebuilds the rows. Saving checks the required fields, the dates and the stored 更新日時, then copies
''' the form into ads with UpdateRecord and writes both tables with SaveRecord; closing without
''' saving compares bds with ads and asks before discarding.
''' </summary>
Public Class f322_貸出編集

    '-- フォーム共通処理 ----------------------------------------------------------------------------------------------------

    '-- フォーム移動対応のためのコード
    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Any move snaps the form back beside the main menu at the top.
        Me.Location = New Point(fMainMenu.Width, 0)
    End Sub
    Private Sub Form_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        ' The form's Tag holds the current scroll offset, refreshed after each scroll and
        ' mouse-wheel event.
        Me.Tag = Me.AutoScrollPosition()
    End Sub
    Private Sub Form_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Me.Tag = Me.AutoScrollPosition()
    End Sub
    '-- フォーム共通処理 ----------------------------------------------------------------------------------------------------

    Public RecordId As Integer                  '貸出台帳ID
    ''' <summary>
    ''' Load sets this from RecordId = -1. LordRecord then overwrites RecordId with the new ID, so
    ''' after load this flag is the only marker of a new loan.
    ''' </summary>
    Public RecordAdd As Boolean                 'Trueなら新規レコード
    Private bds As DataSet = New DataSet        'Editing開始時のDataSet:Formとの比較用
    ''' <summary>
    ''' The row states in ads (Added, Modified, Deleted) are what SaveRecord turns into inserts,
    ''' updates and deletes.
    ''' </summary>
    Private ads As DataSet = New DataSet        'Editing中のDataSet:Saveおよび比較用
    ''' <summary>
    ''' This is read once at load, one above the value DMax returns, and incremented for each added
    ''' line. Lines added in one session get consecutive IDs without touching the database until
    ''' save.
    ''' </summary>
    Private NextMeisaiId As Integer             '次に追加する明細の貸出明細ID

    ''' <summary>
    ''' Only btn保存_Click sets this, right before Close. FormClosing reads it.
    ''' </summary>
    Public SaveClose As Boolean = False         'True: レコード保存して閉じる

    ''' <summary>
    ''' Loads the header (Table1) and detail lines (Table2), creates the header row for a new loan,
    ''' copies both into bds and ads, then fills the controls, the candidate list and the detail
    ''' rows. Any failure shows the error and closes the form.
    ''' </summary>
    Private Sub LordRecord()

        Dim d_dcm As OleDb.OleDbCommand
        Dim d_dad As OleDb.OleDbDataAdapter
        Dim d_ds As DataSet

        Try
            ' OleDb binds "?" parameters by position, so the name given to AddWithValue is only a
            ' label.
            d_dcm = New OleDb.OleDbCommand("SELECT * FROM T300_貸出台帳 WHERE 貸出台帳ID=?", CnData)
            d_dcm.Parameters.AddWithValue("貸出台帳ID", RecordId)
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            d_ds = New DataSet
            d_dad.Fill(d_ds)
            ' Fill names its first table "Table". Every other method looks tables up as Table1 and
            ' Table2, so both are renamed.
            d_ds.Tables(0).TableName = "Table1"

            ' The detail rows of the loan: Table2. For a new loan the query returns none.
            d_dcm = New OleDb.OleDbCommand("SELECT * FROM T310_貸出明細 WHERE 貸出台帳ID=? ORDER BY 番号", CnData)
            d_dcm.Parameters.AddWithValue("貸出台帳ID", RecordId)
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            Dim t_ds As New DataSet
            d_dad.Fill(t_ds)
            t_ds.Tables(0).TableName = "Table2"

            ' A RecordId of -1 matches no header row, so row 0 is created here. 返却確認YN is set to
            ' False so the check box bound below receives a Boolean rather than DBNull.
            If RecordAdd Then
                ' The ID is fixed at load time, before anything is saved.
                RecordId = DMax(CnData, "T300_貸出台帳", "貸出台帳ID", Nothing, 0) + 1
                d_ds.Tables(0).Rows.Add(d_ds.Tables(0).NewRow)
                d_ds.Tables(0).Rows(0)("貸出台帳ID") = RecordId
                d_ds.Tables(0).Rows(0)("返却確認YN") = False
            End If
            NextMeisaiId = DMax(CnData, "T310_貸出明細", "貸出明細ID", Nothing, 0) + 1

            ' Copy makes independent tables, which keeps later edits in ads from reaching bds; a
            ' DataTable can belong to only one DataSet.
            bds.Tables.Add(d_ds.Tables(0).Copy)
            bds.Tables.Add(t_ds.Tables(0).Copy)
            ads.Tables.Add(d_ds.Tables(0).Copy)
            ads.Tables.Add(t_ds.Tables(0).Copy)

            ' Only the header table is bound to form controls. Detail lines get generated controls
            ' in SetItems.
            Dim dt As DataTable = ads.Tables("Table1")
            For Each dr As DataRow In dt.Rows
                For c As Integer = 0 To dt.Columns.Count - 1
                    ' Columns bind to controls by matching name.
                    Dim dc As Control = GetControl(Me, dt.Columns(c).ColumnName)
                    If dc IsNot Nothing Then
                        ' The control is matched by its type name. Columns whose control is of any
                        ' other type are left unset.
                        Select Case dc.GetType.Name
                            Case "GcTextBox"
                                ' 貸出日 and 返却日 are edited as yyyy/MM/dd; 更新日時 keeps its time.
                                If dt.Columns(c).DataType Is GetType(Date) AndAlso Not IsDBNull(dr(c)) AndAlso dc.Name <> "更新日時" Then
                                    CType(dc, GrapeCity.Win.Editors.GcTextBox).Text = CDate(dr(c)).ToString("yyyy/MM/dd")
                                Else
                                    CType(dc, GrapeCity.Win.Editors.GcTextBox).Text = dr(c).ToString
                                End If
                            Case "GcCheckBox"
                                ' The column value must be a Boolean here. DBNull would fail the
                                ' conversion and end in the Catch below.
                                CType(dc, GrapeCity.Win.Buttons.GcCheckBox).Checked = dr(c)
                        End Select
                    End If
                Next
            Next

            '-- 作品追加の候補：宝物台帳の全作品
            d_dcm = New OleDb.OleDbCommand("SELECT 宝物台帳ID, 整理番号 & ' ' & 作品名 AS 表示, 作品名 FROM T100_宝物台帳 ORDER BY 整理番号, 宝物台帳ID", CnData)
            ' The columns are ID, then "整理番号 作品名" as display text, then 作品名. ValueSubItemIndex 0
            ' makes the ID the selected value, and btn明細追加 reads 作品名 back from this table.
            ' SelectedIndex -1 starts with nothing chosen, which btn明細追加 checks for.
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            Dim h_ds As New DataSet
            d_dad.Fill(h_ds)
            追加作品.DataSource = h_ds.Tables(0)
            追加作品.ValueSubItemIndex = 0
            追加作品.TextSubItemIndex = 1
            追加作品.SelectedIndex = -1

            SetItems()

        Catch ex As Exception
            ShowErrorMessage(ex)
            ' The form is hidden before closing when the load fails.
            Me.Opacity = 0
            ' Closing from inside the Load handler ends the form before it is shown.
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lays out one line of controls per detail row still in Table2, copied from the hidden templates.
    ''' </summary>
    Private Sub SetItems()
        ' Tag is set only on the copies made below, so they are removed while the templates stay.
        ' Looping from the end keeps indexes valid, because Dispose takes each control out of the
        ' collection.
        For i As Integer = flpItems.Controls.Count - 1 To 0 Step -1
            If flpItems.Controls(i).Tag IsNot Nothing Then
                flpItems.Controls(i).Dispose()
            End If
        Next
        ' row counts only lines that are not deleted and gives names such as 番号1 and 作品名1.
        ' UpdateItems strips these trailing digits to find the column.
        Dim row As Integer = 0
        For Each dr As DataRow In ads.Tables("Table2").Rows
            If dr.RowState <> DataRowState.Deleted Then
                row += 1
                Dim ctl As Control = Nothing
                ' The template names equal the Table2 column names (read with dr(src.Name)). The
                ' delete button comes last, so the flow break after it ends the line.
                For Each src As Control In New Control() {番号, 作品名, 貸出作品YN, 貸出ネガフィルムYN, 貸出スライドYN, 貸出電子データYN, btn明細削除}
                    ctl = CopyControl(src)
                    ctl.Name = src.Name & row
                    ' Tag holds the detail row itself, so the row controls can be found and read back.
                    ctl.Tag = dr
                    Select Case ctl.GetType.Name
                        Case "GcTextBox"
                            SetShortcuts(Me.GcShortcut1, ctl)
                            CType(ctl, GrapeCity.Win.Editors.GcTextBox).TextAlign = CType(src, GrapeCity.Win.Editors.GcTextBox).TextAlign
                            ctl.Text = dr(src.Name).ToString
                        Case "GcCheckBox"
                            CType(ctl, GrapeCity.Win.Buttons.GcCheckBox).CheckAlign = ContentAlignment.MiddleCenter
                            CType(ctl, GrapeCity.Win.Buttons.GcCheckBox).Checked = dr(src.Name)
                        Case "GcButton"
                            ' Each copied button gets the delete handler here, because
                            ' btn明細削除_Click has no Handles clause.
                            AddHandler ctl.Click, AddressOf btn明細削除_Click
                    End Select
                    ctl.Visible = True
                    flpItems.Controls.Add(ctl)
                Next
                ' ctl is the last control added, the delete button, so the next detail line starts
                ' on a new row.
                flpItems.SetFlowBreak(ctl, True)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the check boxes of the detail lines back into their Table2 rows.
    ''' </summary>
    Private Sub UpdateItems()
        ' Only check boxes are read back. The generated text boxes are display-only as far as this
        ' code goes.
        For Each ctl As Control In flpItems.Controls
            If TypeOf ctl.Tag Is DataRow AndAlso TypeOf ctl Is GrapeCity.Win.Buttons.GcCheckBox Then
                Dim dr As DataRow = ctl.Tag
                ' Trailing digits are stripped from the name, for example 貸出スライドYN12 becomes
                ' 貸出スライドYN. Column names ending in a digit would break this.
                Dim col As String = ctl.Name.TrimEnd("0123456789".ToCharArray)
                ' Only a real change is written, so an untouched row stays Unchanged.
                If CBool(dr(col)) <> CType(ctl, GrapeCity.Win.Buttons.GcCheckBox).Checked Then
                    dr(col) = CType(ctl, GrapeCity.Win.Buttons.GcCheckBox).Checked
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies every header control into the single Table1 row of ads, then the detail check boxes.
    ''' Errors are shown here and not passed on, so callers carry on afterwards.
    ''' </summary>
    Private Sub UpdateRecord()
        Try
            Dim dt As DataTable = ads.Tables("Table1")
            For Each dr As DataRow In dt.Rows
                For Each dc As DataColumn In dt.Columns
                    ' The update timestamp is skipped so the loaded value in ads survives until
                    ' SaveRecord sets it.
                    If dc.Caption <> "更新日時" Then
                        Dim ctl As Control = GetControl(Me, dc.Caption)
                        If ctl IsNot Nothing Then
                            Select Case ctl.GetType.Name
                                Case "GcTextBox"
                                    Dim s As String = CType(ctl, GrapeCity.Win.Editors.GcTextBox).Text
                                    If dc.DataType Is GetType(Date) Then
                                        ' A date that does not parse is refused by btn保存_Click before saving.
                                        If IsDate(s) Then
                                            dr(dc.Caption) = CDate(s)
                                        Else
                                            dr(dc.Caption) = DBNull.Value
                                        End If
                                    Else
                                        dr(dc.Caption) = Lz(s, DBNull.Value)
                                    End If
                                Case "GcCheckBox"
                                    dr(dc.Caption) = CType(ctl, GrapeCity.Win.Buttons.GcCheckBox).Checked
                            End Select
                        End If
                    End If
                Next
            Next
            UpdateItems()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Table1 is written before Table2, so the header exists before detail rows that refer to its
    ''' 貸出台帳ID. Exceptions are rethrown to btn保存_Click, where SaveClose stays False and the form
    ''' remains open.
    ''' </summary>
    Private Sub SaveRecord()
        Try
            ' The new timestamp is set before Update, so the stored value becomes the token the
            ' next edit compares against.
            ads.Tables("Table1").Rows(0)("更新日時") = System.DateTime.Now
            ' These SELECT statements only give the command builder the table schema. Update
            ' writes just the rows whose state is not Unchanged.
            For Each t As String() In {New String() {"Table1", "SELECT * FROM T300_貸出台帳"}, New String() {"Table2", "SELECT * FROM T310_貸出明細"}}
                Dim d_dcm As New OleDb.OleDbCommand(t(1), CnData)
                Dim d_dad As New OleDb.OleDbDataAdapter(d_dcm)
                ' The command builder derives INSERT/UPDATE/DELETE from SELECT *. The row's state
                ' decides which one runs.
                Dim d_ocb As New OleDb.OleDbCommandBuilder(d_dad)
                ' After a successful Update the adapter accepts the changes, so the rows of ads
                ' become Unchanged.
                d_dad.Update(ads.Tables(t(0)))
            Next

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub flpRow2_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles flpRow2.Layout, flpItems.Layout
        ' A taller 貸出備考 or more detail rows push the footer down, so the outer panel height must follow.
        pnlFooter_Layout(Nothing, Nothing)
    End Sub

    Private Sub pnlFooter_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles pnlFooter.Layout
        ' The outer panel ends at the footer's bottom edge, so the form's auto-scroll area covers
        ' all the content.
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    Private Sub f322_貸出編集_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            ' AutoScrollPosition.X is zero or negative, so a panel wider than the form moves with
            ' the horizontal scroll.
            If pnlOuter.Width > Me.ClientSize.Width Then
                pnlOuter.Left = Me.AutoScrollPosition.X
            Else
                ' The panel is centered when it fits. Otherwise it follows the scroll offset.
                pnlOuter.Left = CInt((Me.ClientSize.Width - pnlOuter.Width) / 2)
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f322_貸出編集_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            HelpProvider1.HelpNamespace = HelpFilePath
            ' A RecordId of -1 means a new record.
            RecordAdd = (RecordId = -1)
            LordRecord()

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The form is copied into ads first, so edits not yet moved there also count as changes.
    ''' Answering No sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub f322_貸出編集_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' After a save, ads already matches the database, so no prompt is shown.
        If SaveClose Then
            Exit Sub
        End If

        '-- クローズ処理
        UpdateRecord()

        If Not DataSetEqual(bds, ads) Then
            If MessageBox.Show("変更は保存されません。よろしいですか？", "変更中止の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub Multiline_TextChanged(sender As System.Object, e As System.EventArgs) Handles 貸出備考.TextChanged
        Try
            Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
            ' Each multiline box has a label named "lbl" plus its own name, which is kept at the
            ' same height.
            Dim lbl As GrapeCity.Win.Buttons.GcLabel = GetControl(Me, "lbl" & txt.Name)
            ' A single line keeps the 24-pixel height shared with the labels.
            If txt.GetLineCount <= 1 Then
                txt.Height = 24
                lbl.Height = 24
            Else
                txt.Height = txt.PreferredHeight
                lbl.Height = txt.Height
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' UpdateItems runs first because SetItems rebuilds the rows from ads. Unsaved check-box
    ''' changes on existing lines would otherwise be lost.
    ''' </summary>
    Private Sub btn明細追加_Click(sender As System.Object, e As System.EventArgs) Handles btn明細追加.Click
        Try
            If 追加作品.SelectedValue Is Nothing Then
                MessageBox.Show("貸し出す作品を選択してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                追加作品.Focus()
                Exit Sub
            End If
            UpdateItems()
            Dim dt As DataTable = ads.Tables("Table2")
            ' The new line is numbered after the last line still in the loan.
            Dim no As Integer = 0
            For Each r As DataRow In dt.Rows
                ' For example, lines numbered 1, 2 and 3 give 4, and an empty loan gives 1.
                If r.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(r("番号")) AndAlso r("番号") > no Then no = r("番号")
            Next
            Dim dr As DataRow = dt.NewRow
            dr("貸出明細ID") = NextMeisaiId
            NextMeisaiId += 1
            dr("貸出台帳ID") = RecordId
            dr("番号") = no + 1
            dr("宝物台帳ID") = 追加作品.SelectedValue
            ' 作品名 is copied from the candidate table by matching 宝物台帳ID.
            For Each h As DataRow In CType(追加作品.DataSource, DataTable).Rows
                If h("宝物台帳ID").Equals(追加作品.SelectedValue) Then dr("作品名") = h("作品名")
            Next
            ' A new line lends the work itself and none of the photo formats, until the check
            ' boxes are changed.
            dr("貸出作品YN") = True
            dr("貸出ネガフィルムYN") = False
            dr("貸出スライドYN") = False
            dr("貸出電子データYN") = False
            dt.Rows.Add(dr)
            SetItems()
            追加作品.SelectedIndex = -1
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' SetItems attaches this handler to each copied delete button. The button's Tag is the DataRow
    ''' of its line.
    ''' </summary>
    Private Sub btn明細削除_Click(sender As System.Object, e As System.EventArgs)
        Try
            UpdateItems()
            Dim dr As DataRow = CType(sender, Control).Tag
            ' Deleting a row added in this session removes it outright. A row that was loaded is
            ' marked Deleted, and SaveRecord removes it from the database.
            dr.Delete()
            ' The remaining lines are numbered again from 1.
            Dim no As Integer = 0
            For Each r As DataRow In ads.Tables("Table2").Rows
                If r.RowState <> DataRowState.Deleted Then
                    no += 1
                    If Not r("番号").Equals(no) Then r("番号") = no
                End If
            Next
            SetItems()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn保存_Click(sender As System.Object, e As System.EventArgs) Handles btn保存F.Click, btn保存H.Click
        Try
            Dim errcount As Integer = 0
            ErrorProvider1.Clear()

            If 貸出件名.Text.Length = 0 Then
                ErrorProvider1.SetError(貸出件名, "貸出件名は必須項目です。")
                ' errcount makes the focus go only to the first missing field.
                If errcount = 0 Then
                    貸出件名.Focus()
                End If
                errcount += 1
            End If

            If 貸出日.Text.Length = 0 Then
                ErrorProvider1.SetError(貸出日, "貸出日は必須項目です。")
                If errcount = 0 Then
                    貸出日.Focus()
                End If
                errcount += 1
            End If

            If errcount > 0 Then
                MessageBox.Show("必須項目に値を入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            For Each txt As GrapeCity.Win.Editors.GcTextBox In {貸出日, 返却日}
                ' Empty dates pass this check. Only a non-empty value that IsDate rejects stops
                ' the save.
                If txt.Text.Length > 0 AndAlso Not IsDate(txt.Text) Then
                    ErrorProvider1.SetError(txt, "日付は 2010/04/01 のように入力してください。")
                    txt.Focus()
                    MessageBox.Show("日付を正しく入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Next

            ' Only existing loans are checked. A new loan has no stored row yet.
            If Not RecordAdd Then

                Dim cmd As New OleDb.OleDbCommand("SELECT 更新日時 FROM T300_貸出台帳 WHERE 貸出台帳ID=?", CnData)
                cmd.Parameters.AddWithValue("貸出台帳ID", RecordId)
                Dim rd As OleDb.OleDbDataReader = cmd.ExecuteReader()
                rd.Read()
                Dim dt As Date = rd("更新日時")
                rd.Close()
                ' The hidden 更新日時 box still holds the timestamp read at load. It is the
                ' concurrency token for this check.
                Dim uz As Date = 更新日時.Text
                ' The values are compared to the second, for example 20240101093005 against
                ' 20240101093005.
                If dt.ToString("yyyyMMddHHmmss") <> uz.ToString("yyyyMMddHHmmss") Then
                    MessageBox.Show("この貸出情報は他のユーザーによって変更が加えられたため保存できません。編集画面を閉じた後に改めて編集を行なってください。", _
                                    "保存不可の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

            End If

            If MessageBox.Show("変更を保存しますか？", "保存の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The form values must be copied into ads before SaveRecord writes it.
                UpdateRecord()
                SaveRecord()

                '-- 一覧を更新
                Dim f1 As f311_貸出一覧 = GetForm("f311_貸出一覧")
                ' If the list form is open, it is reloaded to show the saved values.
                If f1 IsNot Nothing Then
                    f1.UpdateRecord()
                End If
                '-- 参照画面があれば読み直し、なければ開く
                Dim f2 As f321_貸出参照 = GetForm("f321_貸出参照")
                ' If a reference form is open for this same loan, it is reloaded. Otherwise a new
                ' one is opened over the main image area for this RecordId.
                If f2 IsNot Nothing AndAlso f2.RecordId = RecordId Then
                    f2.UpdateRecord()
                Else
                    Dim f3 As New f321_貸出参照
                    f3.Location = fMainImage.Location
                    f3.Size = fMainImage.Size
                    f3.MdiParent = fMain
                    f3.RecordId = RecordId
                    f3.Show()

                    fMain.f000_main_Resize(Nothing, Nothing)
                End If

                ' This must be set before Close so FormClosing skips the unsaved-changes prompt.
                SaveClose = True
                Me.Close()

            End If

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(sender As System.Object, e As System.EventArgs) Handles btn閉じるF.Click, btn閉じるH.Click
        Me.Close()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            Dim ctl As Object = cms.SourceControl
            ' SourceControl is typed Object, so SelectionLength and Text are resolved late-bound
            ' on whatever control opened the menu.
            Me.tsmiコピー.Enabled = ctl.SelectionLength > 0
            ' すべて選択 is enabled only when there is text and not all of it is already selected.
            Me.tsmiすべて選択.Enabled = ctl.Text.Length > 0 And ctl.SelectionLength < ctl.Text.Length
            Me.tsmiGoogleで検索.Enabled = ctl.SelectionLength > 0
        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Try
            Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
            Dim ctl As Object = cms.SourceControl
            ' The menu is closed before the action runs, so it does not stay over the control.
            cms.Close()
            Select Case e.ClickedItem.Name
                Case Me.tsmiコピー.Name
                    ctl.Copy()
                Case Me.tsmiすべて選択.Name
                    ctl.SelectAll()
                Case Me.tsmiGoogleで検索.Name
                    ' The selection is URL-encoded so spaces and Japanese text fit into the Google
                    ' search query.
                    Dim WebStr As String = System.Web.HttpUtility.UrlEncode(ctl.SelectedText)
                    OpenWithDefaultApp("http://www.google.co.jp/search?hl=ja&q=" & WebStr & "&lr=lang_ja")
            End Select
        Catch ex As System.Exception
            ShowErrorMessage(ex)
        End Try
    End Sub
End Class
