Partial Public Class TablePaymentsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Boolean fields start as False, so this stays False until assigned.
    ''' </summary>
    Private _Cerrando As Boolean

End Class
