' Wraps a sequence of translation entries as one property.
Imports DominioCustomerAndFood_Shared
Public Class EstructuraConfiguracionTraducciones_VB

    Public Property Traducciones As IEnumerable(Of DatosTraduccion)

End Class
