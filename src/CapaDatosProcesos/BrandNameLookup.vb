''' <summary>
''' Maintenance of one brand (table Marcas), read by code, and the shared lookup of its
''' description.
''' </summary>
Public Class BrandNameLookup
    Inherits CapaUtil.zMantenimiento

    Public Marca As CapaDatos_Gestion.DsMarcas.MarcasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsMarcas.MarcasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Marca = dr
    End Sub

    ''' <summary>
    ''' Description of a code, empty when it does not exist.
    ''' </summary>
    Public Shared Function GetDescription(ByVal pCodigo As Decimal) As String
        Dim fDatos As New BrandNameLookup
        If Not fDatos.Leer(pCodigo) OrElse fDatos.Marca.IsNull("Descripcion") Then Return ""
        Return fDatos.Marca.Descripcion
    End Function

End Class
