''' <summary>
''' Maintenance of one billing rate (table Tarifas), read by code, and the shared check that a
''' rate code exists.
''' </summary>
Public Class PriceList
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsTarifas.TarifasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsTarifas.TarifasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Public Shared Function PriceListExists(ByVal pCodigo As Decimal) As Boolean
        Return New PriceList().ExisteRegistroEnDisco(pCodigo)
    End Function

End Class
