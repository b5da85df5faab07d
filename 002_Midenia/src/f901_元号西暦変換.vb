''' <summary>
''' 元号と西暦の年を相互に変換し、呼び出し元の西暦年・和暦年の欄（cSeireki / cWareki）に書き込む。
''' 和暦年は「昭和35」のように元号と年（1年は「元」）で表す。
''' </summary>
Public Class f901_元号西暦変換
    ''' <summary>
    ''' The caller sets both boxes before showing the form. Load reads them, and SetResult writes
    ''' the result back into them.
    ''' </summary>
    Public cSeireki As GrapeCity.Win.Editors.GcTextBox
    Public cWareki As GrapeCity.Win.Editors.GcTextBox

    '元号、元年の西暦、最終年（令和は 0 = 上限なし）
    Private ReadOnly Gengo() As String = {"明治", "大正", "昭和", "平成", "令和"}
    Private ReadOnly GengoStart() As Integer = {1868, 1912, 1926, 1989, 2019}
    ''' <summary>
    ''' These arrays are parallel, indexed like Gengo. GengoEnd holds the era's last year number.
    ''' </summary>
    Private ReadOnly GengoEnd() As Integer = {45, 15, 64, 31, 0}

    Private Sub f901_元号西暦変換_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Midenia_Icon
        HelpProvider1.HelpNamespace = HelpFilePath
        西暦年.Text = cSeireki.Text
        和暦年.Text = cWareki.Text
    End Sub

    Private Sub btn元号西暦_Click(sender As Object, e As EventArgs) Handles btn元号西暦.Click
        ErrorProvider1.Clear()
        ' Narrow turns full-width input into half-width, so "昭和３５" parses the same as "昭和35".
        Dim s As String = StrConv(和暦年.Text.Trim, VbStrConv.Narrow)
        Dim g As Integer = -1
        ' The first two characters name the era. At least one more character must follow for the
        ' year.
        If s.Length > 2 Then g = Array.IndexOf(Gengo, s.Substring(0, 2))
        If g < 0 Then
            Refuse(和暦年, "元号は明治・大正・昭和・平成・令和のいずれかで、「昭和35」のように入力してください。")
            Exit Sub
        End If
        Dim y As Integer
        s = s.Substring(2).Trim
        If s = "元" Then s = "1"
        If Not Integer.TryParse(s, y) OrElse y < 1 OrElse (GengoEnd(g) > 0 AndAlso y > GengoEnd(g)) Then
            Refuse(和暦年, Gengo(g) & "の年は 1 から " & If(GengoEnd(g) > 0, GengoEnd(g).ToString, "") & " までです。")
            Exit Sub
        End If
        ' For example, 昭和35 gives 1926 + 35 - 1 = 1960.
        SetResult(GengoStart(g) + y - 1, g, y)
    End Sub

    Private Sub btn西暦元号_Click(sender As Object, e As EventArgs) Handles btn西暦元号.Click
        ErrorProvider1.Clear()
        Dim y As Integer
        ' Years from the first era's start (1868) up to 9999 are accepted.
        If Not Integer.TryParse(StrConv(西暦年.Text.Trim, VbStrConv.Narrow), y) OrElse y < GengoStart(0) OrElse y > 9999 Then
            Refuse(西暦年, "西暦年は " & GengoStart(0) & " から 9999 までの数字で入力してください。")
            Exit Sub
        End If
        ' 改元の年は新しい元号で表す
        Dim g As Integer = Gengo.Length - 1
        ' This steps back from the latest era to the first one starting in or before y. For
        ' example, 1989 gives 平成元, and 1988 gives 昭和63.
        While GengoStart(g) > y
            g -= 1
        End While
        SetResult(y, g, y - GengoStart(g) + 1)
    End Sub

    Private Sub Refuse(ByVal ctl As Control, ByVal msg As String)
        ErrorProvider1.SetError(ctl, msg)
        MessageBox.Show(msg, "入力項目の確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ctl.Focus()
    End Sub

    Private Sub SetResult(ByVal seireki As Integer, ByVal g As Integer, ByVal n As Integer)
        cSeireki.Text = seireki.ToString
        cWareki.Text = Gengo(g) & If(n = 1, "元", n.ToString)
        ' DialogResult OK tells the caller that cSeireki and cWareki were written.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btn閉じる_Click(sender As Object, e As EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub
End Class
