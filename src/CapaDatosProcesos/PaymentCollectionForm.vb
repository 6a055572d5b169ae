' Partial form on FormBaseVisualConPie with the same two private fields, bTodo and mImporte.
Imports CapaUtil
Imports CapaDatos

Partial Public Class PaymentCollectionForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Holds False until assigned.
    ''' </summary>
    Dim bTodo As Boolean

    Dim mImporte As Decimal

End Class
