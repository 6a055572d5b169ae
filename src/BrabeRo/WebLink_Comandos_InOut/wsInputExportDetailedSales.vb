Namespace WebLink_Comandos_InOut
''' <summary>
''' Both data classes are Serializable and rely on the implicit parameterless constructor, so
''' serializers create them first and then set their properties.
''' </summary>
<Serializable>
Public Class wsInputExportDetailedSales
  Public Property StartDate As Date
  Public Property EndDate As Date
  Public Property CodigoPlantilla As Integer
End Class

<Serializable>
Public Class DetailedSale
  Public Property Code As Decimal
  Public Property Description As String
  Public Property Units As Decimal
End Class

''' <summary>
''' Has no members, so an instance serializes with no content.
''' </summary>
<Serializable>
Public Class POSSerie
End Class

<Serializable>
Public Class CommentsProfile
End Class
End Namespace
