''' <summary>
''' Datos de un idioma de la app. Codigo is the point-of-sale integer code; the factory turns it
''' into the Guid string of DatosConfiguracionIdioma.
''' </summary>
Public Class DatosIdiomas
    Public Property Codigo As Integer
    Public Property Nombre As String
    Public Property Ruta_Grafico As String
End Class
