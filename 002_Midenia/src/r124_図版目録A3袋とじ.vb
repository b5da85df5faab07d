''' <summary>
''' 図版目録（A3横長・袋とじ）。データと書式は r124_図版目録A4 と同じで、用紙を A3 横にし、
''' 右半分に大きな図版、左半分に整理番号・作品名・作者を置く。中央で折ると見開きになる。
''' </summary>
Public Class r124_図版目録A3袋とじ
    Inherits r124_図版目録A4

    Public Sub New()
        MyBase.New()

        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69291!
        Me.PageSettings.PaperHeight = 16.53543!
        Me.PrintWidth = 15.54!

        Dim Half As Single = Me.PrintWidth / 2
        Dim Detail As DataDynamics.ActiveReports.Section = Me.Sections(1)
        ' This height fits the frame (0.1 + 4.8 = 4.9) and the rule at 4.95. A classification
        ' heading from the base class adds another 0.3 per record.
        Detail.Height = 5.0!

        '図版を右半分に大きく（640×420 の比）
        With Detail.Controls("Shape1")
            .Left = Half + 0.2! : .Top = 0.1! : .Width = 7.2! : .Height = 4.8!
        End With
        With Detail.Controls("Picture1")
            ' With Half at 7.77, the picture spans 8.07–15.07 across and 0.2–4.8 down, sitting 0.1
            ' inside the frame on every side.
            .Left = Half + 0.3! : .Top = 0.2! : .Width = 7.0! : .Height = 4.6!
        End With
        '文字は左半分に
        For i As Integer = 1 To 3
            Detail.Controls("Label" & i).Left = 0.3!
            Detail.Controls("TextBox" & i).Left = 1.2!
            ' The text boxes run from 1.2 to 1.2 + 6.27 = 7.47, stopping 0.3 short of the fold at
            ' 7.77.
            Detail.Controls("TextBox" & i).Width = Half - 1.5!
        Next
        Detail.Controls("分類見出し").Width = Me.PrintWidth
        With CType(Detail.Controls("Line1"), DataDynamics.ActiveReports.Line)
            ' Only X2 and the vertical position change, so the rule keeps its designed start and
            ' now ends at the right edge.
            .X2 = Me.PrintWidth : .Top = 4.95!
        End With

        '表題・ページ番号は用紙の中央に
        Me.Sections(0).Controls("LabelTitle").Width = Me.PrintWidth
        Dim Info As DataDynamics.ActiveReports.ARControl = Me.Sections(2).Controls(0)
        Info.Left = (Me.PrintWidth - Info.Width) / 2
    End Sub

End Class
