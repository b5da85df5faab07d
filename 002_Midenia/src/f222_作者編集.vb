''' <summary>
''' Edits one row of T200_作者台帳 through a form whose controls are named after the table's columns. On
''' load, LordRecord reads the row, or builds a new one with the next ID, into two independent
''' copies: bds as the untouched snapshot and ads as the working copy, then fills matching controls
''' from it. UpdateRecord copies control values back into ads, and SaveRecord writes ads to the
''' database; for an existing record it also renames the author inside T100_宝物台帳. Saving runs
''' validation, a duplicate-name check and a 更新日時 check first, then sets SaveClose so that
''' FormClosing skips its discard prompt.
''' </summary>
Public Class f222_作者編集

    '-- フォーム共通処理 ----------------------------------------------------------------------------------------------------

    '-- フォーム移動対応のためのコード
    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Any move snaps the form back to the top edge, just right of the main menu (x =
        ' fMainMenu.Width, y = 0).
        Me.Location = New Point(fMainMenu.Width, 0)
    End Sub
    Private Sub Form_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        ' Keeps the latest AutoScrollPosition in Tag; the mouse-wheel handler below does the same.
        Me.Tag = Me.AutoScrollPosition()
    End Sub
    Private Sub Form_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Me.Tag = Me.AutoScrollPosition()
    End Sub
    '-- フォーム共通処理 ----------------------------------------------------------------------------------------------------

    Public RecordId As Integer                  '作者台帳ID
    ''' <summary>
    ''' Set in Load from RecordId = -1 and used to choose between insert and update paths.
    ''' </summary>
    Public RecordAdd As Boolean                 'Trueなら新規レコード
    Private bds As DataSet = New DataSet        'Editing開始時のDataSet:Formとの比較用
    Private ads As DataSet = New DataSet        'Editing中のDataSet:Saveおよび比較用

    ''' <summary>
    ''' The save button sets this just before Close so FormClosing skips the discard prompt.
    ''' </summary>
    Public SaveClose As Boolean = False         'True: レコード保存して閉じる

    Private Sub LordRecord()

        Dim s_sql As String
        Dim d_dad As OleDb.OleDbDataAdapter
        Dim d_dcm As OleDb.OleDbCommand
        Dim d_ds As DataSet

        Try
            s_sql = "SELECT * FROM T200_作者台帳 WHERE 作者台帳ID=" & RecordId
            d_dcm = New OleDb.OleDbCommand(s_sql, CnData)
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            d_ds = New DataSet
            d_dad.Fill(d_ds)

            ' The table is renamed so that both copies can be fetched as "Table1" by UpdateRecord,
            ' SaveRecord and FormClosing.
            d_ds.Tables(0).TableName = "Table1"
            If RecordAdd Then
                ' The new ID is the current maximum plus one; if the highest ID is 10234, the new
                ' row gets 10235.
                RecordId = DMax(CnData, "T200_作者台帳", "作者台帳ID", Nothing, 10000) + 1
                ' A blank row is appended; Rows(0) is that row when the query for the incoming ID
                ' returned nothing.
                d_ds.Tables(0).Rows.Add(d_ds.Tables(0).NewRow)
                d_ds.Tables(0).Rows(0)("作者台帳ID") = RecordId
            End If
            ' Copy is needed because one DataTable can belong to only one DataSet, and it keeps
            ' the snapshot separate from later edits to ads.
            bds.Tables.Add(d_ds.Tables(0).Copy)
            ads.Tables.Add(d_ds.Tables(0).Copy)

            Dim dt As DataTable = ads.Tables("Table1")
            For Each dr As DataRow In dt.Rows
                For c As Integer = 0 To dt.Columns.Count - 1
                    ' Controls are looked up by column name; columns with no control of that name
                    ' are skipped.
                    Dim dc As Control = GetControl(Me, dt.Columns(c).ColumnName)
                    If dc IsNot Nothing Then
                        ' Dispatch is on the runtime type name, so any other control type receives
                        ' no value.
                        Select Case dc.GetType.Name
                            Case "GcTextBox"
                                CType(dc, GrapeCity.Win.Editors.GcTextBox).Text = dr(c).ToString
                            Case "GcComboBox"
                                ' DropDownList combos are bound by SelectedValue, while editable
                                ' combos take the value as text.
                                If CType(dc, GrapeCity.Win.Editors.GcComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then
                                    CType(dc, GrapeCity.Win.Editors.GcComboBox).SelectedValue = dr(c)
                                Else
                                    CType(dc, GrapeCity.Win.Editors.GcComboBox).Text = dr(c).ToString
                                End If
                            Case "GcCheckBox"
                                CType(dc, GrapeCity.Win.Buttons.GcCheckBox).Checked = dr(c)
                        End Select
                    End If
                Next
            Next

            ' A death year of 9999 marks a living author; setting Checked also fires
            ' 存命YN_CheckedChanged, which rewrites 9999 and clears 没和暦年.
            If 没西暦年.Text = "9999" Then
                Me.存命YN.Checked = True
                Me.没西暦年.Enabled = False
                Me.没和暦年.Enabled = False
                Me.btn元号西暦変換2.Enabled = False
            End If
            更新前作者名.Text = 作者名.Text

        Catch ex As Exception
            ShowErrorMessage(ex)
            ' The form is made invisible before closing so a failed load does not flash on screen.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reverse of LordRecord's loop: control values go back into the ads row, keyed by column
    ''' Caption, which defaults to ColumnName.
    ''' </summary>
    Private Sub UpdateRecord()
        Try
            Dim dt As DataTable = ads.Tables("Table1")
            For Each dr As DataRow In dt.Rows
                For Each dc As DataColumn In dt.Columns
                    ' 更新日時 is skipped because SaveRecord stamps it itself.
                    If dc.Caption <> "更新日時" Then
                        Dim ctl As Control = GetControl(Me, dc.Caption)
                        If ctl IsNot Nothing Then
                            Select Case ctl.GetType.Name
                                Case "GcTextBox"
                                    dr(dc.Caption) = Lz(CType(ctl, GrapeCity.Win.Editors.GcTextBox).Text, DBNull.Value)
                                Case "GcComboBox"
                                    If CType(ctl, GrapeCity.Win.Editors.GcComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then
                                        dr(dc.Caption) = CType(ctl, GrapeCity.Win.Editors.GcComboBox).SelectedValue
                                    Else
                                        dr(dc.Caption) = Lz(CType(ctl, GrapeCity.Win.Editors.GcComboBox).Text, DBNull.Value)
                                    End If
                                Case "GcCheckBox"
                                    dr(dc.Caption) = CType(ctl, GrapeCity.Win.Buttons.GcCheckBox).Checked
                            End Select
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The CommandBuilder derives INSERT/UPDATE commands from the SELECT, so Update inserts an
    ''' Added row for a new record and updates a Modified row otherwise.
    ''' </summary>
    Private Sub SaveRecord()
        Try
            ads.Tables("Table1").Rows(0)("更新日時") = System.DateTime.Now
            Dim s_sql As String = "SELECT * FROM T200_作者台帳"
            Dim d_dcm As New OleDb.OleDbCommand(s_sql, CnData)
            Dim d_dad As New OleDb.OleDbDataAdapter(d_dcm)
            Dim d_ocb As New OleDb.OleDbCommandBuilder(d_dad)
            d_dad.Update(ads.Tables("Table1"))

            ' Renaming is propagated only for existing records, using the name captured at load in
            ' 更新前作者名.
            If Not RecordAdd Then
                '-- 作者名が更新の場合はT100_宝物台帳レコードの作者名項目の文字列を置換する。
                s_sql = "SELECT T100_宝物台帳.宝物台帳ID, T100_宝物台帳.作者名 FROM T100_宝物台帳 WHERE ((('|' & [作者名] & '|') Like ?))"
                d_dcm = New OleDb.OleDbCommand(s_sql, CnData)
                d_dcm.Parameters.Add("作者名", OleDb.OleDbType.VarChar, 200).Value = "%" & EscapeForLike(更新前作者名.Text) & "%"
                d_dad = New OleDb.OleDbDataAdapter(d_dcm)
                d_ocb = New OleDb.OleDbCommandBuilder(d_dad)
                Dim t_Ds As New DataSet
                d_dad.Fill(t_Ds)
                Dim dt As DataTable = t_Ds.Tables(0)
                For Each dr As DataRow In dt.Rows
                    Dim s As String = "|" & dr("作者名").ToString & "|"
                    ' Wrapping in pipes replaces only whole entries: "A|B" with old "B" and new
                    ' "C" becomes "|A|B|", then "|A|C|"; a row such as "BB" is fetched but left
                    ' unchanged.
                    s = s.Replace("|" & 更新前作者名.Text & "|", "|" & 作者名.Text & "|")
                    ' Strips the pipes added above, turning "|A|C|" into "A|C".
                    dr("作者名") = s.Substring(1, s.Length - 2)
                Next
                d_dad.Update(dt)
            End If

        Catch ex As Exception
            ' The exception is rethrown so btn保存_Click's handler reports it and the form stays
            ' open.
            Throw
        End Try
    End Sub

    Private Sub flpRow2_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles flpRow2.Layout
        pnlFooter_Layout(Nothing, Nothing)
    End Sub

    Private Sub pnlFooter_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles pnlFooter.Layout
        ' Keeps pnlOuter tall enough to end at the footer's bottom edge; flpRow2 layout changes
        ' reuse this.
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    Private Sub f222_作者編集_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            ' A panel wider than the window follows the scroll offset; otherwise it is centred,
            ' e.g. client 1000 and panel 800 give Left = 100.
            If pnlOuter.Width > Me.ClientSize.Width Then
                pnlOuter.Left = Me.AutoScrollPosition.X
            Else
                pnlOuter.Left = CInt((Me.ClientSize.Width - pnlOuter.Width) / 2)
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f222_作者編集_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            HelpProvider1.HelpNamespace = HelpFilePath
            lbl生年スペーサー.Width = 存命YN.Width
            ' An ID of -1 from the caller means a new author.
            RecordAdd = (RecordId = -1)
            LordRecord()

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Edits are detected by pulling the current control values into ads and comparing them with
    ''' the load-time snapshot in bds.
    ''' </summary>
    Private Sub f222_作者編集_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If SaveClose Then
            Exit Sub
        End If

        '-- クローズ処理
        UpdateRecord()

        If Not DataSetEqual(bds, ads) Then
            If MessageBox.Show("変更は保存されません。よろしいですか？", "変更中止の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                ' Answering No keeps the form open with its edits intact.
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub 存命YN_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles 存命YN.CheckedChanged
        Try
            Dim b As Boolean = Me.存命YN.Checked
            ' Death-year entry is disabled while the author is marked living.
            Me.没西暦年.Enabled = Not b
            Me.没和暦年.Enabled = Not b
            Me.btn元号西暦変換2.Enabled = Not b
            If b Then
                ' 9999 is the same living marker LordRecord checks on load.
                Me.没西暦年.Text = "9999"
                Me.没和暦年.Text = ""
            Else
                Me.没西暦年.Text = ""
                Me.没和暦年.Text = ""
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn元号西暦変換1_Click(sender As System.Object, e As System.EventArgs) Handles btn元号西暦変換1.Click
        Try
            ' The conversion dialog receives the birth-year textboxes and fills them directly; it
            ' is modal and disposed afterward.
            Dim f As New f901_元号西暦変換
            f.cSeireki = 生西暦年
            f.cWareki = 生和暦年
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn元号西暦変換2_Click(sender As System.Object, e As System.EventArgs) Handles btn元号西暦変換2.Click
        Try
            Dim f As New f901_元号西暦変換
            ' Same dialog as above, but wired to the death-year pair.
            f.cSeireki = 没西暦年
            f.cWareki = 没和暦年
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub Multiline_TextChanged(sender As System.Object, e As System.EventArgs) Handles 解説和文.TextChanged, 解説英文.TextChanged, 展示キャプション和文.TextChanged, 展示キャプション英文.TextChanged
        Try
            Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
            ' Each multiline box has a label named "lbl" plus its own name, resized to match.
            Dim lbl As GrapeCity.Win.Buttons.GcLabel = GetControl(Me, "lbl" & txt.Name)
            ' One line keeps a fixed 24-pixel height; more lines grow the box to PreferredHeight.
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
    ''' Order: required check, duplicate-name check, concurrency check, confirmation, then
    ''' UpdateRecord and SaveRecord, refresh of other forms, and close.
    ''' </summary>
    Private Sub btn保存_Click(sender As System.Object, e As System.EventArgs) Handles btn保存F.Click, btn保存H.Click
        Try
            Dim errcount As Integer = 0
            ErrorProvider1.Clear()

            If 作者名.Text.Length = 0 Then
                ErrorProvider1.SetError(作者名, "作者名は必須項目です。")
                ' Only the first failing field receives focus.
                If errcount = 0 Then
                    作者名.Focus()
                End If
                errcount += 1
            End If

            If errcount > 0 Then
                MessageBox.Show("必須項目に値を入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Excludes the current ID; the name is escaped for LIKE and quotes are doubled, so the
            ' pattern matches that name literally.
            If DLookup(CnData, "T200_作者台帳", "作者台帳ID", "作者台帳ID<>" & RecordId & " AND 作者名 Like '" & EscapeForLike(作者名.Text).Replace("'", "''") & "'", Nothing) IsNot Nothing Then
                ErrorProvider1.SetError(作者名, "この作者名は既に登録されています。")
                作者名.Focus()
                MessageBox.Show("この作者名は既に登録されています。作者名を確認してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            If Not RecordAdd Then

                ' The 更新日時 currently stored is compared with the one loaded onto the form; a
                ' difference means another save happened since this form opened.
                Dim dt As Date = DLookup(CnData, "T200_作者台帳", "更新日時", "作者台帳ID=" & RecordId, Nothing)
                Dim uz As Date = 更新日時.Text
                ' Both timestamps are compared as "yyyyMMddHHmmss" strings, so any difference
                ' below a second never blocks the save.
                If dt.ToString("yyyyMMddHHmmss") <> uz.ToString("yyyyMMddHHmmss") Then
                    MessageBox.Show("この作者情報は他のユーザーによって変更が加えられたため保存できません。編集画面を閉じた後に改めて編集を行なってください。", _
                                    "保存不可の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

            End If

            If MessageBox.Show("変更を保存しますか？", "保存の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' UpdateRecord must run first so that ads holds the on-screen values SaveRecord
                ' writes.
                UpdateRecord()
                SaveRecord()

                If RecordAdd Then
                    ' A new author only needs the list refreshed.
                    Dim f As f211_作者一覧 = GetForm("f211_作者一覧")
                    If f IsNot Nothing Then
                        f.UpdateRecord()
                    End If
                Else
                    '-- 一覧を更新
                    Dim f1 As f211_作者一覧 = GetForm("f211_作者一覧")
                    If f1 IsNot Nothing Then
                        f1.UpdateRecord()
                    End If
                    '-- 参照画面が開いていることは無いはずだが一応参照画面があればCloseしたのち再生成
                    Dim f2 As f221_作者参照 = GetForm("f221_作者参照")
                    ' Any open reference form is closed and a fresh one opened, so it shows the
                    ' saved data.
                    If f2 IsNot Nothing Then
                        f2.Close()
                    End If

                    Dim f3 As New f221_作者参照
                    ' The new reference form takes fMainImage's position and size and becomes an
                    ' MDI child of fMain.
                    f3.Location = fMainImage.Location
                    f3.Size = fMainImage.Size
                    f3.MdiParent = fMain
                    f3.RecordId = RecordId
                    f3.Show()

                    fMain.f000_main_Resize(Nothing, Nothing)

                End If

                ' Set before Close so FormClosing exits without comparing or prompting.
                SaveClose = True
                Me.Close()

            End If

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub
    
    Private Sub btn閉じる_Click(sender As System.Object, e As System.EventArgs) Handles btn閉じるF.Click, btn閉じるH.Click
        ' Closing goes through FormClosing, which asks before discarding unsaved changes.
        Me.Close()
    End Sub
End Class
