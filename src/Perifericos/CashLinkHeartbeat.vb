' Turns a Base64-encoded UTF-8 JSON heartbeat into a CashLinkHeartbeat. When the input is blank or
' the JSON cannot be parsed, it returns an instance with IsOK False and a message instead.
Imports System.Text
Imports Newtonsoft.Json

<Serializable>
Class CashLinkHeartbeat
   Public IsOK As Boolean
   Public ErrorMessage As String
   Public Inventory As String
   Public ExternalUI As Boolean
   Public Sub New()
   End Sub
   Public Sub New(ByVal errorMessage As String)
      Me.IsOK = False
      Me.ErrorMessage = errorMessage
      Me.Inventory = ""
   End Sub
   Public Shared Function Deserializa(ByVal sContenidoBase64 As String) As CashLinkHeartbeat
      If String.IsNullOrWhiteSpace(sContenidoBase64) Then
         Return New CashLinkHeartbeat("CashLink: EL CONTENIDO DEL HEARTBEAT ESTÁ VACÍO")
      End If
      ' Decoding happens before the Try, so malformed Base64 throws FormatException to the caller
      ' instead of producing an error instance.
      Dim bytes As Byte() = System.Convert.FromBase64String(sContenidoBase64)
      Dim sContenido As String = Encoding.UTF8.GetString(bytes)
      Try
         Return JsonConvert.DeserializeObject(Of CashLinkHeartbeat)(sContenido)
      Catch ex As Exception
         Return New CashLinkHeartbeat($"CashLink: ERROR DESERIALIZANDO HEARTBEAT: {ex.Message}")
      End Try
   End Function
End Class
