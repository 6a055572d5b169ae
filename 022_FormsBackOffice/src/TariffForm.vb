''' <summary>
''' Descripcion, Observaciones and Codigo bind to table Tarifas through TariffBindings.
''' </summary>
Public Class TariffForm

End Class
