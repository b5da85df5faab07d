Option Strict Off
Option Explicit On

Module mBlowfish

    ''' <summary>
    ''' Both imports hand the native library the key, the input and a caller-allocated output
    ''' buffer, all as strings; the Long result is stored in ret but never checked.
    ''' </summary>
    Private Declare Function BlowFishEncode Lib "_blowfish.dll" (ByVal pKey As String, ByVal pInput As String, ByVal pOutput As String) As Long
    Private Declare Function BlowFishDecode Lib "_blowfish.dll" (ByVal pKey As String, ByVal pInput As String, ByVal pOutput As String) As Long

    Private Sub ShowErrorMessage(ByVal ObjErr As ErrObject, ByVal strProcName As String)
        MsgBox("ｴﾗｰNo. " & ObjErr.Number & "  【mBlowfish-" & strProcName & "】" & vbNewLine & vbNewLine & ObjErr.Description,
            MsgBoxStyle.Critical)
    End Sub

    Public Function BFEncode(ByVal strKey As String, ByVal strInput As String) As String
        On Error GoTo L0

        ' The 1024 null characters give the native call room to write into, and the text is then
        ' cut off at the first null character.
        Dim strOutput As String = New String(vbNullChar, 1024)
        Dim ret As Long

        ret = BlowFishEncode(strKey, strInput, strOutput)
        BFEncode = Left(strOutput, InStr(strOutput, vbNullChar) - 1)
        ' The four replacements map 0→W, 1→X, I→Y and O→Z, and BFDecode swaps them back before
        ' decoding.
        BFEncode = Replace(BFEncode, "0", "W")
        BFEncode = Replace(BFEncode, "1", "X")
        BFEncode = Replace(BFEncode, "I", "Y")
        BFEncode = Replace(BFEncode, "O", "Z")
        Exit Function

L0:
        ' After the message box the function returns Nothing, since no value was assigned to
        ' BFEncode.
        ShowErrorMessage(Err, "BFEncode")
    End Function

    Public Function BFDecode(ByVal strKey As String, ByVal strInput As String) As String
        On Error GoTo L0

        Dim strOutput As String = New String(vbNullChar, 1024)
        Dim ret As Long

        ' These replacements undo the ones in BFEncode, so the native decoder gets the text that
        ' the encoder produced.
        strInput = Replace(strInput, "W", "0") '置換の戻し
        strInput = Replace(strInput, "X", "1")
        strInput = Replace(strInput, "Y", "I")
        strInput = Replace(strInput, "Z", "O")
        ret = BlowFishDecode(strKey, strInput, strOutput)
        BFDecode = Left(strOutput, InStr(strOutput, vbNullChar) - 1)
        Exit Function

L0:
        ShowErrorMessage(Err, "BFDecode")
    End Function

End Module
