Imports System.Security.Cryptography

Module mStringEnc
    ''' <summary>
    ''' Encrypts the UTF-8 bytes in one step and returns Base64. For example, "abc" is 3 bytes,
    ''' padded to one 16-byte block, giving 24 Base64 characters; an empty string gives the same
    ''' length.
    ''' </summary>
    Public Function EncryptString(ByVal sourceString As String, ByVal password As String) As String
        '文字列を暗号化する
        'RijndaelManagedオブジェクトを作成
        Dim rijndael As New RijndaelManaged

        'パスワードから共有キーと初期化ベクタを作成
        Dim key As Byte() = Nothing
        Dim iv As Byte() = Nothing
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '文字列をバイト型配列に変換する
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(sourceString)

        'バイト型配列を暗号化
        '暗号化オブジェクトの作成
        Dim encryptor As ICryptoTransform = rijndael.CreateEncryptor()

        ' TransformFinalBlock applies the padding itself, so no separate flush is needed.
        Dim encBytes As Byte() = encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        encryptor.Dispose()

        'Base64で文字列に変更して結果を返す
        Return System.Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' Uses the same derived key and IV as EncryptString. Invalid Base64 throws FormatException,
    ''' and a wrong password or altered text can throw CryptographicException on padding; neither is
    ''' caught here.
    ''' </summary>
    Public Function DecryptString(ByVal sourceString As String, ByVal password As String) As String
        '暗号化された文字列を復号化する
        'RijndaelManagedオブジェクトを作成
        Dim rijndael As New RijndaelManaged

        'パスワードから共有キーと初期化ベクタを作成
        Dim key As Byte() = Nothing
        Dim iv As Byte() = Nothing
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        'Base64で文字列をバイト型配列に戻す
        Dim strBytes As Byte() = System.Convert.FromBase64String(sourceString)

        'バイト型配列を復号化
        '復号化オブジェクトの作成
        Dim decryptor As ICryptoTransform = rijndael.CreateDecryptor()

        Dim decBytes As Byte() = decryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        decryptor.Dispose()

        'バイト型配列から文字列に変更
        Return System.Text.Encoding.UTF8.GetString(decBytes)
    End Function

    ''' <summary>
    ''' Matches mFileEnc's private copy, with the same fixed salt, 1000 iterations and key-then-IV
    ''' order, so a password produces the same key and IV in both modules.
    ''' </summary>
    Private Sub GenerateKeyFromPassword(ByVal password As String, ByVal keySize As Integer, _
        ByRef key As Byte(), ByVal blockSize As Integer, ByRef iv As Byte())
        'パスワードから共有キーと初期化ベクタを生成する
        'saltを決める
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("saltは必ず8バイト以上")
        'Rfc2898DeriveBytesオブジェクトを作成する
        Dim deriveBytes As New Rfc2898DeriveBytes(password, salt)
        '反復処理回数を指定する デフォルトで1000回
        deriveBytes.IterationCount = 1000
        '共有キーと初期化ベクタを生成する
        key = deriveBytes.GetBytes(keySize \ 8)
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub

End Module
