' Declares one private field on the partial ExportStockForm class.
Partial Class ExportStockForm

    ''' <summary>
    ''' Private, so only ExportStockForm's own partial declarations can reach it.
    ''' </summary>
    Private FocusHandler As CapaUtil.zClsFoco

End Class
