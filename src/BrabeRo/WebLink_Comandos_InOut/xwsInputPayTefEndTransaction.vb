' Incoming data that ends a PayTef transaction, with identifiers, testing, expiry and success
' flags, a status string and a card result.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsInputPayTefEndTransaction

  Public Property requestID As String
  Public Property sessionUUID As String
  Public Property opType As String
  Public Property isTesting As Boolean
  Public Property expired As Boolean
  Public Property transactionReference As String
  ''' <summary>
  ''' Held as an Integer, unlike the String amount in the Ecopaynet input.
  ''' </summary>
  Public Property transactionAmount As Integer
  Public Property status As String
  Public Property paymentMethod As String
  Public Property merchantCSB As String
  Public Property merchantCode As String
  Public Property success As Boolean
  Public Property cardResult As Payment_CardResult

End Class

End Namespace
