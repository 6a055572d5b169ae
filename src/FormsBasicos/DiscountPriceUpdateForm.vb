' Adds one helper field whose events this form's methods can handle.
Partial Class DiscountPriceUpdateForm

    ''' <summary>
    ''' WithEvents lets Handles clauses bind this field's events automatically.
    ''' </summary>
    Private WithEvents FocusHelper As CapaUtil.zClsFoco

End Class
