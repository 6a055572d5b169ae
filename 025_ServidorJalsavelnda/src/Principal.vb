Imports CapaDatos
Imports CapaDatosProcesos.WebSocketServer_API
Imports CapaUtil
Imports SuperWebSocket
Imports WebSocket4Net
Imports Perifericos
Imports System.Threading

Public Class MainForm

End Class

''' <summary>
''' Total is stored, not derived from Subtotal, Tax and Discount, so setting one leaves the others
''' unchanged.
''' </summary>
Public Class Totals
    Property Sec As Integer
    Property Modulo As Decimal
    Property Subtotal As Decimal
    Property n_componente As String
    Property Tax As Decimal
    Property Discount As Decimal
    Property Total As Decimal
End Class

Public Class ExternalServiceConfig
    Implements IConfiguracionServicioExterno
    ''' <summary>
    ''' Stays 0 unless set.
    ''' </summary>
    Public Property Timeout As Integer
End Class
