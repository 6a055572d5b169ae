Public Class OAuthEndpoints

    Private _session As SessionInfo
    'Enrutado de las llamadas.
    Private _authorizeUri As Uri
    Private _tokenUri As Uri
    Private _apiUri As Uri


End Class
