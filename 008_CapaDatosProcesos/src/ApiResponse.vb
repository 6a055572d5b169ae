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
End Class
