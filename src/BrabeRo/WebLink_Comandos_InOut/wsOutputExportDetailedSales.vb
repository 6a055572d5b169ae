' Reply to a detailed-sales export, holding the list of sales and an error message.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class wsOutputExportDetailedSales

  Public Property ErrorMessage As String
  Public Property Sales As List(Of DetailedSale)

End Class
End Namespace
