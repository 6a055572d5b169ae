' Contract that turns plaintext strings into encrypted text and back.
Namespace Weblink_Interfaces
Public Interface ICryptoService
    Function EncryptData(ByVal plaintext As String) As String
    Function DecryptData(ByVal encryptedtext As String) As String
End Interface
End Namespace
