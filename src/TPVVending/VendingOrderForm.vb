' Runs a vending-terminal order screen and takes the order through payment. LoadOrder builds a
' PrepaidCardSaleProcessor over the terminal and the form's OrdersDataSet, fills the product
' panels, styles the grid and buttons from the client configuration, and then shows the form
' modally. The line grid and the total label are bound to that same dataset, so what the processor
' writes there appears on screen. The pay button runs BotonSalir_Click, which hides the screen and
' picks a payment route. It reserves a document number for counter and card payments, collects
' payment, then issues or saves the document, clears the order and closes. The terminal's timer
' controller is created before the dialog opens and is disposed once it closes.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.ManagerEventosObjetosCapaUtil
Imports Infragistics.Win

Public Class VendingOrderForm

    ''' <summary>
    ''' Holds the product containers that fill the departments and PLU panels; its messages go to
    ''' GestorEventos, set in LoadOrder.
    ''' </summary>
    Private WithEvents ContCL As VendingContainers

    ''' <summary>
    ''' Order processor shared by every button handler and the line options panel; it holds the
    ''' order header whose Total_Con_Propina drives the payment steps. It is assigned only in
    ''' LoadOrder, so the handlers rely on LoadOrder having run first.
    ''' </summary>
    Private WithEvents GestorEventos As PrepaidCardSaleProcessor

    ''' <summary>
    ''' Message-bus controller that has GestorEventos registered as an extension; it is notified
    ''' just before a non-counter document is issued.
    ''' </summary>
    Private ManagerClsApp As ManagerClsAppEventos

    Private clsGestorPrincipalDLL As VendingTerminal

    ''' <summary>
    ''' Points at OrdersDataSet.Comandas_Lineas once LoadOrder has run, the same table the grid
    ''' binding shows.
    ''' </summary>
    Private WithEvents ds_Comanda_Lineas As DsComandas.Comandas_LineasDataTable

    Private AvisarXSesionInactiva As Boolean
    Private ColorFondoActual As Color
    Private TiempoInactivo As TimeSpan
    Private ReadOnly ColumnasVisibles As List(Of String)
    Private TextoActual As String
    Private IdiomaActual As Integer

    Public ReadOnly Property IsOrderLocked As Boolean

    ''' <summary>
    ''' Entry point: prepares the whole screen, then blocks in ShowDialog until the form closes.
    ''' Valor is passed to the processor as the open account.
    ''' </summary>
    Public Sub LoadOrder(TerminalVending As VendingTerminal, Valor As String)

        Me.clsGestorPrincipalDLL = TerminalVending

        Me.IdiomaActual = Me.clsGestorPrincipalDLL.Idioma

        ' Must be created before AplicarConfiguracion and VendingContainers, because the erase
        ' handler and EstablecerEmisorMensajes both use GestorEventos.
        Me.GestorEventos = New PrepaidCardSaleProcessor(TerminalVending, Me.OrdersDataSet)

        AplicarConfiguracion()

        Using Espera As New SplashEspere2
            Espera.zMostrar("Cargando... Espere por favor")

            ' The single-column vending view collapses the layout's third column to zero width.
            If clsGestorPrincipalDLL.Tpv.VistaVending_SoloUnaColumna Then
                Me.MainLayout.ColumnStyles(2).Width = 0
            End If
            ContCL = New VendingContainers(clsGestorPrincipalDLL.Cliente, clsGestorPrincipalDLL.Cliente.Tipo_Precio, clsGestorPrincipalDLL.Tpv, Me.DepartmentsPanel, Me.PlusPanel)
            ContCL.EstablecerEmisorMensajes(GestorEventos)

            Dim MensajeError As String = ""
            ' Sets the processor up for a sale on this terminal, using the terminal's work date, Z
            ' number and whether the sale series includes VAT.
            GestorEventos.InicializarVariables(ModTiposTpv.TiposComanda.Venta, 0, 0, System.Convert.ToInt32(clsGestorPrincipalDLL.Cliente.Terminal), clsGestorPrincipalDLL.WorkDate, clsGestorPrincipalDLL.NumeroZ, clsGestorPrincipalDLL.SerieVenta.Iva_Incluido, MensajeError)

            GestorEventos.EstablecerCuentaAbierta(Valor)

            Dim Identificador As New Perifericos.IdenticadorDispositivo

            Me.ManagerClsApp = MessageBusFactory.CrearManagerController(clsGestorPrincipalDLL.Configuracion, Identificador, TerminalVending.ParamEntornoTPV, Nothing)
            ' Registering the processor here lets BotonSalir_Click later raise the extension event
            ' for it through ManagerClsApp.
            Me.ManagerClsApp.AgregarControlExtension(Me.GestorEventos)

            Me.LineOptions.establecerGrid(Me.LinesGrid, Me.GestorEventos)

            Me.LineOptions.Visible = False

            ' Only the minute and second parts of the configured cancel time are used and any hour
            ' is dropped. For example, a time of 1:02:30 gives 2 min 30 s, which is 150000 ms for
            ' the timer controller.
            Dim TiempoCancelar As New TimeSpan(0, clsGestorPrincipalDLL.Cliente.TiempoParaCancelarComanda.Minute, clsGestorPrincipalDLL.Cliente.TiempoParaCancelarComanda.Second)
            Me.clsGestorPrincipalDLL.ControladorTemporizador = New FormTimerController(Me, CInt(TiempoCancelar.TotalMilliseconds))
            ' The inactivity warning follows whether the new timer controller reports itself
            ' active.
            Me.AvisarXSesionInactiva = Me.clsGestorPrincipalDLL.ControladorTemporizador.IsActive

            Me.ds_Comanda_Lineas = Me.OrdersDataSet.Comandas_Lineas

            Me.BannerPicture.BackColor = Color.Transparent

            ' Binding happens after ds_Comanda_Lineas is set, so the grid and the total label read
            ' the same dataset the processor writes to.
            Me.cargar_DS_Introducir_Comanda()
            Me.cargar_DS_Introducir_Comanda2()

            'Panel
            Me.BackColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Fondo_PantallaPrincipal)
            Me.PlusPanel.BackColor = Me.BackColor
            Me.DepartmentsPanel.BackColor = Me.BackColor

            With Me.LinesGrid.DisplayLayout
                .Appearance.BorderColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Borde_Comanda)
                .BorderStyle = If(clsGestorPrincipalDLL.Cliente.Comanda_Con_Borde, UIElementBorderStyle.Solid, UIElementBorderStyle.None)
                .Appearance.BackColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Fondo_Comanda)
                .Override.RowAppearance.ForeColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Letra_Comanda)
                .Override.RowAppearance.BackColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_FondoRow_Comanda)
                .Override.RowAlternateAppearance.BackColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_FondoRowAlternate_Comanda)
                .Override.SelectedRowAppearance.BackColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_FondoRowSelected_Comanda)
                .Override.SelectedRowAppearance.ForeColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_LetraRowSelected_Comanda)
            End With

            ' Whitelist of grid columns; every other column in band 0 is hidden by the loop below.
            Dim ColumnasDisponibles As New List(Of String) From {"Unidades", "Descripcion", "Total_Linea", "PrecioVending", "ImgDesglose", "Dto1_Pct"}

            ' ImgDesglose and PrecioVending may not exist in the bound table, so they are added as
            ' unbound columns before the key lookups below size them.
            If Not Me.LinesGrid.DisplayLayout.Bands(0).Columns.Exists("ImgDesglose") Then
                Me.LinesGrid.DisplayLayout.Bands(0).Columns.Add("ImgDesglose")
            End If

            If Not Me.LinesGrid.DisplayLayout.Bands(0).Columns.Exists("PrecioVending") Then
                Me.LinesGrid.DisplayLayout.Bands(0).Columns.Add("PrecioVending")
            End If
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("Unidades").RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(42, 0)
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("PrecioVending").RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(74, 0)
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("PrecioVending").CellAppearance.TextHAlign = HAlign.Left
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("Dto1_Pct").RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(34, 0)
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("Total_Linea").RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(82, 0)
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("Total_Linea").CellAppearance.TextHAlign = HAlign.Right
            Me.LinesGrid.DisplayLayout.Bands(0).Columns("ImgDesglose").RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(47, 0)

            ' Hides every band-0 column whose key is not in ColumnasDisponibles, including any
            ' columns the dataset adds later.
            For i As Integer = 0 To Me.LinesGrid.DisplayLayout.Bands(0).Columns.Count - 1
                If Not ColumnasDisponibles.Contains(Me.LinesGrid.DisplayLayout.Bands(0).Columns(i).Key) Then
                    Me.LinesGrid.DisplayLayout.Bands(0).Columns(i).Hidden = True
                End If
            Next

            Me.ScrollUpButton.ColorBoton = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Boton_Scroll_Comanda)
            Me.ScrollUpButton.ColorBotonPulsado = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Boton_Scroll_Comanda_Pulsado)
            Me.ScrollUpButton.ColorBorde = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Boton_Scroll_Comanda_Borde)
            ' If the configured scroll graphic does not load, the built-in default image is used
            ' instead; the down button below does the same.
            Me.ScrollUpButton.Imagen = zClsGraf.bCargarImagen(clsGestorPrincipalDLL.Cliente.Ruta_Grafico_Scroll_Comanda_Up)

            If Me.ScrollUpButton.Imagen Is Nothing Then
                Me.ScrollUpButton.Imagen = TPVVending.ClsEstiloVending.DefaultImageScrollUp
            End If

            Me.ScrollDownButton.ColorBoton = Me.ScrollUpButton.ColorBoton
            Me.ScrollDownButton.ColorBotonPulsado = Me.ScrollUpButton.ColorBotonPulsado
            Me.ScrollDownButton.ColorBorde = Me.ScrollUpButton.ColorBorde
            Me.ScrollDownButton.Imagen = zClsGraf.bCargarImagen(clsGestorPrincipalDLL.Cliente.Ruta_Grafico_Scroll_Comanda_Down)
            If Me.ScrollDownButton.Imagen Is Nothing Then

                Me.ScrollDownButton.Imagen = TPVVending.ClsEstiloVending.DefaultImageScrollDown
            End If

            ' Both scroll buttons start disabled.
            Me.ScrollUpButton.Enabled = False
            Me.ScrollDownButton.Enabled = False

            Me.TotalLabel.BackColor = Color.Transparent
            Me.TotalLabel.ColorInterior = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_TotalComanda_Fondo)
            Me.TotalLabel.ForeColor = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_TotalComanda_Texto)
            Me.TotalLabel.ColorBorde = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_TotalComanda_Borde)
            Me.TotalLabel.Borde = True

            Me.EraseButton.ColorBoton = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Botones_PantallaPrincipal)
            Me.EraseButton.ColorBotonPulsado = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Botones_PantallaPrincipal_Pulsado)
            Me.EraseButton.ColorBorde = ColorTranslator.FromOle(clsGestorPrincipalDLL.Cliente.Color_Botones_PantallaPrincipal_Borde)

            ' Pay and exit share the erase button's colours, so the three main-screen buttons look
            ' alike.
            Me.PayButton.ColorBoton = Me.EraseButton.ColorBoton
            Me.PayButton.ColorBotonPulsado = Me.EraseButton.ColorBotonPulsado
            Me.PayButton.ColorBorde = Me.EraseButton.ColorBorde

            Me.ExitButton.ColorBoton = Me.EraseButton.ColorBoton
            Me.ExitButton.ColorBotonPulsado = Me.EraseButton.ColorBotonPulsado
            Me.ExitButton.ColorBorde = Me.EraseButton.ColorBorde

            Espera.zOcultar()

        End Using

        ' Blocks until Close is called by the exit button or at the end of a successful payment.
        ' The timer controller is disposed only after that.
        Me.ShowDialog()

        Me.clsGestorPrincipalDLL.ControladorTemporizador.Dispose()
    End Sub

    ''' <summary>
    ''' The screen's buttons: pay (checkout), erase (the order is emptied) and exit (the order is
    ''' left).
    ''' </summary>
    Private Sub AplicarConfiguracion()
        ' The pay button is wired to BotonSalir_Click despite its name.
        AddHandler Me.PayButton.Click, AddressOf BotonSalir_Click
        AddHandler Me.EraseButton.Click, Sub() Me.GestorEventos.ClearOrder()
        AddHandler Me.ExitButton.Click, Sub() Me.Close()
    End Sub

    ''' <summary>
    ''' The order's lines in the grid.
    ''' </summary>
    Private Sub cargar_DS_Introducir_Comanda()
        Me.LinesBindingSource.DataSource = Me.OrdersDataSet
        Me.LinesBindingSource.DataMember = Me.OrdersDataSet.Comandas_Lineas.TableName
    End Sub

    ''' <summary>
    ''' The order's total on the total label.
    ''' </summary>
    Private Sub cargar_DS_Introducir_Comanda2()
        Me.TotalsBindingSource.DataSource = Me.OrdersDataSet
        Me.TotalsBindingSource.DataMember = Me.OrdersDataSet.Comandas_Cabecera.TableName
    End Sub

    ''' <summary>
    ''' Payment flow started by the pay button. Any path that keeps the order shows the order screen
    ''' again, while a completed payment clears the order and closes the form.
    ''' </summary>
    Private Sub BotonSalir_Click(sender As Object, e As EventArgs)

        ' Stays 0 unless a number is reserved for counter or card payment, and is then handed to
        ' IssuePrepaidCardDocument.
        Dim Docu_ID As Decimal = 0

        ' Nothing happens unless the processor reports MontadoSaltoEstado.
        If Not Me.GestorEventos.MontadoSaltoEstado Then Exit Sub

        Dim ErrorStr As String = Me.GestorEventos.getError()

        ' Any non-empty error from the processor is shown in a timed modal message, and the screen
        ' stays as it is with the order kept.
        If ErrorStr.Length > 0 Then

            Dim Formulario As TimedMessageForm

            Formulario = New TimedMessageForm(Me.clsGestorPrincipalDLL.Idioma, 30)
            Formulario.Owner = Me
            Formulario.BackColor = Me.BackColor
            Formulario.Text = ErrorStr

            Using Formulario

                Formulario.ShowDialog()

            End Using

            Application.DoEvents()

            Exit Sub
        End If

        ' The order screen is hidden for the rest of the flow; the failure branches below call
        ' Show to bring it back.
        Me.Hide()

        Dim CerrarYPagar_AlMostrarPagos As Integer = 0
        Dim XmlPagosTarjeta As String = ""
        Dim ConfigCliente As DsConfig_Vending.Config_VendingRow = Me.clsGestorPrincipalDLL.Cliente
        Dim DatosForm As New z.ActionResult(z.ActionStatus.Ok)
        Dim FormaPagoElegida As PaymentRoute.OperationMode

        ' With a zero total and the coin acceptor active, cash is chosen without asking.
        If Me.GestorEventos.Cabecera.Total_Con_Propina = 0 And CapaDatosProcesos.AppConfig.AceptorMoneda.Activo Then

            FormaPagoElegida = PaymentRoute.OperationMode.Contado

        Else
            ' The question is asked only when the OK-without-payment setting is active, with the
            ' second button as default. A Yes sends the order to counter payment.
            Dim Yes As Boolean = CapaDatosProcesos.AppConfig.HabilitarOkSinPagoYTicket.Activo AndAlso zInterCU.MessageBoxQuestion(MessageResources.GetText(1000), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.Yes

            If Yes Then

                FormaPagoElegida = PaymentRoute.OperationMode.PagoEnBarra

            Else

                Using FormularioFormaPago As New PaymentMethodForm
                    Me.AddOwnedForm(FormularioFormaPago)
                    ' The selection form receives, for each of the cash, card, counter and
                    ' prepaid-card options, a close-document flag, a text colour and a graphic
                    ' path from the client configuration. Any result not matched in the Select
                    ' below ends the flow.
                    FormaPagoElegida = FormularioFormaPago.SeleccionarFormaPago(ColorTranslator.FromOle(ConfigCliente.Color_Fondo_PantallaPrincipal), ConfigCliente.CerrarDoc_AlContado, ColorTranslator.FromOle(ConfigCliente.Color_Texto_Pago_Efectivo), ConfigCliente.Ruta_Grafico_Pago_Efectivo, ConfigCliente.CerrarDoc_ConTarjeta, ColorTranslator.FromOle(ConfigCliente.Color_Texto_Pago_Tarjeta), ConfigCliente.Ruta_Grafico_Pago_Tarjeta, ConfigCliente.CerrarDoc_PagoEnBarra, ColorTranslator.FromOle(ConfigCliente.Color_Texto_Pago_Barra), ConfigCliente.Ruta_Grafico_Pago_Barra, ConfigCliente.CerrarDoc_TarjetaPrepago, ColorTranslator.FromOle(ConfigCliente.Color_Texto_Pago_TarjetaPrepago), ConfigCliente.Ruta_Grafico_Pago_TarjetaPrepago)
                End Using

            End If
        End If

        Dim NumMaxDocsDemo As Integer = 75

        ' In demo mode the flow stops once the Z number exceeds 75.
        If DemoLicense.IsDemo() AndAlso Me.clsGestorPrincipalDLL.NumeroZ > NumMaxDocsDemo Then

            zInterCU.MessageBoxOk(String.Format("EN VERSIÓN DEMOSTRACIÓN NO ES POSIBLE HACER MÁS DE {0} DOCUMENTOS", NumMaxDocsDemo), zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' Payment events report to this form as caller; the card branch switches this to its
        ' banner form.
        Me.clsGestorPrincipalDLL.EventosTpv.FormularioLlamador = Me

        Dim ImporteEfectivo As Decimal = 0

        'RECUPERAMOS EL ID DE DOCUMENTO
        If FormaPagoElegida = PaymentRoute.OperationMode.PagoEnBarra Or FormaPagoElegida = PaymentRoute.OperationMode.Tarjeta Then

            Dim IdDoc As Decimal = 0
            Dim FechaDoc As Date = Date.Today

            ' The reserved number must be greater than the last number issued in the series. For
            ' example, a last number of 120 with 120 reserved shows the error and stops, while 121
            ' continues.
            CapaDatosProcesos.DocumentoVenta.ObtenerUltimoNumero(Me.clsGestorPrincipalDLL.Serie, IdDoc, FechaDoc)

            CapaDatosProcesos.DocumentoVenta.ReservarNumero(Me.clsGestorPrincipalDLL.Serie, Docu_ID)
            If Docu_ID <= IdDoc Then
                Dim Formulario_ As TimedMessageForm

                Formulario_ = New TimedMessageForm(Me.clsGestorPrincipalDLL.Idioma, 30)

                Formulario_.Owner = Me
                Formulario_.BackColor = Me.BackColor
                Formulario_.Text = "ERROR 1: ERROR AL OBTENER NÚMERO DE DOCUMENTO." & vbCrLf & " CONSULTE AL PERSONAL"

                Using Formulario_

                    Formulario_.ShowDialog()

                End Using
                Me.Show()
                Application.DoEvents()

                Exit Sub
            End If

            ' The reserved number is kept in ImporteEfectivo, which the card branch passes to
            ' NumeroDocumento.
            ImporteEfectivo = Docu_ID

        End If

        ' Stays Nothing except on a successful prepaid-card read.
        Dim Tarjeta As DsTarjetasPrepago.TarjetasPrepagoRow = Nothing

        Select Case FormaPagoElegida

            Case PaymentRoute.OperationMode.Contado

                ' CerrarYPagar_AlMostrarPagos is 1 for cash, 0 for counter, and comes from the
                ' configuration for card and prepaid card. It is passed to
                ' IssuePrepaidCardDocument.
                CerrarYPagar_AlMostrarPagos = 1
                DatosForm = Me.clsGestorPrincipalDLL.EventosTpv.Establecer_PagoEfectivo(Me.GestorEventos.Cabecera.Total_Con_Propina)

            Case PaymentRoute.OperationMode.Tarjeta

                Dim FormularioPagos As MessageBannerForm

                ' A non-modal banner is shown behind the other windows and then activated. It
                ' stands in as the calling form while the card payment runs, and DoEvents lets it
                ' paint before the blocking call.
                FormularioPagos = New MessageBannerForm(Me.clsGestorPrincipalDLL.Idioma, Me)
                FormularioPagos.Owner = Me
                FormularioPagos.BackColor = Me.BackColor
                FormularioPagos.Text = MessageResources.GetText(30)

                Using FormularioPagos

                    Me.clsGestorPrincipalDLL.EventosTpv.FormularioLlamador = FormularioPagos

                    FormularioPagos.Show()
                    FormularioPagos.SendToBack()
                    FormularioPagos.Activate()

                    Application.DoEvents()

                    CerrarYPagar_AlMostrarPagos = System.Convert.ToInt32(ConfigCliente.FormaPago_Tarjeta)

                    ' Formats the reserved number as a document number of the series, which is
                    ' sent with the card payment.
                    Dim Metodo_TarjetaFiel As String = CapaDatosProcesos.DocumentoVenta.NumeroDocumento(Me.clsGestorPrincipalDLL.Serie, ImporteEfectivo)

                    ' The timer controller's hidden command is cancelled before the card payment
                    ' call and renewed after it returns; the prepaid branch does the same around
                    ' the card read.
                    Me.clsGestorPrincipalDLL.ControladorTemporizador.CancelarComandoOculto()

                    DatosForm = Me.clsGestorPrincipalDLL.EventosTpv.Establecer_FormasPago2(Metodo_TarjetaFiel, Me.GestorEventos.Cabecera.Total_Con_Propina)

                    Application.DoEvents()

                    Me.clsGestorPrincipalDLL.ControladorTemporizador.ActualizarComandoOculto()

                    ' The card result text is kept and passed on to document issuing.
                    XmlPagosTarjeta = DatosForm.Result

                    FormularioPagos.Close()

                End Using

            Case PaymentRoute.OperationMode.PagoEnBarra

                CerrarYPagar_AlMostrarPagos = 0

                ' Counter payment is refused in demo mode, and the order screen is shown again.
                If DemoLicense.IsDemo() Then

                    zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(15628), zMsgBox.EstiloBasico.Medio, 0, False)

                    If Not Me.Disposing AndAlso Not Me.IsDisposed Then Me.Show()

                    Exit Sub
                End If

            Case PaymentRoute.OperationMode.TarjetaPrepago

                Me.clsGestorPrincipalDLL.ControladorTemporizador.CancelarComandoOculto()

                ' The card read gets the local code, the same minute-and-second timeout as the
                ' cancel timer and the order total.
                Dim sCodigo_Local As String = CStr(Me.clsGestorPrincipalDLL.Configuracion.TerminalSettings.Codigo_Local)

                Using FormLeerTarjeta As New PrepaidCardPaymentForm

                    Dim TiempoLectura As New System.TimeSpan(0, Me.clsGestorPrincipalDLL.Cliente.TiempoParaCancelarComanda.Minute, Me.clsGestorPrincipalDLL.Cliente.TiempoParaCancelarComanda.Second)

                    Tarjeta = FormLeerTarjeta.Mostrar_Leer_Tarjeta_Prepago_Y_Saldo(Me.clsGestorPrincipalDLL, TiempoLectura, sCodigo_Local, PaymentTypeCode.ConPagosEnTarjetas.AlGuardar, Me.GestorEventos.Cabecera.Total_Con_Propina)

                    Me.clsGestorPrincipalDLL.ControladorTemporizador.ActualizarComandoOculto()

                    ' A null card, for example after a failed or timed-out read, brings the screen
                    ' back with the order kept.
                    If Tarjeta Is Nothing Then

                        CerrarYPagar_AlMostrarPagos = 0

                        If Not Me.Disposing AndAlso Not Me.IsDisposed Then Me.Show()

                        Exit Sub
                    End If

                End Using

                CerrarYPagar_AlMostrarPagos = System.Convert.ToInt32(ConfigCliente.FormaPago_TarjetaPrepago)
                DatosForm = New z.ActionResult(z.ActionStatus.Ok)

            ' Any other payment mode brings the screen back and ends the flow.
            Case Else
                DatosForm = New z.ActionResult(z.ActionStatus.Cancel)

                If Not Me.Disposing AndAlso Not Me.IsDisposed Then Me.Show()

                Exit Sub
        End Select

        ' A failed or cancelled payment shows a timed message and brings the screen back with the
        ' order kept.
        If DatosForm.Status <> z.ActionStatus.Ok Then

            Dim Formu_ As TimedMessageForm

            Formu_ = New TimedMessageForm(Me.clsGestorPrincipalDLL.Idioma, 30)

            Formu_.Owner = Me
            Formu_.BackColor = Me.BackColor
            Formu_.Text = MessageResources.GetText(28)

            Using Formu_

                Formu_.ShowDialog()

            End Using

            If Not Me.Disposing AndAlso Not Me.IsDisposed Then Me.Show()

            Application.DoEvents()

        Else

            ' A non-modal message stays up while the document is saved and is closed after the
            ' order is cleared.
            Dim Formu_ As New TimedMessageForm(Me.clsGestorPrincipalDLL.Idioma, 10)
            Formu_.BackColor = Me.BackColor
            Formu_.Text = MessageResources.GetText(19)
            Formu_.Show()

            ' Each sale gets a fresh reference: the GUID in "N" format, which is 32 hex digits
            ' with no hyphens.
            Me.GestorEventos.EstablecerNumeroDeReferencia_TransaccionEnTienda(Guid.NewGuid().ToString("N"))

            Dim ResultadoGuardar As String

            ' Every route except counter payment raises the extension event and issues the
            ' document with the payment data. Counter payment only saves the order. A non-empty
            ' return is an error text.
            If FormaPagoElegida <> PaymentRoute.OperationMode.PagoEnBarra Then

                Me.ManagerClsApp.ManejarEventoGestoraEventosControlExtension(Me.GestorEventos, ModTiposTpv.TiposComanda.Venta, Decimal.Zero, False)

                ResultadoGuardar = Me.GestorEventos.IssuePrepaidCardDocument(CerrarYPagar_AlMostrarPagos, XmlPagosTarjeta, Me.clsGestorPrincipalDLL.Configuracion, FormaPagoElegida, Tarjeta, Docu_ID)
            Else
                ResultadoGuardar = Me.GestorEventos.SaveForCounterPayment()
            End If

            If ResultadoGuardar.Length > 0 Then

                Using FormuError As New TimedMessageForm(Me.clsGestorPrincipalDLL.Idioma, 30)
                    FormuError.Owner = Me
                    FormuError.BackColor = Me.BackColor
                    FormuError.Text = ResultadoGuardar
                    FormuError.ShowDialog()
                End Using

            End If

            ' The order is cleared whether or not saving reported an error.
            Me.GestorEventos.ClearOrder()

            Formu_.Hide()
            Formu_.Close()

            Dim Texto As String

            ' Counter payment adds one more message line before the closing text.
            If FormaPagoElegida = PaymentRoute.OperationMode.PagoEnBarra Then

                Texto = MessageResources.GetText(20) & vbCrLf & MessageResources.GetText(18)
            Else
                Texto = MessageResources.GetText(18)
            End If

            Using Formu2 As New TimedMessageForm(Me.clsGestorPrincipalDLL.Idioma, 10)
                Formu2.Owner = Me
                Formu2.BackColor = Me.BackColor
                Formu2.Text = Texto
                Formu2.ShowDialog()
            End Using

            ' Closing ends ShowDialog in LoadOrder, which then disposes the timer controller.
            Me.Close()

        End If
    End Sub

End Class
