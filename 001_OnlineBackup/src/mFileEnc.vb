Imports System.Security.Cryptography

Module mFileEnc
    ''' <summary>
    ''' Derives the key and IV from the password with Rfc2898DeriveBytes over a fixed salt, so a
    ''' given password always yields the same pair; DecryptFile depends on this to reproduce what
    ''' EncryptFile used.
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
        ' The IV is the next output of the same derivation after the key. With RijndaelManaged's
        ' default 256-bit key and 128-bit block, that is 32 key bytes followed by 16 IV bytes.
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub

    Public Sub EncryptFile(ByVal sourceFile As String, ByVal destFile As String, ByVal password As String)
        'ファイルを暗号化する

        'RijndaelManagedオブジェクトを作成
        Dim rijndael As RijndaelManaged = New RijndaelManaged

        'パスワードから共有キーと初期化ベクタを作成
        Dim key As Byte() = Nothing
        Dim iv As Byte() = Nothing
        ' Key and IV are set before CreateEncryptor, which takes the values current at that
        ' moment.
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '暗号化されたファイルを書き込むためのファイルを開く
        Dim fsEncrypt As System.IO.FileStream = _
            New System.IO.FileStream(destFile, System.IO.FileMode.Create, System.IO.FileAccess.Write)

        'ICryptoTransformオブジェクトの作成
        Dim encryptor As ICryptoTransform = rijndael.CreateEncryptor()

        'CryptoStreamを作成
        Dim cryptStream As CryptoStream = _
            New CryptoStream(fsEncrypt, encryptor, System.Security.Cryptography.CryptoStreamMode.Write)

        '読み込むファイルを開く
        Dim fsSource As System.IO.FileStream = Nothing
        ' destFile has already been created or truncated here. If sourceFile fails to open, the
        ' Finally block still closes the CryptoStream, and destFile keeps only what that close
        ' writes.
        Try
            fsSource = _
                New System.IO.FileStream(sourceFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)

            'ファイルからデータを読み込み暗号化してストリームに書き込む
            Dim data As Byte() = New Byte(1023) {}
            ' With the default PKCS7 padding, output is the source length rounded up to the next
            ' multiple of 16, plus a full block when already a multiple: 1000 bytes become 1008,
            ' 1024 become 1040, and an empty file gives 16.
            Do
                'ファイルから1024バイト読み込む
                Dim len As Integer = fsSource.Read(data, 0, data.Length)
                'データファイルの最後まで読み込んだ時は終了
                If len = 0 Then Exit Do
                '暗号化してストリームに書き込む
                cryptStream.Write(data, 0, len)
            Loop 'まだデータがある時は繰り返し

        Finally
            '閉じる
            If fsSource IsNot Nothing Then fsSource.Close()
            ' Closing the CryptoStream writes the final padded block into fsEncrypt, so it must
            ' come before fsEncrypt closes; the nested Finally releases the encryptor and file
            ' even if that write throws.
            Try
                cryptStream.Close()
            Finally
                encryptor.Dispose()
                fsEncrypt.Close()
            End Try
        End Try
    End Sub

    Public Sub DecryptFile(ByVal sourceFile As String, _
            ByVal destFile As String, ByVal password As String)
        'ファイルを復号化する

        'RijndaelManagedオブジェクトを作成
        Dim rijndael As RijndaelManaged = New RijndaelManaged

        'パスワードから共有キーと初期化ベクタを作成
        Dim key As Byte() = Nothing
        Dim iv As Byte() = Nothing
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '暗号化されたファイルを開く
        Dim fsEncrypt As System.IO.FileStream = _
            New System.IO.FileStream(sourceFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)

        'ICryptoTransformオブジェクトの作成
        Dim decryptor As ICryptoTransform = rijndael.CreateDecryptor()

        'CryptoStreamを作成
        Dim cryptStream As CryptoStream = _
            New CryptoStream(fsEncrypt, decryptor, System.Security.Cryptography.CryptoStreamMode.Read)

        '書き込むファイルを開く
        Dim fsDecrypt As System.IO.FileStream = Nothing
        Try
            fsDecrypt = _
                New System.IO.FileStream(destFile, System.IO.FileMode.Create, System.IO.FileAccess.Write)

            '暗号化されたデータを復号化してファイルに書き込む
            Dim data(1023) As Byte
            ' A wrong password or damaged file can raise CryptographicException from Read when the
            ' last block's padding is checked. destFile then keeps whatever was written before
            ' that.
            Do
                '復号化されたデータを取得
                Dim len As Integer = cryptStream.Read(data, 0, data.Length)
                'データストリームの最後まで読み込んだ時は終了
                If len = 0 Then Exit Do
                '復号化されたデータをファイルに書き込む
                fsDecrypt.Write(data, 0, len)
            Loop 'まだデータがある時は繰り返し

        Finally
            '閉じる
            If fsDecrypt IsNot Nothing Then fsDecrypt.Close()
            Try
                cryptStream.Close()
            Finally
                decryptor.Dispose()
                fsEncrypt.Close()
            End Try
        End Try
    End Sub
End Module
