''' <summary>
''' 宝物目録（A3横長・袋とじ）。データと書式は r123_宝物目録A4 と同じで、用紙を A3 横にし、
''' A4 の上段（1～32列）を右半分、下段（33～64列）を左半分に並べる。中央で折ると A4 の2ページになる。
''' </summary>
Public Class r123_宝物目録A3袋とじ
    Inherits r123_宝物目録A4

    ''' <summary>
    ''' Width and height are given as A3's short and long sides in inches (297 × 420 mm), with
    ''' Landscape set alongside them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69291!
        Me.PageSettings.PaperHeight = 16.53543!
        Me.PrintWidth = 15.54!

        '半ページの幅（余白を除いた A3 の幅の半分）
        Dim Half As Single = Me.PrintWidth / 2
        ' Sections(1) is the detail band. Every a1–a64 and b1–b64 must exist there, or the shift
        ' below fails on Nothing.
        Dim Detail As DataDynamics.ActiveReports.Section = Me.Sections(1)
        For i As Integer = 1 To 64
            Dim ctla As DataDynamics.ActiveReports.ARControl = Detail.Controls("a" & i)
            Dim ctlb As DataDynamics.ActiveReports.ARControl = Detail.Controls("b" & i)
            '上段は右半分へ、下段は左半分の同じ高さへ。どちらも縦方向の中央に寄せる
            Dim dx As Single = If(i <= 32, Half + (Half - 7.25!) / 2, (Half - 7.25!) / 2)
            ' Half is 15.54 / 2 = 7.77, so dx is 8.03 for the upper cells and 0.26 for the lower
            ' ones, centring a 7.25-inch block in each half. The ±2.5 brings a lower cell that sat
            ' 5 inches below its upper partner to the same height.
            Dim dy As Single = If(i <= 32, 2.5!, -2.5!)
            ctla.Left += dx : ctla.Top += dy
            ctlb.Left += dx : ctlb.Top += dy
        Next

        'ページ番号は用紙の中央に
        Dim Info As DataDynamics.ActiveReports.ARControl = Me.Sections(2).Controls(0)
        Info.Left = (Me.PrintWidth - Info.Width) / 2
    End Sub

End Class
