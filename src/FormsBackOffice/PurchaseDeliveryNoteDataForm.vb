''' <summary>
''' Declares a form class that holds one class-level field typed as CapaUtil.zClsFoco.
''' </summary>
Public Class PurchaseDeliveryNoteDataForm
    ''' <summary>
    ''' Dim at class level makes this field private, starting as Nothing.
    ''' </summary>
    Dim vclsFoco As CapaUtil.zClsFoco
End Class
