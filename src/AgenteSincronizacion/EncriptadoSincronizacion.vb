Imports System
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public Class EncriptadoSincronizacion

    ''' <summary>
    ''' The key and IV are the ASCII bytes of these constants, so both ends must use identical
    ''' values. Their byte lengths must be sizes that RijndaelManaged accepts.
    ''' </summary>
    Private Const VI As String = "IV_PLACEHOLDER16"
    Private Const skey As String = "KEY_PLACEHOLDER1"
    Private Const salt As String = "SALT_PLACE"

    ''' <summary>
    ''' Reverses EncriptaCadena. It Base64-decodes the input, decrypts it with Rijndael in CBC mode
    ''' and zero padding, and returns the UTF-8 text up to the first zero byte.
    ''' </summary>
    Public Shared Function DesencriptaCadena(
        ByVal CadenaEncriptada As String) As String

        Dim initVectorBytes As Byte()
        Dim saltValueBytes As Byte()
        Dim encryptedText As Byte()
        Dim passPhrase As Byte()

        initVectorBytes = Encoding.ASCII.GetBytes(VI)
        saltValueBytes = Encoding.ASCII.GetBytes(salt)
        encryptedText = Convert.FromBase64String(CadenaEncriptada)
        passPhrase = Encoding.ASCII.GetBytes(skey)

        Dim symmetricKey As New System.Security.Cryptography.RijndaelManaged

        ' Zero padding leaves trailing zero bytes after decryption instead of a length marker,
        ' which is why the end of the text is found by searching for the first zero below.
        symmetricKey.Padding = PaddingMode.Zeros
        symmetricKey.Mode = System.Security.Cryptography.CipherMode.CBC

        Dim decryptor As System.Security.Cryptography.ICryptoTransform = _
            symmetricKey.CreateDecryptor(passPhrase, initVectorBytes)

        Dim memoryStream As MemoryStream = _
            New System.IO.MemoryStream(encryptedText)

        Dim cryptoStream As System.Security.Cryptography.CryptoStream = _
            New System.Security.Cryptography.CryptoStream(memoryStream, _
                                                          decryptor, _
                                                          System.Security.Cryptography.CryptoStreamMode.Read)

        ' The decrypted output is taken with a single Read call into this 251-byte buffer.
        Dim plainTextBytes(250) As Byte
        Dim decryptedByteCount As Integer = cryptoStream.Read(plainTextBytes, _
                                                              0, _
                                                              plainTextBytes.Length)

        memoryStream.Close()
        cryptoStream.Close()

        ' The first zero byte marks the end of the text. For example, "abc" decrypts to 61 62 63
        ' followed by 13 padding zeros in its 16-byte block, so IndexOf returns 3 and the result
        ' is "abc".
        Dim CountZeros As Integer = Array.IndexOf(plainTextBytes, CByte(0))
        Dim cad As String = Encoding.UTF8.GetString(plainTextBytes, 0, CountZeros)

        Return cad
    End Function

    '***********************************************************************************************************************************************
    'LA CADENA ORIGEN NO PUEDE CONTENER EL CARACTER 0:
    '***********************************************************************************************************************************************
    Public Shared Function EncriptaCadena(
        ByVal cadena As String) As String

        ' Encodes the string as UTF-8, encrypts it with Rijndael in CBC mode under the fixed key
        ' and IV, zero-pads it to whole blocks and returns Base64.
        Dim initVectorBytes As Byte()
        Dim saltValueBytes As Byte()
        Dim plainText As Byte()
        Dim encryptedText As Byte()
        Dim passPhrase As Byte()

        initVectorBytes = Encoding.ASCII.GetBytes(VI)
        saltValueBytes = Encoding.ASCII.GetBytes(salt)
        plainText = Encoding.UTF8.GetBytes(cadena)
        passPhrase = Encoding.ASCII.GetBytes(skey)

        Dim symmetricKey As New System.Security.Cryptography.RijndaelManaged

        symmetricKey.Padding = PaddingMode.Zeros
        symmetricKey.Mode = System.Security.Cryptography.CipherMode.CBC

        Dim encryptor As System.Security.Cryptography.ICryptoTransform = _
            symmetricKey.CreateEncryptor(passPhrase, initVectorBytes)

        Dim memoryStream As MemoryStream = _
            New System.IO.MemoryStream

        Dim cryptoStream As System.Security.Cryptography.CryptoStream = _
            New System.Security.Cryptography.CryptoStream(memoryStream, _
                                                          encryptor, _
                                                          System.Security.Cryptography.CryptoStreamMode.Write)

        cryptoStream.Write(plainText, 0, plainText.Length)
        ' FlushFinalBlock writes the last zero-padded block. Without it, the final partial block
        ' would not reach memoryStream before ToArray.
        cryptoStream.FlushFinalBlock()

        ' Read before the streams are closed. For example, a 20-byte UTF-8 input pads to 32 bytes,
        ' which gives 44 Base64 characters.
        encryptedText = memoryStream.ToArray

        memoryStream.Close()
        cryptoStream.Close()

        Return Convert.ToBase64String(encryptedText)
    End Function
End Class
