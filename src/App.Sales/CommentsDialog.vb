' Partial form class built on FormBaseVisualConPie that adds a private Boolean flag.
Partial Public Class CommentsDialog
    Inherits CapaUtil.FormBaseVisualConPie

    Private stateFlag As Boolean

End Class
