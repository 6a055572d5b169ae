' Declares a form class that holds a helper object and two Boolean flags.
Imports CapaUtil

Public Class StockEntrySelectorForm

    Private focusHelper As CapaUtil.zClsFoco
    Private flagA, flagB As Boolean

End Class
