''' <summary>
''' Maintenance of one allergen (table CartaElectronica_Alergias), read by code.
''' </summary>
Public Class Alergenos
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsCartaElectronica_Alergias.CartaElectronica_AlergiasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsCartaElectronica_Alergias.CartaElectronica_AlergiasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
