' Partial form class deriving from CapaUtil.FormBaseVisualConPie, holding two private fields.
Public Partial Class ServiceOrderTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive this object's events.
    ''' </summary>
    Private WithEvents FocusHandler As CapaUtil.zClsFoco
    Private PrintReader As System.IO.StreamReader
End Class
