Imports Microsoft.IdentityModel.Tokens
Imports Newtonsoft.Json
Imports System.IdentityModel.Tokens.Jwt
Imports System.Security.Claims
Imports CapaUtil

''' <summary>
''' Holds the signing key and accepted audiences given to the constructor and exposes them through
''' IStatelessAuthConfig without changing them.
''' </summary>
Public Class StatelessAuthConfig
    Implements IStatelessAuthConfig

    Private _signingKey As Byte()
    Private _values As IEnumerable(Of String)

    ''' <summary>
    ''' Implements IStatelessAuthConfig.CryptoKey and hands out the stored array itself, not a copy.
    ''' </summary>
    Public ReadOnly Property SigningKey As Byte() Implements IStatelessAuthConfig.CryptoKey
        Get
            Return _signingKey
        End Get
    End Property

    Public ReadOnly Property ValidAudiences As IEnumerable(Of String) Implements IStatelessAuthConfig.ValidAudiences
        Get
            ' Returns the sequence passed to the constructor, so a lazily built sequence is
            ' evaluated again on each enumeration.
            Return _values
        End Get
    End Property

    Public Sub New(ByVal signingKey As Byte(), ByVal audiences As IEnumerable(Of String))
        ' The caller's array is kept by reference, so later changes to it show through SigningKey.
        _signingKey = signingKey
        _values = audiences
    End Sub
End Class
