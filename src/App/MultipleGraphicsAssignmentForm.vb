' Declares a class that keeps a zClsFoco instance and one Infragistics grid row reference.
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

Public Class MultipleGraphicsAssignmentForm
    Private FocusHandler As zClsFoco
    ''' <summary>
    ''' Starts as Nothing until some code assigns a row.
    ''' </summary>
    Private CurrentRow As UltraGridRow
End Class
