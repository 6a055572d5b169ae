Imports CapaDatos
Imports CapaUtil
Imports CapaDatosProcesos.Tpv.Cobros
Imports Newtonsoft.Json

Partial Public Class PrepaidCardSaleProcessor
    Inherits CapaDatosProcesos.Order2
    Implements IModificadorLinea

    ''' <summary>
    ''' Returns an empty string on success, otherwise a message starting with "ERROR n". Early
    ''' returns skip Terminar and the screen refresh. documentNumber is the number the order screen
    ''' reserved (the card was charged under it), 0 to reserve the next one here.
    ''' </summary>
    Public Function IssuePrepaidCardDocument(ByVal paymentMethod As Decimal, ByVal cardReference As String, ByVal context As CapaDatosProcesos.PosTerminalConfig, ByVal mode As PaymentRoute.OperationMode, ByVal cardRow As DsTarjetasPrepago.TarjetasPrepagoRow, ByVal documentNumber As Decimal) As String
        Dim request As New CapaDatosProcesos.DocumentHeader
        request.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Cerrar
        request.DocumentType = ModTiposTpv.TiposDocumento.FacturaMesa

        Dim validationError As String = CapaDatosProcesos.AppSettings.ValidarDocumento(request, Me, TerminalVenta.Cliente.Terminal, TerminalVenta.WorkDate, TerminalVenta.Turno, Nothing, False, Nothing, TerminalVenta.Cliente.Empleado)
        If validationError.Length > 0 Then Return "ERROR 7: " & validationError

        Dim documentCode As String = ""
        Dim series As String = TerminalVenta.Serie
        Dim seriesStart As Decimal = 0
        Dim seriesDate As Date = Date.Today
        CapaDatosProcesos.DocumentoVenta.ObtenerUltimoNumero(series, seriesStart, seriesDate)
        ' The number is reserved before the document exists, so every failure from here on must
        ' release it or leave a gap in the series.
        CapaDatosProcesos.DocumentoVenta.ReservarNumero(series, documentNumber)
        documentCode = CapaDatosProcesos.DocumentoVenta.NumeroDocumento(series, documentNumber)
        If documentNumber <= seriesStart Then
            Return "ERROR 1: ERROR AL OBTENER NÚMERO DE DOCUMENTO." & vbCrLf & " CONSULTE AL PERSONAL"
        End If

        Dim paymentInfo As String = ""
        ' The top-up is saved before the document is created. Its movement id is serialized into
        ' paymentInfo so the payment, LinkDocument and GetBalance can all find it.
        If mode = PaymentRoute.OperationMode.PrepaidCardRecharge AndAlso cardRow IsNot Nothing Then
            Dim maintenance As New PrepaidCardMaintenance(True)
            maintenance.Leer(New Object() {CInt(cardRow.Tipo), cardRow.Numero})
            Dim movement As Integer = maintenance.AddBalance(Cabecera.Total_Con_Propina, TerminalVenta.WorkDate, TerminalVenta.Turno)
            maintenance.Grabar(False, True, True, True)
            Dim info As New MetaInfoCobro With {.TarjetaPrepago = New MetaInfoCobro_Prepago With {.Numero = CInt(cardRow.Numero), .Linea = movement}}
            paymentInfo = JsonConvert.SerializeObject(info)
        End If

        Dim result As String = ""
        AddPayment(paymentMethod, Cabecera.Total_Con_Propina, cardReference, EstadosCobros.Realizado, TerminalVenta.Cliente.Empleado, Cabecera.Total_Con_Propina, 0D, paymentInfo, PaymentKind.Standard)

        Dim document As New CapaDatosProcesos.DocumentoVenta(True, True, True, True, True, True, True, True)
        Dim msg As String = document.CreateDocument(request, Me, TerminalVenta.Cliente.Terminal, series, documentNumber, TerminalVenta.WorkDate, TerminalVenta.Turno, Nothing, False, Nothing, TerminalVenta.Cliente.Empleado, 0D, 0D, 0D)
        If msg.Length > 0 Then
            Dim releaseError As String = ""
            ' If the release also fails, the message tells staff which number is now missing from
            ' the series.
            CapaDatosProcesos.DocumentoVenta.LiberarNumero(series, documentNumber)
            If releaseError <> "" Then
                msg = msg & vbCrLf & String.Format("NO SE HA PODIDO CREAR EL DOCUMENTO {0} Y HA QUEDADO UN HUECO EN LA NUMERACIÓN.", documentNumber) & vbCrLf & releaseError
            End If
            Return msg
        End If

        document.Cabecera.Referencia_Visa = cardReference
        document.Grabar(False, True, True, True)
        Dim bi As String = CompleteDocument(document, Nothing, 0D, 0D, 0D)
        If bi.Length > 0 Then Return bi

        If mode = PaymentRoute.OperationMode.PrepaidCardRecharge AndAlso cardRow IsNot Nothing Then
            CapaDatosProcesos.CardPaymentService.ConfirmarPago(paymentInfo, document.Cabecera.Serie, document.Cabecera.Tipo, document.Cabecera.Numero, document.Cabecera.Terminal, document.Cabecera.Fecha)
            ' Only fills the card balance when CompleteDocument left it at zero.
            If document.Cabecera.Saldo_Tarjeta = 0D Then document.Cabecera.Saldo_Tarjeta = CapaDatosProcesos.CardPaymentService.ObtenerSaldo(paymentInfo)
        End If

        ' Admission consumptions are built only when the ticket printed and the demo license check
        ' passes.
        If Not TerminalVenta.ImprimirTicket(document) Then
            result = "ERROR 2: ERROR AL IMPRIMIR EL DOCUMENTO. " & vbCrLf & "CONSULTE AL PERSONAL"
        ElseIf DemoLicense.IsEnabled() Then
            Dim consumptions As New DsConsumiciones
            Dim lines As DsComandas.Comandas_LineasRow() = CType(Lin(1).Select("Entrada = True"), DsComandas.Comandas_LineasRow())
            If lines.Length > 0 Then
                For Each line As DsComandas.Comandas_LineasRow In lines
                    Dim article As DsParametrosTpv.Tpv_ArticulosRow = TerminalVenta.Configuracion.ObtenerArticulo(line.PLU)
                    If article Is Nothing Then
                        result = "ERROR 4:NO HA SIDO POSIBLE OBTENER EL ARTÍCULO PARA LA VENTA DE ENTRADAS." & vbCrLf & "CONSULTE AL PERSONAL"
                        ' After Exit For, any consumptions already built are still assigned and
                        ' saved below, and the error stays in result.
                        Exit For
                    End If
                    Dim buildError As String = ""
                    If Not CapaDatosProcesos.SerialNumberRegistry.Registrar(TerminalVenta.WorkDate, article, line, TerminalVenta.Configuracion.TerminalSettings, Nothing, consumptions, buildError) Then
                        result = "ERROR 5:NO HA SIDO POSIBLE CREAR LAS CONSUMICIONES." & vbCrLf & "CONSULTE AL PERSONAL"
                        Exit For
                    End If
                Next
                CapaDatosProcesos.SerialNumberRegistry.Registrar(consumptions.ConsumicionesDiscoteca, document.Cabecera)
                Call New CapaDatosProcesos.SerialNumberRegistry().Guardar(consumptions, document.Cabecera.Hora_Cierre)
            End If
        End If

        ' Stock is processed even when printing or consumptions failed, because those errors are
        ' only stored in result.
        If TerminalVenta.StockMode <> StockSettings.StockKind.NoStock Then
            Dim register As CashRegister = TerminalVenta.GetCashRegister()
            Dim updateStock As Boolean = False
            ' Stock is synchronized only in Stocks mode with sync enabled and while connected. In
            ' every other case the register still records the document.
            If TerminalVenta.StockMode = StockSettings.StockKind.Stocks AndAlso TerminalVenta.SynchronizeStock AndAlso Not zClsAplicacion.EstoyDesconectado Then updateStock = True
            If register IsNot Nothing Then
                register.AddDocument(document)
                register.UpdateStocks(updateStock, True, Nothing)
            End If
        End If

        ' Reached on every path that got past document completion, including print and consumption
        ' errors.
        Terminar()
        RaiseEvent UpdateDisplay()
        Return result 'el mensaje de error o la cadena vacia
    End Function

    Private ReadOnly TerminalVenta As VendingTerminal

    ''' <summary>
    ''' Where a payment comes from (Comandas_Pagos.Origen).
    ''' </summary>
    Public Enum PaymentKind
        Standard = 0
    End Enum

    ''' <summary>
    ''' The order changed for good (a document was made): the screen shows it again.
    ''' </summary>
    Public Event UpdateDisplay()

    ''' <summary>
    ''' A payment of the order (Comandas_Pagos): its method, amount, reference, state, employee,
    ''' amount handed over, change, metadata and origin.
    ''' </summary>
    Private Sub AddPayment(ByVal FormaPago As Decimal, ByVal Importe As Decimal, ByVal IdPago As String, ByVal Estado As EstadosCobros, ByVal Empleado As Decimal,
                           ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As PaymentKind)
        Dim Pago As DsComandas.Comandas_PagosRow = DirectCast(Lin(Tabla.Pagos).NewRow(), DsComandas.Comandas_PagosRow)
        Pago.Tipo = Cabecera.Tipo
        Pago.Salon_Barra = Cabecera.Salon_Barra
        Pago.Numero_Referencia = Cabecera.Numero_Referencia
        Pago.Terminal = Cabecera.Terminal
        Pago.Linea = Lineas_MaximoValorEntero(Tabla.Pagos) + 1
        Pago.Hora = Date.Now
        Pago.Forma_Pago = FormaPago
        Pago.Forma_Pago_Destino = FormaPago
        Pago.Importe = Importe
        Pago.IdPago = IdPago
        Pago.Estado = Estado
        Pago.Empleado = Empleado
        Pago.Entregado = Entregado
        Pago.Cambio = Cambio
        Pago.MetaInfo = MetaInfo
        Pago.Origen = Origen
        Lin(Tabla.Pagos).Rows.Add(Pago)
    End Sub
    Private UltimoError As String = ""
    Private ReferenciaTransaccion As String = ""

    ''' <summary>
    ''' The order of the vending terminal, kept in the order screen's DataSet (header, lines,
    ''' supplements, packs and payments), so the screen's grid shows the lines it holds; its menus,
    ''' fast-food, treatments and lots tables, which the document reads, stay empty.
    ''' </summary>
    Public Sub New(ByVal Terminal As VendingTerminal, ByVal Datos As DsComandas)
        MyBase.New(True, False, True, True, True, True, True, True, True)
        TerminalVenta = Terminal
        EnlaceCabecera(Datos.Comandas_Cabecera)
        EnlaceLineas(Tabla.Lineas, Datos.Comandas_Lineas)
        EnlaceLineas(Tabla.Suplementos, Datos.Comandas_Suplementos)
        EnlaceLineas(Tabla.Packs, Datos.Comandas_Packs)
        EnlaceLineas(Tabla.Pagos, Datos.Comandas_Pagos)
    End Sub

    ''' <summary>
    ''' Starts a new order of the given kind on the terminal, dated Fecha, with prices with or
    ''' without VAT. MensajeError comes back "" or with the reason it can't start.
    ''' </summary>
    Public Sub InicializarVariables(ByVal Tipo As ModTiposTpv.TiposComanda, ByVal Salon As Decimal, ByVal Referencia As Decimal, ByVal Terminal As Integer,
                                    ByVal Fecha As Date, ByVal NumeroZ As Decimal, ByVal IvaIncluido As Boolean, ByRef MensajeError As String)
        MyBase.Nuevo(CInt(Tipo), Salon, Referencia, Terminal)
        Cabecera.Fecha = Fecha
        Cabecera.IVA_Incluido = IvaIncluido
        MensajeError = CadenaExcepcion
        UltimoError = MensajeError
    End Sub

    ''' <summary>
    ''' The order's description (the account the screen was opened with; "" for a plain sale).
    ''' </summary>
    Public Sub EstablecerCuentaAbierta(ByVal Cuenta As String)
        If Cuenta <> "" Then SetDocumentDescription(Cuenta)
    End Sub

    ''' <summary>
    ''' True once the order is ready to be paid: it holds a line.
    ''' </summary>
    Public ReadOnly Property MontadoSaltoEstado As Boolean
        Get
            Return TieneLineas
        End Get
    End Property

    ''' <summary>
    ''' The last error the order left ("" when none).
    ''' </summary>
    Public Function getError() As String
        Return UltimoError
    End Function

    ''' <summary>
    ''' The shop's transaction reference the next document is saved with.
    ''' </summary>
    Public Sub EstablecerNumeroDeReferencia_TransaccionEnTienda(ByVal Referencia As String)
        ReferenciaTransaccion = Referencia
    End Sub

    ''' <summary>
    ''' Keeps the order for payment at the counter: it is saved as it stands. Returns "" or the
    ''' error.
    ''' </summary>
    Public Function SaveForCounterPayment() As String
        If Not Grabar(False, False, True, True) Then Return CadenaExcepcion
        Return ""
    End Function

    ''' <summary>
    ''' Empties the order on screen (header, lines, supplements, packs and payments).
    ''' </summary>
    Public Sub ClearOrder()
        Limpiar()
    End Sub

    ''' <summary>
    ''' After a document is closed the order on screen is emptied.
    ''' </summary>
    Private Sub Terminar()
        ClearOrder()
    End Sub

    ''' <summary>
    ''' After the document is created: its payments go into the day's cash, and its reserved number
    ''' is taken for good. Returns "" or the error.
    ''' </summary>
    Private Function CompleteDocument(ByVal document As CapaDatosProcesos.DocumentoVenta, ByVal venta As Object, ByRef cobrado As Decimal, ByRef entregado As Decimal, ByRef cambio As Decimal) As String
        Try
            CapaDatosProcesos.CashClosing.RegistrarDocumento(document)
            document.ConfirmNumber()
            cobrado = document.ImporteCobrado
            entregado = document.Cabecera.Importe_Entregado
            cambio = document.Cabecera.Cambio
            Return ""
        Catch ex As Exception
            Return "ERROR 3: " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Removes a line with its supplements from the order and totals it again.
    ''' </summary>
    Public Sub Borrar_Linea(ByVal Linea As DsComandas.Comandas_LineasRow)
        For Each Suplemento As DataRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & CapaUtil.zSQL.Numero(Linea.Linea))
            Suplemento.Delete()
        Next
        Linea.Delete()
        TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' Takes the lines and supplements written into the order into its totals.
    ''' </summary>
    Public Sub GrabarLinea()
        For Each Linea As DsComandas.Comandas_LineasRow In Lin(Tabla.Lineas).Select()
            RegisterLine(Linea, True)
        Next
        TotalizarComanda_Ajustes()
    End Sub

    ''' <summary>
    ''' A pack whose edit was cancelled gets back its line's supplements as they were.
    ''' </summary>
    Public Sub RestaurarPack(ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Lineas As DataTable, ByVal Suplementos As DataTable, ByVal GrupoAparcado As Object)
        For Each Suplemento As DataRow In Lin(Tabla.Suplementos).Select("Linea_Comandas = " & CapaUtil.zSQL.Numero(Linea.Linea))
            Suplemento.Delete()
        Next
        If Suplementos IsNot Nothing Then Lin(Tabla.Suplementos).Merge(Suplementos)
        RegisterLine(Linea)
    End Sub

    ''' <summary>
    ''' A touched article joins the order: one unit at the price of the mode's price type (PVP1 to
    ''' PVP5 of the profile's article), and the order is totalled again. Returns the new line.
    ''' </summary>
    Public Function AddArticleLine(ByVal Articulo As DsArticulosTPVVending.VistaVendingArticulosPerfilRow, ByVal TipoPrecio As Decimal) As DsComandas.Comandas_LineasRow
        Dim Linea As DsComandas.Comandas_LineasRow = DirectCast(Lin(Tabla.Lineas).NewRow(), DsComandas.Comandas_LineasRow)
        InitializeLineRow(Linea)
        Linea.Tipo = Cabecera.Tipo
        Linea.Salon_Barra = Cabecera.Salon_Barra
        Linea.Numero_Referencia = Cabecera.Numero_Referencia
        Linea.Terminal = Cabecera.Terminal
        Linea.Linea = Lineas_MaximoValorEntero(Tabla.Lineas) + 1
        Linea.PLU = Articulo.Cod_Articulo
        Linea.Descripcion = Articulo.Descripcion
        Linea.Unidades = 1
        Dim Columna As String = "PVP" & CInt(Math.Min(Math.Max(TipoPrecio, 1), 5))
        Linea.Precio = If(Articulo.IsNull(Columna), 0D, CDec(Articulo(Columna)))
        Linea.Precio_Sin_Invita = Linea.Precio
        Linea.Precio_Teorico_Venta = Linea.Precio
        RegisterLine(Linea)
        Return Linea
    End Function

#Region "IModificadorLinea: the order screen's line buttons"
    Default Public ReadOnly Property DesgloseHabilitado(dr As DataRow) As Boolean Implements IModificadorLinea.DesgloseHabilitado
        Get
            Return CType(dr, DsComandas.Comandas_LineasRow).Tipo_Desglose = ModTiposTpv.TiposDesgloseComandas.Pack
        End Get
    End Property

    Public Sub IncrementarUnidades(dr As DataRow) Implements IModificadorLinea.IncrementarUnidades
        AsignarUnidades(dr, UnidadesDeLaLinea(dr) + 1)
    End Sub

    ''' <summary>
    ''' One unit less; the last unit takes the line away.
    ''' </summary>
    Public Sub DecrementarUnidades(dr As DataRow) Implements IModificadorLinea.DecrementarUnidades
        If UnidadesDeLaLinea(dr) <= 1 Then
            BorrarLinea(dr)
        Else
            AsignarUnidades(dr, UnidadesDeLaLinea(dr) - 1)
        End If
    End Sub

    Public Sub AsignarUnidades(dr As DataRow, unidades As Decimal) Implements IModificadorLinea.AsignarUnidades
        CType(dr, DsComandas.Comandas_LineasRow).Unidades = unidades
        RegisterLine(CType(dr, DsComandas.Comandas_LineasRow))
    End Sub

    Public Sub BorrarLinea(dr As DataRow) Implements IModificadorLinea.BorrarLinea
        Borrar_Linea(CType(dr, DsComandas.Comandas_LineasRow))
    End Sub

    ''' <summary>
    ''' A pack line opens the pack screen on it.
    ''' </summary>
    Public Sub EditarDesglose(dr As DataRow) Implements IModificadorLinea.EditarDesglose
        If Not DesgloseHabilitado(dr) Then Return
        Using Pack As New PackVendingForm
            Pack.EditPackLine(Me, CType(dr, DsComandas.Comandas_LineasRow), True, TerminalVenta)
        End Using
    End Sub

    ''' <summary>
    ''' Every line can take more or fewer units and be removed; a pack line can also be edited.
    ''' </summary>
    Public Function ConfigurarVisibilidad(dr As DataRow) As List(Of IModificadorLinea.enumBotonesOpciones) Implements IModificadorLinea.ConfigurarVisibilidad
        Dim Botones As New List(Of IModificadorLinea.enumBotonesOpciones) From {IModificadorLinea.enumBotonesOpciones.UnidadesIncrementar, IModificadorLinea.enumBotonesOpciones.UnidadesDecrementar, IModificadorLinea.enumBotonesOpciones.Anular}
        If DesgloseHabilitado(dr) Then Botones.Add(IModificadorLinea.enumBotonesOpciones.Edicion)
        Return Botones
    End Function

    Public Function UnidadesDeLaLinea(dr As DataRow) As Decimal Implements IModificadorLinea.UnidadesDeLaLinea
        Return CType(dr, DsComandas.Comandas_LineasRow).Unidades
    End Function
#End Region

    ''' <summary>
    ''' Maps the listed codes to negative values, for example 33 to -4. Any other code gives -1.
    ''' </summary>
    Friend Shared Function ResolveStateCode(ByVal code As Integer) As Integer
        Select Case code
            Case 26
                Return -12
            Case 29
                Return -59
            Case 33
                Return -4
            Case 34
                Return -55
            Case 41
                Return -15
            Case 44
                Return -63
            Case Else
                Return -1
        End Select
    End Function

End Class
