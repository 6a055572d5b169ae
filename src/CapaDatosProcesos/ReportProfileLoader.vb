' Report profile results in two shapes, the PerfilInformes_Cabecera table and a list of
' PerfilInformes objects, each with a ReportProfileKind; Default is 0.
Partial Public Class ReportProfileLoader
    Implements IResultSet(Of ReportProfileLoader.ReportProfileKind, CapaDatos.DsConfigPerfilesInformes.PerfilInformes_CabeceraDataTable),
               IResultSet(Of ReportProfileLoader.ReportProfileKind, List(Of LantaZa.WebLink_ComandosEncriptados_InOut.PerfilInformes))

    Private ReadOnly _mode As ReportProfileKind
    Private ReadOnly _table As CapaDatos.DsConfigPerfilesInformes.PerfilInformes_CabeceraDataTable

    Public Enum ReportProfileKind
        [Default] = 0
        Summary = 1
        Detailed = 2
        Custom = 3
    End Enum

End Class
