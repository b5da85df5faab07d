Option Strict Off
Option Explicit On

Module mEncryption

#Region "文字列チェックサム"

    '英数変換処理
    Private Function ChChrToVal(ByVal dt As Long) As Long

        ' Asc(":") is one past "9", so digits map to 0-9; Asc("7") is 55, so "A" (65) maps to 10
        ' and "Z" to 35.
        If dt < Asc(":") Then '0-9
            Return dt - Asc("0")
        Else 'A-Z
            Return dt - Asc("7")
        End If

    End Function

    '数字変換処理
    Private Function ChValToChr(ByVal dt As Long) As Long

        ' This is the inverse of ChChrToVal: 10 becomes 10+55=65 ("A") and 35 becomes "Z".
        If dt < 10 Then '0-9
            Return dt + Asc("0")
        Else 'A-Z
            Return dt + Asc("7")
        End If

    End Function

    '会社名チェックサム変換処理
    Public Function CorpNameConv(ByVal strIn As String) As String
        Dim strOut As String = ""
        Dim lngDTAcc As Long = 0
        Dim lngDT As Long
        Dim i As Long

        For i = 1 To Len(strIn)
            lngDT = Asc(Mid(strIn, i, 1))
            ' A negative code is shifted by 65536, so every character adds a non-negative value to
            ' the sum.
            If lngDT < 0 Then
                lngDT = lngDT + 65536
            End If
            lngDTAcc = lngDTAcc + lngDT
        Next i

        ' The sum is split into three 5-bit groups (bits 10-14, 5-9 and 0-4), each 0-31, and each
        ' group becomes one character in 0-9 or A-V. Bits above 14 are dropped. For example, a sum
        ' of 1000 gives 0, 31 and 8, so the result is "0V8".
        lngDT = (lngDTAcc \ (2 ^ 10)) And (2 ^ 5 - 1)
        strOut = strOut & Chr(ChValToChr(lngDT))

        lngDT = (lngDTAcc \ (2 ^ 5)) And (2 ^ 5 - 1)
        strOut = strOut & Chr(ChValToChr(lngDT))

        lngDT = lngDTAcc And (2 ^ 5 - 1)
        strOut = strOut & Chr(ChValToChr(lngDT))

        CorpNameConv = strOut
    End Function

    Public Function GetStringCheckSum(ByVal strIn As String) As String
        Dim lngDTAcc As Long = 0
        Dim lngDT As Long
        Dim i As Long

        For i = 1 To Len(strIn)
            lngDT = ChChrToVal(Asc(Mid(strIn, i, 1)))
            ' Even values are weighted by 8 and odd values count once, so "A1" gives 10*8 + 1 =
            ' 81.
            If lngDT Mod 2 = 0 Then lngDT = lngDT * 8
            lngDTAcc = lngDTAcc + lngDT
        Next i

        ' Taking 35 minus the sum Mod 36 gives a value from 0 to 35, which becomes one digit or
        ' letter. For "A1", 81 Mod 36 = 9 and 35 - 9 = 26, which is "Q".
        lngDT = ChValToChr(35 - lngDTAcc Mod 36)

        GetStringCheckSum = Chr(lngDT)
    End Function

    Public Function CheckStringCheckSum(ByVal strIn As String) As Boolean
        Dim strCK As String
        Dim strOrg As String
        Dim lngDTAcc As Long = 0
        Dim lngDT As Long
        Dim i As Long

        ' The last character is the check character. The rest is summed exactly as
        ' GetStringCheckSum does it, so a string with its GetStringCheckSum result appended
        ' passes.
        strCK = Right(strIn, 1)
        strOrg = Left(strIn, Len(strIn) - 1)

        For i = 1 To Len(strOrg)
            lngDT = ChChrToVal(Asc(Mid(strOrg, i, 1)))
            If lngDT Mod 2 = 0 Then lngDT = lngDT * 8
            lngDTAcc = lngDTAcc + lngDT
        Next i

        lngDT = ChValToChr(35 - lngDTAcc Mod 36)

        ' StrComp with no compare argument uses a binary comparison, so the check is
        ' case-sensitive.
        If StrComp(strCK, Chr(lngDT)) = 0 Then
            Return True
        Else
            Return False
        End If

    End Function
#End Region

#Region "リバーシブル数字化処理"

    'リバーシブル数字化変換処理
    Public Function NumberConv(ByVal strIn As String, ByVal strKey As String) As String
        Dim strOut As String = ""
        Dim lngDiff As Long
        Dim lngDT As Long
        Dim i As Long

        If Not (IsNumeric(strIn) And IsNumeric(strKey)) Then Return strIn '数字でない場合は無処理

        lngDiff = Len(strIn) - Len(strKey)
        ' The key is padded with "0" up to the input length, and a zero key digit leaves that
        ' position unchanged. Extra key digits beyond the input length are ignored.
        If lngDiff > 0 Then strKey = strKey & New String("0", lngDiff)
        For i = 1 To Len(strIn)
            ' Each digit becomes (input - key) mod 10. With input "58" and key "73", 5-7 = -2+10 =
            ' 8 and 8-3 = 5, so the result is "85".
            lngDT = CLng(Mid(strIn, i, 1)) - CLng(Mid(strKey, i, 1))
            If lngDT < 0 Then lngDT = lngDT + 10
            strOut = strOut & lngDT
        Next i

        Return strOut
    End Function

    'リバーシブル数字化戻し変換処理
    Public Function NumberRest(ByVal strIn As String, ByVal strKey As String) As String
        Dim strOut As String = ""
        Dim lngDiff As Long
        Dim lngDT As Long
        Dim i As Long

        If Not (IsNumeric(strIn) And IsNumeric(strKey)) Then Return strIn '数字でない場合は無処理

        lngDiff = Len(strIn) - Len(strKey)
        If lngDiff > 0 Then strKey = strKey & New String("0", lngDiff)
        For i = 1 To Len(strIn)
            ' Adding the key digit mod 10 undoes NumberConv with the same key: "85" with key "73"
            ' gives 8+7-10 = 5 and 5+3 = 8, so the result is "58".
            lngDT = CLng(Mid(strIn, i, 1)) + CLng(Mid(strKey, i, 1))
            If lngDT > 9 Then lngDT = lngDT - 10
            strOut = strOut & lngDT
        Next i

        Return strOut
    End Function
#End Region

End Module
