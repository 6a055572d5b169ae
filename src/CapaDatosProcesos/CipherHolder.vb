''' <summary>
''' Holds one AesEncryptor instance for the code that uses it.
''' </summary>
Public Class CipherHolder

    Private _encryptor As AesEncryptor

End Class
