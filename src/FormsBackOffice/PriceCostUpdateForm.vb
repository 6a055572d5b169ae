''' <summary>
''' Form derived from CapaUtil.FormBaseVisualConPie; here it only declares one field.
''' </summary>
Public Class PriceCostUpdateForm
    Inherits CapaUtil.FormBaseVisualConPie

    Dim cfoco As CapaUtil.zClsFoco

End Class
