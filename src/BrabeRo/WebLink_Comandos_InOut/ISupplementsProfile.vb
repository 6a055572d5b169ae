' Named profile with a Decimal Id that groups supplement export records as an enumerable sequence.
Namespace WebLink_Comandos_InOut
Public Interface ISupplementsProfile

  Property Id As Decimal
  Property Name As String
  Property Supplements As IEnumerable(Of IExportSupplementDataType)

End Interface
End Namespace
