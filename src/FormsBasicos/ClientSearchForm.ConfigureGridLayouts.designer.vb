Partial Class ClientSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

End Class
