''' <summary>
''' Maintenance of one carrier (table Agencias_Transporte), read by code, and the shared check
''' that a carrier code exists.
''' </summary>
Public Class Carrier
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsAgenciasTransporte.Agencias_TransporteRow

    Public Sub New()
        MyBase.New(0)
        Dim Tabla As New CapaDatos_Gestion.DsAgenciasTransporte.Agencias_TransporteDataTable
        Tabla.PrimaryKey = {Tabla.CodigoColumn}
        EnlaceCabecera(Tabla)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    Public Shared Function CarrierExists(ByVal pCodigo As Decimal) As Boolean
        Return New Carrier().ExisteRegistroEnDisco(pCodigo)
    End Function

End Class
