' Declares fields for the reprint form: a loading flag and an event-raising tracker object.
Imports Infragistics.Win.UltraWinEditors

Partial Public Class OrderReprintForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "Declaración de Objetos Generales"

    Dim isLoading As Boolean
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this object's events.
    ''' </summary>
    Private WithEvents focusTracker As CapaUtil.zClsFoco

#End Region

End Class
