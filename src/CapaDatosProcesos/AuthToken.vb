' Carries a user's identity and token fields as a serializable object: user id, name and login, a
' token id, issued-at and expiry values, and a dot-separated access rules string. Only
' ExpirationDateTime and AccessRulesList compute anything, from exp and AccessRules respectively.
Imports System.Security.Claims

<Serializable()> Public Class AuthToken
    Private _UserId As Guid
    Private _UserName As String
    Private _UserLogin As String
    Private _Jti As Guid
    Private _Iat As String
    Private _exp As Double
    Private _AccessRules As String
    Property UserId As Guid
        Get
            Return _UserId
        End Get
        Set(value As Guid)
            _UserId = value
        End Set
    End Property

    Property UserName As String
        Get
            Return _UserName
        End Get
        Set(value As String)
            _UserName = value
        End Set
    End Property

    Property UserLogin As String
        Get
            Return _UserLogin
        End Get
        Set(value As String)
            _UserLogin = value
        End Set
    End Property

    ''' <summary>
    ''' exp counts seconds from the Unix epoch in UTC, so exp = 0 gives the epoch itself and exp =
    ''' 3600 gives one hour past it.
    ''' </summary>
    Public ReadOnly Property ExpirationDateTime As DateTime
        Get
            Return New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(Me.exp)
        End Get
    End Property

    Property Jti As Guid
        Get
            Return _Jti
        End Get
        Set(value As Guid)
            _Jti = value
        End Set
    End Property

    Property Iat As String
        Get
            Return _Iat
        End Get
        Set(value As String)
            _Iat = value
        End Set
    End Property

    Property exp As Double
        Get
            Return _exp
        End Get
        Set(value As Double)
            _exp = value
        End Set
    End Property


    Property AccessRules As String
        Get
            Return _AccessRules
        End Get
        Set(value As String)
            _AccessRules = value
        End Set
    End Property

    Public ReadOnly Property AccessRulesList As List(Of String)
        Get
            ' Returns Nothing, not an empty list, while AccessRules is unset; "a.b" gives two
            ' entries, and "a..b" gives three with an empty middle one.
            If Not _AccessRules Is Nothing Then
                Return _AccessRules.Split({"."c}).ToList
            End If
            Return Nothing
        End Get
    End Property

End Class
