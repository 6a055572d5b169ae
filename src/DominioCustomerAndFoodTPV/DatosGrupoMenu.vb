''' <summary>
''' Grupo de platos de un menú. Point-of-sale counterpart of DatosConfiguracionMenu_Grupo.
''' </summary>
Public Class DatosGrupoMenu
    Public Property Codigo As Decimal
    Public Property Nombre As String
    Public Property Platos As List(Of DatosPlatoMenu)
End Class
