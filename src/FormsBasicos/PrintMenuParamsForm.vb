' Adds a private WithEvents field, so this form's Handles clauses can receive its events.
Partial Public Class PrintMenuParamsForm

#Region "Propiedades"

    Private WithEvents FocusHelper As CapaUtil.zClsFoco

#End Region

End Class
