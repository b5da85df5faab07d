' Test helper: runs an action that may open modal message boxes, closes each one
' as it appears and returns their texts, so that no test leaves a box open. Any other
' modal form that opens is handed to drive, which answers it as a user would.
Public Module Modal
    Public Function CloseMessages(ByVal action As Action, Optional ByVal drive As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim driven As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType.Name = "MessageBoxForm" Then
                        texts.Add(String.Join(vbLf, f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                            Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(f)))))
                        f.Close()
                    ElseIf drive IsNot Nothing AndAlso f.Modal Then
                        driven.Add(f)
                        drive(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
            ' The program leaves these undisposed; Mono can't finalize an owned form.
            For Each f As Form In driven
                f.Dispose()
            Next
        End Try
        Return texts
    End Function
End Module
