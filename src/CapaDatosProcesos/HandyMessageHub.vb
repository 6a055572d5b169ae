' Groups message sinks behind one disposable hub that also keeps a cached local message table and
' a flag set while it is being disposed. SinkBase is the contract every sink fulfils: it reports
' availability, a priority and a label, and accepts entries and adjustments (text, quantity,
' amount) plus lines and notes keyed by a decimal code. MessageSinkGroup holds the sink list
' together with a current sink and the order being handled. MessageSink remembers both the current
' and the previous order.
<System.ComponentModel.DefaultProperty("Mensajes")> Partial Public Class HandyMessageHub
    Implements IDisposable

    Private tablaMensajes As CapaUtil.DsMensajesHandy.MensajeDataTable  'Cache de la tabla local
    Private grupoMensajes As MessageSinkGroup
    Private disposing As Boolean  'Si esta siendo disposed

    'Tipos de mensajes 
    Partial Private Class MessageSink
        Inherits SinkBase
        Private pedidoActual As OrderEntry
        Private pedidoAnterior As OrderEntry

        Public Overrides ReadOnly Property Label As String
        Public Overrides ReadOnly Property Priority As Integer
    End Class

    Partial Public MustInherit Class SinkBase
        Implements IDisposable

        Public MustOverride Function IsAvailable() As Boolean
        Public MustOverride ReadOnly Property Priority As Integer
        Public MustOverride ReadOnly Property Label As String
        Public MustOverride Sub AddEntry(ByVal texto As String, ByVal cantidad As Decimal, ByVal importe As Decimal)
        Public MustOverride Sub AddAdjustment(ByVal texto As String, ByVal cantidad As Decimal, ByVal importe As Decimal)
        Public MustOverride Sub AddLine(ByVal codigo As Decimal, ByVal texto As String)
        Public MustOverride Sub AddNote(ByVal codigo As Decimal, ByVal texto As String)
        Protected MustOverride Sub Dispose(ByVal disposing As Boolean)
    End Class

    Partial Public Class MessageSinkGroup
        Implements IDisposable
        Private pedido As OrderEntry
        Private sinkActual As SinkBase
        Private sinks As List(Of SinkBase)
        Private disposedValue As Boolean
    End Class

End Class
