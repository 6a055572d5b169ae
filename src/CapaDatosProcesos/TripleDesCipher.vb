' Implements IPasswordHasher around a TripleDESCryptoServiceProvider field.
Imports System.Security.Cryptography

Partial Public Class TripleDesCipher
    Implements IPasswordHasher

    Private _provider As TripleDESCryptoServiceProvider
End Class
