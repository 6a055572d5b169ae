''' <summary>
''' Holds a transaction ID and a date, both kept as plain strings.
''' </summary>
<Serializable>
Class ImaCashOperationCancel
   Public TransactionID As String
   Public DateTime As String
End Class
