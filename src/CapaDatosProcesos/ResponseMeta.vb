' Reads response metadata; the JSON keys "method" and "mothod" fill separate properties, alongside
' the timestamp.
Imports Newtonsoft.Json

Public Class ResponseMeta
    <JsonProperty("method")>
    Public Property MethodName As String
    <JsonProperty("mothod")>
    Public Property LegacyMethod As String
    <JsonProperty("timestamp")>
    Public Property Timestamp As String
End Class
