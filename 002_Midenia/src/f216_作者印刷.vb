''' <summary>
''' Lets the user open either of two settings dialogs modally over this form, or close the form;
''' each click builds a new dialog instance and disposes it once it closes.
''' </summary>
Public Class f216_作者印刷

    Private Sub f216_作者印刷_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '(F)アイコンの読み込み
        Me.Icon = My.Resources.Midenia_Icon

    End Sub

    Private Sub btnReport1_Click(sender As Object, e As EventArgs) Handles btnReport1.Click
        Dim frm As f261_作者台帳印刷設定 = New f261_作者台帳印刷設定
        frm.ShowDialog(Me)
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is released
        ' here explicitly.
        frm.Dispose()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim frm As f269_作者テキスト出力設定 = New f269_作者テキスト出力設定
        ' Blocks until the export dialog closes.
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close() '閉じる
    End Sub
End Class
