''' <summary>
''' Lays out a catalogue of treasure records as a report by packing each record's values into
''' numbered slots of one wide row per detail band. ReportStart loads the records for RecordIds,
''' optionally grouped by 作品分類1. It writes a title slot, category headings, the 作品名 and each calfld
''' column labelled by calcap, cutting each value into 26-character pieces with splt, one piece per
''' slot. When 64 slots fill, the row is stored and a new one begun. Detail_Format then reads each
''' slot's label text to choose its position, size and font.
''' </summary>
Public Class r123_宝物目録A4
    ''' <summary>
    ''' Slots per data row; the Detail section must hold TextBoxes named a1 to a64 and b1 to b64, as
    ''' both handlers look them up by these names.
    ''' </summary>
    Private ColCnt As Integer = 64
    Public Title As String
    Public BunruiGroup As Boolean
    Public NullPrint As Boolean
    ''' <summary>
    ''' Columns printed after 作品名, in order; calcap holds the label for the same index, so it must
    ''' be at least as long, and both must be set before the report starts.
    ''' </summary>
    Public calfld() As String
    Public calcap() As String
    Public RecordIds() As Integer

    ''' <summary>
    ''' Rebuilds the string one character at a time, so the result holds the same characters as the
    ''' input.
    ''' </summary>
    Public Function crlf(ByVal str As String) As String
        Dim ret As String = ""
        For i As Integer = 0 To str.Length - 1
            ret = ret & str.Substring(i, 1)
        Next
        Return ret
    End Function
    ''' <summary>
    ''' Cuts into pieces of len characters, the last shorter; an empty string yields one empty
    ''' piece. For example 60 characters with len 26 give 26, 26 and 8.
    ''' </summary>
    Private Function splt(ByVal str As String, ByVal len As Integer) As Collections.ArrayList
        Dim ar As New Collections.ArrayList
        Do
            If str.Length > len Then
                ar.Add(str.Substring(0, len))
            Else
                ar.Add(str)
                Exit Do
            End If
            str = str.Substring(len)
        Loop
        ' Conversion runs after cutting, so a piece can end shorter than len where cm or a spaced
        ' > shrink, and a cm split across two pieces stays unconverted.
        For i As Integer = 0 To ar.Count - 1
            Dim str2 As String = CStr(ar.Item(i))
            str2 = str2.Replace("0", "〇")
            str2 = str2.Replace("1", "一")
            str2 = str2.Replace("2", "二")
            str2 = str2.Replace("3", "三")
            str2 = str2.Replace("4", "四")
            str2 = str2.Replace("5", "五")
            str2 = str2.Replace("6", "六")
            str2 = str2.Replace("7", "七")
            str2 = str2.Replace("8", "八")
            str2 = str2.Replace("9", "九")
            str2 = str2.Replace(".", "・")
            str2 = str2.Replace("(", "（")
            str2 = str2.Replace(")", "）")
            str2 = str2.Replace("cm", "㎝")
            str2 = str2.Replace(" > ", ">")
            ar.Item(i) = crlf(str2)
        Next
        Return ar
    End Function

    Private Sub r123_宝物目録A4_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        Me.Cancel()
    End Sub

    Private Sub r123_宝物目録A4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim ds As DataSet
        Dim dt, dtHoumotsu As DataTable
        If BunruiGroup = True Then
            dtHoumotsu = mFunc02.CreateRecord_dtHoumotsu_Bunrui(mMain.CnData, RecordIds)
        Else
            dtHoumotsu = mFunc02.CreateRecord_dtHoumotsu(mMain.CnData, RecordIds)
        End If
        dt = New DataTable("dt")
        For i As Integer = 1 To ColCnt
            dt.Columns.Add(New DataColumn("a" & i, GetType(String)))
            dt.Columns.Add(New DataColumn("b" & i, GetType(String)))
            dt.Columns.Add(New DataColumn("f" & i, GetType(String)))
        Next

        ' Starts as - so the first record's category counts as changed when grouping.
        Dim Bunrui As String = "-"
        Dim iCol As Integer = 0
        Dim dr As DataRow = dt.NewRow
        dr("a" & iCol + 1) = "表題" : dr("b" & iCol + 1) = crlf(Me.Title)
        ' Steps past the title slot and leaves slot 2 empty.
        iCol = iCol + 1 : iCol = iCol + 1
        Dim ar As Collections.ArrayList
        For Each row As DataRow In dtHoumotsu.Rows
            ' Leaves one blank slot before each record, except when iCol is 0 or 32. Trace: after
            ' the title iCol is 2, so the first record starts at slot 4, leaving slots 2 and 3
            ' blank.
            If iCol Mod 32 > 0 Then '0になったらリセット改行処理あり
                iCol = iCol + 1
                If iCol = ColCnt Then
                    dt.Rows.Add(dr)
                    iCol = 0
                    dr = dt.NewRow
                End If
            End If

            ' A heading is written only when 作品分類1 differs from the previous record's, so records
            ' must arrive sorted by category for each group to get one heading.
            If BunruiGroup Then
                If row("作品分類1").ToString <> Bunrui Then
                    Bunrui = row("作品分類1").ToString
                    dr("a" & iCol + 1) = "分類見出し" : dr("b" & iCol + 1) = mSystem.Lz(Bunrui, "")
                    iCol = iCol + 1
                    If iCol = ColCnt Then
                        dt.Rows.Add(dr)
                        iCol = 0
                        dr = dt.NewRow
                    End If
                    If iCol Mod 32 > 0 Then '0になったらリセット改行処理あり
                        iCol = iCol + 1
                        If iCol = ColCnt Then
                            dt.Rows.Add(dr)
                            iCol = 0
                            dr = dt.NewRow
                        End If
                    End If
                End If
            End If

            ' Index -1 stands for 作品名, printed before the calfld columns.
            For i As Integer = -1 To calfld.Length - 1
                If i = -1 Then
                    Dim str As String = row("作品名").ToString
                    ' An empty value takes no slot unless NullPrint is set; then it still takes
                    ' one labelled slot.
                    If (str.Length > 0) Or (NullPrint = True) Then
                        dr("a" & iCol + 1) = "作品名"
                        ar = splt(str, 26)
                        ' The label goes only into the first piece's slot; later pieces' slots
                        ' carry no label text.
                        For Each str1 As String In ar
                            dr("b" & iCol + 1) = str1
                            iCol = iCol + 1
                            If iCol = ColCnt Then
                                dt.Rows.Add(dr)
                                iCol = 0
                                dr = dt.NewRow
                            End If
                        Next
                    End If
                Else
                    Dim str As String = row(calfld(i)).ToString
                    If (str.Length > 0) Or (NullPrint = True) Then
                        dr("a" & iCol + 1) = calcap(i)
                        ar = splt(str, 26)
                        For Each str1 As String In ar
                            dr("b" & iCol + 1) = str1
                            iCol = iCol + 1
                            If iCol = ColCnt Then
                                dt.Rows.Add(dr)
                                iCol = 0
                                dr = dt.NewRow
                            End If
                        Next
                    End If
                End If
            Next
        Next
        ' Stores the partly filled last row; a row with no slots used is dropped.
        If iCol > 0 Then
            dt.Rows.Add(dr)
        End If

        ds = New DataSet
        ds.Tables.Add(dt)
        Me.DataSource = ds
        Me.DataMember = ds.Tables(0).TableName
        ' Binds only the a and b controls; the f columns are never filled or bound.
        For i As Integer = 1 To ColCnt
            '自動設定
            Me.Detail.Controls.Item("a" & i).DataField = "a" & i
            Me.Detail.Controls.Item("b" & i).DataField = "b" & i
        Next
    End Sub

    ''' <summary>
    ''' Runs for each data row. Title, heading and 作品名 slots hide the label and lift the value box
    ''' above it; other slots show the label and set the value box one unit below the label's top.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        For i As Integer = 1 To ColCnt
            Dim col As String = Me.Fields("f" & i).Value.ToString

            Dim ctla As DataDynamics.ActiveReports.TextBox = CType(Me.Detail.Controls.Item("a" & i), DataDynamics.ActiveReports.TextBox)
            Dim ctlb As DataDynamics.ActiveReports.TextBox = CType(Me.Detail.Controls.Item("b" & i), DataDynamics.ActiveReports.TextBox)

            Select Case ctla.Text
                Case "表題"
                    ctla.Visible = False
                    ctlb.Top = CSng(ctla.Top - 0.5)
                    ctlb.Height = 5.25
                    ctlb.Width = 0.25
                    ctlb.Font = New Font("ＭＳ ゴシック", 15.75)
                Case "分類見出し"
                    ctla.Visible = False
                    ctlb.Top = CSng(ctla.Top - 0.25)
                    ctlb.Height = 5.0
                    ctlb.Width = 0.21
                    ctlb.Font = New Font("ＭＳ ゴシック", 14.25)
                Case "作品名"
                    ctla.Visible = False
                    ctlb.Top = CSng(ctla.Top - 0.25)
                    ctlb.Height = 5.0
                    ctlb.Width = 0.21
                    ctlb.Font = New Font("ＭＳ 明朝", 14.25)
                Case Else
                    ctla.Visible = True
                    ctlb.Top = ctla.Top + 1 '2011.10.11 jyutyuu
                    ctlb.Height = 3.75
                    ctlb.Width = 0.21
                    ctlb.Font = New Font("ＭＳ 明朝", 9.75)
            End Select

        Next
    End Sub
End Class
