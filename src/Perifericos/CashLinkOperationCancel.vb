''' <summary>
''' Holds a transaction identifier and a date-time, both as plain strings.
''' </summary>
<Serializable>
Class CashLinkOperationCancel
   Public TransactionID As String
   Public DateTime As String
End Class
