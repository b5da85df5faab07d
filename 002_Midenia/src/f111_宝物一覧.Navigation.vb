' Keeps the treasure list form pinned beside the main menu, stores its scroll position in Tag
' after scrolling or wheel moves, and rebuilds the matching header and footer page navigation from
' RecordCnt, Page, Pages and ListViewCnt. SetPageNavi first sets the result-count labels, then
' works out a window of up to ten page numbers. It hides every navigation control and shows only
' those that apply, with each clickable label's Tag holding the page it leads to.
Option Compare Text
Option Explicit On

Partial Public Class f111_宝物一覧
    Inherits System.Windows.Forms.Form

    Private Sub Form_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Any move puts the form back at the right edge of the main menu, at the top.
        Me.Location = New System.Drawing.Point(mMain.fMainMenu.Width, 0)
    End Sub
    Private Sub Form_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll

        ' Tag keeps the last scroll position; a wheel move updates it the same way.
        Me.Tag = Me.AutoScrollPosition
    End Sub
    Private Sub Form_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        Me.Tag = Me.AutoScrollPosition
    End Sub

    Private Sub SetPageNavi()
        '########################################
        'ページナビゲーション

        Dim I As Integer
        Dim PageNaviStartNo As Integer
        Dim PageNaviEndNo As Integer
        Dim ResultsStartNo As Integer
        Dim ResultsEndNo As Integer

        Try
            '検索件数のチェック
            If RecordCnt = 0 Then
                ' With no matches, the table count from mSystem.DCount decides which message
                ' shows: an empty label when it reports zero, otherwise a not-found message.
                If mSystem.DCount(mMain.CnData, "T100_宝物台帳", Nothing, 0) = 0 Then
                    'データ数がゼロ件の場合はラベルを消す
                    lbl検索結果件数H.Text = ""
                    lbl検索結果件数F.Text = lbl検索結果件数H.Text
                    pnlItemsFooter.Visible = False
                Else
                    lbl検索結果件数H.Text = "条件に一致する宝物は見つかりませんでした。"
                    lbl検索結果件数F.Text = lbl検索結果件数H.Text
                    pnlItemsFooter.Visible = False
                End If
            Else
                '開始レコードの算出
                ResultsStartNo = ListViewCnt * (Page - 1) + 1

                '終端レコードの算出
                If ListViewCnt * Page < RecordCnt Then
                    ' With ListViewCnt 20, Page 3 and RecordCnt 45, the start is 41 and 60 is not
                    ' below 45, so the end is clamped to 45.
                    ResultsEndNo = ListViewCnt * Page
                Else
                    ResultsEndNo = RecordCnt
                End If

                '件数ラベルセット
                lbl検索結果件数H.Text = String.Format("検索結果（ {0,0:#,##0} 件中 {1,0:#,##0}～{2,0:#,##0} 件を表示 ）", RecordCnt, ResultsStartNo, ResultsEndNo)
                lbl検索結果件数F.Text = lbl検索結果件数H.Text
                pnlItemsFooter.Visible = True
            End If

            '10ページ単位で表示する場合のページ数の算出
            If Page - 4 < Pages - 9 Then
                ' The window tries to keep the current page fifth, but near the end it shifts left
                ' to still show ten pages: Page 12 of 30 gives 8–17, and Page 28 of 30 gives
                ' 21–30.
                PageNaviStartNo = Page - 4
            Else
                PageNaviStartNo = Pages - 9
            End If

            If PageNaviStartNo < 1 Then
                ' With few pages both bounds clamp: Page 2 of 5 gives a start of -4 raised to 1,
                ' and an end of 10 lowered to 5. If Pages is 0, the end becomes 0 and the loop
                ' below runs no times.
                PageNaviStartNo = 1
            End If

            'もし終端ページがページ総数を超えている場合の補正
            PageNaviEndNo = PageNaviStartNo + 9
            If PageNaviEndNo > Pages Then
                PageNaviEndNo = Pages
            End If

            '全てのコントロールを非表示に設定
            flpPageNaviH.Visible = False
            ' Everything is hidden first because the steps below only ever make labels visible;
            ' without this, labels from an earlier page would stay shown.
            flpPageNaviF.Visible = False

            For Each wC As Control In flpPageNaviH.Controls
                wC.Visible = False
            Next

            For Each wC As Control In flpPageNaviF.Controls
                wC.Visible = False
            Next

            'コントロールの設定
            For I = PageNaviStartNo To PageNaviEndNo
                'ヘッダー
                Dim wLblH As Label = mSystem.GetControl(Me, "lblPageNavi" & I - PageNaviStartNo & "H")
                'フッター
                Dim wLblF As Label = mSystem.GetControl(Me, "lblPageNavi" & I - PageNaviStartNo & "F")

                ' Labels are found by offset within the window, so lblPageNavi0H holds the first
                ' page in the window, not page 1.
                If I = Page Then
                    'カレントページの設定
                    'ヘッダー
                    wLblH.Visible = True
                    wLblH.Text = I
                    ' The current page gets no Tag and a default cursor, so it carries no target
                    ' page, unlike the other labels.
                    wLblH.Tag = Nothing
                    wLblH.ForeColor = System.Drawing.Color.White
                    wLblH.BackColor = System.Drawing.Color.DarkGray
                    wLblH.Cursor = Cursors.Default
                    'フッター
                    wLblF.Visible = True
                    wLblF.Text = I
                    wLblF.Tag = Nothing
                    wLblF.ForeColor = System.Drawing.Color.White
                    wLblF.BackColor = System.Drawing.Color.DarkGray
                    wLblF.Cursor = Cursors.Default
                Else
                    'ヘッダー
                    wLblH.Visible = True
                    wLblH.Text = I
                    wLblH.Tag = I
                    wLblH.ForeColor = System.Drawing.SystemColors.ControlText
                    wLblH.BackColor = System.Drawing.Color.White
                    wLblH.Cursor = Cursors.Hand
                    'フッター
                    wLblF.Visible = True
                    wLblF.Text = I
                    wLblF.Tag = I
                    wLblF.ForeColor = System.Drawing.SystemColors.ControlText
                    wLblF.BackColor = System.Drawing.Color.White
                    wLblF.Cursor = Cursors.Hand
                End If
            Next

            '最前ページに移動
            If PageNaviStartNo > 1 Then
                '最前ページ
                'ヘッダー
                lblPagenaviFH.Visible = True
                lblPagenaviFH.Text = 1
                ' The first-page label is needed only when page 1 has scrolled out of the window.
                lblPagenaviFH.Tag = 1
                'フッター
                lblPagenaviFF.Visible = True
                lblPagenaviFF.Text = 1
                lblPagenaviFF.Tag = 1
            End If

            '最後ページに移動
            If PageNaviEndNo < Pages Then
                '最後ページ
                'ヘッダー
                lblPageNaviLH.Visible = True
                lblPageNaviLH.Text = Pages
                lblPageNaviLH.Tag = Pages
                'フッター
                lblPageNaviLF.Visible = True
                lblPageNaviLF.Text = Pages
                lblPageNaviLF.Tag = Pages
            End If

            '「…」ラベル（前）
            If PageNaviStartNo > 2 Then
                'ヘッダー
                lblPageNaviPCH.Visible = True
                'フッター
                lblPageNaviPCF.Visible = True
            End If

            '「…」ラベル（次）
            If PageNaviEndNo < Pages - 1 Then
                'ヘッダー
                lblPageNaviNCH.Visible = True
                'フッター
                lblPageNaviNCF.Visible = True
            End If

            '状況によって、前ページボタン、次ページボタンを表示
            If Page > 1 Then
                '前ページボタン
                'ヘッダー
                lblPagenaviPH.Visible = True
                ' The previous and next labels show no page number, and their Tag is the
                ' neighbouring page.
                lblPagenaviPH.Tag = Page - 1
                'フッター
                lblPagenaviPF.Visible = True
                lblPagenaviPF.Tag = Page - 1
            End If

            If Page < Pages Then
                '次ページボタン
                'ヘッダー
                lblPageNaviNH.Visible = True
                lblPageNaviNH.Tag = Page + 1
                'フッター
                lblPageNaviNF.Visible = True
                lblPageNaviNF.Tag = Page + 1
            End If

            'ページナビゲーションコントロールを中央寄せ（ヘッダー）
            flpPageNaviH.Width = 0
            ' Left is derived from the panel's width as read back after this assignment, then
            ' halved against the header panel width.
            flpPageNaviH.Left = (pnlItemsHeader.Width - flpPageNaviH.Width) / 2

            'ページナビゲーションコントロールを中央寄せ（フッター）
            flpPageNaviF.Width = 0
            flpPageNaviF.Left = (pnlItemsFooter.Width - flpPageNaviF.Width) / 2

            'ページナビゲーションパネルの表示
            'ヘッダー
            flpPageNaviH.Visible = True
            'フッター
            flpPageNaviF.Visible = True

        Catch ex As Exception
            ' On failure the navigation panels may stay hidden, because they were hidden before
            ' the error occurred.
            ShowErrorMessage(ex)
        End Try

    End Sub

End Class
