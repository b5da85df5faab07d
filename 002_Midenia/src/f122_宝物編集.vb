Imports GrapeCity.Win.Editors
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f122_宝物編集
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's non-control components; it stays Nothing unless something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 所蔵者名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton8 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 委託先名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton9 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lbl文化財指定番号 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 文化財指定番号 As GrapeCity.Win.Editors.GcTextBox

    '宣言

    Dim bds As DataSet
    ''' <summary>
    ''' Class-level Dim is Private, and a DataSet field starts as Nothing, so anything reading it
    ''' before assignment must allow for Nothing.
    ''' </summary>
    Dim ads As DataSet
    ''' <summary>
    ''' Public so the opener can set it before showing the form; left unset it stays 0.
    ''' </summary>
    Public RecordId As Integer
    ''' <summary>
    ''' Public and False by default, so a caller that never sets it gets False.
    ''' </summary>
    Public RecordAdd As Boolean
    ''' <summary>
    ''' Public so the caller can read it after the form closes; it starts as False until the form
    ''' sets it.
    ''' </summary>
    Public SaveClose As Boolean
    ''' <summary>
    ''' Starts at 0 for every new instance, so each form counts from zero.
    ''' </summary>
    Dim SakusyaCnt As Integer
    ''' <summary>
    ''' Counts the attachment rows. Their controls carry the suffixes 0 to FileCnt-1, and row 0 is
    ''' always the designer's pnlファイル0, even while that row is hidden.
    ''' </summary>
    Dim FileCnt As Integer

    ''' <summary>
    ''' A single reference, Nothing until assigned; assigning it another control replaces the
    ''' earlier reference rather than adding to it.
    ''' </summary>
    Dim SakusyaCtl As GrapeCity.Win.Editors.GcTextBox

    ''' <summary>
    ''' True while the form itself fills the author rows, so their TextChanged does not suggest or add rows.
    ''' </summary>
    Dim Loading As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base Dispose run even when disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '-- フォーム共通処理 ----------------------------------------------------------------------------------------------------
    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Every move snaps the form back to the top edge, just to the right of the main menu, so
        ' the form cannot be dragged away from that spot.
        Me.Location = New Point(fMainMenu.Width, 0)
    End Sub
    Private Sub Form_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        ' Tag holds the latest AutoScrollPosition as a Point. Each scroll or wheel event replaces
        ' it. The coordinates are negative once the form has scrolled.
        Me.Tag = Me.AutoScrollPosition()
    End Sub
    Private Sub Form_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Me.Tag = Me.AutoScrollPosition()
    End Sub

    Private Sub f122_宝物編集_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            HelpProvider1.HelpNamespace = HelpFilePath
            ' A RecordId of -1 means a new record.
            RecordAdd = (RecordId = -1)

            'コンボボックスのリスト（先頭は空欄）
            SetComboList(作品分類1ID, "SELECT 作品分類ID, 作品分類1 FROM T803_作品分類マスタ WHERE 作品分類2 Is Null ORDER BY 表示順")
            ' The combo lists are filled before LordRecord runs. LordRecord sets SelectedValue on
            ' the drop-down-list combos, and that needs the list to be present already.
            SetComboList(作品分類2ID, "SELECT 作品分類ID, 作品分類2 FROM T803_作品分類マスタ WHERE 作品分類2 Is Not Null ORDER BY 表示順")
            SetComboList(製作国時代1ID, "SELECT 国時代ID, 国名 FROM T805_国時代マスタ WHERE 時代名 Is Null ORDER BY 表示順")
            SetComboList(製作国時代2ID, "SELECT 国時代ID, 時代名 FROM T805_国時代マスタ WHERE 時代名 Is Not Null ORDER BY 表示順")
            SetComboList(文化財指定ID, "SELECT 文化財指定ID, 文化財指定名 FROM T802_文化財指定マスタ ORDER BY 表示順")
            SetComboList(文化財指定行政都道府県ID, "SELECT 都道府県ID, 都道府県名 FROM T801_都道府県マスタ ORDER BY 表示順")
            SetComboList(所蔵者名, "SELECT 所蔵者名 FROM T811_所蔵者マスタ ORDER BY 表示順")
            SetComboList(委託先名, "SELECT 委託先名 FROM T812_委託先マスタ ORDER BY 表示順")
            SetComboList(作者役割0, "SELECT 作者役割名 FROM T804_作者役割マスタ ORDER BY 表示順")

            LordRecord()

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each list comes from one SELECT. The blank row inserted at index 0 has every column set to
    ''' DBNull. Choosing that blank row gives a DBNull SelectedValue, which UpdateRecord writes back
    ''' as a null field.
    ''' </summary>
    Private Sub SetComboList(ByVal cbo As GcComboBox, ByVal s_sql As String)
        Dim d_ds As New DataSet
        Dim d_dad As New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand(s_sql, CnData))
        d_dad.Fill(d_ds)
        Dim dt As DataTable = d_ds.Tables(0)
        ' 空欄の行（値は Null）で未選択を表す
        dt.Rows.InsertAt(dt.NewRow, 0)
        cbo.DataSource = dt
    End Sub

    ''' <summary>
    ''' Reads the ledger row, or makes a new one, together with its attachment rows. It keeps two
    ''' copies: bds, the snapshot as loaded, and ads, the working copy. FormClosing compares the
    ''' two, and SaveRecord uses bds to find files that were removed. ads then fills the controls,
    ''' the author rows and the file rows. A failure hides the form and closes it.
    ''' </summary>
    Private Sub LordRecord()

        Dim s_sql As String
        Dim d_dad As OleDb.OleDbDataAdapter
        Dim d_dcm As OleDb.OleDbCommand
        Dim d_ds As DataSet

        Try
            bds = New DataSet
            ads = New DataSet

            s_sql = "SELECT * FROM T100_宝物台帳 WHERE 宝物台帳ID=?"
            d_dcm = New OleDb.OleDbCommand(s_sql, CnData)
            d_dcm.Parameters.Add("宝物台帳ID", OleDb.OleDbType.Integer).Value = RecordId
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            d_ds = New DataSet
            d_dad.Fill(d_ds)

            ' Both tables get fixed names, so bds and ads address them the same way and
            ' DataSetEqual compares like with like.
            d_ds.Tables(0).TableName = "Table1"
            If RecordAdd Then
                ' A new record takes the highest stored id plus 1; when the table is empty DMax
                ' returns 0, so the first id is 1. For example, a highest id of 57 gives 58. The
                ' attachment query below then runs with this new id.
                RecordId = DMax(CnData, "T100_宝物台帳", "宝物台帳ID", Nothing, 0) + 1
                Dim nr As DataRow = d_ds.Tables(0).NewRow
                nr("宝物台帳ID") = RecordId
                nr("貸出用写真ネガフィルムYN") = False
                nr("貸出用写真スライドYN") = False
                nr("貸出用写真電子データYN") = False
                '既定の所蔵者・委託先
                nr("所蔵者名") = DLookup(CnData, "T811_所蔵者マスタ", "所蔵者名", "既定YN<>0", DBNull.Value)
                ' The owner and the trustee default to the master rows flagged by 既定YN<>0. When no
                ' row is flagged, the field stays DBNull.
                nr("委託先名") = DLookup(CnData, "T812_委託先マスタ", "委託先名", "既定YN<>0", DBNull.Value)
                d_ds.Tables(0).Rows.Add(nr)
            End If

            ' ORDER BY 番号 shows the rows in their saved order. UpdateRecord rewrites 番号 as each
            ' row's position plus 1.
            s_sql = "SELECT * FROM T110_添付ファイル WHERE 宝物台帳ID=? ORDER BY 番号"
            d_dcm = New OleDb.OleDbCommand(s_sql, CnData)
            d_dcm.Parameters.Add("宝物台帳ID", OleDb.OleDbType.Integer).Value = RecordId
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            Dim f_ds As New DataSet
            d_dad.Fill(f_ds)
            f_ds.Tables(0).TableName = "Table2"

            ' A DataTable can belong to only one DataSet at a time, so each DataSet receives its
            ' own Copy. Edits to ads then leave bds unchanged.
            bds.Tables.Add(d_ds.Tables(0).Copy)
            ads.Tables.Add(d_ds.Tables(0).Copy)
            bds.Tables.Add(f_ds.Tables(0).Copy)
            ads.Tables.Add(f_ds.Tables(0).Copy)

            Dim dt As DataTable = ads.Tables("Table1")
            For Each dr As DataRow In dt.Rows
                For c As Integer = 0 To dt.Columns.Count - 1
                    ' Controls are matched to columns by name. A column with no control of the
                    ' same name is skipped.
                    Dim dc As Control = GetControl(Me, dt.Columns(c).ColumnName)
                    If dc IsNot Nothing Then
                        ' The match uses the runtime type name, so only these three exact control
                        ' types are filled.
                        Select Case dc.GetType.Name
                            Case "GcTextBox"
                                CType(dc, GrapeCity.Win.Editors.GcTextBox).Text = dr(c).ToString
                            Case "GcComboBox"
                                If CType(dc, GrapeCity.Win.Editors.GcComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then
                                    CType(dc, GrapeCity.Win.Editors.GcComboBox).SelectedValue = dr(c)
                                Else
                                    ' Editable combos take the text itself, so a stored value that
                                    ' is missing from the list still shows.
                                    CType(dc, GrapeCity.Win.Editors.GcComboBox).Text = dr(c).ToString
                                End If
                            Case "GcCheckBox"
                                ' A new row gets its three YN columns set to False before this
                                ' point, so the Checked assignment always receives a Boolean for
                                ' them.
                                CType(dc, GrapeCity.Win.Buttons.GcCheckBox).Checked = dr(c)
                        End Select
                    End If
                Next
            Next

            '作者行（"|" 区切りの作者名・作者役割）と、新しい作者を入れる空の行
            Loading = True
            ' Names and roles are split apart and paired by position. Missing roles become empty;
            ' for example, names "A|B" with the role "画" give the rows (A,画) and (B,""), followed
            ' by one empty row. Loading stays True throughout, so these assignments neither add
            ' rows nor show suggestions.
            Dim names As ArrayList = StringToArray(作者名.Text)
            Dim roles As ArrayList = StringToArray(作者役割.Text)
            For i As Integer = 0 To names.Count - 1
                AddSakusyaRow(names(i), If(i < roles.Count, roles(i), ""))
            Next
            AddSakusyaRow("", "")
            Loading = False

            '添付ファイル行
            For Each fr As DataRow In ads.Tables("Table2").Rows
                ' The source path is passed as "" because these files already sit in the record
                ' folder, so SaveRecord does not copy them again.
                AddFileRow(fr("添付ファイルID").ToString, fr("ファイル名").ToString, fr("コメント").ToString, "",
                           fr("FileSize").ToString, fr("Wide").ToString, fr("Height").ToString, fr("DPI").ToString,
                           GetThumbnailImage72(RecordId, fr("ファイル名")))
            Next

        Catch ex As Exception
            ShowErrorMessage(ex)
            ' Setting Opacity to 0 keeps the failed form from showing before Close runs.
            ' FormClosing skips the prompt when ads holds fewer than two tables.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies everything in the controls back into ads. It runs before a save and again from
    ''' FormClosing for the comparison. Author rows with no name are dropped, and their roles go
    ''' with them; for example, the rows (A,画), ("",""), (B,"") give 作者名 "A|B" and 作者役割 "画|".
    ''' </summary>
    Private Sub UpdateRecord()
        Try
            '作者行を "|" 区切りにまとめる（作者名の無い行は除く）
            Dim names As New List(Of String)
            Dim roles As New List(Of String)
            For i As Integer = 0 To SakusyaCnt - 1
                Dim n As String = GetControl(Me, "作者名" & i).Text.Trim
                If n.Length > 0 Then
                    names.Add(n)
                    roles.Add(GetControl(Me, "作者役割" & i).Text)
                End If
            Next
            作者名.Text = String.Join("|", names)
            作者役割.Text = String.Join("|", roles)

            '作品画像は先頭の画像ファイル
            作品画像.Text = ""
            ' The work image becomes the first attachment, in row order, whose extension appears
            ' in imageext. For example, with doc.pdf, a.jpg and b.png it is a.jpg. When no
            ' attachment matches, it stays "".
            For i As Integer = 0 To FileCnt - 1
                Dim fn As String = GetControl(Me, "ファイル名" & i).Text
                If imageext.Contains(IO.Path.GetExtension(fn)) Then
                    作品画像.Text = fn
                    Exit For
                End If
            Next

            Dim dt As DataTable = ads.Tables("Table1")
            For Each dr As DataRow In dt.Rows
                For Each dc As DataColumn In dt.Columns
                    ' 更新日時 is left as it was loaded, so the save's concurrency check sees the
                    ' original value. SaveRecord stamps the new value itself.
                    If dc.Caption <> "更新日時" Then
                        Dim ctl As Control = GetControl(Me, dc.Caption)
                        If ctl IsNot Nothing Then
                            Select Case ctl.GetType.Name
                                Case "GcTextBox"
                                    ' Lz turns empty text into DBNull, so a cleared field is
                                    ' stored as null rather than as an empty string.
                                    dr(dc.Caption) = Lz(CType(ctl, GrapeCity.Win.Editors.GcTextBox).Text, DBNull.Value)
                                Case "GcComboBox"
                                    If CType(ctl, GrapeCity.Win.Editors.GcComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then
                                        dr(dc.Caption) = Nz(CType(ctl, GrapeCity.Win.Editors.GcComboBox).SelectedValue, DBNull.Value)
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

            '添付ファイル行を T110 の行へ（新しい行には ID を振る）
            Dim ft As DataTable = ads.Tables("Table2")
            Dim ids As New List(Of String)
            For i As Integer = 0 To FileCnt - 1
                Dim idBox As Control = GetControl(Me, "添付ファイルID" & i)
                ' An empty ID box marks a file added in this session. The new id takes the larger
                ' of the stored maximum and the maximum already in the table, plus 1. The table
                ' counts because rows added earlier in the same pass are not stored yet; for
                ' example, with a stored maximum of 120 and 121 already added, the next id is 122.
                If idBox.Text.Length = 0 Then
                    Dim newId As Long = Math.Max(CLng(DMax(CnData, "T110_添付ファイル", "添付ファイルID", Nothing, 0)), CLng(Nz(ft.Compute("Max(添付ファイルID)", ""), 0))) + 1
                    Dim nr As DataRow = ft.NewRow
                    nr("添付ファイルID") = newId
                    nr("宝物台帳ID") = RecordId
                    ft.Rows.Add(nr)
                    ' The id is written back into the box, so a later UpdateRecord call finds this
                    ' row again instead of adding another one.
                    idBox.Text = newId.ToString
                End If
                Dim fr As DataRow = ft.Select("添付ファイルID=" & idBox.Text)(0)
                fr("番号") = i + 1
                fr("ファイル名") = GetControl(Me, "ファイル名" & i).Text
                fr("コメント") = Lz(GetControl(Me, "コメント" & i).Text, DBNull.Value)
                fr("FileSize") = Lz(GetControl(Me, "FileSize" & i).Text, DBNull.Value)
                fr("Wide") = Lz(GetControl(Me, "Wide" & i).Text, DBNull.Value)
                fr("Height") = Lz(GetControl(Me, "Height" & i).Text, DBNull.Value)
                fr("DPI") = Lz(GetControl(Me, "DPI" & i).Text, DBNull.Value)
                ids.Add(idBox.Text)
            Next
            ' Select() without arguments returns only the current, non-deleted rows. Any row whose
            ' id no longer appears in the rows on screen is deleted: a row added in this session
            ' disappears outright, while a loaded row is marked so that Update deletes it.
            For Each fr As DataRow In ft.Select()
                If Not ids.Contains(fr("添付ファイルID").ToString) Then
                    fr.Delete()
                End If
            Next
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stamps the time, then lets OleDbCommandBuilder derive the INSERT, UPDATE and DELETE commands
    ''' from each SELECT * and applies Table1 and then Table2. After that it copies newly added
    ''' files into the folder and removes old files that are no longer listed. It rethrows any
    ''' error, so the save handler's Catch reports it, SaveClose is never set, and the form stays
    ''' open.
    ''' </summary>
    Private Sub SaveRecord()
        Try
            ' Table1 holds only the row selected by RecordId, so Rows(0) is this record.
            ads.Tables("Table1").Rows(0)("更新日時") = System.DateTime.Now
            Dim s_sql As String = "SELECT * FROM T100_宝物台帳"
            Dim d_dcm As New OleDb.OleDbCommand(s_sql, CnData)
            Dim d_dad As New OleDb.OleDbDataAdapter(d_dcm)
            Dim d_ocb As New OleDb.OleDbCommandBuilder(d_dad)
            d_dad.Update(ads.Tables("Table1"))

            s_sql = "SELECT * FROM T110_添付ファイル"
            d_dcm = New OleDb.OleDbCommand(s_sql, CnData)
            d_dad = New OleDb.OleDbDataAdapter(d_dcm)
            d_ocb = New OleDb.OleDbCommandBuilder(d_dad)
            d_dad.Update(ads.Tables("Table2"))

            '添付ファイルをフォルダへコピーし、外されたファイルを消す
            Dim dir As String = AttachedFileDir & "\" & RecordId.ToString.PadLeft(6, "0")
            Dim fileNames As New List(Of String)
            For i As Integer = 0 To FileCnt - 1
                Dim src As String = GetControl(Me, "ファイルパス" & i).Text
                Dim fn As String = GetControl(Me, "ファイル名" & i).Text
                fileNames.Add(fn)
                If src.Length > 0 Then
                    ' Only rows with a source path are copied; for RecordId 7 the folder is
                    ' "000007". CreateDirectory does nothing when the folder already exists. A
                    ' file with the same name is overwritten.
                    IO.Directory.CreateDirectory(dir)
                    IO.File.Copy(src, dir & "\" & fn, True)
                End If
            Next
            ' Names are compared against the snapshot taken at load time. A replaced file that
            ' keeps its name stays in fileNames and is therefore kept.
            For Each fr As DataRow In bds.Tables("Table2").Rows
                If Not fileNames.Contains(fr("ファイル名").ToString) AndAlso IO.File.Exists(dir & "\" & fr("ファイル名").ToString) Then
                    IO.File.Delete(dir & "\" & fr("ファイル名").ToString)
                End If
            Next

        Catch ex As Exception
            Throw
        End Try
    End Sub

#Region "作者行"
    ''' <summary>作者行（作者名・作者役割・削除ボタン）を1行足す。1行目はデザイナのコントロールを使う。</summary>
    Private Sub AddSakusyaRow(ByVal name As String, ByVal role As String)
        Dim tName As GcTextBox
        Dim tRole As GcComboBox
        Dim btn As GrapeCity.Win.Buttons.GcButton
        ' Row 0 uses the designer controls and their Handles clauses. Later rows are copies: each
        ' gets a numeric suffix, which the handlers parse to find their row, and its handlers are
        ' added here.
        If SakusyaCnt = 0 Then
            tName = 作者名0
            tRole = 作者役割0
            btn = btn作者削除0
        Else
            tName = mCopyControl.CopyControl(作者名0)
            tRole = mCopyControl.CopyControl(作者役割0)
            btn = mCopyControl.CopyControl(btn作者削除0)
            tName.Name = "作者名" & SakusyaCnt
            tRole.Name = "作者役割" & SakusyaCnt
            btn.Name = "btn作者削除" & SakusyaCnt
            ' Each row has three tab stops, so the offset is SakusyaCnt*3; row 2's name box, for
            ' example, sits at its base TabIndex plus 6.
            tName.TabIndex += SakusyaCnt * 3
            tRole.TabIndex += SakusyaCnt * 3
            btn.TabIndex += SakusyaCnt * 3
            flpRow2A.Controls.Add(tName)
            flpRow2A.Controls.Add(tRole)
            flpRow2A.Controls.Add(btn)
            AddHandler tName.TextChanged, AddressOf 作者名_TextChanged
            AddHandler tName.KeyDown, AddressOf 作者名_KeyDown
            AddHandler tRole.TextChanged, AddressOf 作者役割_TextChanged
            AddHandler btn.Click, AddressOf btn作者削除_Click
            Call SetShortcuts(GcShortcut1, tName)
            Call SetShortcuts(GcShortcut1, tRole)
        End If
        tName.Visible = True
        tRole.Visible = True
        btn.Visible = True
        tName.Text = name
        tRole.Text = role
        SakusyaCnt += 1
        SetSakusyaRowHeight()
    End Sub

    Private Sub SetSakusyaRowHeight()
        ' The row height is the margins plus the height of 作者名0, times the row count. For example,
        ' with margins of 3 and 3 and a height of 24, three rows take 90.
        flpRow2A.Height = (作者名0.Margin.Top + 作者名0.Height + 作者名0.Margin.Bottom) * SakusyaCnt
        lbl作者.Height = flpRow2A.Height - lbl作者.Margin.Top - lbl作者.Margin.Bottom
    End Sub

    ''' <summary>最後の行に入力されたら、次の作者のための空の行を足す。</summary>
    Private Sub SakusyaRowCheck(ByVal ctl As Control, ByVal row As Integer)
        ' A new empty row is added only when text arrives in the last row, and never while the
        ' form itself is filling the rows.
        If Not Loading AndAlso row = SakusyaCnt - 1 AndAlso ctl.Text.Length > 0 Then
            AddSakusyaRow("", "")
        End If
    End Sub

    Private Sub 作者名_TextChanged(sender As Object, e As EventArgs) Handles 作者名0.TextChanged
        Try
            If Loading Then Exit Sub
            Dim txt As GcTextBox = sender
            ' The row number comes from the name suffix; "作者名3", for example, gives 3.
            SakusyaRowCheck(txt, CInt(txt.Name.Substring("作者名".Length)))

            '作者台帳の作者名から候補を出す
            作者名候補.Visible = False
            If txt.Text.Length = 0 Then Exit Sub
            ' SakusyaCtl records which row the suggestion list will fill.
            SakusyaCtl = txt
            Dim cm As New OleDb.OleDbCommand("SELECT 作者名 FROM T200_作者台帳 WHERE 作者名 Like ? ORDER BY 作者名かな, 作者名", CnData)
            ' The text is escaped for LIKE and wrapped in % on both sides, so a name matches
            ' anywhere in the stored name.
            cm.Parameters.Add("作者名", OleDb.OleDbType.VarChar, 200).Value = "%" & EscapeForLike(txt.Text) & "%"
            Dim d_ds As New DataSet
            Dim d_dad As New OleDb.OleDbDataAdapter(cm)
            d_dad.Fill(d_ds)
            Dim dt As DataTable = d_ds.Tables(0)
            If dt.Rows.Count > 0 Then
                作者名候補.DataSource = dt
                ' The point just below the text box is turned into form coordinates through screen
                ' coordinates. This is needed because the box sits inside a flow panel. The list
                ' shows at most 8 items; for example, 3 matches give 3 item heights plus 4.
                Dim p As Point = Me.PointToClient(txt.Parent.PointToScreen(New Point(txt.Left, txt.Top + txt.Height)))
                作者名候補.SetBounds(p.X, p.Y, txt.Width, Math.Min(dt.Rows.Count, 8) * 作者名候補.ItemHeight + 4)
                作者名候補.Visible = True
                作者名候補.BringToFront()
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub 作者名_KeyDown(sender As Object, e As KeyEventArgs) Handles 作者名0.KeyDown
        If 作者名候補.Visible Then
            Select Case e.KeyCode
                ' Down moves the focus into the list and selects its first entry. Escape hides the
                ' list.
                Case Keys.Down
                    作者名候補.Focus()
                    作者名候補.SelectedIndex = 0
                    e.Handled = True
                Case Keys.Escape
                    作者名候補.Visible = False
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub 作者名候補_KeyDown(sender As Object, e As KeyEventArgs) Handles 作者名候補.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                作者名候補_MouseClick(sender, Nothing)
                e.Handled = True
            Case Keys.Escape
                作者名候補.Visible = False
                If SakusyaCtl IsNot Nothing Then SakusyaCtl.Focus()
                e.Handled = True
        End Select
    End Sub

    Private Sub 作者名候補_MouseClick(sender As Object, e As MouseEventArgs) Handles 作者名候補.MouseClick
        If 作者名候補.SelectedIndex >= 0 AndAlso SakusyaCtl IsNot Nothing Then
            ' Setting Text raises 作者名_TextChanged, which can show the list again, so the list is
            ' hidden only after this assignment.
            SakusyaCtl.Text = 作者名候補.Items(作者名候補.SelectedIndex).Text
            作者名候補.Visible = False
            SakusyaCtl.Focus()
        End If
    End Sub

    Private Sub 作者役割_TextChanged(sender As Object, e As EventArgs) Handles 作者役割0.TextChanged
        Dim cbo As GcComboBox = sender
        ' A role chosen in the last row also adds a new empty row.
        SakusyaRowCheck(cbo, CInt(cbo.Name.Substring("作者役割".Length)))
    End Sub

    Private Sub btn作者削除_Click(sender As Object, e As EventArgs) Handles btn作者削除0.Click
        Try
            ' 下の行を1行ずつ詰め、最後の行を外す
            Dim row As Integer = CInt(CType(sender, Control).Name.Substring("btn作者削除".Length))
            Loading = True
            For i As Integer = row To SakusyaCnt - 2
                GetControl(Me, "作者名" & i).Text = GetControl(Me, "作者名" & (i + 1)).Text
                GetControl(Me, "作者役割" & i).Text = GetControl(Me, "作者役割" & (i + 1)).Text
            Next
            If SakusyaCnt > 1 Then
                SakusyaCnt -= 1
                GetControl(Me, "作者名" & SakusyaCnt).Dispose()
                GetControl(Me, "作者役割" & SakusyaCnt).Dispose()
                GetControl(Me, "btn作者削除" & SakusyaCnt).Dispose()
                SetSakusyaRowHeight()
            Else
                作者名0.Text = ""
                作者役割0.Text = ""
            End If
            作者名候補.Visible = False
            Loading = False
            ' 最後は常に空の行
            If GetControl(Me, "作者名" & (SakusyaCnt - 1)).Text.Length > 0 Then
                AddSakusyaRow("", "")
            End If
        Catch ex As Exception
            Loading = False
            ShowErrorMessage(ex)
        End Try
    End Sub
#End Region

#Region "添付ファイル行"
    ''' <summary>
    ''' 添付ファイル行を1行足す。1行目はデザイナのパネルを使う。src は新しく追加するファイルの元のパス（登録済みなら ""）。
    ''' </summary>
    Private Sub AddFileRow(ByVal id As String, ByVal fileName As String, ByVal comment As String, ByVal src As String,
                           ByVal fileSize As String, ByVal wide As String, ByVal height As String, ByVal dpi As String, ByVal img As Image)
        Dim pnl As Panel
        If FileCnt = 0 Then
            pnl = pnlファイル0
        Else
            ' Each child of the template is copied, and its last character, the "0", is replaced
            ' by the row number. For example, "ファイル名0" becomes "ファイル名3".
            pnl = mCopyControl.CopyControl(pnlファイル0)
            pnl.Name = "pnlファイル" & FileCnt
            pnl.TabIndex = FileCnt
            For Each c As Control In pnlファイル0.Controls
                Dim nc As Control = mCopyControl.CopyControl(c)
                nc.Name = c.Name.Substring(0, c.Name.Length - 1) & FileCnt
                nc.Visible = c.Visible
                pnl.Controls.Add(nc)
            Next
            flpRow4A.Controls.Add(pnl)
            ' 追加欄（pnlFileAdd）は常に最後
            flpRow4A.Controls.SetChildIndex(pnl, FileCnt)
            AddHandler GetControl(pnl, "btnファイル削除" & FileCnt).Click, AddressOf btnファイル削除_Click
            Call SetShortcuts(GcShortcut1, GetControl(pnl, "コメント" & FileCnt))
        End If
        pnl.Visible = True
        Dim n As String = FileCnt.ToString
        ' Fills the eight fields and the thumbnail of the row. src is "" for a file that is
        ' already stored.
        GetControl(pnl, "添付ファイルID" & n).Text = id
        GetControl(pnl, "ファイル名" & n).Text = fileName
        GetControl(pnl, "コメント" & n).Text = comment
        GetControl(pnl, "ファイルパス" & n).Text = src
        GetControl(pnl, "FileSize" & n).Text = fileSize
        GetControl(pnl, "Wide" & n).Text = wide
        GetControl(pnl, "Height" & n).Text = height
        GetControl(pnl, "DPI" & n).Text = dpi
        CType(GetControl(pnl, "ファイル画像" & n), PictureBox).Image = img
        FileCnt += 1
        SetFileRowHeight()
    End Sub

    Private Sub SetFileRowHeight()
        ' The area height is the panel height times the row count, plus the add area. For example,
        ' 80*3+40 gives 280.
        flpRow4A.Height = pnlファイル0.Height * FileCnt + pnlFileAdd.Height
        lblファイル.Height = flpRow4A.Height - lblファイル.Margin.Top - lblファイル.Margin.Bottom
        pnlFooter_Layout(Nothing, Nothing)
    End Sub

    ''' <summary>ファイルを添付ファイル行に加える。画像なら大きさと解像度、縮小画像を添える。</summary>
    Private Sub AddFile(ByVal file As String)
        Dim fileName As String = IO.Path.GetFileName(file)
        ' A duplicate is judged by file name alone, because every attachment is copied into one
        ' folder under its own name.
        For i As Integer = 0 To FileCnt - 1
            If GetControl(Me, "ファイル名" & i).Text = fileName Then
                MessageBox.Show("同じ名前のファイル「" & fileName & "」が既に追加されています。", "ファイル追加の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Next
        Dim wide As String = "", height As String = "", dpi As String = ""
        Dim img As Image = Nothing
        If imageext.Contains(IO.Path.GetExtension(file)) Then
            Try
                ' Using disposes the Bitmap, which frees the file once its size and thumbnail have
                ' been read.
                Using bmp As New Bitmap(file)
                    wide = bmp.Width.ToString
                    height = bmp.Height.ToString
                    dpi = CInt(bmp.HorizontalResolution).ToString
                    ' The thumbnail fits within 72 by 72 and is never enlarged. For example,
                    ' 1440x960 gives a rate of 0.05, so 72x48; 50x40 stays at a rate of 1.
                    Dim rate As Double = Math.Min(1, Math.Min(72 / bmp.Width, 72 / bmp.Height))
                    img = CreateThumbnail(bmp, bmp.Width * rate, bmp.Height * rate)
                End Using
            Catch ex As Exception
                ' 画像として読めないファイルはアイコンで表示する
            End Try
        End If
        ' A file with no thumbnail falls back to its file icon, and then to the NoImage resource.
        If img Is Nothing Then img = mFileIcon.GetFileIcon(file)
        If img Is Nothing Then img = My.Resources.NoImage
        ' The full source path is kept in the row, so SaveRecord copies the file in from there.
        AddFileRow("", fileName, "", file, New IO.FileInfo(file).Length.ToString, wide, height, dpi, img)
    End Sub

    Private Sub lblFileAdd_Click(sender As Object, e As EventArgs) Handles lblFileAdd.Click
        Try
            Dim dlg As New OpenFileDialog
            dlg.Multiselect = True
            dlg.Filter = "すべてのファイル (*.*)|*.*"
            If dlg.ShowDialog(Me) = DialogResult.OK Then
                For Each f As String In dlg.FileNames
                    AddFile(f)
                Next
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub lblFileAdd_DragEnter(sender As Object, e As DragEventArgs) Handles lblFileAdd.DragEnter
        ' Only file drops are accepted.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub lblFileAdd_DragDrop(sender As Object, e As DragEventArgs) Handles lblFileAdd.DragDrop
        Try
            ' The drop gives an array of paths. Folders fail File.Exists and are skipped.
            For Each f As String In e.Data.GetData(DataFormats.FileDrop)
                If IO.File.Exists(f) Then
                    AddFile(f)
                End If
            Next
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The row's eight text fields and its image move up one place, and the last panel is disposed.
    ''' Row 0 is only cleared and hidden, never disposed, because every new row is copied from it.
    ''' </summary>
    Private Sub btnファイル削除_Click(sender As Object, e As EventArgs) Handles btnファイル削除0.Click
        Try
            ' 下の行を1行ずつ詰め、最後の行を外す
            Dim row As Integer = CInt(CType(sender, Control).Name.Substring("btnファイル削除".Length))
            Dim fields() As String = {"添付ファイルID", "ファイル名", "コメント", "ファイルパス", "FileSize", "Wide", "Height", "DPI"}
            For i As Integer = row To FileCnt - 2
                For Each fld As String In fields
                    GetControl(Me, fld & i).Text = GetControl(Me, fld & (i + 1)).Text
                Next
                CType(GetControl(Me, "ファイル画像" & i), PictureBox).Image = CType(GetControl(Me, "ファイル画像" & (i + 1)), PictureBox).Image
            Next
            FileCnt -= 1
            If FileCnt > 0 Then
                GetControl(Me, "pnlファイル" & FileCnt).Dispose()
            Else
                For Each fld As String In fields
                    GetControl(Me, fld & "0").Text = ""
                Next
                ファイル画像0.Image = Nothing
                pnlファイル0.Visible = False
            End If
            SetFileRowHeight()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub
#End Region

    Private Sub btn元号西暦変換1_Click(sender As System.Object, e As System.EventArgs) Handles btn元号西暦変換1.Click
        Try
            Dim f As New f901_元号西暦変換
            ' The text boxes themselves are handed to the dialog, not their text. The dialog is
            ' disposed after its modal close.
            f.cSeireki = 文化財指定西暦年
            f.cWareki = 文化財指定和暦年
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn元号西暦変換2_Click(sender As System.Object, e As System.EventArgs) Handles btn元号西暦変換2.Click
        Try
            Dim f As New f901_元号西暦変換
            f.cSeireki = 製作西暦年
            f.cWareki = 製作和暦年
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub Multiline_TextChanged(sender As System.Object, e As System.EventArgs) Handles 材質技法.TextChanged, サイズ.TextChanged, 員数.TextChanged, 付属物.TextChanged, 讃銘遺文.TextChanged, 解説和文.TextChanged, 解説英文.TextChanged, 展示キャプション和文.TextChanged, 展示キャプション英文.TextChanged, 宝物備考.TextChanged
        Try
            Dim txt As GrapeCity.Win.Editors.GcTextBox = sender
            ' Each listed box needs a label named "lbl" plus the box's name; for example, 材質技法
            ' pairs with lbl材質技法. A single line gives a height of 24, otherwise the box takes
            ' PreferredHeight, and the label takes the same height.
            Dim lbl As GrapeCity.Win.Buttons.GcLabel = GetControl(Me, "lbl" & txt.Name)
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

    Private Sub flpRow5_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles flpRow5.Layout
        pnlFooter_Layout(Nothing, Nothing)
    End Sub

    Private Sub pnlFooter_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs) Handles pnlFooter.Layout
        pnlOuter.Height = pnlFooter.Top + pnlFooter.Height
    End Sub

    Private Sub f122_宝物編集_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            ' A panel narrower than the client area is centered; for example, a client of 1200 and
            ' a panel of 1000 give a left of 100. A wider panel follows the scroll offset instead.
            If pnlOuter.Width > Me.ClientSize.Width Then
                pnlOuter.Left = Me.AutoScrollPosition.X
            Else
                pnlOuter.Left = CInt((Me.ClientSize.Width - pnlOuter.Width) / 2)
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f122_宝物編集_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' After a save, or when the load failed, no prompt is shown.
        If SaveClose OrElse ads Is Nothing OrElse ads.Tables.Count < 2 Then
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

End Class
