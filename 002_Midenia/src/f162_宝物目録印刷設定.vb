' Lets the user set up and launch a printed 宝物目録 whose fields, field order, paper layout, title
' and two options are chosen here and saved per form. On load it fills lstPrintItem with every
' field checked, then overlays the saved row of T098_印刷設定 whose FormName is this form's Name. On
' close it writes the current state back to that row, inserting the row if none exists. Checked
' and ordered fields are saved as their captions joined with "|". The print button turns the
' checked items into parallel field/caption arrays and hands them to one of two reports. The owner
' form is hidden while this form is open and shown again when it closes.
Imports System.Data.OleDb

Public Class f162_宝物目録印刷設定
    ''' <summary>
    ''' ListText (captions shown and saved) and ListTag (field names passed to the report) are
    ''' parallel: the load loop runs over ListText's length and reads ListTag at the same index, so
    ''' both must keep the same length (26 each) and order.
    ''' </summary>
    Dim ListText() As String = {"整理番号", "作品分類", "ふりがな", "英語名", "作者", "文化財指定", "指定行政", _
                      "指定番号", "指定年月日", "所蔵者", "委託先", "貸出用写真", "ファイル", _
                      "国・時代", "製作年月", "製作年代", "材質・技法", "サイズ", _
                      "員数", "付属物", "讃・銘・遺文", "解説（和文）", "解説（英文）", "展示文（和文）", "展示文（英文）", "備考"}

    Dim ListTag() As String = {"整理番号", "作品分類表示", "作品名かな", "作品名英語", "作者表示", "文化財指定", "文化財指定行政", _
                     "文化財指定番号", "文化財指定年月日", "所蔵者名", "委託先名", "貸出用写真表示", "ファイル", _
                     "製作国時代表示", "製作年月", "製作年代", "材質技法", "サイズ", _
                     "員数", "付属物", "讃銘遺文", "解説和文", "解説英文", "展示キャプション和文", "展示キャプション英文", "宝物備考"}

    Private Sub f162_宝物目録印刷設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.Midenia_Icon

        ' If anything in loading throws, the error is shown and the form closes itself.
        Try
            '-----画面の外観を設定する
            Me.Owner.Visible = False

            '-----デフォルトに設定する項目
            Dim i As Integer
            ' Every item starts checked, so when no saved row exists every field prints, in
            ' ListText order.
            For i = 0 To ListText.Length - 1
                Dim itm As New GrapeCity.Win.Editors.ListItem
                itm.Text = ListText(i)
                itm.Tag = ListTag(i)
                itm.Checked = True
                lstPrintItem.Items.Add(itm)
            Next i

            'SQL文の設定
            Dim SQLstr As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName=?"

            'SQLコマンドオブジェクトの作成
            Dim cmd As OleDbCommand = New OleDbCommand(SQLstr, mMain.CnData)
            ' Settings are keyed by the form's Name, so the same row is read here and written back
            ' in FormClosed.
            cmd.Parameters.AddWithValue("FormName", Me.Name)

            'レコードセットオブジェクトの作成
            Dim RecPRT As OleDbDataReader
            RecPRT = cmd.ExecuteReader()

            ' If no row exists, the defaults built above are left as they are.
            If RecPRT.Read = True Then
                '印刷対象
                Dim ctrl As Control
                For Each ctrl In grpPrintTarget.Controls
                    ' Op1 holds the Name of the radio button in grpPrintTarget that was checked
                    ' when the form last closed.
                    If ctrl.Name = RecPRT.Item("Op1").ToString Then
                        CType(ctrl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True
                        Exit For
                    End If
                Next

                '印刷項目の種別
                Dim itm1 As String() = RecPRT.Item("Op2").ToString.Split("|"c)
                Dim itm As GrapeCity.Win.Editors.ListItem
                For Each itm In lstPrintItem.Items
                    If Array.IndexOf(itm1, itm.Text) = -1 Then
                        itm.Checked = False
                    End If
                Next

                '印刷項目の順番
                Dim itm2 As String() = RecPRT.Item("Op3").ToString.Split("|"c)
                ' Each caption in Op3 is moved in turn to the next front position; unknown
                ' captions are skipped and unlisted items keep their relative order after the
                ' moved ones. For example, A,B,C with Op3 "C|A" gives C,A,B, then A moves to
                ' position 1, leaving C,A,B.
                Dim insertPos As Integer = 0
                For Each itmname As String In itm2
                    For Each itm In lstPrintItem.Items
                        If itm.Text = itmname Then
                            Dim itm4 As GrapeCity.Win.Editors.ListItem = itm
                            lstPrintItem.Items.Remove(itm)
                            lstPrintItem.Items.Insert(insertPos, itm4)
                            insertPos = insertPos + 1
                            ' Leaving the inner loop right after Remove/Insert avoids enumerating
                            ' the collection after it has changed.
                            Exit For
                        End If
                    Next
                Next

                '用紙サイズ
                If Not IsDBNull(RecPRT.Item("Op4")) Then
                    Op4.Text = RecPRT.Item("Op4").ToString
                End If

                'タイトル
                If Not IsDBNull(RecPRT.Item("Op5")) Then
                    Op5.Text = RecPRT.Item("Op5").ToString
                End If

                '作品分類毎に印刷する
                If Not IsDBNull(RecPRT.Item("Op6")) Then
                    ' Op6 and Op7 are read as raw column values and converted implicitly to
                    ' Boolean.
                    Op6.Checked = RecPRT.Item("Op6")
                End If

                '入力されていない項目も印刷する
                If Not IsDBNull(RecPRT.Item("Op7")) Then
                    Op7.Checked = RecPRT.Item("Op7")
                End If
            End If
            RecPRT.Close()

            '検索数
            '宝物一覧のインスタンスを取得する
            Dim f宝物一覧 As f111_宝物一覧 = GetForm("f111_宝物一覧")
            If Not f宝物一覧 Is Nothing Then
                ' Every "0" in the radio button's caption is replaced by the list form's RecordCnt
                ' with thousands separators, e.g. 1234 becomes "1,234". This only happens if the
                ' list form is open.
                rdoTargetSearch.Text = rdoTargetSearch.Text.Replace("0", String.Format("{0,0:#,##0}", f宝物一覧.RecordCnt))
            End If

        Catch ex As Exception
            ShowErrorMessage(ex)
            ' Making the form fully transparent keeps it from being seen while it closes.
            Me.Opacity = 0
            Me.Close()
        End Try
    End Sub

    Private Sub f162_宝物目録印刷設定_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            'レコードセットオブジェクトの作成("T098_印刷設定"テーブルのみ更新可とする)
            Dim SQLstr As String = "SELECT T098_印刷設定.* FROM T098_印刷設定 WHERE FormName=?"

            Dim cmd As OleDbCommand = New OleDbCommand(SQLstr, mMain.CnData)
            cmd.Parameters.AddWithValue("FormName", Me.Name)

            ' The command builder derives the INSERT/UPDATE that adapter.Update needs from this
            ' single-table SELECT.
            Dim adapter As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(adapter)
            Dim ds As DataSet = New DataSet
            adapter.Fill(ds)
            Dim t1 As DataTable = ds.Tables(0)

            Dim r As DataRow
            ' With no saved row, a new one is added with FormName set, so Update inserts it;
            ' otherwise the first row is changed in place.
            If t1.Rows.Count = 0 Then
                t1.Rows.Add(t1.NewRow)
                r = t1.Rows(0)
                r("FormName") = Me.Name
            Else
                r = t1.Rows(0)
            End If

            '印刷対象
            Dim ctrl As Control
            For Each ctrl In grpPrintTarget.Controls
                ' The cast requires every control in grpPrintTarget to be a GcRadioButton. If none
                ' is checked, Op1 keeps its previous value.
                If CType(ctrl, GrapeCity.Win.Buttons.GcRadioButton).Checked = True Then
                    r("Op1") = ctrl.Name
                    Exit For
                End If
            Next

            '印刷項目の種別
            Dim itm2 As String = ""
            Dim itm As GrapeCity.Win.Editors.ListItem
            ' Checked captions are joined in the current list order, e.g. "整理番号|作者". If nothing is
            ' checked, an empty string is saved.
            For Each itm In lstPrintItem.Items
                If itm.Checked = True Then
                    If itm2.Length > 0 Then
                        itm2 &= "|"
                    End If
                    itm2 &= itm.Text
                End If
            Next
            r("Op2") = itm2

            '印刷項目の順番
            Dim itm3 As String = ""
            ' All captions are saved in their current order, so the order survives even for
            ' unchecked items.
            For Each itm In lstPrintItem.Items
                If itm3.Length > 0 Then
                    itm3 &= "|"
                End If
                itm3 &= itm.Text
            Next
            r("Op3") = itm3

            r("Op4") = Op4.Text                                     '用紙サイズ
            r("Op5") = Op5.Text                                     'タイトル
            r("Op6") = Op6.Checked                                  '作品分類毎に印刷する
            r("Op7") = Op7.Checked                                  '入力されていない項目も印刷する

            'データ更新
            adapter.Update(ds)
            ' The owner is shown again on both the success and the error path.
            Me.Owner.Visible = True
        Catch ex As Exception
            ShowErrorMessage(ex)
            Me.Owner.Visible = True
        End Try
    End Sub

    Private Sub btnLiUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLiUp.Click
        ' Nothing happens when no item is selected or the top item is selected.
        If lstPrintItem.SelectedIndex > -1 Then
            If lstPrintItem.SelectedIndex > 0 Then
                Dim itm1 As GrapeCity.Win.Editors.ListItem = lstPrintItem.Items.Item(lstPrintItem.SelectedIndex)
                Dim itm2 As GrapeCity.Win.Editors.ListItem = lstPrintItem.Items.Item(lstPrintItem.SelectedIndex - 1)

                Dim s1 As String = itm1.Text
                Dim s2 As String = itm1.Tag
                Dim b1 As Boolean = itm1.Checked

                ' The two items swap their Text, Tag and Checked values rather than moving, then
                ' the selection follows the moved contents.
                itm1.Text = itm2.Text
                itm1.Tag = itm2.Tag
                itm1.Checked = itm2.Checked

                itm2.Text = s1
                itm2.Tag = s2
                itm2.Checked = b1
                lstPrintItem.SelectedIndex = lstPrintItem.SelectedIndex - 1
            End If
        End If
    End Sub

    Private Sub btnLiDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLiDown.Click
        If lstPrintItem.SelectedIndex > -1 Then
            ' Mirrors btnLiUp: nothing happens at the last item; otherwise contents swap with the
            ' item below.
            If lstPrintItem.SelectedIndex < lstPrintItem.Items.Count - 1 Then
                Dim itm1 As GrapeCity.Win.Editors.ListItem = lstPrintItem.Items.Item(lstPrintItem.SelectedIndex)
                Dim itm2 As GrapeCity.Win.Editors.ListItem = lstPrintItem.Items.Item(lstPrintItem.SelectedIndex + 1)

                Dim s1 As String = itm1.Text
                Dim s2 As String = itm1.Tag
                Dim b1 As Boolean = itm1.Checked

                itm1.Text = itm2.Text
                itm1.Tag = itm2.Tag
                itm1.Checked = itm2.Checked

                itm2.Text = s1
                itm2.Tag = s2
                itm2.Checked = b1
                lstPrintItem.SelectedIndex = lstPrintItem.SelectedIndex + 1
            End If
        End If
    End Sub

    Private Sub btn印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn印刷.Click
        Try
            Dim calfld() As String = {}
            Dim calcap() As String = {}
            Dim itm As GrapeCity.Win.Editors.ListItem
            For Each itm In lstPrintItem.Items
                If itm.Checked = True Then
                    ' Both arrays grow by one for each checked item, so calfld(i) (tag) and
                    ' calcap(i) (caption) describe the same field, in list order.
                    ReDim Preserve calfld(calfld.Length)
                    ReDim Preserve calcap(calcap.Length)

                    calfld(calfld.Length - 1) = itm.Tag
                    calcap(calcap.Length - 1) = itm.Text
                End If
            Next

            ' The paper-size text chooses the report; any other value prints nothing.
            Select Case Op4.Text
                Case "A4縦長縦書"
                    Dim r As r123_宝物目録A4 = New r123_宝物目録A4
                    ' RecordIds is set only when the search-result target is chosen and the list
                    ' form is open; otherwise it is left unset.
                    If rdoTargetSearch.Checked = True Then
                        '宝物一覧のインスタンスを取得する
                        Dim f宝物一覧 As f111_宝物一覧 = GetForm("f111_宝物一覧")
                        If Not f宝物一覧 Is Nothing Then
                            r.RecordIds = f宝物一覧.RecordIds
                        End If
                    End If
                    r.calfld = calfld
                    r.calcap = calcap
                    r.Title = Op5.Text
                    r.BunruiGroup = Op6.Checked
                    r.NullPrint = Op7.Checked

                    Dim viewer As f090_PrintViewer = New f090_PrintViewer
                    viewer.Text = "宝物目録（A4）"
                    viewer.ActiveReport = r
                    ' The viewer is modal, so it is disposed only after the user closes it.
                    viewer.ShowDialog()
                    viewer.Dispose()

                Case "A3横長縦書（袋とじ）"
                    Dim r As r123_宝物目録A3袋とじ = New r123_宝物目録A3袋とじ
                    If rdoTargetSearch.Checked = True Then
                        '宝物一覧のインスタンスを取得する
                        Dim f宝物一覧 As f111_宝物一覧 = GetForm("f111_宝物一覧")
                        If Not f宝物一覧 Is Nothing Then
                            r.RecordIds = f宝物一覧.RecordIds
                        End If
                    End If
                    r.calfld = calfld
                    r.calcap = calcap
                    r.Title = Op5.Text
                    r.BunruiGroup = Op6.Checked
                    r.NullPrint = Op7.Checked

                    Dim viewer As f090_PrintViewer = New f090_PrintViewer
                    viewer.Text = "宝物目録（A3袋とじ）"
                    viewer.ActiveReport = r
                    viewer.ShowDialog()
                    viewer.Dispose()

            End Select

        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閉じる.Click
        ' Closing runs FormClosed, which saves the current settings.
        Me.Close()
    End Sub
End Class
