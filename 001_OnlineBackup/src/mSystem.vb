''' <summary>
''' Shows an exception's message in an error dialog and, when found, appends as its location the
''' name between the stack trace's last '.' and last '('.
''' </summary>
Module mSystem
    Public Sub ShowErrorMessage(ByVal ex As Exception)
        Dim msg As String = "エラー：" + ex.Message
        Dim st As Integer = ex.StackTrace.LastIndexOf("(")
        Dim start As Integer = ex.StackTrace.LastIndexOf(".", st)
        If st > 0 And start > 0 Then
            msg += CRLF2 + "場所：" + ex.StackTrace.Substring(start + 1, st - start - 1)
        End If
        MessageBox.Show(msg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Module
