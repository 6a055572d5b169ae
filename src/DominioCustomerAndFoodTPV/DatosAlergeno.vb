''' <summary>
''' Datos de un alérgeno. Point-of-sale counterpart of DatosConfiguracionAlergeno.
''' </summary>
Public Class DatosAlergeno
    Public Property Codigo As Decimal
    Public Property Nombre As String
    Public Property Icono As String
End Class
