''' <summary>
''' Menu form with no state of its own; each button opens a fresh settings dialog, so nothing
''' carries over between runs.
''' </summary>
Public Class f116_宝物印刷

    '********************************************************************************
    'Form       :   f116_宝物印刷(Form)
    '
    'Form Function Note :
    'Format         Name                    Abstract
    '--------------------------------------------------------------------------------
    'Private Sub    f116_宝物印刷_Load       Form Loadイベント
    'Private Sub    btnReport1_Click        宝物台帳印刷設定
    'Private Sub    btnReport2_Click        宝物目録印刷設定
    'Private Sub    btnReport3_Click        図版目録印刷設定
    'Private Sub    btnExport_Click         テキストデータ作成(Export)
    'Private Sub    btn閉じる_Click          閉じる(Close)
    '********************************************************************************

    '/// <summary>
    '/// 初期処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub f116_宝物印刷_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Midenia_Icon

    End Sub

    '/// <summary>
    '/// 宝物台帳
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btnReport1_Click(sender As Object, e As EventArgs) Handles btnReport1.Click

        Dim frm = New Midenia.f161_宝物台帳印刷設定
        ' Modal with this form as owner, so the menu is blocked until the dialog closes and only
        ' one dialog can be open at a time.
        frm.ShowDialog(Me)
        frm.Dispose()

    End Sub

    '/// <summary>
    '/// 宝物目録
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btnReport2_Click(sender As Object, e As EventArgs) Handles btnReport2.Click

        Dim frm = New Midenia.f162_宝物目録印刷設定
        frm.ShowDialog(Me)
        frm.Dispose()

    End Sub

    '/// <summary>
    '/// 図版目録
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btnReport3_Click(sender As Object, e As EventArgs) Handles btnReport3.Click

        Dim frm = New Midenia.f163_図版目録印刷設定
        frm.ShowDialog(Me)
        frm.Dispose()

    End Sub

    '/// <summary>
    '/// テキストデータ作成
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim frm = New Midenia.f169_宝物テキスト出力設定
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    '/// <summary>
    '/// 閉じる
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        ' DialogResult alone closes the form only when it is shown modally; Close() also ends it
        ' when it is shown modeless. Escape reaches here through CancelButton.
        Me.Close()
    End Sub
End Class
