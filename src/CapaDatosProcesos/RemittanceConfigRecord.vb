''' <summary>
''' Maintenance of one remittance configuration (table Config_RemesasHos), read by code.
''' </summary>
Public Class RemittanceConfigRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsConfigRemesasHos.Config_RemesasHosRow

    Public Sub New()
        MyBase.New(0)
        Dim Tabla As New CapaDatos.DsConfigRemesasHos.Config_RemesasHosDataTable
        Tabla.PrimaryKey = {Tabla.CodigoColumn}
        EnlaceCabecera(Tabla)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
