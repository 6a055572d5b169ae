''' <summary>
''' Declares a form class that holds one CapaUtil.zClsFoco field.
''' </summary>
Public Class InventoryListForm
    ''' <summary>
    ''' Stays Nothing until assigned, because the declaration has no New.
    ''' </summary>
    Dim focusManager As CapaUtil.zClsFoco
End Class
