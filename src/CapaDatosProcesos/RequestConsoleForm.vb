' Adds a private list of TaxRegistryOld entries to the partial RequestConsoleForm class.
Imports CapaUtil
Imports VellaLio.Taxes.Shared
Imports VellaLio.Taxes
Imports BrabeRo
Imports CapaRecursos
Imports CapaDatos.dt_Querys

Partial Public Class RequestConsoleForm
    ''' <summary>
    ''' Not initialized here, so it stays Nothing until assigned.
    ''' </summary>
    Private taxRegistries As List(Of TaxRegistryOld)

End Class
