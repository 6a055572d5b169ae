' Adds to the partial form class a single field that raises events handled in the class.
Partial Public Class SepaFieldsUpdateForm
    ''' <summary>
    ''' Because of WithEvents, assigning a new object here automatically moves any Handles-bound
    ''' handlers onto it.
    ''' </summary>
    Private WithEvents focusManager As CapaUtil.zClsFoco

End Class
