''' <summary>
''' Controls bind to the Zonas table; Tipo_Oferta stores values 1 to 4.
''' </summary>
Public Class FormZonas

End Class
