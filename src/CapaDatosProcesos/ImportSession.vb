''' <summary>
''' Maintenance of the general loyalty settings (table Config_Fidelizacion, one row per code) that
''' the parameter imports write.
''' </summary>
Public Class ImportSession
    Inherits CapaUtil.zMantenimiento

    Public Fila As CapaDatos.DsConfigFidelizacion.Config_FidelizacionRow

    Public Sub New()
        MyBase.New(0)
        Dim Tabla As New CapaDatos.DsConfigFidelizacion.Config_FidelizacionDataTable
        Tabla.PrimaryKey = {Tabla.CodigoColumn}
        EnlaceCabecera(Tabla)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Fila = dr
    End Sub

End Class
