' Keeps an HttpClient alongside a TerminalInfo, both in private fields.
Imports System.Net.Http

Public Class HttpApiClient
    Private _client As HttpClient
    Private _terminal As TerminalInfo
End Class
