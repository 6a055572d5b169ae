Partial Public Class FormRichTextViewer
    Inherits CapaUtil.FormBaseVisualConPie

End Class
