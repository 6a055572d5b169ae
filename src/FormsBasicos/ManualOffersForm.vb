' Form class that only declares fields, one a typed data table.
Imports CapaDatosProcesos
Imports CapaUtil
Imports CapaRecursos

Public Class ManualOffersForm

    Private foco As CapaUtil.zClsFoco

    ''' <summary>
    ''' WithEvents lets Handles clauses catch this table's events.
    ''' </summary>
    Private WithEvents DTOfertasManuales1 As DsOfertasManuales.DTOfertasManualesDataTable

End Class
