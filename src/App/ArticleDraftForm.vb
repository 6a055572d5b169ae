' Declares a class holding one DataTable, kept WithEvents so Handles clauses can receive its
' events.
Imports CapaDatos
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class ArticleDraftForm

    ' Variables privadas
    Private WithEvents Departamentos As DataTable

End Class
