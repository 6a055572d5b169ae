' Holds a device operation result decoded from Base64 UTF-8 JSON, with string amounts in
' hundredths converted on request. Deserializa turns one exact error text into a cancellation and
' clears IsOK whenever IsCancel is set.
Imports Newtonsoft.Json

<Serializable>
Class ImaCashOperationResponse
   ''' <summary>
   ''' Field initializers run in the parameterless constructor, so a response missing IsOK
   ''' deserializes as True.
   ''' </summary>
   Public IsOK As Boolean = True
   Public IsCancel As Boolean
   Public ErrorMessage As String = ""
   Public Inventory As String = ""
   Public InputAmount As String
   Public Change As String
   Public Sub New()
   End Sub
   Public Sub New(ByVal errorMessage As String)
      Me.IsOK = False
      Me.ErrorMessage = errorMessage
      Me.Inventory = ""
   End Sub

   ''' <summary>
   ''' "250" parses to 250 and returns 2.5. Empty or unparsable text returns 0, and TryParse uses
   ''' the current culture.
   ''' </summary>
   Public Function DecimalInputAmount() As Decimal
      Dim mydecimalInputAmount As Decimal = 0
      If Not String.IsNullOrWhiteSpace(Me.InputAmount) AndAlso Decimal.TryParse(Me.InputAmount, mydecimalInputAmount) Then
         Return mydecimalInputAmount / 100
      Else
         Return 0
      End If
   End Function

   Public Function DecimalChange() As Decimal
      Dim mydecimalChange As Decimal = 0
      If Not String.IsNullOrWhiteSpace(Me.Change) AndAlso Decimal.TryParse(Me.Change, mydecimalChange) Then
         Return mydecimalChange / 100
      Else
         Return 0
      End If
   End Function

   Public Shared Function Deserializa(ByVal sContenidoBase64 As String) As ImaCashOperationResponse
      Try
         If String.IsNullOrWhiteSpace(sContenidoBase64) Then
            Return New ImaCashOperationResponse("IMACASH: EL CONTENIDO DEL OPERATIONRESPONSE ESTÁ VACÍO")
         End If
         Dim bytes As Byte() = System.Convert.FromBase64String(sContenidoBase64)
         Dim sContenido As String = System.Text.Encoding.UTF8.GetString(bytes)
         Dim pedirDenos As ImaCashOperationResponse = JsonConvert.DeserializeObject(Of ImaCashOperationResponse)(sContenido)
         ' If the JSON is the literal null, pedirDenos is Nothing and this line throws, so the
         ' Catch returns an error response.
         If pedirDenos.ErrorMessage = "Operación cancelada por el usuario" Then
            pedirDenos.IsCancel = True
         End If
         If pedirDenos.IsCancel Then
            pedirDenos.IsOK = False
         End If
         Return pedirDenos
      Catch ex As Exception
         Return New ImaCashOperationResponse($"IMACASH: ERROR DESERIALIZANDO OPERATIONRESPONSE: {ex.Message}")
      End Try
   End Function
End Class
