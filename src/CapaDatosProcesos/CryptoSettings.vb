' Exposes an encryption key and initialization vector as text properties, beside a private
' RijndaelManaged cipher field.
Imports System.Security.Cryptography
Imports CapaUtil.clsUtiles
Imports System.Security

Public Class CryptoSettings


#Region "Variables Privadas"
    Private cipher As RijndaelManaged
#End Region

#Region "Propiedades Públicas"
    Public Property EncryptionKey() As String
    Public Property InitializationVector() As String
#End Region

End Class
