' Declares a form derived from CapaUtil.FormBaseVisualConPie that holds a focus-handling object
' and a stream reader.
Imports Infragistics.Win.UltraWinGrid.UltraGridBase
Imports CapaRecursos
Imports CapaUtil

Public Class ScheduledOrdersTransferForm
    Inherits CapaUtil.FormBaseVisualConPie


#Region " Declaraciones "
    ''' <summary>
    ''' WithEvents lets methods of this form handle events raised by this instance through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents FocusHandler As New CapaUtil.zClsFoco
    Private Reader As System.IO.StreamReader
#End Region

End Class
