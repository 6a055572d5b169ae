' Holds the result of a device operation decoded from Base64 UTF-8 JSON, with amounts kept as
' strings and converted on demand by dividing by 100. Deserializa marks one specific error text as
' a user cancellation and forces IsOK to False for any cancelled response.
Imports Newtonsoft.Json

<Serializable>
Class CashLinkOperationResponse
   ''' <summary>
   ''' The initializer runs in the parameterless constructor, so JSON without an IsOK property
   ''' yields True.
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
   ''' Reads the string as hundredths, so "1250" parses to 1250 and returns 12.5. Blank or
   ''' unparsable text returns 0, and parsing follows the current culture.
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


   Public Shared Function Deserializa(ByVal sContenidoBase64 As String) As CashLinkOperationResponse
      Try
         If String.IsNullOrWhiteSpace(sContenidoBase64) Then
            Return New CashLinkOperationResponse("CashLink: EL CONTENIDO DEL OPERATIONRESPONSE ESTÁ VACÍO")
         End If
         Dim bytes As Byte() = System.Convert.FromBase64String(sContenidoBase64)
         Dim sContenido As String = System.Text.Encoding.UTF8.GetString(bytes)
         Dim Respuesta As CashLinkOperationResponse = JsonConvert.DeserializeObject(Of CashLinkOperationResponse)(sContenido)
         ' A JSON literal null leaves Respuesta as Nothing, so this access throws and the Catch
         ' returns an error instance.
         If Respuesta.ErrorMessage = "Operación cancelada por el usuario" Then
            Respuesta.IsCancel = True
         End If
         If Respuesta.IsCancel Then
            Respuesta.IsOK = False
         End If
         Return Respuesta
      Catch ex As Exception
         Return New CashLinkOperationResponse($"CashLink: ERROR DESERIALIZANDO OPERATIONRESPONSE: {ex.Message}")
      End Try
   End Function

End Class
