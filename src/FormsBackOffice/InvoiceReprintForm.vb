' Adds to this form class one field whose events the class can handle.
Partial Public Class InvoiceReprintForm

    ''' <summary>
    ''' WithEvents lets methods of this class bind to this field's events with Handles clauses.
    ''' </summary>
    Private WithEvents FocusManager As CapaUtil.zClsFoco

End Class
