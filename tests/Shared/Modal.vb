' Test helper: runs an action that may open modal forms, so that no test leaves one open. Each message box it opens is
' recorded (its texts joined by line feeds) and answered with answers in turn, the last one repeating (none: closed).
' Each other modal form goes once to the first driver whose parameter type it is, through BeginInvoke so the tick
' returns first, and is disposed afterwards (Mono can't finalize an owned form). Only the innermost run answers.
Public Module Modal
    Public ReadOnly Yes As DialogResult() = {DialogResult.Yes}
    Private depth As Integer

    Public Function Answer(ByVal action As Action, ByVal answers As DialogResult(), ParamArray drivers As [Delegate]()) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)()), driven As New List(Of Form)
        depth += 1
        Dim level As Integer = depth
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                If level <> depth Then Return
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal OrElse Not f.Visible OrElse Not seen.Add(f) Then Continue For
                    If f.GetType.Name = "MessageBoxForm" Then
                        texts.Add(String.Join(vbLf, f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                            Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(f)))))
                        If answers Is Nothing Then f.Close() Else f.DialogResult = answers(Math.Min(texts.Count, answers.Length) - 1)
                    Else
                        Dim d = drivers.FirstOrDefault(Function(x) x.Method.GetParameters()(0).ParameterType.IsInstanceOfType(f))
                        If d Is Nothing Then Continue For
                        driven.Add(f)
                        f.BeginInvoke(d, f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Dispose()
            depth -= 1
            For Each f As Form In driven
                f.Dispose()
            Next
        End Try
        Return texts
    End Function

    ' The first line of each message.
    Public Function Firsts(ByVal texts As List(Of String)) As String()
        Return texts.Select(Function(t) t.Split(vbLf(0))(0)).ToArray()
    End Function
End Module
