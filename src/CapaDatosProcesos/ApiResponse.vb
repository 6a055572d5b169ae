Imports Newtonsoft.Json

Partial Public Class ApiResponse

    ''' <summary>
    ''' Binds the key spelled mothod; the string must match the payload exactly.
    ''' </summary>
    <JsonProperty("mothod")>
    Public Property Method As String
    <JsonProperty("timestamp")>
    Public Property Timestamp As String

    ''' <summary>
    ''' Raw body, kept out of JSON serialization and deserialization.
    ''' </summary>
    <JsonIgnore>
    Public Property ResponseText As String

    <JsonIgnore>
    Public ReadOnly Property Status As String
    <JsonIgnore>
    Public ReadOnly Property Headers As String
    <JsonIgnore>
    Public ReadOnly Property ErrorText As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' An answer as received: its HTTP status code, headers, body and the error text of a failed call.
    ''' </summary>
    Public Sub New(ByVal status As Integer, ByVal headers As String, ByVal responseText As String, ByVal errorText As String)
        Me.Status = status.ToString()
        Me.Headers = headers
        Me.ResponseText = responseText
        Me.ErrorText = errorText
    End Sub

    ''' <summary>
    ''' True for a 2xx status.
    ''' </summary>
    <JsonIgnore>
    Public ReadOnly Property IsSuccess As Boolean
        Get
            Dim Codigo As Integer
            Return Integer.TryParse(Status, Codigo) AndAlso Codigo >= 200 AndAlso Codigo < 300
        End Get
    End Property
End Class
