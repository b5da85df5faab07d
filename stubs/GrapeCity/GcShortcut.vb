' Stand-in for GrapeCity.Win.Editors.GcShortcut and ShortcutCollection (InputMan-style shortcut
' keys). SetShortcuts(ctl, keys/targets/actions) makes the keys run their action on the control:
' NextControl (target = the GcShortcut: focus moves on in tab order), Copy, Paste, Cut, SelectAll,
' ShortcutClear (empty the box) and ApplyRecommendedValue (combo: take the first item starting with
' the typed text).
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class ShortcutCollection
        Friend ReadOnly Keys As Keys()
        Friend ReadOnly Targets As Object()
        Friend ReadOnly Actions As String()

        Public Sub New(keys As Keys(), targets As Object(), actions As String())
            Me.Keys = keys
            Me.Targets = targets
            Me.Actions = actions
        End Sub

        Friend Function IndexOf(key As Keys) As Integer
            Return Array.IndexOf(Keys, key)
        End Function
    End Class

    Public Class GcShortcut
        Inherits Component

        Private ReadOnly _shortcuts As New Dictionary(Of Control, ShortcutCollection)

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetShortcuts(ctl As Control, shortcuts As ShortcutCollection)
            If Not _shortcuts.ContainsKey(ctl) Then
                AddHandler ctl.PreviewKeyDown, AddressOf ctl_PreviewKeyDown
                AddHandler ctl.KeyDown, AddressOf ctl_KeyDown
            End If
            _shortcuts(ctl) = shortcuts
        End Sub

        Private Function 対象(ctl As Control, key As Keys) As Integer
            Dim sc As ShortcutCollection = Nothing
            If Not _shortcuts.TryGetValue(ctl, sc) Then Return -1
            ' 開いているドロップダウンの Enter は項目の選択に使う。
            If key = Keys.Enter AndAlso TypeOf ctl Is ComboBox AndAlso CType(ctl, ComboBox).DroppedDown Then Return -1
            Return sc.IndexOf(key)
        End Function

        ' 割り当てたキーは既定のダイアログ処理（AcceptButton など）に渡さず KeyDown に回す。
        Private Sub ctl_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs)
            If 対象(CType(sender, Control), e.KeyData) >= 0 Then e.IsInputKey = True
        End Sub

        Private Sub ctl_KeyDown(sender As Object, e As KeyEventArgs)
            Dim ctl As Control = CType(sender, Control)
            Dim i As Integer = 対象(ctl, e.KeyData)
            If i < 0 Then Return
            Dim sc As ShortcutCollection = _shortcuts(ctl)
            Dim target As Control = TryCast(sc.Targets(i), Control)
            If target Is Nothing Then target = ctl
            If 実行(ctl, target, sc.Actions(i)) Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        Private Function 実行(ctl As Control, target As Control, action As String) As Boolean
            Dim tb As TextBoxBase = TryCast(target, TextBoxBase)
            Dim cb As ComboBox = TryCast(target, ComboBox)
            Dim editable As Boolean = cb IsNot Nothing AndAlso cb.DropDownStyle <> ComboBoxStyle.DropDownList
            Select Case action
                Case "NextControl"
                    Dim f As Form = ctl.FindForm
                    If f Is Nothing Then Return False
                    f.SelectNextControl(ctl, True, True, True, True)
                Case "Copy"
                    If tb IsNot Nothing Then
                        tb.Copy()
                    ElseIf editable AndAlso cb.SelectionLength > 0 Then
                        Clipboard.SetText(cb.SelectedText)
                    End If
                Case "Cut"
                    If tb IsNot Nothing Then
                        If Not tb.ReadOnly Then tb.Cut() Else tb.Copy()
                    ElseIf editable AndAlso cb.SelectionLength > 0 Then
                        Clipboard.SetText(cb.SelectedText)
                        cb.SelectedText = ""
                    End If
                Case "Paste"
                    If tb IsNot Nothing Then
                        If Not tb.ReadOnly Then tb.Paste()
                    ElseIf editable AndAlso Clipboard.ContainsText Then
                        cb.SelectedText = Clipboard.GetText
                    End If
                Case "SelectAll"
                    If tb IsNot Nothing Then
                        tb.SelectAll()
                    ElseIf editable Then
                        cb.SelectAll()
                    End If
                Case "ShortcutClear"
                    If tb IsNot Nothing Then
                        If Not tb.ReadOnly Then tb.Clear()
                    ElseIf editable Then
                        cb.Text = ""
                    ElseIf cb IsNot Nothing Then
                        cb.SelectedIndex = -1
                    End If
                Case "ApplyRecommendedValue"
                    If cb Is Nothing Then Return False
                    Dim index As Integer = cb.FindString(cb.Text)
                    If index >= 0 Then cb.SelectedIndex = index
                Case Else
                    Return False
            End Select
            Return True
        End Function
    End Class

End Namespace
