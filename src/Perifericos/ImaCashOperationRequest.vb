''' <summary>
''' Carries five request fields, the amount included, all as unparsed strings.
''' </summary>
<Serializable>
Class ImaCashOperationRequest
   Public Amount As String
   Public PosID As String
   Public TransactionID As String
   Public EmployeeID As String
   Public [DateTime] As String
End Class
