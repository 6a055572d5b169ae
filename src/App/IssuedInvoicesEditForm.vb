Imports CapaUtil

Partial Public Class IssuedInvoicesEditForm
    Inherits FormBaseVisualConPie

#Region "Declaraciones"

    ''' <summary>
    ''' Starts as False, and any part of this partial class can read it.
    ''' </summary>
    Private estadoInterno As Boolean

#End Region

End Class
