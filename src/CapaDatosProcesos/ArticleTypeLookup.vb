''' <summary>
''' Maintenance of one article type (table Tipos_Articulos), read by code, and the shared lookup of its
''' description.
''' </summary>
Public Class ArticleTypeLookup
    Inherits CapaUtil.zMantenimiento

    Public TipoArticulo As CapaDatos_Gestion.DsTiposArticulos.Tipos_ArticulosRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsTiposArticulos.Tipos_ArticulosDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        TipoArticulo = dr
    End Sub

    ''' <summary>
    ''' Description of a code, empty when it does not exist.
    ''' </summary>
    Public Shared Function GetDescription(ByVal pCodigo As Decimal) As String
        Dim fDatos As New ArticleTypeLookup
        If Not fDatos.Leer(pCodigo) OrElse fDatos.TipoArticulo.IsNull("Descripcion") Then Return ""
        Return fDatos.TipoArticulo.Descripcion
    End Function

End Class
