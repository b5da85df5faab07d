' Keeps the form pinned at the top, just right of the main menu form, and stores its current
' scroll offset in Tag after each scroll or wheel event.
Imports System.Drawing.Drawing2D
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Buttons

Partial Public Class f121_宝物参照
    Inherits System.Windows.Forms.Form

    Private Sub Form_Move(sender As Object, e As EventArgs) Handles Me.Move
        Me.Location = New Point(mMain.fMainMenu.Width, 0)
    End Sub

    Private Sub Form_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll
        ' AutoScrollPosition reports the offset as negative coordinates, so Tag holds a negated
        ' point.
        Me.Tag = Me.AutoScrollPosition
    End Sub

    Private Sub Form_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        Me.Tag = Me.AutoScrollPosition
    End Sub

End Class
