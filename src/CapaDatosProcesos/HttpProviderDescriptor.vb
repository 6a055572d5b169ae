' Loyalty provider holding a read-only base address, endpoint URI and logger, plus a default limit
' of 20.
Partial Public Class HttpProviderDescriptor
    Inherits LoyaltyProviderBase

    Private Const DefaultLimit As Integer = 20

    Public ReadOnly BaseAddress As String

    Public ReadOnly Endpoint As Uri

    Private ReadOnly _log As CapaUtil.ILog

End Class
