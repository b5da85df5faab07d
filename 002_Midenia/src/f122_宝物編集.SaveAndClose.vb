' Saves the edited treasure record, or discards the edit, and closes the form. The save handler
' first flags every empty required field, then, when editing an existing record (RecordAdd False),
' compares the stored update time for RecordId with the one shown so another user's change is not
' overwritten. Only after the user confirms does it call UpdateRecord and SaveRecord, refresh any
' open list form and, for edits, replace the view form with a fresh one for the same RecordId. It
' sets SaveClose before closing the form.
Partial Public Class f122_宝物編集
    Inherits System.Windows.Forms.Form

    Private Sub btn保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn保存F.Click, btn保存H.Click
        Try
            Dim ErrorCount As Integer = 0
            '必須チェック
            ErrorProvider1.Clear()
            If 整理番号.Text.Length = 0 Then
                ErrorProvider1.SetError(整理番号, _
                           "整理番号は必須項目です。")
                ' Only the first empty field gets focus, since ErrorCount is still zero only for
                ' the first failed check.
                If ErrorCount = 0 Then
                    整理番号.Focus()
                End If
                ErrorCount += 1
            End If
            If 作品名.Text.Length = 0 Then
                ErrorProvider1.SetError(作品名, _
                           "作品名は必須項目です。")
                If ErrorCount = 0 Then
                    作品名.Focus()
                End If
                ErrorCount += 1
            End If
            ' Both missing fields are already marked by ErrorProvider1, so one message covers them
            ' and nothing is read or written.
            If ErrorCount > 0 Then
                MessageBox.Show("必須項目に値を入力してください。", "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If


            Dim RowUpdate As DateTime

            '他のユーザーが変更を行っていないことを確認する
            If RecordAdd = False Then
                'テーブルから更新日付を取得
                RowUpdate = mSystem.DLookup(mMain.CnData, "T100_宝物台帳", "更新日時", "宝物台帳ID=" & RecordId, Nothing)
                ' The displayed text is implicitly converted to a date; text that is not a date
                ' throws and reaches the Catch.
                Dim Col更新日時 As DateTime = 更新日時.Text

                ' Comparing formatted strings ignores fractions of a second, e.g. 10:15:30.400 and
                ' 10:15:30.900 both become "…101530" and match.
                If RowUpdate.ToString("yyyyMMddHHmmss") <> Col更新日時.ToString("yyyyMMddHHmmss") Then
                    MessageBox.Show("この宝物情報は他のユーザーによって変更が加えられたため保存できません。編集画面を閉じた後に改めて編集を行なってください。", "保存不可の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If
            End If

            If MessageBox.Show("変更を保存しますか？", "保存の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' UpdateRecord runs before SaveRecord on each confirmed save.
                UpdateRecord()

                'レコードの保存
                SaveRecord()

                If RecordAdd Then

                    '宝物一覧の画面を再描画
                    Dim f As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
                    If f IsNot Nothing Then
                        f.UpdateRecord()
                    End If

                Else

                    '宝物一覧の画面を再描画
                    Dim f As f111_宝物一覧 = mSystem.GetForm("f111_宝物一覧")
                    If f IsNot Nothing Then
                        f.UpdateRecord()
                    End If

                    '宝物参照を開き直す
                    Dim f1 As f121_宝物参照 = mSystem.GetForm("f121_宝物参照")
                    If f1 IsNot Nothing Then
                        f1.Close()
                    End If

                    ' The new view form takes the main image frame's position and size and the
                    ' saved RecordId.
                    Dim f2 As New f121_宝物参照
                    f2.Location = mMain.fMainImage.Location
                    f2.Size = mMain.fMainImage.Size
                    f2.MdiParent = mMain.fMain
                    f2.RecordId = RecordId
                    f2.Show()
                    mMain.fMain.f000_main_Resize(Nothing, Nothing)
                End If

                SaveClose = True
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception is only reported, leaving this form open.
            mSystem.ShowErrorMessage(ex)
        End Try
    End Sub

    Private Sub btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閉じるF.Click, btn閉じるH.Click
        Me.Close()
    End Sub

End Class
