' Types the kitchen's files name, written from their
' callers.

''' <summary>
''' Which numbers an order's header shows (ConfiguracionMonitor.TipoNumeracionesVisibles).
''' </summary>
Public Enum EnumTipoNumeracion As Integer
    Pedido = 0
    Comanda = 1
    TipoComanda = 2
End Enum

Partial Public Class ClsMonitorCocina
    ''' <summary>
    ''' The line states the dish-output steps compare, in the numbers of
    ''' CapaUtil.CompartidoTPV_Y_MonitorCocina.EstadosLineaComandaMonitorCocina: a served line is
    ''' passed, then printed or notified; below EmitidaTicket it has not been sent in a ticket.
    ''' </summary>
    Public Enum EstadoLinea As Short
        Servida = 3
        Impreso = 4
        Avisada = 6
        EmitidaTicket = 8
    End Enum
End Class

Namespace Global.BrabeRo.MonitorCocina
    ''' <summary>
    ''' An order's type as the kitchen stores it in Tipo_Comanda: 0 bar, 1 room table, 2 home
    ''' delivery.
    ''' </summary>
    Public Enum TipoComanda As Integer
        BarraTaburete = 0
        SalonMesa = 1
        ServicioDomicilio = 2
    End Enum
End Namespace

Namespace Global.CapaUtil
    ''' <summary>
    ''' Point-of-sale constants the kitchen reads: the default background colours (OLE) of an
    ''' order in progress and of the summary, the same the data conversion writes.
    ''' </summary>
    Public Class zClsAplicacionTpv
        Public Const COLOROLE_FONDO_COMANDA_EN_PROCESO As Integer = 12648447
        Public Const COLOROLE_FONDO_COMANDA_PASADA As Integer = 8454143
    End Class
End Namespace
