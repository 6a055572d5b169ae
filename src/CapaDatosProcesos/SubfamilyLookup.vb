''' <summary>
''' Maintenance of one subfamily (table SubFamilias), read by code, and the shared lookups on it.
''' </summary>
Public Class SubfamilyLookup
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Stocks.DsSubFamilias.SubFamiliasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Stocks.DsSubFamilias.SubFamiliasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    ''' <summary>
    ''' Description of a code, empty when it does not exist.
    ''' </summary>
    Public Shared Function GetDescription(ByVal pCodigo As Decimal) As String
        Dim fDatos As New SubfamilyLookup
        If Not fDatos.Leer(pCodigo) OrElse fDatos.Cabecera.IsDescripcionNull() Then Return ""
        Return fDatos.Cabecera.Descripcion
    End Function

End Class
