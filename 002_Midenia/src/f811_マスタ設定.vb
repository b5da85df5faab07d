' A menu form whose three buttons each open a different master screen (f812, f813, f814) as a
' modal child of this form and dispose it once closed; a separate button closes the menu.
Option Explicit On
Option Strict On

Public Class f811_マスタ設定

    Private Sub f811_マスタ設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'アイコン設定
        Me.Icon = My.Resources.Midenia_Icon

    End Sub

    Private Sub btnMaster1_Click(sender As Object, e As EventArgs) Handles btnMaster1.Click

        Dim openForm As New f812_所蔵者マスタ

        '子画面として開く
        openForm.ShowDialog(Me)
        ' ShowDialog blocks until the child closes, and a modal form is only hidden on close, so
        ' Dispose here releases it.
        openForm.Dispose()

    End Sub

    Private Sub btnMaster2_Click(sender As Object, e As EventArgs) Handles btnMaster2.Click

        Dim openForm As New f813_委託先マスタ

        '子画面として開く
        openForm.ShowDialog(Me)
        openForm.Dispose()

    End Sub

    Private Sub btnMaster3_Click(sender As Object, e As EventArgs) Handles btnMaster3.Click

        Dim openForm As New f814_作者役割マスタ

        '子画面として開く
        openForm.ShowDialog(Me)
        openForm.Dispose()

    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub

End Class
