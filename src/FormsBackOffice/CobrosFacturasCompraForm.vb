''' <summary>
''' Declares only a field whose events this form can handle.
''' </summary>
Public Class CobrosFacturasCompraForm

#Region " Declaraciones "

    ''' <summary>
    ''' WithEvents allows Handles clauses in this class to receive its events.
    ''' </summary>
    Private WithEvents FocusController As CapaUtil.zClsFoco

#End Region

End Class
