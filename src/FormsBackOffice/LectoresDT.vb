''' <summary>
''' Readers of one purchase invoice header (CapaDatosStocks's FacturasC_Cabecera), read by series and number.
''' </summary>
Public Class LectorFacturaCompra
    Inherits CapaUtil.zMantenimiento

    Public DatosTabla As CapaDatos_Stocks.DsFacturasC.FacturasC_CabeceraRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Stocks.DsFacturasC.FacturasC_CabeceraDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        DatosTabla = dr
    End Sub

End Class

''' <summary>
''' A supplier's record by code (CapaDatosProcesos's SupplierReader), Nothing when there is none.
''' </summary>
Public Class ProveedoresDT

    Public Shared Function Leer(ByVal Codigo As Decimal) As CapaDatos_Stocks.DsProveedores.ProveedoresRow
        Dim Proveedor As New CapaDatosProcesos.SupplierReader
        Return If(Proveedor.Leer(Codigo), Proveedor.Cabecera, Nothing)
    End Function

End Class

''' <summary>
''' A remittance type's description by code (CapaDatosProcesos's InvoiceRecord2), "" when there is none.
''' </summary>
Public Class TipoRemesaDT

    Public Shared Function Leer(ByVal Codigo As Decimal) As String
        Dim TipoRemesa As New CapaDatosProcesos.InvoiceRecord2
        Return If(TipoRemesa.Leer(Codigo), TipoRemesa.CurrentRow.Descripcion, "")
    End Function

End Class
