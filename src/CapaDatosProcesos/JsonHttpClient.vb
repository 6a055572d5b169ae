''' <summary>
''' A JSON-over-HTTP client with a base URL, timeout, retry count and retry delay, using
''' System.Text.Json options.
''' </summary>
Public Class JsonHttpClient

    Private _baseUrl As String
    Private _timeout As Integer
    Private _retries As Integer
    Private _retryDelay As Integer

    Private ReadOnly _httpClient As System.Net.Http.HttpClient
    Private ReadOnly _jsonOptions As System.Text.Json.JsonSerializerOptions

End Class
