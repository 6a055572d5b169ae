Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.ModTiposTpv

''' <summary>
''' The members the handhelds' order handler (Handys ComandaCommandHandler) reads and runs on the
''' order engine: each one reads the engine's own state or runs its own functions.
''' </summary>
Partial Public Class OrderEntry

#Region "Funciones"

    ''' <summary>
    ''' A function of the terminal as the handhelds run it: its value, then the one line it works on
    ''' (Nothing for none).
    ''' </summary>
    Public Sub ExecuteFunction(ByVal Func As FuncionesTpv, ByVal ValorIN As String, ByVal Linea As DsComandas.Comandas_LineasRow, ByVal ErrorGen As Boolean, ByVal Forzar As Boolean)
        ExecuteFunction(Func, If(Linea Is Nothing, Nothing, {Linea}), ValorIN, ErrorGen, Forzar)
    End Sub

    ''' <summary>
    ''' The PLU key: the code typed after its prefix ("units*"), as TpvPLU takes it.
    ''' </summary>
    Public Sub PressPLU(ByVal NumeroPLU As String, ByVal Prefijo As String)
        ExecuteFunction(FuncionesTpv.TpvPLU, Nothing, Prefijo & NumeroPLU)
    End Sub

    ''' <summary>
    ''' A PLU sent directly: the code is the text after the last "*", the prefix all before it with
    ''' its "*" ("2*1234" gives "1234" and "2*"; "1234" gives "1234" and "").
    ''' </summary>
    Public Sub SplitDirectPLU(ByVal Texto As String, ByRef NumeroPLU As String, ByRef Prefijo As String)
        Dim Asterisco As Integer = If(Texto, "").LastIndexOf("*"c)
        Prefijo = If(Asterisco >= 0, Texto.Substring(0, Asterisco + 1), "")
        NumeroPLU = If(Texto, "").Substring(Asterisco + 1)
    End Sub

    ''' <summary>
    ''' The payments of the order not yet billed (Estado 0) are taken off.
    ''' </summary>
    Public Sub CancelPendingPayments()
        If CurrentOrder Is Nothing OrElse CurrentOrder.Lin(Order2.Tabla.Pagos) Is Nothing Then Return
        For Each Pago As DsComandas.Comandas_PagosRow In CurrentOrder.Lin(Order2.Tabla.Pagos).Select("Estado = 0")
            Pago.Delete()
        Next
    End Sub

    ''' <summary>
    ''' The line went to the kitchen (some units printed there) and its units changed since.
    ''' </summary>
    Public Function IsKitchenLineModified(ByVal Linea As Decimal) As Boolean
        For Each Fila As DsComandas.Comandas_LineasRow In OrderLines.Select("Linea = " & zSQL.Numero(Linea))
            Return Fila.Imp_Aux.Length > 0 AndAlso Fila.Uds_Impre_Cocina > 0 AndAlso Fila.Uds_Impre_Cocina <> Fila.Unidades
        Next
        Return False
    End Function

    ''' <summary>
    ''' The description of the print level in the order's salon ("" when it has none).
    ''' </summary>
    Public Function GetLevelDescription(ByVal Nivel As Integer) As String
        For Each Fila As DataRow In _configuration.GetLevels(RoomCode, False).Select("Nivel = " & Nivel.ToString())
            Return Fila("Descripcion").ToString()
        Next
        Return ""
    End Function

#End Region

#Region "Estado"

    ''' <summary>The waiter permissions of the functions (HandyManager).</summary>
    Public ReadOnly Property Permissions As WaiterTableMap
        Get
            Return HandyManager
        End Get
    End Property

    ''' <summary>The next articles are combined (TpvCombinado).</summary>
    Public ReadOnly Property AwaitingCombo As Boolean
        Get
            Return IsSplit
        End Get
    End Property

    ''' <summary>The salon the tables are taken from (TpvSalon).</summary>
    Public ReadOnly Property RoomCode As Integer
        Get
            Return OrderNumber
        End Get
    End Property

    ''' <summary>The print level new lines take (0: each article's own).</summary>
    Public ReadOnly Property CurrentLevel As Integer
        Get
            Return _forcedLevel
        End Get
    End Property

    ''' <summary>The work is done on one sub-table, CurrentSubTable.</summary>
    Public ReadOnly Property InSubTable As Boolean
        Get
            Return IsPrepaid
        End Get
    End Property

    Public ReadOnly Property CurrentSubTable As Integer
        Get
            Return _submesaNumber
        End Get
    End Property

    ''' <summary>The order's lines are spread over sub-tables.</summary>
    Public ReadOnly Property HasSubTables As Boolean
        Get
            Return IsTakeaway2
        End Get
    End Property

    ''' <summary>The terminal works with supplements / line discounts (the functions run only then).</summary>
    Public ReadOnly Property ShowSupplements As Boolean
        Get
            Return _configuration.TerminalSettings.Con_Suplementos
        End Get
    End Property

    Public ReadOnly Property ShowLineDiscount As Boolean
        Get
            Return _configuration.TerminalSettings.Con_Dto_Linea
        End Get
    End Property

    ''' <summary>The terminal's payment methods (read with the session).</summary>
    Public ReadOnly Property PaymentMethods As DsParametrosTpv.FormasDePagoDataTable
        Get
            Return PaymentMethods2
        End Get
    End Property

#End Region

#Region "Cobro"

    ''' <summary>
    ''' What is still to pay of the order: its total less the payments made.
    ''' </summary>
    Public ReadOnly Property PendingAmount As Decimal
        Get
            If CurrentOrder Is Nothing OrElse Not CurrentOrder.HayDatos() Then Return 0
            Return CurrentOrder.Cabecera.Total_Con_Propina - PrepaidAmount
        End Get
    End Property

    ''' <summary>
    ''' The distribution of a payment of the order: CalculatePayments checks each method and amount,
    ''' Avisos answers the questions it asks.
    ''' </summary>
    Public Function CreatePaymentValidator(ByVal Avisos As IPosDialogs) As PaymentDistributor
        Dim Peticion As PaymentRequest = CrearPagos(CurrentOrder, ArticleSelection, False, TiposDocumento.TicketBarra, 0, "", CurrentWaiter, False, False, Nothing, TicketStatus.Open)
        Peticion._dialogs = Avisos
        Return New PaymentDistributor(Peticion)
    End Function

    ''' <summary>The payments distributed are written into the order as made payments.</summary>
    Public Function RegisterPayment(ByVal Pagos As PaymentDistributor) As Boolean
        Return Pagos.ConfirmarPagos()
    End Function

    ''' <summary>There is an order to divide into tickets (TpvDividirFactura).</summary>
    Public Function PrepareDivision() As Boolean
        Return CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos()
    End Function

    Public Sub ApplyDivision()
        DivideBill()
    End Sub

    Public Sub RecalculateTotals()
        CurrentOrder.TotalizarComanda_Ajustes()
    End Sub

#End Region

#Region "Teclados del handy"

    ' No function of the engine opens a description or sub-table keyboard, waits for a portion or
    ' an invitation, or links an order to another: none is open and none awaits.

    Public ReadOnly Property DescriptionKeyboard As Integer
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property DescriptionText As String
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property SubTableKeyboard As Integer
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property SubTableText As String
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property AwaitingPortion As Boolean
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property AwaitingInvitation As Boolean
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property InLinkedOrder As Boolean
        Get
            Return False
        End Get
    End Property

#End Region

#Region "Venta directa"

    ''' <summary>A sale made with no table (a bar order with lines).</summary>
    Public ReadOnly Property IsQuickSale As Boolean
        Get
            Return TableNumber = 0 AndAlso CurrentOrder IsNot Nothing AndAlso CurrentOrder.HayDatos()
        End Get
    End Property

    ''' <summary>The sale with no table is kept (saved) as it is.</summary>
    Public Sub ExitQuickSale()
        If IsQuickSale Then CurrentOrder.GuardarComanda()
    End Sub

    ''' <summary>
    ''' The line becomes a consumption of the entry (or order) whose identifier is given.
    ''' </summary>
    Public Sub AssignConsumption(ByVal Identificador As String, ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Tipo As ConsumptionAssignment.enumTipoAsignacionConsumicion)
        If Linea Is Nothing Then Return
        Linea.Consumicion = True
        Linea.Numero_Consumicion = Identificador
    End Sub

    ''' <summary>The order's header, as the handhelds' order detail reads its kitchen state.</summary>
    Public Function ObtenerEstadoComandaActualMonitoresCocina() As DsComandas.Comandas_CabeceraRow
        Return CurrentOrder.Cabecera
    End Function

#End Region

#Region "Pagos de los handys"

    ''' <summary>
    ''' A card payment made on the handheld's gateway: kept in the card history and, when asked
    ''' (AnadirPagos), made in the order (a refund line with AnadirDevolucion).
    ''' </summary>
    Public Sub bAnyadirPagoConTarjetaExterna(ByVal Transaccion As PaymentGatewayManager.PaymentData, ByVal FormaPago As DsParametrosTpv.FormasDePagoRow, ByVal AnadirPagos As Boolean, ByVal AnadirDevolucion As Boolean, ByVal Pedido As Order2)
        TransactionHistory.RegistrarOperacion(Pedido.bGetTotalPedido(), Transaccion.Amount, _sessionDate, Transaccion)
        If AnadirPagos Then Pedido.AnyadirPago(FormaPago.Codigo, Transaccion.Amount, Transaccion.Reference, AnadirDevolucion)
    End Sub

    ''' <summary>
    ''' The refund of a payment made on the handheld's gateway: the sale is marked refunded in the
    ''' card history and the order takes the refund (the payment's amount, negative).
    ''' </summary>
    Public Sub bCrearDevolucion(ByVal Pago As DsComandas.Comandas_PagosRow, ByVal Transaccion As PaymentGatewayManager.PaymentData, ByVal Pedido As Order2)
        TransactionHistory.RegistrarOperacion(Pago.IdPago)
        Pedido.AnyadirPago(Pago.Forma_Pago, -Pago.Importe, Transaccion.Reference, True)
    End Sub

#End Region

End Class

''' <summary>How a consumption identifier is given to a line.</summary>
Public Class ConsumptionAssignment
    Public Enum enumTipoAsignacionConsumicion
        Pedido = 0
    End Enum
End Class

Partial Public Class PosTerminalConfig

    ''' <summary>
    ''' The print levels of the salon (SalonesNiveles: Nivel, Descripcion); every salon's with Todos.
    ''' </summary>
    Public Function GetLevels(ByVal Salon As Decimal, ByVal Todos As Boolean) As DataTable
        Dim Tabla As New DataTable("SalonesNiveles")
        Using ta As New CapaUtil.zTableAdapter
            ta.FillRawconParametros(Tabla, "SELECT Nivel, Descripcion FROM SalonesNiveles WHERE @Todos = 1 OR Codigo = @Salon", True, True,
                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Todos", If(Todos, 1, 0)), New SqlClient.SqlParameter("@Salon", Salon)})
        End Using
        Return Tabla
    End Function

    ''' <summary>
    ''' Whether the handhelds show the order's detail in the salon: no setting in any file says
    ''' otherwise, so the default given stands.
    ''' </summary>
    Public Function ShowOrderDetail(ByVal Salon As Decimal, ByVal Defecto As Boolean) As Boolean
        Return Defecto
    End Function

End Class

' The order's payments as the handhelds' payment handler reads them.
Partial Public Class Order2

   Public Function bGetTotalPedido() As Decimal
      Return Cabecera.Total_Con_Propina
   End Function

   Public Function bGetTotalPendiente() As Decimal
      Return Cabecera.Total_Con_Propina - PaidAmount
   End Function

   Public Function bEsPedidoPagado() As Boolean
      Return bGetTotalPendiente() <= 0
   End Function

   Public Function bGetTablaPagos() As CapaDatos.DsComandas.Comandas_PagosDataTable
      Return DirectCast(Lin(Tabla.Pagos), CapaDatos.DsComandas.Comandas_PagosDataTable)
   End Function

   ''' <summary>
   ''' A made payment (Estado 0) of the method and amount, under the gateway's reference; a refund
   ''' (Devolucion 1) when Devolucion is set.
   ''' </summary>
   Public Function AnyadirPago(ByVal FormaPago As Decimal, ByVal Importe As Decimal, ByVal IdPago As String, ByVal Devolucion As Boolean) As CapaDatos.DsComandas.Comandas_PagosRow
      Dim Pago As CapaDatos.DsComandas.Comandas_PagosRow = DirectCast(Lin(Tabla.Pagos).NewRow, CapaDatos.DsComandas.Comandas_PagosRow)
      Pago.Tipo = Cabecera.Tipo
      Pago.Salon_Barra = Cabecera.Salon_Barra
      Pago.Numero_Referencia = Cabecera.Numero_Referencia
      Pago.Terminal = Cabecera.Terminal
      Pago.Linea = Lineas_MaximoValorEntero(Tabla.Pagos) + 1
      Pago.Hora = Date.Now
      Pago.Forma_Pago = FormaPago
      Pago.Forma_Pago_Destino = FormaPago
      Pago.Importe = Importe
      Pago.Entregado = Importe
      Pago.Cambio = 0
      Pago.Estado = 0
      Pago.IdPago = If(IdPago, "")
      Pago.MetaInfo = ""
      Pago.Origen = 0
      Pago.Devolucion = If(Devolucion, 1, 0)
      Pago.Empleado = 0
      Lin(Tabla.Pagos).Rows.Add(Pago)
      Return Pago
   End Function

End Class
