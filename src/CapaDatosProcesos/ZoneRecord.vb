''' <summary>
''' Home-delivery zones and their offer (Zonas): the maintenance the imports use to add a zone.
''' </summary>
Public Class ZoneRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsZonas.ZonasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsZonas.ZonasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
