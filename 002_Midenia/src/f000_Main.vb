''' <summary>
''' Main MDI window. On load it reads the settings, opens the database and places a menu child at
''' the left with a background child beside it. Every other child window is laid over the background
''' and resized with it. The edit mode decides which commands and content buttons are enabled and
''' what the title says. Backup and restore first close every other child and go on only if all of
''' them closed, then ask for a folder. The connection is closed when the form closes.
''' </summary>
Public Class f000_Main

    ' 編集モードに準じて使用を制限するボタン（内容ウィンドウ）
    Private ReadOnly EditButtons As String() = {"btn宝物追加H", "btn宝物追加F", "btn作者追加H", "btn作者追加F",
                                                "btn貸出追加H", "btn貸出追加F", "btn編集", "btn削除"}

    Private Sub f000_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            fMain = Me
            Me.Text = My.Resources.SYS_TITLE
            Me.Icon = My.Resources.Midenia_Icon

            'システム設定のロードとデータベース接続
            LoadAppSetting()
            DbConnect()

            'メニューと背景
            fMainMenu = New f002_MainMenu
            fMainMenu.MdiParent = Me
            fMainMenu.Show()
            fMainImage = New f001_MainImage
            fMainImage.MdiParent = Me
            fMainImage.Show()

            ' Runs only after both children exist, because it sets buttons on the menu window.
            SetEditModeEnabled()
            SetEditModeStatus()
            ' Calls the resize handler directly, so the first layout does not wait for a Resize
            ' event.
            f000_main_Resize(Nothing, Nothing)
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub f000_Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        DbDisconnect()
    End Sub

    ''' <summary>
    ''' メニューを左端に、背景をその右に、内容ウィンドウを背景と同じ位置と大きさに並べる。
    ''' </summary>
    Public Sub f000_main_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Resize can fire before Load has created the two fixed children. A minimized form has no
        ' client area worth laying out against.
        If fMainMenu Is Nothing OrElse fMainImage Is Nothing OrElse Me.WindowState = FormWindowState.Minimized Then Exit Sub
        ' Sizes come from the MDI client area, where the children live, not from the whole form.
        Dim client As Size = Me.Controls.OfType(Of MdiClient)().First().ClientSize

        fMainMenu.Location = New Point(0, 0)
        fMainMenu.Height = client.Height
        fMainImage.Location = New Point(fMainMenu.Width, 0)
        ' Math.Max keeps the width from going negative when the form is narrower than the menu.
        ' For example, a client 150 wide with a 200-wide menu gives 0, not -50.
        fMainImage.Size = New Size(Math.Max(client.Width - fMainMenu.Width, 0), client.Height)

        For Each f As Form In Me.MdiChildren
            If f Is fMainMenu OrElse f Is fMainImage Then Continue For
            f.Location = fMainImage.Location
            f.Size = fMainImage.Size
            'スクロール位置の復元（Tag には負の AutoScrollPosition が入っている）
            If TypeOf f.Tag Is Point Then
                Dim p As Point = CType(f.Tag, Point)
                ' Moving and resizing can reset the scroll. The stored offsets are negated because
                ' the setter takes positive values, so a Tag of (0, -300) scrolls back down by
                ' 300.
                f.AutoScrollPosition = New Point(-p.X, -p.Y)
            End If
        Next
    End Sub

    ''' <summary>
    ''' メニューと背景以外のウィンドウをすべて閉じる。閉じるのを拒んだウィンドウがあれば False。
    ''' </summary>
    Public Function MdiFormClose() As Boolean
        ' A child's closing handler can cancel Close. A child that really closed is disposed, so
        ' IsDisposed tells whether it went away. The loop stops at the first refusal and leaves
        ' the later windows open.
        For Each f As Form In Me.MdiChildren
            If f Is fMainMenu OrElse f Is fMainImage Then Continue For
            f.Close()
            If Not f.IsDisposed Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' 編集モードに準じてコマンドの使用を制限する。
    ''' </summary>
    Public Sub SetEditModeEnabled()
        fMainMenu.btnマスタ管理.Enabled = EditMode
        fMainMenu.btn閲覧者モード.Enabled = EditMode
        fMainMenu.btn管理者モード.Enabled = Not EditMode
        mnuバックアップ復元.Enabled = EditMode
        mnuパスワード設定.Enabled = EditMode

        For Each f As Form In Me.MdiChildren
            For Each name As String In EditButtons
                ' A child that lacks a given button yields Nothing and is skipped. This lets one
                ' name list serve every content window.
                Dim ctl As Control = GetControl(f, name)
                If ctl IsNot Nothing Then ctl.Enabled = EditMode
            Next
        Next
    End Sub

    ''' <summary>
    ''' 現在の編集モードを表示する。
    ''' </summary>
    Public Sub SetEditModeStatus()
        lbl編集モード.Text = If(EditMode, "管理者モード", "閲覧者モード")
        Me.Text = My.Resources.SYS_TITLE & " - " & lbl編集モード.Text
    End Sub

    ' フォルダを選んで 指定フォルダ に入れる
    Private Function SelectFolder(ByVal box As Control) As Boolean
        Using dlg As New FolderBrowserDialog
            ' Returns False on cancel so callers skip their dialog. The chosen path is written
            ' into the passed control's Text.
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Return False
            box.Text = dlg.SelectedPath
        End Using
        Return True
    End Function

    Private Sub mnuバックアップ作成_Click(sender As Object, e As EventArgs) Handles mnuバックアップ作成.Click
        ' A backup starts only after every content window has closed. If one refuses, the command
        ' does nothing.
        If MdiFormClose() = False Then Exit Sub
        Using f As New f013_バックアップ作成
            If SelectFolder(f.指定フォルダ) Then f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuバックアップ復元_Click(sender As Object, e As EventArgs) Handles mnuバックアップ復元.Click
        If MdiFormClose() = False Then Exit Sub
        Using f As New f014_バックアップ復元
            If SelectFolder(f.指定フォルダ) Then f.ShowDialog(Me)
        End Using
        '復元したデータの背景を表示
        fMainImage.SetImage()
    End Sub

    Private Sub mnuパスワード設定_Click(sender As Object, e As EventArgs) Handles mnuパスワード設定.Click
        Using f As New f011_パスワード設定
            f.OldPass = CStr(DLookup(CnData, "T090_オプション", "管理者パスワード", Nothing, ""))
            If f.ShowDialog(Me) = DialogResult.OK Then
                ' The UPDATE has no WHERE clause, so it writes every row of the options table.
                ' OleDb binds the ? placeholder by position, not by the parameter name.
                Using cmd As New OleDb.OleDbCommand("UPDATE T090_オプション SET 管理者パスワード = ?", CnData)
                    cmd.Parameters.AddWithValue("管理者パスワード", f.NewPass)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Using
    End Sub

    Private Sub mnu終了_Click(sender As Object, e As EventArgs) Handles mnu終了.Click
        Me.Close()
    End Sub

    Private Sub mnuヘルプ表示_Click(sender As Object, e As EventArgs) Handles mnuヘルプ表示.Click
        Help.ShowHelp(Me, HelpFilePath)
    End Sub

    Private Sub mnuライセンス登録_Click(sender As Object, e As EventArgs) Handles mnuライセンス登録.Click
        Using f As New f023_ライセンス登録
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuバージョン情報_Click(sender As Object, e As EventArgs) Handles mnuバージョン情報.Click
        Using f As New f009_AboutBox
            f.ShowDialog(Me)
        End Using
    End Sub
End Class
