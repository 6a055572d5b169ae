''' <summary>
''' Declares one private field, Foco, of type CapaUtil.zClsFoco, with no other members.
''' </summary>
Public Class StockMinMaxExportForm
    Private Foco As CapaUtil.zClsFoco

End Class
