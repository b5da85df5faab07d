Module mBlowfish
    Private Declare Ansi Function BlowFishEncode Lib "_blowfish.dll" _
                        (ByVal pKey As String, ByVal pInput As String, ByVal pOutput As String) As Long
    Private Declare Ansi Function BlowFishDecode Lib "_blowfish.dll" _
                        (ByVal pKey As String, ByVal pInput As String, ByVal pOutput As String) As Long

    ''' <summary>
    ''' Private overload taking the VB Err object; the On Error handlers below reach this one rather
    ''' than the Exception version in mSystem.
    ''' </summary>
    Private Sub ShowErrorMessage(ByVal ObjErr As ErrObject, ByVal strProcName As String)
        '********************************************
        'エラーメッセージ表示
        '********************************************
        MsgBox("ｴﾗｰNo. " & ObjErr.Number & _
               "  【mBlowfish-" & strProcName & "】" & vbCrLf & vbCrLf & ObjErr.Description, MsgBoxStyle.Critical)
    End Sub
    Public Function BFEncode(ByVal strKey As String, ByVal strInput As String) As String
        '********************************************
        '暗号化(Blowfish)
        'IN: strKey           キー
        '    strInput         平文
        'OUT:BFEncode         暗号文
        '********************************************
        On Error GoTo Err_BFEncode

        Dim strOutput As String
        ' The native routine writes into this buffer of 1024 null characters, and the result is
        ' cut at the first null. If no null remains, InStr returns 0, Left gets -1 and raises an
        ' error, the handler shows it, and the function returns Nothing.
        strOutput = New String(vbNullChar, 1024)
        BlowFishEncode(strKey, strInput, strOutput)
        BFEncode = Left(strOutput, InStr(strOutput, vbNullChar) - 1)
        ' Example: a native result of "A0I1O" comes out as "AWYXZ".
        BFEncode = Replace(BFEncode, "0", "W")
        BFEncode = Replace(BFEncode, "1", "X")
        BFEncode = Replace(BFEncode, "I", "Y")
        BFEncode = Replace(BFEncode, "O", "Z")
        Exit Function

Err_BFEncode:
        Call ShowErrorMessage(Err, "BFEncode")
        Exit Function
    End Function

    Public Function BFDecode(ByVal strKey As String, ByVal strInput As String) As String
        '********************************************
        '復号化(Blowfish)
        'IN: strKey           キー
        '    strInput         暗号文
        'OUT:BFDecode         平文
        '********************************************
        On Error GoTo Err_BFDecode

        Dim strOutput As String
        strOutput = New String(vbNullChar, 1024)
        ' Undoes BFEncode's substitutions before the native call, so "AWYXZ" is passed on as
        ' "A0I1O".
        strInput = Replace(strInput, "W", "0")
        strInput = Replace(strInput, "X", "1")
        strInput = Replace(strInput, "Y", "I")
        strInput = Replace(strInput, "Z", "O")
        BlowFishDecode(strKey, strInput, strOutput)
        BFDecode = Left(strOutput, InStr(strOutput, vbNullChar) - 1)
        Exit Function

Err_BFDecode:
        Call ShowErrorMessage(Err, "BFDecode")
        Exit Function
    End Function
End Module
