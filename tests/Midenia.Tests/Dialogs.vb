Imports System.Reflection

' Test helper for issue 10's tests: runs an action; each message box it opens is recorded and answered
' (the answers in turn, the last one repeating), and each form named in drivers that it opens with
' ShowDialog is handed once to its driver, which works it as a user would.
Friend Module Dialogs
    Public Function Run(ByVal action As Action, ByVal answers As DialogResult(), ParamArray drivers As Object()) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim n As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If seen.Contains(f) OrElse Not f.Visible Then Continue For
                    If f.GetType.Name = "MessageBoxForm" Then
                        seen.Add(f)
                        texts.Add(String.Join(vbLf, f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                            Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(f)))))
                        f.DialogResult = answers(Math.Min(n, answers.Length - 1))
                        n += 1
                    Else
                        For i As Integer = 0 To drivers.Length - 1 Step 2
                            If f.Name = CStr(drivers(i)) Then
                                seen.Add(f)
                                Dim drive As Action(Of Form) = CType(drivers(i + 1), Action(Of Form))
                                f.BeginInvoke(Sub() drive(f))
                            End If
                        Next
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Dispose()
            ' Dialogs the code leaves undisposed after ShowDialog are disposed here, not by the finalizer.
            For Each f As Form In seen
                If Not f.IsDisposed AndAlso f.GetType.Name <> "MessageBoxForm" Then f.Dispose()
            Next
        End Try
        Return texts
    End Function

    ' The first line of each message.
    Public Function Firsts(ByVal texts As List(Of String)) As String()
        Return texts.Select(Function(t) t.Split(vbLf(0))(0)).ToArray()
    End Function

    ' Reads or writes the program's database file directly.
    Public Function Query(ByVal sql As String, ParamArray values As Object()) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Midenia.mMain.DataFileDir, Midenia.mMain.DataFileName))
            cn.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = cn.CreateCommand()
                cmd.CommandText = sql
                For Each v As Object In values
                    cmd.Parameters.AddWithValue(Nothing, v)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
