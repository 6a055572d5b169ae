' Partial class part holding a loaded flag and an event-wired CapaUtil.zClsFoco field.
Partial Public Class BudgetReprintForm

    Private formLoaded As Boolean

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this object's events.
    ''' </summary>
    Private WithEvents focusHandler As CapaUtil.zClsFoco

End Class
