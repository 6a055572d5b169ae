Partial Public Class NetworkStateForm
    Inherits Form

    ''' <summary>
    ''' Assigning this rewires every Handles clause here; while Nothing, no notifications arrive.
    ''' </summary>
    Private WithEvents EventSource As CapaDatosProcesos.OrderEntry

End Class
