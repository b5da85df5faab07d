' Fills a read-only form with one treasure record identified by RecordId, then builds the
' variable-length author, attached-file and loan rows. SetRecord runs four queries in a fixed
' order on CnData: the main record with its lookup names, a lookup of each author to style it as a
' link, the attached files, and the loan history. Extra rows are made by cloning the designer's
' template controls (the ones ending in 0, or the loan templates) through
' mCopyControl.CopyControl, renaming them with an index suffix and adding them to flow panels.
' Those panels are then resized to fit. The resize handler keeps the outer panel centred or
' aligned with the scroll position.
Imports System.Data.OleDb

Partial Public Class f121_宝物参照
    Inherits System.Windows.Forms.Form

#Region "メソッド"
    ''' <summary>
    ''' 表示するレコードをセットする
    ''' </summary>
    Private Sub SetRecord()

        ' Declared outside the Try so that Finally can close a reader that an exception left open.
        Dim dr As OleDbDataReader = Nothing
        Try
            Dim strSQL As String
            ' LEFT JOINs keep the treasure row even when a classification, country/era,
            ' designation or prefecture ID has no match; those columns then come back as DBNull,
            ' which the checks below test for. The classification and country/era masters are each
            ' joined twice under the _1 and _2 aliases.
            strSQL = "SELECT T100_宝物台帳.*, T803_作品分類マスタ_1.作品分類1, T803_作品分類マスタ_2.作品分類2, T805_国時代マスタ_1.国名, T805_国時代マスタ_2.時代名, T802_文化財指定マスタ.文化財指定名, T801_都道府県マスタ.都道府県名 FROM (((((T100_宝物台帳 LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_1 ON T100_宝物台帳.作品分類1ID = T803_作品分類マスタ_1.作品分類ID) LEFT JOIN T803_作品分類マスタ AS T803_作品分類マスタ_2 ON T100_宝物台帳.作品分類2ID = T803_作品分類マスタ_2.作品分類ID) LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_1 ON T100_宝物台帳.製作国時代1ID = T805_国時代マスタ_1.国時代ID) LEFT JOIN T805_国時代マスタ AS T805_国時代マスタ_2 ON T100_宝物台帳.製作国時代2ID = T805_国時代マスタ_2.国時代ID) LEFT JOIN T802_文化財指定マスタ ON T100_宝物台帳.文化財指定ID = T802_文化財指定マスタ.文化財指定ID) LEFT JOIN T801_都道府県マスタ ON T100_宝物台帳.文化財指定行政都道府県ID = T801_都道府県マスタ.都道府県ID WHERE (((T100_宝物台帳.宝物台帳ID)=?))"
            Dim cm As New OleDbCommand(strSQL, CnData)
            ' OLE DB binds ? placeholders by position, so the parameter name here is only a label.
            cm.Parameters.Add("宝物台帳ID", OleDbType.Integer).Value = RecordId
            dr = cm.ExecuteReader
            ' If no row matches, the fields keep their designer values, but the later queries
            ' still run.
            If dr.Read = True Then

                '各項目をセット
                整理番号.Text = Nz(dr!整理番号, "")
                Dim strVal As String = ""

                '作品分類を合成
                strVal = ""
                ' Joins the two classification levels as "cat1 > cat2", adding the separator only
                ' when both exist; if only level 2 is present, it appears alone.
                If Not IsDBNull(dr!作品分類1) Then strVal &= dr!作品分類1
                If Not IsDBNull(dr!作品分類2) Then
                    If strVal.Length > 0 Then strVal &= " > "
                    strVal &= dr!作品分類2
                End If
                作品分類.Text = strVal

                '作品名と読み、英文
                作品名.Text = Nz(dr!作品名, "")
                作品名かな.Text = Nz(dr!作品名かな, "")
                作品名英語.Text = Nz(dr!作品名英語, "")

                '作者の名前と役割を格納
                strVal = Nz(dr!作者名, "")
                Dim strTemp() As String
                ' Author names and roles are parallel pipe-delimited strings, and index i pairs
                ' name i with role i. For example, "A|B" with "X" gives the rows (A, X) and (B,
                ' ""). An empty name string still splits into one element, so the loop always
                ' fills row 0.
                strTemp = strVal.Split("|")
                strVal = Nz(dr!作者役割, "")
                Dim strTemp2() As String
                strTemp2 = strVal.Split("|")
                Dim i As Integer
                Dim tAuthor, tRole As GrapeCity.Win.Editors.GcTextBox
                For i = 0 To strTemp.Length - 1
                    ' Row 0 reuses the designer controls; every later row is a pair of clones of
                    ' them.
                    If i = 0 Then
                        tAuthor = 作者名0
                        tRole = 作者役割0
                        tAuthor.Text = strTemp(i)
                        tRole.Text = If(i < strTemp2.Length, strTemp2(i), "")
                    Else
                        tAuthor = mCopyControl.CopyControl(作者名0)
                        tRole = mCopyControl.CopyControl(作者役割0)
                        tAuthor.Name = "作者名" & i
                        tRole.Name = "作者役割" & i
                        ' Each row holds a name box and a role box, so the tab order is shifted by
                        ' 2 per row; row 2 lands 4 after the template.
                        tAuthor.TabIndex += i * 2
                        tRole.TabIndex += i * 2
                        flpRow1BA.Controls.Add(tAuthor)
                        flpRow1BA.Controls.Add(tRole)
                        tAuthor.Text = strTemp(i)
                        tRole.Text = If(i < strTemp2.Length, strTemp2(i), "")
                        '作者名クリックイベント
                        AddHandler tAuthor.MouseClick, AddressOf 作者名_MouseClick
                        Call SetShortcuts(GcShortcut1, tAuthor)
                        Call SetShortcuts(GcShortcut1, tRole)
                    End If
                Next

                '作者行の幅とラベルの高さを変更
                flpRow1BA.Height = (作者名0.Margin.Top + 作者名0.Height + 作者名0.Margin.Bottom) * strTemp.Length
                lbl作者.Height = flpRow1BA.Height - 作者名0.Margin.Top - 作者名0.Margin.Bottom

                文化財指定名.Text = Nz(dr!文化財指定名, "")

                'UIでは都道府県と文化財指定行政を一項目に合成
                strVal = ""
                ' The prefecture name and the designating authority text are joined with no
                ' separator.
                strVal = Nz(dr!都道府県名, "") & Nz(dr!文化財指定行政, "")
                文化財指定行政.Text = strVal

                文化財指定番号.Text = Nz(dr!文化財指定番号, "")

                'UIでは西暦、和暦、月、日を合成
                strVal = ""
                ' Builds a display date from western year, Japanese-era year, month and day. For
                ' example, 1951, J, 3 and 4 give "1951(J)年3月4日". The Japanese year is bracketed
                ' only when a western year precedes it, and 年 is added only if some year exists.
                If Not IsDBNull(dr!文化財指定西暦年) Then
                    strVal &= dr!文化財指定西暦年
                End If
                If Not IsDBNull(dr!文化財指定和暦年) Then
                    If strVal.Length > 0 Then
                        strVal &= ("(") & dr!文化財指定和暦年 & (")")
                    Else
                        strVal &= dr!文化財指定和暦年
                    End If
                End If
                If strVal.Length > 0 Then strVal &= "年"
                If Not IsDBNull(dr!文化財指定月) Then
                    strVal &= dr!文化財指定月 & "月"
                End If
                If Not IsDBNull(dr!文化財指定日) Then
                    strVal &= dr!文化財指定日 & "日"
                End If
                strVal = strVal.Trim
                文化財指定年月日.Text = strVal

                所蔵者名.Text = Nz(dr!所蔵者名, "")
                委託先名.Text = Nz(dr!委託先名, "")

                貸出用写真ネガフィルムYN.Checked = Nz(dr!貸出用写真ネガフィルムYN, False)
                ' The highlight is only set here, never cleared, so an unchecked box keeps its
                ' initial colour.
                If 貸出用写真ネガフィルムYN.Checked = True Then
                    貸出用写真ネガフィルムYN.BackColor = Color.Yellow
                End If
                貸出用写真スライドYN.Checked = Nz(dr!貸出用写真スライドYN, False)
                If 貸出用写真スライドYN.Checked = True Then
                    貸出用写真スライドYN.BackColor = Color.Yellow
                End If
                貸出用写真電子データYN.Checked = Nz(dr!貸出用写真電子データYN, False)
                If 貸出用写真電子データYN.Checked = True Then
                    貸出用写真電子データYN.BackColor = Color.Yellow
                End If


                'UIでは国名と時代名を合成
                strVal = ""
                If Not IsDBNull(dr!国名) Then
                    strVal &= dr!国名
                End If
                If Not IsDBNull(dr!時代名) Then
                    If strVal.Length > 0 Then strVal &= " > "
                    strVal &= dr!時代名
                End If
                ' Country and era are joined with " > " in the same way as the classification.
                SetMultilineText(lbl国時代, 国時代, strVal)

                'UIでは西暦、和暦、月を合成
                strVal = ""
                ' Same composition as the designation date, but without a day.
                If Not IsDBNull(dr!製作西暦年) Then
                    strVal &= dr!製作西暦年
                End If
                If Not IsDBNull(dr!製作和暦年) Then
                    If strVal.Length > 0 Then
                        strVal &= ("(") & dr!製作和暦年 & (")")
                    Else
                        strVal &= dr!製作和暦年
                    End If
                End If
                If strVal.Length > 0 Then strVal &= "年"
                If Not IsDBNull(dr!製作月) Then
                    strVal &= dr!製作月 & "月"
                End If
                strVal = strVal.Trim
                SetMultilineText(lbl製作年月, 製作年月, strVal)

                SetMultilineText(lbl製作年代, 製作年代, Nz(dr!製作年代, ""))
                SetMultilineText(lbl材質技法, 材質技法, Nz(dr!材質技法, ""))
                SetMultilineText(lblサイズ, サイズ, Nz(dr!サイズ, ""))
                SetMultilineText(lbl員数, 員数, Nz(dr!員数, ""))
                SetMultilineText(lbl付属物, 付属物, Nz(dr!付属物, ""))
                SetMultilineText(lbl讃銘遺文, 讃銘遺文, Nz(dr!讃銘遺文, ""))
                SetMultilineText(lbl解説和文, 解説和文, Nz(dr!解説和文, ""))
                SetMultilineText(lbl解説英文, 解説英文, Nz(dr!解説英文, ""))
                SetMultilineText(lbl展示キャプション和文, 展示キャプション和文, Nz(dr!展示キャプション和文, ""))
                SetMultilineText(lbl展示キャプション英文, 展示キャプション英文, Nz(dr!展示キャプション英文, ""))

                SetMultilineText(lbl宝物備考, 宝物備考, Nz(dr!宝物備考, ""))

                '画像があればセット
                If Not IsDBNull(dr!作品画像) Then
                    作品画像.Image = GetThumbnailImage180(dr!宝物台帳ID, dr!作品画像)
                    作品画像.Tag = AttachedFileDir & "\" & dr!宝物台帳ID.ToString.PadLeft(6, "0") & "\" & dr!作品画像
                Else
                    作品画像.Image = My.Resources.NoImage
                End If

            End If

            ' Each reader is closed before the next ExecuteReader, so only one is open on CnData
            ' at a time.
            dr.Close()

            '作者名のリンクをセット
            Dim C As Control
            ' The panel also holds the role boxes, so only controls whose names start with 作者名
            ' (the template and its clones) are looked up.
            For Each C In flpRow1BA.Controls
                If (C.Name Like ("作者名*")) Then
                    strSQL = "SELECT T200_作者台帳.* FROM T200_作者台帳 WHERE (((T200_作者台帳.作者名) Like ?))"
                    cm = New OleDbCommand(strSQL, CnData)
                    ' The author text is matched with LIKE after escaping. The first matching
                    ' author's 作者台帳ID goes into the Tag, and the box is styled as a blue
                    ' underlined link. If nothing matches, the box stays plain.
                    cm.Parameters.Add("作者名", OleDbType.VarChar, 200).Value = EscapeForLike(C.Text)
                    dr = cm.ExecuteReader
                    If dr.Read = True Then
                        With C
                            Dim t As GrapeCity.Win.Editors.GcTextBox
                            ' Assigning a Control to a GcTextBox is an implicit narrowing
                            ' conversion.
                            t = C
                            t.Tag = dr!作者台帳ID
                            t.Font = New Font(t.Font.FontFamily.Name, t.Font.Size, FontStyle.Underline)
                            t.ForeColor = Color.FromArgb(0, 0, 224)
                            t.Cursor = Cursors.Hand
                        End With
                    End If
                    dr.Close()
                End If
            Next

            '添付ファイル行の作成
            strSQL = "SELECT T110_添付ファイル.* FROM T110_添付ファイル WHERE (((T110_添付ファイル.宝物台帳ID)=?)) ORDER BY T110_添付ファイル.番号"
            cm = New OleDbCommand(strSQL, CnData)
            cm.Parameters.Add("宝物台帳ID", OleDbType.Integer).Value = RecordId
            dr = cm.ExecuteReader
            Dim lngFileCount As Integer = 0
            Dim btn2 As Panel
            Dim pic1 As PictureBox
            Dim t1, t2, t3, t4 As GrapeCity.Win.Editors.GcTextBox
            Dim strFileName As String
            ' The first file reuses the hidden template panel and makes it visible. Each later
            ' file clones the panel and its five children, puts the children inside the new panel,
            ' and adds it to flpRow2A.
            While dr.Read
                If lngFileCount = 0 Then
                    btn2 = pnlファイル0
                    pic1 = ファイル画像0
                    t1 = コメント0
                    t2 = ファイル名0
                    t3 = ファイルサイズ0
                    t4 = ファイルピクセル0
                    btn2.Visible = True
                Else
                    btn2 = mCopyControl.CopyControl(pnlファイル0)
                    pic1 = mCopyControl.CopyControl(ファイル画像0)
                    t1 = mCopyControl.CopyControl(コメント0)
                    t2 = mCopyControl.CopyControl(ファイル名0)
                    t3 = mCopyControl.CopyControl(ファイルサイズ0)
                    t4 = mCopyControl.CopyControl(ファイルピクセル0)
                    '名前とタブ順
                    btn2.Name = "pnlファイル" & lngFileCount
                    pic1.Name = "ファイル画像" & lngFileCount
                    t1.Name = "コメント" & lngFileCount
                    t2.Name = "ファイル名" & lngFileCount
                    t3.Name = "ファイルサイズ" & lngFileCount
                    t4.Name = "ファイルピクセル" & lngFileCount
                    ' Cloned file panels take their file index as tab order, e.g. 1, 2, 3.
                    btn2.TabIndex = lngFileCount
                    btn2.Controls.Add(pic1)
                    btn2.Controls.Add(t1)
                    btn2.Controls.Add(t2)
                    btn2.Controls.Add(t3)
                    btn2.Controls.Add(t4)
                    flpRow2A.Controls.Add(btn2)
                    'イベントハンドラ追加
                    AddHandler pic1.Click, AddressOf ファイル画像_Click
                    Call SetShortcuts(GcShortcut1, t1)
                    Call SetShortcuts(GcShortcut1, t2)
                    Call SetShortcuts(GcShortcut1, t3)
                    Call SetShortcuts(GcShortcut1, t4)
                End If
                ' Uses the same six-digit padded folder scheme as the main image's Tag, keyed by
                ' RecordId.
                strFileName = AttachedFileDir & "\" & RecordId.ToString.PadLeft(6, "0") & "\" & dr!ファイル名
                pic1.Tag = strFileName
                t1.Text = Nz(dr!コメント, "")
                t2.Text = Nz(dr!ファイル名, "")
                t3.Text = FileSizeFormat(dr!FileSize)
                t4.Text = ImageInfoFormat(dr!Wide, dr!Height, dr!DPI)
                pic1.Image = GetThumbnailImage72(RecordId, dr!ファイル名)
                lngFileCount += 1
            End While
            dr.Close()

            ' The "no files" placeholder is hidden as soon as at least one file row exists.
            If lngFileCount > 0 Then
                pnlファイル未登録.Visible = False
            End If

            With pnlファイル0
                ' Two file panels fit per row, so the row count is (n-1)\2+1. For example, 3 files
                ' give 2 rows. With 0 files, -1\2 truncates to 0, which still leaves one row of
                ' height.
                flpRow2A.Height = .Top + (.Margin.Top + .Height + .Margin.Bottom) * ((lngFileCount - 1) \ 2 + 1) - .Margin.Top
            End With
            lblファイル.Height = flpRow2A.Height - lblファイル.Margin.Top - lblファイル.Margin.Bottom

            '貸出記録行の作成
            strSQL = "SELECT T300_貸出台帳.*, T310_貸出明細.貸出作品YN, T310_貸出明細.貸出ネガフィルムYN, T310_貸出明細.貸出スライドYN, T310_貸出明細.貸出電子データYN FROM T300_貸出台帳 INNER JOIN T310_貸出明細 ON T300_貸出台帳.貸出台帳ID = T310_貸出明細.貸出台帳ID WHERE (((T310_貸出明細.宝物台帳ID)=?)) ORDER BY T300_貸出台帳.貸出日 DESC, T300_貸出台帳.貸出台帳ID DESC;"
            cm = New OleDbCommand(strSQL, CnData)
            cm.Parameters.Add("宝物台帳ID", OleDbType.Integer).Value = RecordId
            dr = cm.ExecuteReader
            lngFileCount = 0
            Dim t5 As GrapeCity.Win.Editors.GcTextBox
            ' Every loan row is cloned, including the first. Row n takes tab indexes 6n+1 to 6n+5;
            ' for example, row 2 uses 13 to 17.
            While dr.Read
                lngFileCount += 1
                '貸出件名
                t5 = mCopyControl.CopyControl(貸出件名)
                t5.Name = "貸出件名" & lngFileCount
                t5.TabIndex = 6 * lngFileCount + 1
                Call SetShortcuts(GcShortcut1, t5)
                flp貸出記録.Controls.Add(t5)
                '　イベントハンドラ追加
                AddHandler t5.MouseClick, AddressOf 貸出件名_MouseClick
                AddHandler t5.MouseEnter, AddressOf 貸出件名_MouseEnter
                AddHandler t5.MouseLeave, AddressOf 貸出件名_MouseLeave
                ' The loan ID is kept as a string in the Tag of the subject box.
                t5.Tag = dr!貸出台帳ID.ToString
                t5.Text = dr!貸出件名.ToString
                t5.Visible = True

                '貸出日
                t5 = mCopyControl.CopyControl(貸出日)
                t5.Name = "貸出日" & lngFileCount
                t5.TabIndex = 6 * lngFileCount + 2
                Call SetShortcuts(GcShortcut1, t5)
                flp貸出記録.Controls.Add(t5)
                t5.Text = SeirekiFormat(dr!貸出日)
                t5.Visible = True

                '返却日
                t5 = mCopyControl.CopyControl(返却日)
                t5.Name = "返却日" & lngFileCount
                t5.TabIndex = 6 * lngFileCount + 3
                Call SetShortcuts(GcShortcut1, t5)
                flp貸出記録.Controls.Add(t5)
                t5.Text = SeirekiFormat(dr!返却日)
                t5.Visible = True

                '媒体種類
                t5 = mCopyControl.CopyControl(媒体種類)
                t5.Name = "媒体種類" & lngFileCount
                t5.TabIndex = 6 * lngFileCount + 4
                Call SetShortcuts(GcShortcut1, t5)
                flp貸出記録.Controls.Add(t5)
                Dim Str As String = ""
                ' The flagged media are listed with "、" between them. For example, work and slide
                ' flags give "作品、スライド".
                If dr!貸出作品YN Then
                    If Str.Length > 0 Then Str &= "、"
                    Str &= "作品"
                End If
                If dr!貸出ネガフィルムYN Then
                    If Str.Length > 0 Then Str &= "、"
                    Str &= "ネガフィルム"
                End If
                If dr!貸出スライドYN Then
                    If Str.Length > 0 Then Str &= "、"
                    Str &= "スライド"
                End If
                If dr!貸出電子データYN Then
                    If Str.Length > 0 Then Str &= "、"
                    Str &= "電子データ"
                End If
                t5.Text = Str
                t5.Visible = True

                '返却済
                t5 = mCopyControl.CopyControl(返却済)
                t5.Name = "返却済" & lngFileCount
                t5.TabIndex = 6 * lngFileCount + 5
                Call SetShortcuts(GcShortcut1, t5)
                flp貸出記録.Controls.Add(t5)
                ' Shows 返却済 only when the return is confirmed; otherwise the cell is blank.
                If dr!返却確認YN Then
                    t5.Text = "返却済"
                Else
                    t5.Text = ""
                End If
                t5.Visible = True
            End While
            dr.Close()

            ' With no loans, the placeholder panel replaces the list.
            If lngFileCount = 0 Then
                pnl貸出記録未登録.Visible = True
                flp貸出記録.Visible = False
            Else
                ' The list height is capped at 7 rows plus one extra row sized like Label1, plus 1
                ' pixel. For example, 10 loans give 8 row heights plus 1.
                If lngFileCount > 7 Then lngFileCount = 7
                With Label1
                    flp貸出記録.Height = (.Margin.Top + .Height + .Margin.Bottom) * (lngFileCount + 1) + 1
                End With
                lbl貸出記録.Height = flp貸出記録.Height
            End If

        Catch ex As Exception
            ' An exception stops the fill at that point; controls already filled keep their
            ' values.
            ShowErrorMessage(ex)
        Finally
            ' Closes whichever reader was open when an exception occurred.
            If dr IsNot Nothing AndAlso Not dr.IsClosed Then dr.Close()
        End Try

    End Sub

#End Region

    Private Sub f121_宝物参照_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' A panel wider than the client area follows the scroll offset. Otherwise it is centred: a
        ' client width of 1000 and a panel of 800 give a Left of 100. The / operator yields a
        ' Double, which is rounded on assignment, so 100.5 becomes 100.
        If pnlOuter.Width > ClientSize.Width Then
            pnlOuter.Left = AutoScrollPosition.X
        Else
            pnlOuter.Left = (ClientSize.Width - pnlOuter.Width) / 2
        End If
    End Sub

End Class
