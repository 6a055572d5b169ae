' A REST client for one payment message: base URI, client id and secret, user and password, and
' one HttpClient.
Imports System.Net.Http

Public Class RestEndpointClient

    Private _message As PaymentMessage

    Private _baseUri As Uri
    'Parámetros de autenticación.
    Private _clientId As String
    Private _clientSecret As String
    Private _userName As String
    Private _password As String

    Private _httpClient As HttpClient
    Private _disposed As Boolean
End Class
