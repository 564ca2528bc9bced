Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Two independent schemes: the instance methods encrypt with Rijndael using a key and IV derived
''' from a password, and the shared methods use RSA with a key pair kept in a named container. For
''' RSA, CreateKeys must run before Decrypt with the same container name, and DeleteKeys removes
''' that pair.
''' </summary>
Public Class Crypt

    ''' <summary>
    ''' パスワードを使って、文字列を暗号化する。
    ''' </summary>
    ''' <param name="sourceString">暗号化する文字列</param>
    ''' <param name="password">パスワード</param>
    ''' <returns>暗号化された文字列</returns>
    Public Function EncryptString(ByVal sourceString As String, ByVal password As String) As String
        ' RijndaelManagedオブジェクトの作成
        Dim rijndael As RijndaelManaged = New RijndaelManaged
        ' These empty arrays are only placeholders, because GenerateKeyFromPassword replaces both
        ' through its ByRef parameters.
        Dim key As Byte() = New Byte() {}
        Dim iv As Byte() = New Byte() {}

        ' キーとIVを生成する
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)

        ' キーとIVを設定
        rijndael.Key = key
        ' The salt and iteration count are fixed, so the key and IV depend only on the password,
        ' which is how DecryptString rebuilds them without storing anything.
        rijndael.IV = iv

        ' 文字列をバイト型配列に変換する
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(sourceString)

        ' 対称暗号化オブジェクトの作成
        Dim encryptor As ICryptoTransform = rijndael.CreateEncryptor
        ' バイト型配列を暗号化する
        Dim encBytes As Byte() = encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        ' 閉じる
        encryptor.Dispose()

        ' バイト型配列を文字列に変換して返す
        Return Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' パスワードを使って、文字列を複合化する。
    ''' </summary>
    ''' <param name="sourceString">復号化する文字列</param>
    ''' <param name="password">パスワード</param>
    ''' <returns>復号化された文字列</returns>
    Public Function DecryptString(ByVal sourceString As String, ByVal password As String) As String
        ' RijndaelManagedオブジェクトの作成
        Dim rijndael As RijndaelManaged = New RijndaelManaged
        Dim key As Byte() = New Byte() {}
        Dim iv As Byte() = New Byte() {}

        ' キーとIVを生成する
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)

        ' キーとIVを設定
        rijndael.Key = key
        ' Decryption works only if these equal the values used by EncryptString, which holds
        ' because both start from a new RijndaelManaged with the same default KeySize and
        ' BlockSize and run the same derivation.
        rijndael.IV = iv

        ' 文字列をバイト型配列に変換する
        Dim strBytes As Byte() = Convert.FromBase64String(sourceString)

        ' 対象復号化オブジェクトの作成
        Dim decryptor As ICryptoTransform = rijndael.CreateDecryptor
        ' バイト型配列を復号化する
        ' 復号化に失敗すると例外CryptographicExceptionが発生
        Dim decBytes As Byte() = decryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        ' 閉じる
        decryptor.Dispose()

        ' バイト型配列を文字列に変換して返す
        Return System.Text.Encoding.UTF8.GetString(decBytes)
    End Function

    ' パスワードからキーとIVを生成する
    Private Shared Sub GenerateKeyFromPassword(ByVal password As String, ByVal keySize As Integer, _
        ByRef key As Byte(), ByVal blockSize As Integer, ByRef iv As Byte())
        ' The same salt bytes are used on every call, and Rfc2898DeriveBytes rejects a salt
        ' shorter than 8 bytes.
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("saltは必ず8バイト以上")

        ' Rfc2898DeriveBytesオブジェクトの作成
        Dim deriveBytes As Rfc2898DeriveBytes = New Rfc2898DeriveBytes(password, salt)
        ' 反復処理回数の指定
        deriveBytes.IterationCount = 1000

        ' キーとIVを生成
        key = deriveBytes.GetBytes(keySize \ 8)
        ' GetBytes continues the same derived stream, so the IV is the bytes right after the key.
        ' With the defaults of 256 and 128 bits this is 32 key bytes, then 16 IV bytes, and
        ' swapping the two calls would change both values.
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub

    ''' <summary>
    ''' Constructing the provider with a container name loads the pair stored there, or creates and
    ''' persists a new one, and False makes ToXmlString export only the public part.
    ''' </summary>
    Public Shared Function CreateKeys(ByVal containerName As String) As String
        'RSACryptoServiceProviderに渡すためのCspParametersオブジェクトの作成
        Dim cp As System.Security.Cryptography.CspParameters = New System.Security.Cryptography.CspParameters()
        '暗号コンテナ名の指定
        cp.KeyContainerName = containerName
        'RSAオブジェクトを作成する（鍵のペアを作成）
        Dim rsa As System.Security.Cryptography.RSACryptoServiceProvider _
            = New System.Security.Cryptography.RSACryptoServiceProvider(cp)

        '公開鍵をXML形式にして返す
        Return rsa.ToXmlString(False)
    End Function

    ''' <summary>
    ''' Only the public key XML is needed here, and with OAEP off the PKCS#1 v1.5 padding limits
    ''' input to the key size minus 11 bytes, so a 1024-bit key takes at most 117 UTF-8 bytes before
    ''' Encrypt throws.
    ''' </summary>
    Public Shared Function Encrypt(ByVal str As String, ByVal publicKey As String) As String
        'OAEPパディングを行わない
        Dim isOAEP As Boolean = False

        '公開鍵をXMLから復元
        Dim rsa As System.Security.Cryptography.RSACryptoServiceProvider _
            = New System.Security.Cryptography.RSACryptoServiceProvider()
        rsa.FromXmlString(publicKey)

        '文字列を暗号化する
        '文字列をバイト配列に変換する
        Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(str)
        '暗号化する
        Dim encData As Byte() = rsa.Encrypt(data, isOAEP)
        '暗号化したデータをBase64で文字列に変換する
        Return System.Convert.ToBase64String(encData)
    End Function

    Public Shared Function Decrypt(ByVal str As String, ByVal containerName As String) As String
        'OAEPパディングを行わない
        Dim isOAEP As Boolean = False

        '対応する秘密鍵が格納されたコンテナの名前を指定する
        Dim cp As System.Security.Cryptography.CspParameters = New System.Security.Cryptography.CspParameters()
        cp.KeyContainerName = containerName
        ' The private key comes from the container, so it must be the same one CreateKeys used,
        ' and the padding flag must match Encrypt.
        Dim rsa As System.Security.Cryptography.RSACryptoServiceProvider _
            = New System.Security.Cryptography.RSACryptoServiceProvider(cp)

        '文字列を複合化する
        '文字列をBase64でバイト配列に変換する
        Dim data As Byte() = System.Convert.FromBase64String(str)
        '複合化する
        Dim decData As Byte() = rsa.Decrypt(data, isOAEP)
        'バイト配列を文字列に変換する
        Return System.Text.Encoding.UTF8.GetString(decData)
    End Function

    Public Shared Sub DeleteKeys(ByVal containerName As String)
        ' CspParameters オブジェクトの作成
        Dim cp As System.Security.Cryptography.CspParameters = New System.Security.Cryptography.CspParameters()
        ' コンテナ名の設定
        cp.KeyContainerName = containerName

        ' RSACryptoServiceProvider オブジェクトの作成
        Dim rsa As System.Security.Cryptography.RSACryptoServiceProvider _
            = New System.Security.Cryptography.RSACryptoServiceProvider(cp)
        ' 鍵の削除
        rsa.PersistKeyInCsp = False
        ' Turning off PersistKeyInCsp before Clear removes the stored pair, so a later CreateKeys
        ' with this name makes a new pair that cannot decrypt older data.
        rsa.Clear()
    End Sub

End Class
