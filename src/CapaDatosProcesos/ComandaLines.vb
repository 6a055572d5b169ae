Public Class ComandaLines : Implements System.IDisposable
  Protected Const EstadoAnuladaAVoluntad As String = "AnuladaAVoluntad"

  ''' <summary>
  ''' A comanda line is identified by both ids together.
  ''' </summary>
  Public Structure ClaveLineaComanda
    Public IdComanda As Integer
    Public IdLinea As Integer
  End Structure

  Private _disposed As Boolean

  ''' <summary>
  ''' The terminal whose orders the delivery monitor follows, and whether the terminal has one
  ''' (MonitorDeEntrega_Activo).
  ''' </summary>
  Private _entrada As OrderEntry
  Private _activo As Boolean

  ''' <summary>
  ''' What the monitor holds: the orders it shows (by their key), the lines moved between orders
  ''' (source line, destination line, sub-table), the orders closed with their document and the
  ''' orders whose lines were added in one go.
  ''' </summary>
  Private ReadOnly _comandas As New Dictionary(Of String, Order2)
  Private ReadOnly _traspasos As New List(Of (Origen As Decimal, Destino As Decimal, Submesa As Integer))
  Private ReadOnly _cerradas As New List(Of (Clave As String, Documento As String, Serie As String, Numero As Decimal))
  Private ReadOnly _juegos As New List(Of String)
  Private _origenTraspaso As Order2
  Private _destinoTraspaso As Order2

  Public Sub New()
  End Sub

  ''' <summary>
  ''' The monitor of a terminal's orders.
  ''' </summary>
  Public Shared Function Crear(ByVal Entrada As OrderEntry) As ComandaLines
    Dim Monitor As New ComandaLines
    Monitor._entrada = Entrada
    Monitor._activo = Entrada IsNot Nothing AndAlso Entrada.CurrentSession IsNot Nothing AndAlso Entrada.CurrentSession.TerminalSettings IsNot Nothing AndAlso
      Not Entrada.CurrentSession.TerminalSettings.IsNull("MonitorDeEntrega_Activo") AndAlso Entrada.CurrentSession.TerminalSettings.MonitorDeEntrega_Activo
    Return Monitor
  End Function

  Private Shared Function Clave(ByVal Pedido As Order2) As String
    If Pedido Is Nothing OrElse Not Pedido.HayDatos() Then Return ""
    Return Pedido.ClaveMonitor
  End Function

  ''' <summary>
  ''' True when the terminal's orders go to a delivery monitor.
  ''' </summary>
  Public Function __n2ef149c55017fc182f679350() As Boolean
    Return _activo AndAlso Not _disposed
  End Function

  ''' <summary>
  ''' The monitor takes the order as it stands now.
  ''' </summary>
  Public Sub __nd920626070a55e8d5189725e(ByVal Pedido As Order2)
    Dim k As String = Clave(Pedido)
    If k = "" Then Return
    _comandas(k) = Pedido
  End Sub

  ''' <summary>
  ''' An order left the terminal (billed or moved): the monitor stops showing it.
  ''' </summary>
  Public Sub __nbddb71a2a0af6d29d915a821(ByVal ClaveComanda As String, ByVal NumeroCocina As Integer, ByVal Terminal As Integer, ByVal Salon As Decimal)
    If ClaveComanda <> "" Then _comandas.Remove(ClaveComanda)
  End Sub

  ''' <summary>
  ''' A move of lines starts: the source order (of that type and number) and its destination.
  ''' </summary>
  Public Sub __n00503d1e7c120998dfee0de4(ByVal Origen As Order2, ByVal Tipo As CapaUtil.ModTiposTpv.TiposComanda, ByVal Numero As Integer, ByVal Todas As Boolean)
    _origenTraspaso = Origen
    _traspasos.Clear()
  End Sub

  Public Sub __n1090827925b547e3aeaf9c6b(ByVal Destino As Order2)
    _destinoTraspaso = Destino
  End Sub

  ''' <summary>
  ''' A line of the source went to a line of the destination.
  ''' </summary>
  Public Sub __n204aba6ed3039360c2304cca(ByVal LineaOrigen As Decimal, ByVal LineaDestino As Decimal, ByVal Submesa As Integer)
    _traspasos.Add((LineaOrigen, LineaDestino, Submesa))
  End Sub

  ''' <summary>
  ''' The move to a table is over: the destination is shown in place of the source.
  ''' </summary>
  Public Sub __n6ce853c83e9d762f8c51a53d(ByVal Entrada As OrderEntry, ByVal Destino As Order2, ByVal Submesa As Integer)
    __nd920626070a55e8d5189725e(Destino)
  End Sub

  ''' <summary>
  ''' The moved lines are sent to the kitchen of the destination: both orders are shown again.
  ''' </summary>
  Public Sub EnviarTraspasoLineas(ByVal Origen As Order2, ByVal Destino As Order2, ByVal Camarero As CapaDatos.DsCamareros.CamarerosRow,
                                  ByVal Submesa As Integer, ByVal Lineas() As CapaDatosCocina.ICocina.InfoTrapaso.LinTraspaso)
    __nd920626070a55e8d5189725e(Origen)
    __nd920626070a55e8d5189725e(Destino)
  End Sub

  ''' <summary>
  ''' An order closed with its document: the monitor shows the document it became.
  ''' </summary>
  Public Sub Registrar(ByVal Pedido As Order2, ByVal Documento As String, ByVal Serie As String, ByVal Numero As Decimal)
    Dim k As String = Clave(Pedido)
    _cerradas.Add((k, Documento, Serie, Numero))
    If k <> "" Then _comandas.Remove(k)
  End Sub

  ''' <summary>
  ''' The lines of an order were added in one go (a set taken from a handheld).
  ''' </summary>
  Public Sub logJuegoTransAdd(ByVal Pedido As Order2)
    _juegos.Add(Clave(Pedido))
  End Sub

  ''' <summary>
  ''' An article line has no menu line (IdLinea 0); a menu component has one.
  ''' </summary>
  Protected Shared Function EsArticulo(ByVal Clave As ClaveLineaComanda) As Boolean
    Return Clave.IdLinea = 0
  End Function

  Protected Shared Function EsMenu(ByVal Clave As ClaveLineaComanda) As Boolean
    Return Clave.IdLinea <> 0
  End Function

  ''' <summary>
  ''' Compares two versions of an order's lines (rows by key, as Order2.ObtenerTablaLineas gives
  ''' them). A line only in the current version, or with more units, is new; a line gone from the
  ''' current version, or with fewer units, is cancelled when the kitchen already had it printed
  ''' (Uds_Impre_Cocina above 0), else it is only deleted; a line whose kitchen text, print level or
  ''' printers changed is modified. The previous version's tables get the EstadoAnuladaAVoluntad
  ''' flag column (False) that marks the cancelled lines.
  ''' </summary>
  Protected Shared Sub CompararLineas(ByVal Anterior As Hashtable, ByVal Actual As Hashtable,
                                      ByVal Nuevas As List(Of ClaveLineaComanda), ByVal Modificadas As List(Of ClaveLineaComanda),
                                      ByVal Borradas As List(Of ClaveLineaComanda), ByVal Anuladas As List(Of ClaveLineaComanda))
    For Each Clave As ClaveLineaComanda In Anterior.Keys
      Dim Previa As DataRow = DirectCast(Anterior(Clave), DataRow)
      If Not Previa.Table.Columns.Contains(EstadoAnuladaAVoluntad) Then Previa.Table.Columns.Add(EstadoAnuladaAVoluntad, GetType(Boolean)).DefaultValue = False
      If Previa.IsNull(EstadoAnuladaAVoluntad) Then Previa(EstadoAnuladaAVoluntad) = False
      If Not Actual.ContainsKey(Clave) Then
        If CDec(Previa("Uds_Impre_Cocina")) > 0 Then Anuladas.Add(Clave) Else Borradas.Add(Clave)
        Continue For
      End If
      Dim Fila As DataRow = DirectCast(Actual(Clave), DataRow)
      If CDec(Fila("Unidades")) > CDec(Previa("Unidades")) Then
        Nuevas.Add(Clave)
      ElseIf CDec(Fila("Unidades")) < CDec(Previa("Unidades")) Then
        If CDec(Previa("Uds_Impre_Cocina")) > 0 Then Anuladas.Add(Clave) Else Borradas.Add(Clave)
      ElseIf Not Fila("Descripcion_Cocina").Equals(Previa("Descripcion_Cocina")) OrElse Not Fila("Nivel_Impresion").Equals(Previa("Nivel_Impresion")) OrElse
             Not Fila("Imp_Aux").Equals(Previa("Imp_Aux")) Then
        Modificadas.Add(Clave)
      End If
    Next
    For Each Clave As ClaveLineaComanda In Actual.Keys
      If Not Anterior.ContainsKey(Clave) Then Nuevas.Add(Clave)
    Next
  End Sub

  Public Sub Dispose() Implements System.IDisposable.Dispose
    _disposed = True
    _comandas.Clear()
  End Sub
End Class
