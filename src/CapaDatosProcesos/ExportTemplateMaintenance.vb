Imports CapaUtil

''' <summary>
''' Maintenance of a data export template (Config_Export) with the fields it exports by section as
''' line table 1 (Config_Export_Lineas), as the export reads them.
''' </summary>
Public Class ExportTemplateMaintenance
    Inherits CapaUtil.zMantenimiento

    Public Plantilla As CapaDatos.DsConfigExport.Config_ExportRow
    Public Linea As CapaDatos.DsConfigExport.Config_Export_LineasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsConfigExport.Config_ExportDataTable)
        EnlaceLineas(1, New CapaDatos.DsConfigExport.Config_Export_LineasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Plantilla = CType(dr, CapaDatos.DsConfigExport.Config_ExportRow)
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(ByVal nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then Linea = CType(dr, CapaDatos.DsConfigExport.Config_Export_LineasRow)
    End Sub

End Class
