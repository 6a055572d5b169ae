''' <summary>
''' Base context for orders: ticket terminal configuration, printer configuration and print layout.
''' </summary>
Public Class OrderContext
#Region "MIEMBROS"
  Private ConfiguracionTickets As OmanTerminal
  Private PrinterOmaniko As PrinterConfig
  Private DisposicionImpresion As LayoutInfo


#End Region


End Class
