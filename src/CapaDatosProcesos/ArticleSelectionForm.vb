' Declares private form state: a CapaUtil.zClsFoco, decimal quantities, an integer index and a
' Boolean flag.
Partial Class ArticleSelectionForm

    Dim FocusHolder As CapaUtil.zClsFoco
    Dim Quantities() As Decimal
    Dim CurrentIndex As Integer
    Dim NewSelectorMode As Boolean

End Class
