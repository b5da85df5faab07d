Imports Midenia

' Masters, the administrator password, backup and restore, the about box and the background.
Public Class AdminTests
    ' Types into a grid cell as a user does (the new-row line too) and then moves to another row.
    Private Shared Sub Type(ByVal g As DataGridView, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' The text is set on the editing control, not on the cell value, so it stays pending until
        ' the current cell changes; that change is when the grid validates and commits it, as it
        ' would for typed input.
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        ' Moving to another row commits the edit: from row 0 the cell goes to row 1, from any
        ' other row to row 0. So Type(g, 1, ...) ends on row 0 and Type(g, 0, ...) ends on row 1,
        ' and with a single data row, row 1 is the new-row line.
        g.CurrentCell = g.Rows(If(g.CurrentCell.RowIndex = 0, 1, 0)).Cells(col)
    End Sub

    <Fact>
    Public Sub OwnerMasterSavesAddRenameOrderAndDeleteAndCarriesTheRenameIntoTheLedger()
        MideniaApp.StartMain()
        ' The three owners start with IDs 1 to 3 and display orders 1 to 3. The two ledger rows
        ' refer to the first two owners by name, and these names are what the renames must carry
        ' across.
        Query("INSERT INTO T811_所蔵者マスタ VALUES (1,'本堂',1,1),(2,'宝物殿',0,2),(3,'庫裏',0,3)")
        Query("INSERT INTO T100_宝物台帳 (宝物台帳ID, 所蔵者名) VALUES (1,'本堂'),(2,'宝物殿')")
        mMain.EditMode = True : mMain.fMain.SetEditModeEnabled()
        ' The f811 handler opens the owner master through btnMaster1 and closes itself. The f812
        ' handler makes every edit and then saves once.
        Dim msgs = Answer(Sub() mMain.fMainMenu.btnマスタ管理.PerformClick(), Yes,
            Sub(f As f811_マスタ設定)
                f.btnMaster1.PerformClick()
                f.btn閉じる.PerformClick()
            End Sub,
            Sub(f As f812_所蔵者マスタ)
                Dim g As DataGridView = f.DataGridView1
                ' Renaming the second owner first frees its old name, so giving that name to the
                ' first owner on the next line is not a repeated name.
                Type(g, 1, 1, "宝物殿（旧）")
                Type(g, 0, 1, "宝物殿") ' the second owner's former name
                ' Column 3 holds the display order. Typing 0 sorts the second owner ahead of the
                ' first (order 1), yet the saved orders still come out as 1, 2 and 3, so the save
                ' renumbers the rows in sorted order.
                Type(g, 1, 3, "0")
                ' Deleting through the bound DataTable marks the third owner deleted without any
                ' click in the grid.
                CType(g.DataSource, DataTable).Rows(2).Delete()
                Type(g, g.NewRowIndex, 1, "収蔵庫")
                f.btn保存.PerformClick()
            End Sub)
        ' Only the save confirmation appears, so neither the rename chain nor the deletion raised
        ' a refusal.
        Assert.Equal({"変更を保存しますか？"}, Firsts(msgs))
        Assert.Equal("宝物殿（旧）,宝物殿,収蔵庫", Query("SELECT group_concat(所蔵者名) FROM (SELECT 所蔵者名 FROM T811_所蔵者マスタ ORDER BY 表示順)"))
        Assert.Equal("1,2,3", Query("SELECT group_concat(表示順) FROM (SELECT 表示順 FROM T811_所蔵者マスタ ORDER BY 表示順)"))
        ' The new owner gets ID 4, not the 3 that was freed by the deletion.
        Assert.Equal(4L, Query("SELECT 所蔵者ID FROM T811_所蔵者マスタ WHERE 所蔵者名 = '収蔵庫'"))
        ' Ledger rows follow the owners by ID: ledger 1 went from 本堂 to 宝物殿 and ledger 2 from 宝物殿
        ' to 宝物殿（旧）. The two renames therefore did not both land on the same name.
        Assert.Equal("宝物殿,宝物殿（旧）", Query("SELECT group_concat(所蔵者名) FROM (SELECT 所蔵者名 FROM T100_宝物台帳 ORDER BY 宝物台帳ID)"))
    End Sub

    <Fact>
    Public Sub MastersRefuseEmptyOrRepeatedNamesAndAskBeforeDroppingChanges()
        MideniaApp.StartMain()
        ' Consignees take the same four columns as owners, and the two ledger rows refer to them
        ' by name.
        Query("INSERT INTO T812_委託先マスタ VALUES (1,'博物館',0,1),(2,'美術館',0,2)")
        Query("INSERT INTO T100_宝物台帳 (宝物台帳ID, 委託先名) VALUES (1,'博物館'),(2,'美術館')")
        Query("INSERT INTO T804_作者役割マスタ VALUES (1,'作',1),(2,'筆',2)")
        Using f As New f813_委託先マスタ
            f.Show()
            Dim g As DataGridView = f.DataGridView1
            ' An empty name is refused with a message, and so is the first consignee's name typed
            ' into the second row.
            Dim msgs = Answer(Sub() Type(g, 1, 1, ""), Yes)
            msgs.AddRange(Answer(Sub() Type(g, 1, 1, "博物館"), Yes))
            ' Each refused edit keeps the current cell on row 1 instead of letting Type move it to
            ' row 0.
            Assert.Equal(1, g.CurrentCell.RowIndex)
            Assert.Equal({"委託先名に値を入力してください。", "この委託先名は既に登録されています。入力内容を確認してください。"}, Firsts(msgs))
            Type(g, 1, 1, "新美術館")
            ' Together with the previous line, this hands the second consignee's old name to the
            ' first, the same chain as in the owner test.
            Type(g, 0, 1, "美術館") ' the second consignee's former name
            ' Answering No to the discard question cancels the close, so the form stays up with
            ' its edits.
            Assert.Equal({"変更は保存されません。よろしいですか？"}, Firsts(Answer(Sub() f.btn閉じる.PerformClick(), {DialogResult.No})))
            Assert.True(f.Visible)
            ' A save also closes and disposes the form.
            Answer(Sub() f.btn保存.PerformClick(), Yes)
            Assert.True(f.IsDisposed)
        End Using
        ' The ledger follows the consignees by ID: ledger 1 now reads 美術館 and ledger 2 reads 新美術館.
        Assert.Equal("美術館,新美術館", Query("SELECT group_concat(委託先名) FROM (SELECT 委託先名 FROM T100_宝物台帳 ORDER BY 宝物台帳ID)"))
        Using f As New f814_作者役割マスタ
            f.Show()
            Dim t As DataTable = f.DataGridView1.DataSource
            t.Rows(0).Delete()
            ' Closing with Yes drops the unsaved deletion, so both roles are still stored
            ' afterwards.
            Answer(Sub() f.btn閉じる.PerformClick(), Yes)
            Assert.True(f.IsDisposed)
        End Using
        Assert.Equal(2L, Query("SELECT count(*) FROM T804_作者役割マスタ"))
        Using f As New f814_作者役割マスタ
            f.Show()
            CType(f.DataGridView1.DataSource, DataTable).Rows(0).Delete()
            ' Deleting the first role leaves only 筆, and the new role 画 is then typed on the
            ' new-row line.
            Type(f.DataGridView1, f.DataGridView1.NewRowIndex, 1, "画")
            Answer(Sub() f.btn保存.PerformClick(), Yes)
        End Using
        ' Display orders are renumbered over the remaining rows: 筆 moves from 2 to 1, and 画 takes
        ' 2.
        Assert.Equal("筆:1,画:2", Query("SELECT group_concat(x) FROM (SELECT 作者役割名 || ':' || 表示順 AS x FROM T804_作者役割マスタ ORDER BY 表示順)"))
        ' The new role's ID is 3, one past the highest existing ID 2, even though ID 1 was freed.
        Assert.Equal(3L, Query("SELECT 作者役割ID FROM T804_作者役割マスタ WHERE 作者役割名 = '画'"))
        ' The last row deleted, then saved.
        Using f As New f814_作者役割マスタ
            f.Show()
            Dim t As DataTable = f.DataGridView1.DataSource
            ' With two rows left, this deletes 画, the row added just before.
            t.Rows(t.Rows.Count - 1).Delete()
            ' Skip(1) drops the save confirmation, so no further message may appear when the last
            ' row is the one deleted.
            Assert.Empty(Answer(Sub() f.btn保存.PerformClick(), Yes).Skip(1))
        End Using
        Assert.Equal("筆", Query("SELECT group_concat(作者役割名) FROM T804_作者役割マスタ"))
    End Sub

    <Fact>
    Public Sub PasswordIsSetFromTheMenuAndAskedForWhenSwitchingToAdministratorMode()
        Dim main As f000_Main = MideniaApp.StartMain()
        mMain.EditMode = True : main.SetEditModeEnabled()
        Dim msgs = Answer(Sub() main.mnuパスワード設定.PerformClick(), Yes,
            Sub(f As f011_パスワード設定)
                ' Differing entries are refused with a message. The second OK, with matching
                ' entries, stores the password without any further message.
                f.新しいパスワード1.Text = "zen" : f.新しいパスワード2.Text = "zem" : f.btnOK.PerformClick()
                f.新しいパスワード2.Text = "zen" : f.btnOK.PerformClick()
            End Sub)
        Assert.Equal({"新しいパスワードの内容を確認してください。"}, Firsts(msgs))
        Dim stored As String = Query("SELECT 管理者パスワード FROM T090_オプション")
        ' The column holds the password encrypted with mMain.EncPassword(), so decrypting with the
        ' same key gives back the typed text.
        Assert.Equal("zen", mStringEnc.DecryptString(stored, mMain.EncPassword()))

        msgs = Answer(Sub()
                          ' Switching to viewer mode first makes the following administrator
                          ' switch ask for the password just set.
                          mMain.fMainMenu.btn閲覧者モード.PerformClick()
                          mMain.fMainMenu.btn管理者モード.PerformClick()
                      End Sub, Yes,
            Sub(f As f012_パスワード入力)
                ' A wrong password shows a message and leaves the input window open for the second
                ' try.
                f.パスワード.Text = "zzz" : f.btnOK.PerformClick()
                f.パスワード.Text = "zen" : f.btnOK.PerformClick()
            End Sub)
        Assert.Equal({"閲覧者モードへ切り替えました。", "パスワードに誤りがあります。", "管理者モードへ切り替えました。"}, Firsts(msgs))
        Assert.True(mMain.EditMode)

        msgs = Answer(Sub() main.mnuパスワード設定.PerformClick(), Yes,
            Sub(f As f011_パスワード設定)
                ' With the old password wrong, the change is refused even though both new entries
                ' match. Cancel then closes without storing anything.
                f.古いパスワード.Text = "zzz" : f.新しいパスワード1.Text = "x" : f.新しいパスワード2.Text = "x" : f.btnOK.PerformClick()
                f.btnCancel.PerformClick()
            End Sub)
        Assert.Equal({"古いパスワードの内容を確認してください。"}, Firsts(msgs))
        ' The stored value is unchanged after the refused change.
        Assert.Equal(stored, Query("SELECT 管理者パスワード FROM T090_オプション"))
    End Sub

    <Fact>
    Public Sub BackupAndRestoreWorkDisconnectedAndTheMainWindowShowsTheRestoredBackground()
        Dim main As f000_Main = MideniaApp.StartMain()
        ' A GUID in the folder name keeps each run's backup apart from any other.
        Dim dest As String = Path.Combine(Path.GetTempPath(), "midenia-bk-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dest)
        Dim whileOpen As New List(Of Boolean)
        Dim msgs As List(Of String)
        Using f As New f013_バックアップ作成
            f.指定フォルダ.Text = dest
            msgs = Answer(Sub() f.ShowDialog(main), Yes,
                Sub(x As f013_バックアップ作成)
                    ' This is recorded while the dialog is open. The data connection is already
                    ' closed at that point, which the final check on whileOpen requires.
                    whileOpen.Add(mMain.CnData Is Nothing)
                    x.btnOK.PerformClick()
                End Sub)
        End Using
        Assert.Equal({"バックアップファイルの作成を行ないますか？", "バックアップファイルの作成を完了しました。"}, Firsts(msgs))
        ' The backup lands in a JKBACKUP folder inside the chosen folder.
        Assert.True(File.Exists(Path.Combine(dest, "JKBACKUP", "Midenia.mdb")))

        ' Later changes: a red stretched picture background and a new owner.
        Dim png As String = Path.Combine(dest, "bg.png")
        Using bmp As New Bitmap(40, 20)
            bmp.Save(png, Imaging.ImageFormat.Png)
        End Using
        ' Colour 255 is expected to show as pure red, and layout 2 as Stretch. The image path goes
        ' in as a query parameter.
        Query("UPDATE T090_オプション SET 背景色 = 255, 背景画像 = ?, 画像配置 = 2", png)
        Query("INSERT INTO T811_所蔵者マスタ VALUES (1,'本堂',1,1)")
        ' SetImage applies the stored options, so the picture box has the new colour and layout
        ' before the asserts run.
        mMain.fMainImage.SetImage()
        Dim pb As PictureBox = mMain.fMainImage.PictureBox1
        Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), pb.BackColor.ToArgb())
        Assert.Equal(ImageLayout.Stretch, pb.BackgroundImageLayout)
        ' The picture box fills the whole background window.
        Assert.Equal(mMain.fMainImage.Size, pb.Size)

        ' A file left in .Restore by an earlier restore makes the copy differ from the backup: the restore fails and
        ' the current data stays in place.
        Directory.CreateDirectory(mMain.DataFileDir & ".Restore")
        File.WriteAllText(Path.Combine(mMain.DataFileDir & ".Restore", "stale.txt"), "x")
        Using f As New f014_バックアップ復元
            f.指定フォルダ.Text = Path.Combine(dest, "JKBACKUP")
            msgs = Answer(Sub() f.ShowDialog(main), Yes,
                Sub(x As f014_バックアップ復元)
                    x.btnOK.PerformClick()
                    x.btnCancel.PerformClick()
                End Sub)
        End Using
        Assert.Equal("バックアップファイルの復元に失敗しました。処理を中止します。", Firsts(msgs).Last())
        ' The owner added after the backup is still there and no .Delete folder exists, so the
        ' failed restore left the data untouched.
        Assert.Equal(1L, Query("SELECT count(*) FROM T811_所蔵者マスタ"))
        Assert.False(Directory.Exists(mMain.DataFileDir & ".Delete"))
        ' The stale folder has to go before the next restore can succeed.
        Directory.Delete(mMain.DataFileDir & ".Restore", True)

        Using f As New f014_バックアップ復元
            f.指定フォルダ.Text = Path.Combine(dest, "JKBACKUP")
            msgs = Answer(Sub() f.ShowDialog(main), Yes,
                Sub(x As f014_バックアップ復元)
                    whileOpen.Add(mMain.CnData Is Nothing)
                    x.btnOK.PerformClick()
                End Sub)
        End Using
        Assert.Equal("バックアップファイルの復元を完了しました。", Firsts(msgs).Last())
        Assert.Equal({True, True}, whileOpen)
        ' The owner added after the backup is gone, because the backup was taken before that owner
        ' was inserted.
        Assert.Equal(0L, Query("SELECT count(*) FROM T811_所蔵者マスタ"))
        ' A successful restore leaves no .Delete folder behind either.
        Assert.False(Directory.Exists(mMain.DataFileDir & ".Delete"))
        ' The menu item re-applies the background after the dialog, even when the folder choice is cancelled.
        mMain.EditMode = True : main.SetEditModeEnabled()
        Answer(Sub() main.mnuバックアップ復元.PerformClick(), Yes, Sub(f As Form) f.DialogResult = DialogResult.Cancel)
        ' White with no image is what the restored options hold, since the red picture settings
        ' were stored after the backup.
        Assert.Equal(Color.White.ToArgb(), pb.BackColor.ToArgb())
        Assert.Null(pb.BackgroundImage)
    End Sub

    <Fact>
    Public Sub DefaultClickedBesideANewRowMovesTheDefault()
        MideniaApp.StartMain()
        ' Parameters bind in order: 本堂 is the default with order 1, and 宝物殿 is not the default and
        ' has order 2.
        Query("INSERT INTO T811_所蔵者マスタ VALUES (?,?,?,?),(?,?,?,?)", 1, "本堂", 1, 1, 2, "宝物殿", 0, 2)
        Using f As New f812_所蔵者マスタ
            f.Show()
            Dim g As DataGridView = f.DataGridView1
            ' Typing on the new-row line first leaves a pending row whose default box has no value
            ' yet.
            Type(g, g.NewRowIndex, 1, "収蔵庫")
            ' The click on 宝物殿's 既定 box; the new row's box is still unset.
            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(2, 1)})
            ' The old default is cleared, so moving the default copes with the new row's unset
            ' box.
            Assert.Equal(False, g.Rows(0).Cells(2).Value)
        End Using
    End Sub

    <Fact>
    Public Sub RenameTypedAndSavedAtOnceIsSaved()
        MideniaApp.StartMain()
        Query("INSERT INTO T812_委託先マスタ VALUES (?,?,?,?)", 1, "ConsV", 0, 1)
        Using f As New f813_委託先マスタ
            f.Show()
            Dim g As DataGridView = f.DataGridView1
            g.CurrentCell = g.Rows(0).Cells(1)
            g.BeginEdit(True)
            ' The name stays pending in the editing control: unlike Type, nothing moves the
            ' current cell to commit it.
            g.EditingControl.Text = "ConsDirect"
            Answer(Sub()
                       ' Focus moves to the save button before the click, as a mouse click would
                       ' move it, while the new name is still pending.
                       f.btn保存.Focus()
                       f.btn保存.PerformClick()
                   End Sub, Yes)
        End Using
        ' The pending name reaches the table within the same click.
        Assert.Equal("ConsDirect", Query("SELECT 委託先名 FROM T812_委託先マスタ"))
    End Sub
End Class
