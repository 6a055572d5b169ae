' Partial form on FormBaseVisualConPie that holds two private fields, bTodo and mImporte.
Imports CapaUtil

Partial Public Class PaymentActionForm
    Inherits FormBaseVisualConPie

    Dim bTodo As Boolean

    ''' <summary>
    ''' Holds 0 until assigned.
    ''' </summary>
    Dim mImporte As Decimal

End Class
