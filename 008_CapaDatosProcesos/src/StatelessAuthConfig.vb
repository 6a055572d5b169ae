Imports Microsoft.IdentityModel.Tokens
Imports Newtonsoft.Json
Imports System.IdentityModel.Tokens.Jwt
Imports System.Security.Claims
Imports CapaUtil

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
End Class
