Imports System.Reflection
Imports Midenia

' Licence registration (f023 with f022, f025, f024 and r023) and mMain.CheckLicense.
Public Class LicenceTests
    ' A CD key in the designer's format whose last character is not its check character: it passes no check.
    Private Const CdKey As String = "123-45678-90123"

    ''' <summary>
    ''' The machine is named by the OS product name, a dot, and six characters of the volume serial
    ''' number starting at index 2.
    ''' </summary>
    Private Shared Function OsId() As String
        Return mMain.GetOSProductName() & "." & mMain.GetOSVolumeSerialNumber().Substring(2, 6)
    End Function

    ''' <summary>
    ''' Fills the company fields and the CD key in the in-memory settings, which the licence windows
    ''' then read.
    ''' </summary>
    Private Shared Sub Company()
        With mMain.AppSetting
            .法人名 = "禅林寺" : .役職名 = "代表役員" : .代表者氏名 = "山田太郎" : .郵便番号 = "100-0001"
            .住所１ = "東京都千代田区千代田" : .TEL = "03-0000-0000" : .MAIL = "info@temple.example" : .CDKey = CdKey
        End With
    End Sub

    <Fact>
    Public Sub CompanyInfoIsEditedFromTheLicenceWindowAndSaved()
        Dim main As f000_Main = MideniaApp.StartMain()
        Dim shown As String = Nothing
        Dim msgs = Answer(Sub() main.mnuライセンス登録.PerformClick(), Yes,
            Sub(f As f023_ライセンス登録)
                ' The company editor opens from the licence window, and shown is read after the
                ' editor has saved, so it holds the name just entered.
                f.法人情報編集.PerformClick()
                shown = f.法人名.Text
                f.btn閉じる.PerformClick()
            End Sub,
            Sub(f As f022_法人情報編集)
                f.役職名.Text = "代表役員" : f.代表者氏名.Text = "山田太郎" : f.TEL.Text = "03-0000-0000"
                f.郵便番号.Text = "100-0001"
                ' This first OK, with the company name still empty, is refused. The second OK
                ' stores the data after the confirmation.
                f.btnOk.PerformClick()
                f.法人名.Text = "禅林寺"
                f.btnOk.PerformClick()
            End Sub)
        Assert.Equal({"「法人名」 に値を入力してください。", "法人情報を保存しますか？"}, Firsts(msgs))
        Assert.Equal("禅林寺", shown)
        ' Closing the licence window leaves the main window showing.
        Assert.True(main.Visible)
        ' Reloading the settings shows the name was written out, not only held in memory.
        mMain.LoadAppSetting()
        Assert.Equal("禅林寺", mMain.AppSetting.法人名)
        Assert.Equal("東京都千代田区千代田", mMain.AppSetting.住所１)
    End Sub

    <Fact>
    Public Sub CdKeyEntryRefusesAnEmptyKeyAWrongCheckCharacterAndAWrongFormat()
        Dim main As f000_Main = MideniaApp.StartMain()
        Dim state As String = Nothing
        Dim msgs = Answer(Sub() main.mnuライセンス登録.PerformClick(), Yes,
            Sub(f As f023_ライセンス登録)
                f.キー登録.PerformClick()
                state = f.認証状態.Text
                f.btn閉じる.PerformClick()
            End Sub,
            Sub(f As f025_ライセンスキー入力)
                ' The three keys are empty, the CdKey constant with its wrong check character, and
                ' thirteen digits with no hyphens; the last two get the same message.
                For Each key As String In {"", CdKey, "1234567890121"}
                    f.CDキー.Text = key : f.ライセンスキー.Text = "ABCD-EFGH"
                    f.btnOK.PerformClick()
                Next
                f.btnCancel.PerformClick()
            End Sub)
        Assert.Equal({"CDキーが入力されていません。", "CDキーが正しくありません。入力内容を確認してください。",
                      "CDキーが正しくありません。入力内容を確認してください。"}, Firsts(msgs))
        ' The licence window reports that authentication is not possible, since no key was
        ' accepted.
        Assert.Equal("ラインセンス認証不可", state)
        mMain.LoadAppSetting()
        ' None of the refused keys was stored.
        Assert.Equal("", mMain.AppSetting.CDKey)
    End Sub

    <Fact>
    Public Sub CheckLicenseRefusesAnEmptyOrWrongCdKey()
        ' Only a data folder is set up here, and CheckLicense runs without the main window.
        MideniaApp.NewDataFolder()
        Dim answers As New List(Of Integer)
        Dim msgs As New List(Of String)
        For Each keys As String() In {({"", ""}), ({CdKey, "ABCD-EFGH"})}
            mMain.AppSetting.CDKey = keys(0) : mMain.AppSetting.LicenseKey = keys(1)
            msgs.AddRange(Answer(Sub() answers.Add(mMain.CheckLicense(True)), Yes))
        Next
        ' CheckLicense(True) returns 1 and shows the same message for the empty key and for the
        ' wrong key.
        Assert.Equal({1, 1}, answers)
        Assert.Equal({"CDキーが登録されていないか、正しくありません。", "CDキーが登録されていないか、正しくありません。"}, Firsts(msgs))
    End Sub

    <Fact>
    Public Sub RegistrationShowsWhatIsSentAndIsNotSentWithoutAValidCdKey()
        Dim main As f000_Main = MideniaApp.StartMain()
        Company()
        Dim shown As String = Nothing
        Dim msgs = Answer(Sub() main.mnuライセンス登録.PerformClick(), Yes,
            Sub(f As f023_ライセンス登録)
                f.btn情報送信.PerformClick()
                f.btn閉じる.PerformClick()
            End Sub,
            Sub(f As f024_登録情報送信)
                shown = f.送信内容.Text
                ' Sending is refused while the CD key fails its check. The preview text was read
                ' before this attempt.
                f.btn送信.PerformClick()
                f.btn閉じる.PerformClick()
            End Sub)
        Assert.Equal({"法人情報とCDキーを登録してから送信してください。"}, Firsts(msgs))
        Assert.Contains("法人名：禅林寺", shown)
        Assert.Contains("CDキー：" & CdKey, shown)
        Assert.Contains("OS：" & OsId(), shown)
    End Sub

    <Fact>
    Public Sub UserRegistrationFormPrintsTheCompanyDataAndOsId()
        Dim main As f000_Main = MideniaApp.StartMain()
        Company()
        Dim rpt As Object = Nothing
        Answer(Sub() main.mnuライセンス登録.PerformClick(), Yes,
            Sub(f As f023_ライセンス登録)
                f.btn用紙印刷.PerformClick()
                f.btn閉じる.PerformClick()
            End Sub,
            Sub(f As f090_PrintViewer)
                rpt = f.ActiveReport
                f.Close()
            End Sub)
        ' The report's controls are non-public properties, so each one is found through reflection
        ' and its Text is read late-bound.
        Dim text = Function(name As String) CStr(rpt.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(rpt).Text)
        Assert.Equal("禅林寺", text("法人名"))
        Assert.Equal("東京都千代田区千代田", text("住所１"))
        Assert.Equal(CdKey, text("CDキー"))
        Assert.Equal(OsId(), text("OS"))
        ' The whole registration form fits on a single page.
        Assert.Equal(1, rpt.Document.Pages.Count)
    End Sub
End Class
