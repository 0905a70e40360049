Imports System
Imports com.usael.util
Imports com.usael.dto
Imports com.usael.common
Imports Newtonsoft.Json
Imports System.Text
Imports System.Security.Cryptography

Namespace util
''' <summary>
''' Encrypts and decrypts strings with Rijndael at its default 256-bit key and 128-bit block, and
''' carries the ciphertext as Base64. Both directions derive the key and IV from the password
''' through the shared GenerateKeyFromPassword. Because that routine uses a fixed salt and iteration
''' count, the same password always reproduces the same key and IV, which lets DecryptString undo
''' EncryptString. Empty input returns an empty string in both directions.
''' </summary>
Public Class SecureUtil
    Public PASSCODE_KEY As String = "<PASSCODE_KEY>"

    ''' <summary>
    ''' 文字列AES暗号化処理
    ''' </summary>
    ''' <param name="sourceString">暗号化する文字列</param>
    ''' <param name="password">暗号化に使用するパスワード</param>
    ''' <returns>暗号化された文字列</returns>
    Public Function EncryptString(ByVal sourceString As String, ByVal password As String) As String
        ' A null sourceString throws here instead of returning empty.
        If sourceString.Equals("") Then Return ""
        'RijndaelManagedオブジェクトを作成
        Dim rijndael As New RijndaelManaged()

        '鍵となるバイト配列とIVを取得する
        Dim key As Byte(), iv As Byte()
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '文字列をバイト型配列に変換する
        Dim strBytes As Byte() = Encoding.UTF8.GetBytes(sourceString)

        '暗号化する
        Dim encryptor As ICryptoTransform = rijndael.CreateEncryptor()
        ' Under the default CBC mode with PKCS7 padding, output rounds up to the next 16-byte
        ' block. "abc" (3 bytes) becomes 16 bytes, which Base64 turns into 24 characters, and a
        ' 16-byte input gains a full padding block, giving 32 bytes.
        Dim encBytes As Byte() = encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        encryptor.Dispose()
        rijndael.Clear()

        '戻り値を変数に格納する
        EncryptString = Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' 文字列AES復号化処理
    ''' </summary>
    ''' <param name="sourceString">復号化する文字列</param>
    ''' <param name="password">復号化に使用するパスワード</param>
    ''' <returns>復号化された文字列</returns>
    Public Function DecryptString(ByVal sourceString As String, ByVal password As String) As String
        If sourceString.Equals("") Then Return ""
        'RijndaelManagedオブジェクトを作成する
        Dim rijndael As New RijndaelManaged()

        '鍵となるバイト配列とIVを取得する
        Dim key As Byte(), iv As Byte()
        ' The key and IV must be derived exactly as in EncryptString, or the ciphertext cannot be
        ' reversed.
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        'Base64で符号化されている文字列をバイト型配列に変換する
        Dim encBytes As Byte() = Convert.FromBase64String(sourceString)

        '復号し文字列に変換する
        Dim decryptor As ICryptoTransform = rijndael.CreateDecryptor()
        ' A wrong password yields a different key and IV, so removing the padding normally fails
        ' with a CryptographicException.
        Dim resultBytes As Byte() = decryptor.TransformFinalBlock(encBytes, 0, encBytes.Length)
        decryptor.Dispose()
        rijndael.Clear()

        '戻り値を変数に格納する
        DecryptString = Encoding.UTF8.GetString(resultBytes)
    End Function

    ''' <summary>
    ''' パスワードから共有キーと初期化ベクタを生成する
    ''' </summary>
    ''' <param name="password">基になるパスワード</param>
    ''' <param name="keySize">共有キーのサイズ（ビット）</param>
    ''' <param name="key">作成された共有キー</param>
    ''' <param name="blockSize">初期化ベクタのサイズ（ビット）</param>
    ''' <param name="iv">作成された初期化ベクタ</param>
    Private Shared Sub GenerateKeyFromPassword(ByVal password As String, ByVal keySize As Integer, ByRef key As Byte(), _
                                               ByVal blockSize As Integer, ByRef iv As Byte())
        'パスワードから共有キーと初期化ベクタを作成する
        'saltを決める
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("saltは必ず8バイト以上")
        'Rfc2898DeriveBytesオブジェクトを作成する
        Dim deriveBytes As New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt)

        '.NET Framework 1.1以下では、PasswordDeriveBytes.GetBytesメソッドが
        'SHA1で563回ハッシュ値を求める処理を繰り返している
        'そのため、1.1以下との互換性が必要な場合は、PasswordDeriveBytesを使用する
        '.NET Framework 2.0以降では、PasswordDeriveBytesは、暗号化以外では非推奨と
        'なったため、Rfc2898DeriveBytesを使用する必要がある
        'Rfc2898DeriveBytesは、SHA1で1000回ハッシュ値を求める
        '1000回の部分は、IterationCountプロパティで変更できる
        deriveBytes.IterationCount = 1000

        '共有キーと初期化ベクタを生成する
        key = deriveBytes.GetBytes(keySize \ 8)
        ' The IV is read from the same derived byte stream right after the key, so with the
        ' defaults the first 32 bytes form the key and the next 16 form the IV. Reading them in
        ' the other order would change both values and break decryption of earlier output.
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub
End Class
End Namespace
