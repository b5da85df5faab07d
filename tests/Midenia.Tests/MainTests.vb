Imports Midenia

''' <summary>
''' Start-up layout of the main window, and what closing it does.
''' </summary>
Public Class MainTests
    <Fact>
    Public Sub StartShowsMenuAndBackgroundBesideIt()
        Dim f As f000_Main = MideniaApp.StartMain()
        ' StartMain returns the main window and also records it in mMain.fMain.
        Assert.Same(f, mMain.fMain)
        Assert.Contains(mMain.fMainMenu, f.MdiChildren)
        Assert.Contains(mMain.fMainImage, f.MdiChildren)
        ' The background window sits to the right of the menu, at the menu's width.
        Assert.Equal(New Point(mMain.fMainMenu.Width, 0), mMain.fMainImage.Location)
        ' The master button starts disabled, because no switch to administrator mode has happened
        ' yet.
        Assert.False(mMain.fMainMenu.btnマスタ管理.Enabled)
        f.Close()
        ' Closing the main window drops the data connection.
        Assert.Null(mMain.CnData)
    End Sub
End Class

Public Class EditModeTests
    <Fact>
    Public Sub AdminModeAsksForStoredPasswordThenViewerModeTurnsItOff()
        Dim f As f000_Main = MideniaApp.StartMain()
        ' The password is stored encrypted with mMain.EncPassword(), the same key used when a
        ' password is set from the menu.
        Query("UPDATE T090_オプション SET 管理者パスワード = ?", mStringEnc.EncryptString("himitsu", mMain.EncPassword()))
        Dim msgs = Answer(Sub() mMain.fMainMenu.btn管理者モード.PerformClick(), Nothing,
            Sub(p As f012_パスワード入力)
                p.パスワード.Text = "wrong" : p.btnOK.PerformClick()
                p.パスワード.Text = "himitsu" : p.btnOK.PerformClick()
            End Sub)
        Assert.Contains(msgs, Function(m) m.Contains("パスワードに誤りがあります。"))
        Assert.Contains(msgs, Function(m) m.Contains("管理者モードへ切り替えました。"))
        Assert.True(mMain.EditMode)
        Assert.True(mMain.fMainMenu.btnマスタ管理.Enabled)
        Assert.True(mMain.fMainMenu.btn閲覧者モード.Enabled)
        Assert.False(mMain.fMainMenu.btn管理者モード.Enabled)
        ' The mode label on the main window follows the switch.
        Assert.Equal("管理者モード", f.lbl編集モード.Text)

        Answer(Sub() mMain.fMainMenu.btn閲覧者モード.PerformClick(), Nothing)
        Assert.False(mMain.EditMode)
        Assert.False(mMain.fMainMenu.btnマスタ管理.Enabled)
        Assert.True(mMain.fMainMenu.btn管理者モード.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub HomeClosesContentWindowsUnlessOneRefuses()
        Dim f As f000_Main = MideniaApp.StartMain()
        Dim child As New Form With {.MdiParent = f}
        child.Show()
        Dim stubborn As New Form With {.MdiParent = f}
        Dim refuse As FormClosingEventHandler = Sub(s, e) e.Cancel = True
        AddHandler stubborn.FormClosing, refuse
        stubborn.Show()
        ' MdiFormClose returns False when any child cancels its close, yet it still closes the
        ' other children.
        Assert.False(f.MdiFormClose())
        Assert.True(child.IsDisposed)
        Assert.False(stubborn.IsDisposed)
        RemoveHandler stubborn.FormClosing, refuse
        mMain.fMainMenu.btnホーム.PerformClick()
        Assert.True(stubborn.IsDisposed)
        ' Only the menu and background windows remain after Home.
        Assert.Equal(2, f.MdiChildren.Length)
        f.Close()
    End Sub
End Class
