Imports OnlineBackup

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class InputKeyTests
    Private Function NewSetting() As String
        ' Points the settings at a GUID-named folder under the temp path that is not created here,
        ' so a test can tell whether the key was ever written.
        Dim xml As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"), "OnlineBackupSetting.xml")
        mMain.xmlFile = xml
        mMain.AppSetting = New cAppSetting()
        Return xml
    End Function

    <Fact>
    Public Sub OkStoresAndSavesTheKey()
        Dim xml As String = NewSetting()
        Using f As New fInputKey()
            f.Show()
            ' The surrounding spaces are trimmed before the key is stored.
            f.tbxLicenseKey.Text = " ABCD-EFGH "
            f.btnOK.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal("ABCD-EFGH", mMain.AppSetting.LicenseKey)
        ' Dropping the in-memory setting and reloading proves the key reached the settings file.
        mMain.AppSetting = Nothing
        mMain.LoadAppSetting()
        Assert.Equal("ABCD-EFGH", mMain.AppSetting.LicenseKey)
        Assert.True(File.Exists(xml))
    End Sub

    <Fact>
    Public Sub EmptyKeyIsRefusedAndNothingIsSaved()
        Dim xml As String = NewSetting()
        Using f As New fInputKey()
            f.Show()
            ' Whitespace counts as no key: one message appears, DialogResult stays None so the
            ' dialog stays open, and no file is written.
            f.tbxLicenseKey.Text = "   "
            Dim msgs As List(Of String) = Answer(Sub() f.btnOK.PerformClick(), Nothing)
            Assert.Single(msgs)
            Assert.Contains("ライセンスキーが入力されていません。", msgs(0))
            Assert.Equal(DialogResult.None, f.DialogResult)
            Assert.True(f.Visible)
        End Using
        Assert.Equal("", mMain.AppSetting.LicenseKey)
        Assert.False(File.Exists(xml))
    End Sub
End Class
