Imports System.Reflection
Imports OnlineBackup

' The jobs against the stand-in server (stubs/sftp). The licence check stays in force: each test stands behind it by
' setting what a form derives from a key (user, password, encryption password, remote folder, connection) and running
' the code that follows; a form's Load that holds the check is not run (its handler is taken off).
Public Class JobTests
    Implements IDisposable

    Private Const Remote As String = "/home/s1b00001/s1obackup"
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own work folder, which
    ''' Dispose removes again.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "obt-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly data As String = Path.Combine(work, "DATA")

    ''' <summary>
    ''' Runs before each test. It empties the info, list and file folders but keeps the files at the
    ''' account's top level, creates a data folder with a subfolder, and points both settings files
    ''' into the work folder.
    ''' </summary>
    Public Sub New()
        ' The account as the stand-in makes it: expiration, sizelimit and the empty info, list and file folders.
        For Each p As String In Directory.GetFiles(Remote, "*", SearchOption.AllDirectories)
            If Path.GetDirectoryName(p) <> Remote Then File.Delete(p)
        Next
        Directory.CreateDirectory(Path.Combine(data, "sub"))
        mMain.xmlFileMidenia = Path.Combine(work, "MideniaSetting.xml")
        ' Writes a minimal settings file that holds only DataFileDir, which the jobs read to find
        ' the data folder. The last test overwrites it without that element.
        File.WriteAllText(mMain.xmlFileMidenia, "<?xml version=""1.0""?>" & vbLf & "<cSetting>" & vbLf & "  <DataFileDir>" & data & "</DataFileDir>" & vbLf & "</cSetting>" & vbLf)
        mMain.xmlFile = Path.Combine(work, "OnlineBackupSetting.xml")
        mMain.AppSetting = New cAppSetting() With {.LicenseKey = "ABCD-EFGH"} ' not a key: what Load derives from it fails
        mMain.ServerAddress = "127.0.0.1"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(work, True)
        If Directory.Exists(Path.Combine(Path.GetTempPath(), "DATA")) Then Directory.Delete(Path.Combine(Path.GetTempPath(), "DATA"), True) ' fDownloading's own temp tree
    End Sub

    ''' <summary>
    ''' GetField returns Nothing for an unknown name, so a renamed field surfaces as a
    ''' NullReferenceException at SetValue or GetValue.
    ''' </summary>
    Private Shared Function Field(ByVal o As Object, ByVal name As String) As FieldInfo
        Return o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    Private Shared Sub Run(ByVal o As Object, ByVal name As String)
        ' Calls a private event handler directly, passing the form as sender and empty event
        ' arguments.
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, {o, EventArgs.Empty})
    End Sub

    ' Takes off the Load handler that holds the licence check, so the form can be shown behind it.
    Private Shared Function NoLoad(Of T As Form)(ByVal f As T, ByVal handler As String) As T
        ' A delegate built for the same instance and method equals the one the designer wired,
        ' which lets RemoveHandler find it and take it off.
        RemoveHandler f.Load, DirectCast([Delegate].CreateDelegate(GetType(EventHandler), f, handler), EventHandler)
        Return f
    End Function

    ' What fUploading/fDownloading's Load derives from the key, then the connection it opens.
    Private Function Behind(Of T As Form)(ByVal f As T) As T
        ' Each pair is a private field name and the value it receives.
        For Each kv In {({"UserName", "s1b00001"}), ({"UserPassword", "s1obk-stand-in-pw"}), ({"EncPassword", "enc-pw"}), ({"BkRemoteDirectory", Remote}), ({"BkLocalDirectory", data})}
            Field(f, kv(0)).SetValue(f, kv(1))
        Next
        Dim con As New Rebex.Net.Sftp()
        con.Connect(mMain.ServerAddress, mMain.ServerPort)
        con.Login("s1b00001", "s1obk-stand-in-pw")
        ' The form's own progress handler is hooked to the connection before the connection is
        ' stored in the form's SftpCon field.
        AddHandler con.TransferProgress, DirectCast([Delegate].CreateDelegate(GetType(EventHandler(Of Rebex.Net.SftpTransferProgressEventArgs)), f, "SftpCon_TransferProgress"), EventHandler(Of Rebex.Net.SftpTransferProgressEventArgs))
        Field(f, "SftpCon").SetValue(f, con)
        Return f
    End Function

    ''' <summary>
    ''' Runs one complete upload through the Shown handler and checks the completion label. It
    ''' returns the messages shown, none on success.
    ''' </summary>
    Private Function BackUp() As List(Of String)
        Using f As fUploading = Behind(New fUploading())
            Dim msgs = Answer(Sub() Run(f, "fUpLoading_Shown"), Nothing)
            Assert.Equal("オンラインバックアップを完了しました。", f.Label2.Text)
            Return msgs
        End Using
    End Function

    ''' <summary>
    ''' Remote names start with the original name and a dot, and Single fails unless exactly one
    ''' file matches.
    ''' </summary>
    Private Shared Function RemoteFile(ByVal name As String) As String
        Return Directory.GetFiles(Remote & "/file", name & ".*").Single()
    End Function

    <Fact>
    Public Sub BackUpNowZipsEncryptsUploadsAndKeepsFiveBackups()
        File.WriteAllBytes(Path.Combine(data, "a.mdb"), Enumerable.Range(0, 70000).Select(Function(i) CByte(i Mod 251)).ToArray())
        File.WriteAllText(Path.Combine(data, "sub", "b.txt"), "b")
        Assert.Empty(Directory.GetFiles(Remote & "/info")) ' a fresh account's backup list, which fBackup and fRestore read
        Assert.Empty(BackUp())
        Dim a As String = RemoteFile("a.mdb")
        ' The remote name is the original name, the last write time to the millisecond, a hyphen
        ' and the size in bytes, here 70000.
        Assert.Equal("a.mdb." & File.GetLastWriteTime(Path.Combine(data, "a.mdb")).ToString("yyyyMMddHHmmssfff") & "-70000", Path.GetFileName(a))
        Assert.NotEqual(&H50, File.ReadAllBytes(a)(0)) ' encrypted, not a plain zip ("PK")
        ' No partial-upload leftovers remain once the backup completes.
        Assert.Empty(Directory.GetFiles(Remote & "/file", "*.filepart"))
        ' Each list line holds the remote name, the original name and the folder relative to the
        ' data folder, separated by tabs, with the folder empty at the top level. The lines are
        ' sorted because their order is not fixed.
        Assert.Equal({Path.GetFileName(a) & vbTab & "a.mdb" & vbTab, Path.GetFileName(RemoteFile("b.txt")) & vbTab & "b.txt" & vbTab & "\sub"},
                     File.ReadAllLines(Remote & "/list/manual-01").OrderBy(Function(l) l).ToArray())
        ' an unchanged file is not uploaded again: the marker written on the server stays
        Dim t As DateTime = File.GetLastWriteTime(a)
        ' The remote file gets other content but keeps its time. Its name still encodes the
        ' unchanged local time and size, so later backups leave it alone.
        File.WriteAllText(a, "kept")
        File.SetLastWriteTime(a, t)
        ' Five more backups make six in all, one more than the five that are kept.
        For i As Integer = 1 To 5
            Assert.Empty(BackUp())
        Next
        Assert.Equal("kept", File.ReadAllText(a))
        ' the newest is manual-01 (manual-00 is written, then every backup shifts up by one); five are kept
        Assert.Equal({"manual-01", "manual-02", "manual-03", "manual-04", "manual-05"}, Directory.GetFiles(Remote & "/info").Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n).ToArray())
        Assert.Equal(5, Directory.GetFiles(Remote & "/list").Length)
        ' Cancel while an unchanged file is skipped stops the backup
        Using f As fUploading = Behind(New fUploading())
            ' Reading Handle creates the form's window without showing it.
            Dim h = f.Handle
            ' Cancel is pressed the first time Label3 changes, and the DialogResult check stops it
            ' firing again once cancelled.
            AddHandler f.Label3.TextChanged, Sub() If f.DialogResult = DialogResult.None Then Run(f, "btnCancel_Click")
            Run(f, "fUpLoading_Shown")
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
            Assert.NotEqual("オンラインバックアップを完了しました。", f.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreReplacesTheDataFolderByteForByteAndSkipsEntriesLeavingIt()
        Dim a As String = Path.Combine(data, "a.mdb"), b As String = Path.Combine(data, "sub", "b.txt")
        File.WriteAllBytes(a, Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 7)).ToArray())
        File.WriteAllText(b, "before")
        Dim aBytes As Byte() = File.ReadAllBytes(a)
        BackUp()
        File.Delete(a)
        File.WriteAllText(b, "after")
        File.WriteAllText(Path.Combine(data, "c.txt"), "new")
        ' Adds two list entries whose name or folder climbs out of the data folder. The restore
        ' must write neither of them outside it.
        File.AppendAllText(Remote & "/list/manual-01", Path.GetFileName(RemoteFile("b.txt")) & vbTab & "..\..\evil.txt" & vbTab & vbCrLf &
                           Path.GetFileName(RemoteFile("b.txt")) & vbTab & "evil.txt" & vbTab & "\..\..\out" & vbCrLf)
        ' The constructor takes the name of the backup to restore.
        Using f As fDownloading = Behind(New fDownloading("manual-01"))
            Assert.Empty(Answer(Sub() Run(f, "fDownLoading_Shown"), Nothing))
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal(aBytes, File.ReadAllBytes(a))
        Assert.Equal("before", File.ReadAllText(b))
        ' A file absent from the backup is removed, and restored files take the remote files'
        ' write times.
        Assert.False(File.Exists(Path.Combine(data, "c.txt")))
        Assert.Equal(File.GetLastWriteTime(RemoteFile("a.mdb")), File.GetLastWriteTime(a))
        Assert.Equal(File.GetLastWriteTime(RemoteFile("b.txt")), File.GetLastWriteTime(b))
        Assert.False(File.Exists(Path.Combine(Path.GetTempPath(), "..", "evil.txt")))
        Assert.False(Directory.Exists(Path.Combine(Path.GetTempPath(), "..", "out")))
        ' a backup with no list on the server restores nothing and keeps the data folder
        Using f As fDownloading = Behind(New fDownloading("manual-05"))
            Run(f, "fDownLoading_Shown")
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
        Assert.Equal(aBytes, File.ReadAllBytes(a))
        ' a data folder that does not exist yet is created by the restore
        Directory.Delete(data, True)
        Using f As fDownloading = Behind(New fDownloading("manual-01"))
            Run(f, "fDownLoading_Shown")
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal("before", File.ReadAllText(b))
    End Sub

    <Fact>
    Public Sub AutoBackupIsSavedOnCloseAndTheMenuFollows()
        Using menu As fMenu = NoLoad(New fMenu(), "fMenu_Load")
            menu.Show()
            ' An expiration error set beforehand must survive both toggles.
            menu.ErrorProvider1.SetError(menu.tbxExpiration, "days left") ' as fMenu_Load sets it with few days left
            ' The setting starts off, so the first pass turns it on and the second turns it back
            ' off.
            For Each onOff As Boolean In {True, False}
                menu.btnAutoBackup.PerformClick()
                ' The auto-backup window hides the menu while it is open and shows it again on
                ' close.
                Dim f As fAutoBackup = Application.OpenForms.OfType(Of fAutoBackup)().Single()
                Assert.Equal(Not onOff, f.chkAutoBackup.Checked)
                Assert.False(menu.Visible)
                f.chkAutoBackup.Checked = onOff
                f.btnClose.PerformClick()
                Assert.True(menu.Visible)
                ' Reloading from file proves that closing the window saved the choice.
                mMain.AppSetting = Nothing
                mMain.LoadAppSetting()
                Assert.Equal(onOff, mMain.AppSetting.AutoBackup)
                Assert.Equal(If(onOff, "有効", "無効"), menu.tbxAutoBackup.Text)
                Assert.Equal(Not onOff, menu.lblBackupInfo.Visible)
                ' When off, the info label shows and its text is set on the auto-backup box as an
                ' error. When on, both are cleared.
                Assert.Equal(If(onOff, "", menu.lblBackupInfo.Text), menu.ErrorProvider1.GetError(menu.tbxAutoBackup))
                Assert.Equal("days left", menu.ErrorProvider1.GetError(menu.tbxExpiration))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RenewalLinkOpensItsAddressWithTheDesktopOpener()
        Dim opened As String = Path.Combine(work, "opened")
        File.WriteAllText(Path.Combine(work, "browser.sh"), "echo ""$1"" > " & opened & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & Path.Combine(work, "browser.sh")) ' xdg-open's choice of browser
        Try
            Using menu As New fMenu()
                menu.GetType().GetMethod("lnkRequest_LinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu, {menu.lnkRequest, New LinkLabelLinkClickedEventArgs(Nothing)})
                ' The opener runs in another process, so the test polls up to 50 times at 100 ms,
                ' 5 seconds in all, until the line ends in a newline.
                For i As Integer = 1 To 50
                    If File.Exists(opened) AndAlso File.ReadAllText(opened).EndsWith(vbLf) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                ' The address opened is the one held in the link's Tag.
                Assert.Equal(menu.lnkRequest.Tag.ToString() & vbLf, File.ReadAllText(opened))
            End Using
        Finally
            ' Cleared in Finally so no later test runs the script.
            Environment.SetEnvironmentVariable("BROWSER", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub ListButtonsAskForASelectionAndDeleteAsks()
        Using menu As fMenu = NoLoad(New fMenu(), "fMenu_Load"),
              bk As fBackup = NoLoad(New fBackup(), "fBackup_Load"),
              rs As fRestore = NoLoad(New fRestore(), "fRestore_Load")
            bk.Owner = menu : rs.Owner = menu
            bk.Show() : rs.Show()
            ' With nothing selected, each button only asks for a selection.
            Assert.Equal({"削除を行なう対象のバックアップファイルを選択してください。"}, Firsts(Answer(Sub() bk.btnDelete.PerformClick(), Nothing)))
            Assert.Equal({"復元を行なう対象のバックアップファイルを選択してください。"}, Firsts(Answer(Sub() rs.btnRestore.PerformClick(), Nothing)))
            ' The item's columns are the displayed date and the backup name. The delete question
            ' quotes the date, and answering No leaves the item in the list.
            bk.lvBackupList.Items.Add(New ListViewItem({"2024-01-02 03:04:05", "manual-00"})).Selected = True
            Dim msgs = Answer(Sub() bk.btnDelete.PerformClick(), {DialogResult.No})
            Assert.Contains("「2024-01-02 03:04:05」のバックアップファイルを削除しますか？", msgs.Single())
            Assert.Equal(1, bk.lvBackupList.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub BackUpAndRestoreStopWhenADataFileIsInUse()
        File.WriteAllText(Path.Combine(data, "sub", "b.txt"), "b")
        ' Holding b.txt with FileShare.None keeps a data file in use while both buttons are
        ' pressed.
        Using menu As fMenu = NoLoad(New fMenu(), "fMenu_Load"),
              bk As fBackup = NoLoad(New fBackup(), "fBackup_Load"),
              rs As fRestore = NoLoad(New fRestore(), "fRestore_Load"),
              held As New FileStream(Path.Combine(data, "sub", "b.txt"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            bk.Owner = menu : rs.Owner = menu
            bk.Show() : rs.Show()
            Dim msgs = Answer(Sub() bk.btnBackup.PerformClick(), Yes)
            ' There are three messages: the in-use notice comes second and the stop notice third.
            Assert.Equal(3, msgs.Count)
            Assert.Contains("バックアップ対象に使用中のファイルがあるのでバックアップ処理を中止します。", msgs(1))
            Assert.Contains("データファイルのバックアップを中止しました。", msgs(2))
            ' Restore items belong to the list's first group.
            rs.lvBackupList.Items.Add(New ListViewItem({"2024-01-02 03:04:05", "manual-00"}, rs.lvBackupList.Groups(0))).Selected = True
            msgs = Answer(Sub() rs.btnRestore.PerformClick(), Yes)
            Assert.Equal(3, msgs.Count)
            Assert.Contains("リストア対象に使用中のファイルがあります。リストア処理を中止します。", msgs(1))
            Assert.Contains("データファイルの復元を中止しました。", msgs(2))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutDataFileDirTheDataBesideTheAppIsUsedAndARefusedLogInStops()
        ' With no DataFileDir in the settings, the upload falls back to a DATA folder beside the
        ' application's folder. ShowDialog runs the real Load, whose log-in fails, so one message
        ' and Cancel follow.
        File.WriteAllText(mMain.xmlFileMidenia, "<cSetting/>")
        Using f As New fUploading()
            Dim msgs = Answer(Sub() f.ShowDialog(), Nothing)
            ' GetFullPath resolves any relative segments before the comparison.
            Assert.Equal(Path.Combine(Path.GetDirectoryName(Application.StartupPath), "DATA"), Path.GetFullPath(CStr(Field(f, "BkLocalDirectory").GetValue(f))))
            Assert.Contains("バックアップサーバーの接続に失敗しました。処理を中止します。", msgs.Single())
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
    End Sub
End Class
