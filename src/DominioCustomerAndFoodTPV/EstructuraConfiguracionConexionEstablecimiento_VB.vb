' Holds the connection data for an establishment as one property.
Imports DominioCustomerAndFood_Shared
Public Class EstructuraConfiguracionConexionEstablecimiento_VB
    Public Property DatosConexion As DatosConexionEstablecimiento
End Class
