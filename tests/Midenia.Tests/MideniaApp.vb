Imports Midenia

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Test helper: a fresh data folder with a database made from the shipped schema, the main window
' started on it as the program starts it, and SQL on its connection.
Public Module MideniaApp
    Public Function NewDataFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "midenia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, mMain.DataFileName))
            cn.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = cn.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(MideniaApp).Assembly.Location), "Midenia.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        mMain.xmlFile = Path.Combine(dir, "MideniaSetting.xml")
        mMain.AppSetting = New cAppSetting With {.DataFileDir = dir}
        mMain.SaveAppSetting()
        Return dir
    End Function

    ' Closes a main window left by an earlier test, then starts a new one on a new data folder.
    Public Function StartMain() As f000_Main
        If mMain.fMain IsNot Nothing AndAlso Not mMain.fMain.IsDisposed Then mMain.fMain.Close()
        ' The closed window's menu and background go too: the new window's Resize would lay them out.
        mMain.fMainMenu = Nothing : mMain.fMainImage = Nothing
        mMain.EditMode = False
        NewDataFolder()
        Dim f As New f000_Main()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Runs sql (Jet SQL, values for its ? marks) on the program's open connection; returns the first column of the first row.
    Public Function Query(ByVal sql As String, ParamArray values As Object()) As Object
        ' The program's own OleDbCommand (the name is also in System.Data.dll).
        Dim cmd As Object = Activator.CreateInstance(GetType(mMain).Assembly.GetType("System.Data.OleDb.OleDbCommand"), sql, mMain.CnData)
        For Each v As Object In values
            cmd.Parameters.AddWithValue("", v)
        Next
        Dim r As Object = cmd.ExecuteReader()
        Query = If(r.Read(), r(0), Nothing)
        r.Close()
    End Function

    ' Runs action, answering Yes, while the database refuses every insert into table; returns the messages.
    Public Function Refused(ByVal table As String, ByVal action As Action) As List(Of String)
        Query("CREATE TRIGGER refuse BEFORE INSERT ON " & table & " BEGIN SELECT RAISE(ABORT, 'refused'); END")
        Try
            Return Answer(action, Yes)
        Finally
            Query("DROP TRIGGER refuse")
        End Try
    End Function
End Module
