''' <summary>
''' Menu form whose buttons each open a settings dialog modally, owned by this form, or close it.
''' </summary>
Public Class f316_貸出印刷

    Private Sub f316_貸出印刷_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon
    End Sub

    Private Sub btnReport1_Click(sender As Object, e As EventArgs) Handles btnReport1.Click
        Dim f As New f361_貸出台帳印刷設定
        f.ShowDialog(Me)
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after the modal call returns.
        f.Dispose()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim f As New f369_貸出テキスト出力設定
        f.ShowDialog(Me)
        f.Dispose()
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
