' Declares part of a form class holding an event-wired helper and two date fields.
Imports CapaUtil
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports CapaRecursos
Imports CapaDatos
Imports Infragistics.Win.Misc

Partial Public Class TransferHistoryForm
    Inherits FormBaseVisualConPie
    ''' <summary>
    ''' WithEvents lets this class handle its events through Handles clauses.
    ''' </summary>
    Private WithEvents FocusHelper As zClsFoco

    ''' <summary>
    ''' Both dates stay Date.MinValue until assigned.
    ''' </summary>
    Dim FechaInicOk As Date
    Dim FechaFinOk As Date

End Class
