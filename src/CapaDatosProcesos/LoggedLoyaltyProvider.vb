' Loyalty provider whose endpoint, credential, terminal and log are ReadOnly, so they can only be
' set during construction.
Partial Public Class LoggedLoyaltyProvider
    Inherits LoyaltyProviderBase

    Private ReadOnly _endpoint As String
    Private Const DefaultLimit As Integer = 20
    Private ReadOnly _credential As String
    Private ReadOnly _terminal As String
    Private ReadOnly _log As CapaUtil.ILog

End Class
