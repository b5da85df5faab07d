Imports Midenia

Public Class MainTests
    <Fact>
    Public Sub StartShowsMenuAndBackgroundBesideIt()
        Dim f As f000_Main = MideniaApp.StartMain()
        Assert.Same(f, mMain.fMain)
        Assert.Equal(ConnectionState.Open, mMain.CnData.State)
        Assert.Contains(mMain.fMainMenu, f.MdiChildren)
        Assert.Contains(mMain.fMainImage, f.MdiChildren)
        Assert.Equal(New Point(mMain.fMainMenu.Width, 0), mMain.fMainImage.Location)
        Assert.False(mMain.fMainMenu.btnマスタ管理.Enabled)
        f.Close()
        Assert.Null(mMain.CnData)
    End Sub
End Class
