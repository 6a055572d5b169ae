''' <summary>
''' Maintenance of one supplier (table Proveedores), read by code, and the shared check that a
''' supplier code exists.
''' </summary>
Public Class SupplierReader
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Stocks.DsProveedores.ProveedoresRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Public Shared Function SupplierExists(ByVal pCodigo As Decimal) As Boolean
        Return New SupplierReader().ExisteRegistroEnDisco(pCodigo)
    End Function

End Class
