' A JSON API client built on one HttpClient, with Newtonsoft settings and a log; Dispose releases
' the HttpClient.
Imports CapaUtil
Imports System.Net.Http
Imports Newtonsoft.Json

Partial Public Class JsonApiClient
    Implements IDisposable

    Private ReadOnly _httpClient As HttpClient
    Private ReadOnly _jsonSettings As JsonSerializerSettings
    Private ReadOnly _log As ILog


    Public Sub Dispose() Implements IDisposable.Dispose
        _httpClient?.Dispose()
    End Sub
End Class
