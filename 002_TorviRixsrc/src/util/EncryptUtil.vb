Namespace util
''' <summary>
''' Encrypts and decrypts strings with AES in CBC mode under a key hashed from a salt string, in
''' 128-bit and 256-bit key variants, and hashes strings with SHA-256. Encrypted output is Base64 of
''' the 16-byte IV followed by the ciphertext, and each decrypt method expects that layout and the
''' same salt that was used to encrypt.
''' </summary>
Public Class EncryptUtil
    ''' <summary>
    ''' aes cbc 128 暗号化
    ''' </summary>
    ''' <param name="data"></param>
    ''' <param name="salt"></param>
    ''' <returns></returns>
    Public Function aescbc128_encrypt(ByVal data As String, ByVal salt As String) As String
        Dim algorithm As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
        algorithm.Mode = System.Security.Cryptography.CipherMode.CBC
        ' The text is padded to a whole number of 16-byte blocks by aescbc128_Pad before
        ' encryption, so zero padding adds no bytes here and strips none on decrypt; the custom
        ' pad is what aescbc128_Unpad later removes.
        algorithm.Padding = System.Security.Cryptography.PaddingMode.Zeros
        ' Must match the 16-byte key returned by aescbc128_createkey.
        algorithm.KeySize = 128
        algorithm.BlockSize = 128
        ' The key depends only on the salt, so aescbc128_decrypt must receive the same salt
        ' string.
        algorithm.Key = aescbc128_createkey(salt)
        ' Aes.Create generates a random IV, so encrypting the same text twice gives different
        ' output; the IV is kept here so it can be prepended to the result.
        Dim iv As Byte() = algorithm.IV

        Dim msEnc As System.IO.MemoryStream = New System.IO.MemoryStream()
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = algorithm.CreateEncryptor()
        Dim csEncrypt As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(msEnc, encryptor, System.Security.Cryptography.CryptoStreamMode.Write)

        ' The pad characters have codes 1 to 16, so each encodes to one UTF-8 byte and the padded
        ' byte count is a multiple of 16. For example, "abc" is 3 bytes and gets 13 characters of
        ' code 13, giving 16 bytes.
        Dim plainText As Byte() = System.Text.Encoding.UTF8.GetBytes(aescbc128_Pad(data))
        csEncrypt.Write(plainText, 0, plainText.Length)
        ' FlushFinalBlock writes the last block into msEnc; reading msEnc before this would lose
        ' it.
        csEncrypt.FlushFinalBlock()

        Dim cipherText As Byte() = msEnc.ToArray()
        msEnc.Close()
        csEncrypt.Close()

        ' The IV goes first (16 bytes), then the ciphertext; the decrypt methods split the input
        ' at offset 16.
        Dim result As Byte() = iv.Concat(cipherText).ToArray()

        Return Convert.ToBase64String(result, 0, result.Length)
    End Function
    ''' <summary>
    ''' aes cbc 128 復号化
    ''' </summary>
    ''' <param name="data"></param>
    ''' <param name="salt"></param>
    ''' <returns></returns>
    Public Function aescbc128_decrypt(ByVal data As String, ByVal salt As String) As String
        ' Input that is not valid Base64 throws a FormatException here.
        Dim encrypted As Byte() = Convert.FromBase64String(data)
        Dim key As Byte() = aescbc128_createkey(salt)
        Dim vBytes(15) As Byte
        ' The first 16 bytes are the IV written by aescbc128_encrypt; decoded input shorter than
        ' 16 bytes makes the copy throw.
        Array.Copy(encrypted, 0, vBytes, 0, 16)
        ' Holds everything after the IV. For example, 48 decoded bytes leave 32 bytes of
        ' ciphertext.
        Dim str(encrypted.Length - 16 - 1) As Byte
        Array.Copy(encrypted, 16, str, 0, str.Length)

        Dim algorithm As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
        algorithm.Mode = System.Security.Cryptography.CipherMode.CBC
        algorithm.Padding = System.Security.Cryptography.PaddingMode.Zeros
        algorithm.KeySize = 128
        algorithm.BlockSize = 128
        algorithm.Key = key
        ' The IV comes from the input rather than the freshly generated one, so it matches the one
        ' used at encryption.
        algorithm.IV = vBytes

        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()
        Dim decryptor As System.Security.Cryptography.ICryptoTransform = algorithm.CreateDecryptor()
        Dim cs As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(ms, decryptor, System.Security.Cryptography.CryptoStreamMode.Write)

        Dim teststring As String = String.Empty
        Try
            cs.Write(str, 0, str.Length)
            ' The ciphertext must be a whole number of 16-byte blocks or the decryptor throws.
            cs.FlushFinalBlock()
            Dim resultData As Byte() = ms.ToArray()
            ' The decoded text still ends with the pad characters added before encryption.
            teststring = System.Text.Encoding.UTF8.GetString(resultData, 0, resultData.Length)
        Finally
            ' The streams are closed even when decryption throws; the exception still propagates
            ' to the caller.
            ms.Close()
            cs.Close()
        End Try

        ' Strips the pad by the count held in the last character.
        Return aescbc128_Unpad(teststring)
    End Function

    ''' <summary>
    ''' キー生成
    ''' </summary>
    ''' <param name="salt"></param>
    ''' <returns></returns>
    Public Function aescbc128_createkey(ByVal salt As String) As Byte()
        ' The salt is encoded as UTF-8 here, while aescbc256_createkey uses ASCII.
        Dim saltBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(salt)
        Dim crypt As Security.Cryptography.SHA1CryptoServiceProvider = New Security.Cryptography.SHA1CryptoServiceProvider()
        ' SHA-1 yields 20 bytes; only the first 16 are copied below to form the 128-bit key.
        Dim cryptByte As Byte() = crypt.ComputeHash(saltBytes)
        Dim key(15) As Byte
        Array.Copy(cryptByte, 0, key, 0, 16)
        Return key
    End Function

    ''' <summary>
    ''' Pad
    ''' </summary>
    ''' <param name="text"></param>
    ''' <returns></returns>
    Private Function aescbc128_Pad(ByVal text As String) As String
        ' Mod binds tighter than subtraction, so the count is 16 minus the byte count mod 16, in
        ' the range 1 to 16. For example, 20 bytes gives 16 - 4 = 12, and 32 bytes gives a full
        ' extra block of 16. The count is held as a String and converted implicitly where it is
        ' used.
        Dim blocksize As String = 16 - System.Text.Encoding.UTF8.GetByteCount(text) Mod 16
        Dim padding As String = Chr(blocksize)
        ' Appends blocksize copies of the character whose code equals the count.
        Return text & New String(padding, blocksize)
    End Function

    ''' <summary>
    ''' Unpad
    ''' </summary>
    ''' <param name="text"></param>
    ''' <returns></returns>
    Private Function aescbc128_Unpad(ByVal text As String) As String
        ' Empty text throws here, because there is no last character.
        Dim str As String = text(text.Length - 1)
        Dim n As Integer = Asc(str)
        ' If the last character's code is larger than the text length, Substring throws.
        Return text.Substring(0, text.Length() - n)
    End Function

    ''' <summary>
    ''' aes cbc 256 暗号化
    ''' </summary>
    ''' <param name="data"></param>
    ''' <param name="salt"></param>
    ''' <returns></returns>
    Public Function aescbc256_encrypt(ByVal data As String, ByVal salt As String) As String
        ' This follows the same flow as aescbc128_encrypt, but with a 32-byte key from
        ' aescbc256_createkey; the block and the IV stay 16 bytes.
        Dim algorithm As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
        algorithm.Mode = System.Security.Cryptography.CipherMode.CBC
        algorithm.Padding = System.Security.Cryptography.PaddingMode.Zeros
        algorithm.KeySize = 256
        algorithm.BlockSize = 128
        ' The same salt must be given to aescbc256_decrypt.
        algorithm.Key = aescbc256_createkey(salt)
        Dim iv As Byte() = algorithm.IV

        Dim msEnc As System.IO.MemoryStream = New System.IO.MemoryStream()
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = algorithm.CreateEncryptor()
        Dim csEncrypt As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(msEnc, encryptor, System.Security.Cryptography.CryptoStreamMode.Write)

        Dim plainText As Byte() = System.Text.Encoding.UTF8.GetBytes(aescbc256_Pad(data))
        csEncrypt.Write(plainText, 0, plainText.Length)
        csEncrypt.FlushFinalBlock()

        Dim cipherText As Byte() = msEnc.ToArray()
        msEnc.Close()
        csEncrypt.Close()

        Dim result As Byte() = iv.Concat(cipherText).ToArray()

        Return Convert.ToBase64String(result, 0, result.Length)
    End Function

    ''' <summary>
    ''' aes cbc 256 復号化
    ''' </summary>
    ''' <param name="data"></param>
    ''' <param name="salt"></param>
    ''' <returns></returns>
    Public Function aescbc256_decrypt(ByVal data As String, ByVal salt As String) As String
        ' The input layout is the same as in aescbc128_decrypt: a 16-byte IV followed by the
        ' ciphertext. Only the key length differs.
        Dim encrypted As Byte() = Convert.FromBase64String(data)
        Dim key As Byte() = aescbc256_createkey(salt)
        Dim vBytes(15) As Byte
        Array.Copy(encrypted, 0, vBytes, 0, 16)
        Dim str(encrypted.Length - 16 - 1) As Byte
        Array.Copy(encrypted, 16, str, 0, str.Length)

        Dim algorithm As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
        algorithm.Mode = System.Security.Cryptography.CipherMode.CBC
        algorithm.Padding = System.Security.Cryptography.PaddingMode.Zeros
        algorithm.KeySize = 256
        algorithm.BlockSize = 128
        algorithm.Key = key
        algorithm.IV = vBytes

        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()
        Dim decryptor As System.Security.Cryptography.ICryptoTransform = algorithm.CreateDecryptor()
        Dim cs As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(ms, decryptor, System.Security.Cryptography.CryptoStreamMode.Write)

        Dim teststring As String = String.Empty
        Try
            cs.Write(str, 0, str.Length)
            cs.FlushFinalBlock()
            Dim resultData As Byte() = ms.ToArray()
            teststring = System.Text.Encoding.UTF8.GetString(resultData, 0, resultData.Length)
        Finally
            ms.Close()
            cs.Close()
        End Try

        Return aescbc256_Unpad(teststring)
    End Function

    ''' <summary>
    ''' キー生成
    ''' </summary>
    ''' <param name="salt"></param>
    ''' <returns></returns>
    Public Function aescbc256_createkey(ByVal salt As String) As Byte()
        ' ASCII encoding turns each non-ASCII character into '?', so the same salt can produce a
        ' different key here than in the 128-bit variant.
        Dim saltBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(salt)
        Dim crypt As Security.Cryptography.SHA256CryptoServiceProvider = New Security.Cryptography.SHA256CryptoServiceProvider()
        ' SHA-256 yields exactly 32 bytes, and all of them become the AES-256 key.
        Dim cryptByte As Byte() = crypt.ComputeHash(saltBytes)
        Dim key(31) As Byte
        Array.Copy(cryptByte, 0, key, 0, 32)
        Return key
    End Function

    ''' <summary>
    ''' Pad
    ''' </summary>
    ''' <param name="text"></param>
    ''' <returns></returns>
    Private Function aescbc256_Pad(ByVal text As String) As String
        ' Same padding rule as aescbc128_Pad: 1 to 16 characters, each with a code equal to the
        ' count.
        Dim blocksize As String = 16 - System.Text.Encoding.UTF8.GetByteCount(text) Mod 16
        Dim padding As String = Chr(blocksize)
        Return text & New String(padding, blocksize)
    End Function

    ''' <summary>
    ''' Unpad
    ''' </summary>
    ''' <param name="text"></param>
    ''' <returns></returns>
    Private Function aescbc256_Unpad(ByVal text As String) As String
        ' Same rule as aescbc128_Unpad: empty text or an oversized count throws.
        Dim str As String = text(text.Length - 1)
        Dim n As Integer = Asc(str)
        Return text.Substring(0, text.Length() - n)
    End Function

    ''' <summary>
    ''' Returns 64 lowercase hex characters; the "x2" format keeps a leading zero for each byte, so
    ''' 10 becomes "0a".
    ''' </summary>
    Public Function sha256_hash(ByVal data As String) As String
        Dim bytesData As Byte() = System.Text.Encoding.UTF8.GetBytes(data)
        Dim algo As System.Security.Cryptography.SHA256 = New System.Security.Cryptography.SHA256CryptoServiceProvider()
        Dim bytesHash As Byte() = algo.ComputeHash(bytesData)
        Dim sbHash As System.Text.StringBuilder = New System.Text.StringBuilder()
        For Each b As Byte In bytesHash
            sbHash.Append(b.ToString("x2"))
        Next
        Return sbHash.ToString()
    End Function

End Class
End Namespace
