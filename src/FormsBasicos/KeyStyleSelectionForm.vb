' Form class holding one ColoresTpv_Lineas row and one ColoresTpv row as fields.
Imports CapaUtil.zModTiposTPV

Public Class KeyStyleSelectionForm
    Dim MiRow As CapaDatos.DsColoresTpv.ColoresTpv_LineasRow
    Dim ColoresTpvRow As CapaDatos.DsColoresTpv.ColoresTpvRow


End Class
