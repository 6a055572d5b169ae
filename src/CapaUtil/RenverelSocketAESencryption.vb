Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' No usar fuera de bdpsocket
''' </summary>
Public Class RenverelSocketAESencryption
    ''' <summary>
    ''' Key and IV text are padded with spaces to at least 16 characters, UTF-8 encoded and cut to
    ''' their first 16 bytes. For example, key "abc" becomes "abc" plus 13 spaces, which is 16
    ''' bytes. Characters that take more than one UTF-8 byte use up more of the 16, so a long or
    ''' non-ASCII key can be cut in the middle of a character.
    ''' </summary>
    Public Shared Function EncryptStringToBase64string(ByVal plainText As String, ByVal sKey As String, ByVal sIV As String) As String
        sKey = sKey.PadRight(16, " "c)
        sIV = sIV.PadRight(16, " "c)

        Dim Key As Byte() = (From X In Encoding.UTF8.GetBytes(sKey) Take 16).ToArray
        Dim IV As Byte() = (From X In Encoding.UTF8.GetBytes(sIV) Take 16).ToArray

        Dim encrypted As Byte() = EncryptStringToBytes(plainText, Key, IV)
        ' EncryptStringToBytes returns Nothing for empty input or a bad key or IV length, so such
        ' cases come back as "" and not as an exception.
        If encrypted Is Nothing Then Return ""
        Return Convert.ToBase64String(encrypted)
    End Function
    ''' <summary>
    ''' Decryption only works if the key and IV are derived exactly as in the string-key encrypt
    ''' overload. Convert.FromBase64String throws FormatException when the text is not valid Base64.
    ''' </summary>
    Public Shared Function DecryptStringFromBase64string(ByVal TextoEncriptadoBase64 As String, ByVal sKey As String, ByVal sIV As String) As String
        sKey = sKey.PadRight(16, " "c)
        sIV = sIV.PadRight(16, " "c)

        Dim Key As Byte() = (From X In Encoding.UTF8.GetBytes(sKey) Take 16).ToArray
        Dim IV As Byte() = (From X In Encoding.UTF8.GetBytes(sIV) Take 16).ToArray

        Return DecryptStringFromBytes(Convert.FromBase64String(TextoEncriptadoBase64), Key, IV)
    End Function
    ''' <summary>
    ''' Byte-array overload. A key or IV that is not exactly 16 bytes yields "".
    ''' </summary>
    Public Shared Function EncryptStringToBase64string(ByVal plainText As String, ByVal Key As Byte(), ByVal IV As Byte()) As String
        Dim encrypted As Byte() = EncryptStringToBytes(plainText, Key, IV)
        If encrypted Is Nothing Then Return ""
        Return Convert.ToBase64String(encrypted)
    End Function
    Public Shared Function DecryptStringFromBase64string(ByVal TextoEncriptadoBase64 As String, ByVal Key As Byte(), ByVal IV As Byte()) As String
        Return DecryptStringFromBytes(Convert.FromBase64String(TextoEncriptadoBase64), Key, IV)
    End Function

    ''' <summary>
    ''' Checks its inputs and returns Nothing instead of throwing. Aes.Create uses the library
    ''' defaults of CBC mode with PKCS7 padding, so the output is a whole number of 16-byte blocks.
    ''' </summary>
    Public Shared Function EncryptStringToBytes(ByVal plainText As String, ByVal Key As Byte(), ByVal IV As Byte()) As Byte()
        If plainText Is Nothing OrElse plainText.Length <= 0 Then Return Nothing
        If Key Is Nothing OrElse Key.Length <> 16 Then Return Nothing
        If IV Is Nothing OrElse IV.Length <> 16 Then Return Nothing
        Dim encrypted As Byte()
        Using aesAlg As Aes = Aes.Create()
            aesAlg.Key = Key
            aesAlg.IV = IV
            Dim encryptor As ICryptoTransform = aesAlg.CreateEncryptor(aesAlg.Key, aesAlg.IV)
            Using msEncrypt As New MemoryStream()
                Using csEncrypt As New CryptoStream(msEncrypt, encryptor, CryptoStreamMode.Write)
                    Using swEncrypt As New StreamWriter(csEncrypt)
                        swEncrypt.Write(plainText)
                    End Using
                    ' The array is taken only after the StreamWriter is disposed. Disposing it
                    ' closes the CryptoStream, which writes the final padded block; reading
                    ' earlier would lose that block.
                    encrypted = msEncrypt.ToArray()
                End Using
            End Using
        End Using
        Return encrypted
    End Function

    ''' <summary>
    ''' Invalid inputs give "" as the result. With the wrong key or IV, the padding check usually
    ''' throws a CryptographicException, and this method does not catch it.
    ''' </summary>
    Public Shared Function DecryptStringFromBytes(ByVal cipherText As Byte(), ByVal Key As Byte(), ByVal IV As Byte()) As String
        If cipherText Is Nothing OrElse cipherText.Length <= 0 Then Return ""
        If Key Is Nothing OrElse Key.Length <> 16 Then Return ""
        If IV Is Nothing OrElse IV.Length <> 16 Then Return ""
        Dim plaintext As String = Nothing
        Using aesAlg As Aes = Aes.Create()
            aesAlg.Key = Key
            aesAlg.IV = IV
            Dim decryptor As ICryptoTransform = aesAlg.CreateDecryptor(aesAlg.Key, aesAlg.IV)
            Using msDecrypt As New MemoryStream(cipherText)
                Using csDecrypt As New CryptoStream(msDecrypt, decryptor, CryptoStreamMode.Read)
                    Using srDecrypt As New StreamReader(csDecrypt)
                        ' StreamReader and StreamWriter both default to UTF-8, so the text read
                        ' back matches what EncryptStringToBytes wrote.
                        plaintext = srDecrypt.ReadToEnd()
                    End Using
                End Using
            End Using
        End Using

        Return plaintext
    End Function

End Class
