''' <summary>
''' Main menu for the fMain MDI window: it opens the list windows as child forms and switches the
''' shared EditMode flag. Each list button first requires fMain.MdiFormClose to return True. It then
''' opens its form only when GetForm finds none by that name, places it over fMainImage and calls
''' fMain's resize handler. Mode buttons set EditMode and then have fMain update command
''' availability and the mode display.
''' </summary>
Public Class f002_MainMenu

    Public DefWidth As Integer

    Private Sub f002_MainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Width as first shown, captured once at load.
        DefWidth = Me.Width

    End Sub

    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move

        ' Any move snaps the menu back to the top-left of its container, so it cannot be dragged
        ' elsewhere.
        Me.Location = New System.Drawing.Point(0, 0)

    End Sub

    Private Sub btnホーム_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnホーム.Click
        ' The click does nothing beyond calling fMain.MdiFormClose.
        If fMain.MdiFormClose = False Then Exit Sub

    End Sub

    Private Sub btn宝物一覧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn宝物一覧.Click
        If fMain.MdiFormClose = False Then Exit Sub

        ' The name lookup keeps a single instance; a second click leaves the open window as it is.
        If GetForm("f111_宝物一覧") Is Nothing Then
            Dim objForm As New f111_宝物一覧
            objForm.Location = fMainImage.Location
            objForm.Size = fMainImage.Size
            objForm.MdiParent = fMain
            objForm.Show()

            ' Called with Nothing arguments so fMain lays out again with the new child present.
            fMain.f000_main_Resize(Nothing, Nothing)
        End If

    End Sub

    Private Sub btn作者一覧_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn作者一覧.Click
        If fMain.MdiFormClose = False Then Exit Sub

        If GetForm("f211_作者一覧") Is Nothing Then
            Dim objForm As New f211_作者一覧
            objForm.Location = fMainImage.Location
            objForm.Size = fMainImage.Size
            objForm.MdiParent = fMain
            objForm.Show()

            fMain.f000_main_Resize(Nothing, Nothing)
        End If

    End Sub

    Private Sub btn貸出一覧_Click(sender As System.Object, e As System.EventArgs) Handles btn貸出一覧.Click
        If fMain.MdiFormClose = False Then Exit Sub

        If GetForm("f311_貸出一覧") Is Nothing Then
            Dim objForm As New f311_貸出一覧
            objForm.Location = fMainImage.Location
            objForm.Size = fMainImage.Size
            objForm.MdiParent = fMain
            objForm.Show()

            fMain.f000_main_Resize(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnマスタ管理_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnマスタ管理.Click
        Dim frmObj As New f811_マスタ設定

        frmObj.ShowDialog(Me)
        ' ShowDialog does not dispose the form on close, so it is released here.
        frmObj.Dispose()

    End Sub

    Private Sub btn閲覧者モード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閲覧者モード.Click
        EditMode = False
        fMain.SetEditModeEnabled()   '編集モード状態に準じてコマンドの使用制限
        fMain.SetEditModeStatus()    '現在の編集モードを表示

        MessageBox.Show("閲覧者モードへ切り替えました。", _
            "編集モードの切り替え", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btn管理者モード_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn管理者モード.Click
        Dim strPass As String, frmObj As f012_パスワード入力

        strPass = CStr(DLookup(CnData, "T090_オプション", "管理者パスワード", Nothing, ""))
        ' An empty or missing password skips the prompt and enters admin mode directly.
        If strPass.Length > 0 Then
            frmObj = New f012_パスワード入力
            With frmObj
                .Message = "管理者パスワードを入力してください。"
                .Pass = strPass
                ' Any result other than OK returns early, leaving EditMode unchanged.
                If .ShowDialog <> DialogResult.OK Then Exit Sub
            End With
        End If

        EditMode = True
        fMain.SetEditModeEnabled()   '編集モード状態に準じてコマンドの使用制限
        fMain.SetEditModeStatus()    '現在の編集モードを表示

        MessageBox.Show("管理者モードへ切り替えました。", _
            "編集モードの切り替え", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


End Class
