Partial Public Class CrcReportForm
    Inherits CapaUtil.FormBaseVisualConPie

End Class
