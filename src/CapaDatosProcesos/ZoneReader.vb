''' <summary>
''' Billing zones (Zonas_Facturacion), the zone a customer belongs to.
''' </summary>
Public Class ZoneReader
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsZonasFacturacion.Zonas_FacturacionRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsZonasFacturacion.Zonas_FacturacionDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
