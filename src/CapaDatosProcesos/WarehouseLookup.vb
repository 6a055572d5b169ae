''' <summary>
''' Maintenance of one warehouse (table Almacenes), read by code, and the shared lookups on it.
''' </summary>
Public Class WarehouseLookup
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Stocks.DsAlmacenes.AlmacenesRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    ''' <summary>
    ''' Description of a code, empty when it does not exist.
    ''' </summary>
    Public Shared Function GetDescription(ByVal pCodigo As Decimal) As String
        Dim fDatos As New WarehouseLookup
        If Not fDatos.Leer(pCodigo) OrElse fDatos.Cabecera.IsDescripcionNull() Then Return ""
        Return fDatos.Cabecera.Descripcion
    End Function

    Public Shared Function WarehouseExists(ByVal pCodigo As Decimal) As Boolean
        Return New WarehouseLookup().ExisteRegistroEnDisco(pCodigo)
    End Function

End Class
