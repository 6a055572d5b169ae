Imports CapaUtil

Partial Public Class NetworkStateForm
    Inherits Form
    Implements IPosDialogs

    ''' <summary>
    ''' Assigning this rewires every Handles clause here; while Nothing, no notifications arrive.
    ''' </summary>
    Private WithEvents EventSource As CapaDatosProcesos.OrderEntry

    ''' <summary>
    ''' The layout, its right panel as wide as the total's figures need: the total lays them out on
    ''' its font, which may measure wider than its designer's (Mono's).
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        _rightPanel.Width = Math.Max(_rightPanel.Width, _documentTotal.PreferredSize.Width)
    End Sub

    ''' <summary>
    ''' The sale of this machine's terminal, today and its first turn, with the terminal's TPV
    ''' keyboard on the key bar and its PLU profile's articles in the PLU container.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        EventSource = New CapaDatosProcesos.OrderEntry(CInt(zClsAplicacion.TerminalPorDefecto), Date.Today, 1, Nothing, 0D, Nothing)
        If EventSource.ErrorAlCrear <> "" Then Return
        CargarTeclado()
        CargarPLUs()
        MostrarPedido()
    End Sub

    ''' <summary>
    ''' A terminal the engine could not start on: its message, and the screen closes (once its
    ''' window runs, as a dialog closed while it is being shown is lost under Mono).
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        If EventSource IsNot Nothing AndAlso EventSource.ErrorAlCrear <> "" Then BeginInvoke(New MethodInvoker(AddressOf NoArranca))
    End Sub

    Private Sub NoArranca()
        EventSource.MessageBoxError(EventSource.ErrorAlCrear)
        Close()
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        If EventSource IsNot Nothing Then EventSource.Dispose()
        EventSource = Nothing
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>
    ''' The terminal's TPV keyboard (BotoneraTPV rows of type TPV), each key at its page, row and column.
    ''' </summary>
    Private Sub CargarTeclado()
        Dim Teclas As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Teclas, "*", "BotoneraTPV", "CodigoTerminal = @Terminal AND Tipo = @Tipo",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", EventSource.CurrentSession.TerminalCode),
                                                                           New SqlClient.SqlParameter("@Tipo", CInt(ModTiposTpv.enumTipoBotonera.TPV))}, "Pagina, Fila, Columna", True)
        End Using
        Dim Valor = Function(Fila As DataRow, Columna As String, Defecto As Integer) If(IsDBNull(Fila(Columna)), Defecto, CInt(Fila(Columna)))
        _tpvButtonBar.AnyadirTeclas(Teclas.Rows.Cast(Of DataRow)().Select(Function(t) New zModTiposTPV.EstructuraTecla With {
            .TipoElemento = zModTiposTPV.ElementosBotonera.Tecla, .Pagina = Valor(t, "Pagina", 0), .Fila = Valor(t, "Fila", 0), .Columna = Valor(t, "Columna", 0),
            .TamanyoW = Valor(t, "TamanyoW", 1), .TamanyoH = Valor(t, "TamanyoH", 1), .Funcion = CType(Valor(t, "Funcion", 0), ModTiposTpv.FuncionesTpv),
            .Color = If(IsDBNull(t("ColoFiltro")), Drawing.Color.LightGray, Drawing.Color.FromArgb(CInt(t("ColoFiltro")))),
            .Texto = If(IsDBNull(t("Texto1")), "", CStr(t("Texto1"))), .Texto2 = If(IsDBNull(t("Texto2")), "", CStr(t("Texto2"))),
            .codTeclaProgramada = Valor(t, "CodTeclaProgramada", 0)}).ToArray())
    End Sub

    ''' <summary>
    ''' The articles of the terminal's PLU profile (Perfil_Plus), as CapaDatosProcesos's terminal configuration
    ''' holds them, by their screen position.
    ''' </summary>
    Private Sub CargarPLUs()
        Dim Sesion As PosTerminalConfig = EventSource.CurrentSession
        _pluContainer.PLUs = Sesion.GetPriceListTable(Sesion.TerminalSettings.Perfil_Plus).Select("", "Posicion_Pantalla").
            Cast(Of CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow)().Select(Function(a) New ModTiposTpv.EstructuraPLU With {
                .Codigo = a.Cod_Articulo.ToString("0"), .Descripcion = If(a.IsNull("Descripcion"), "", a.Descripcion.Trim()), .TextoLinea1 = If(a.IsNull("Descripcion"), "", a.Descripcion.Trim()),
                .ColorFondo = If(a.IsNull("Color_Fondo"), Drawing.Color.White, Drawing.ColorTranslator.FromOle(CInt(a("Color_Fondo")))),
                .ColorLetra = If(a.IsNull("Color_Letra"), Drawing.Color.Black, Drawing.ColorTranslator.FromOle(CInt(a("Color_Letra")))),
                .AnchoImagen = 110, .AltoImagen = 70}).ToArray()
    End Sub

    ''' <summary>
    ''' The order as the engine holds it: its lines (units, description, amount) and its total. An
    ''' empty order (the sale just saved) leaves the last sale's total, handed over and change shown.
    ''' </summary>
    Private Sub MostrarPedido()
        Dim Lineas = EventSource.CurrentOrder.Lin(CapaDatosProcesos.Order2.Tabla.Lineas).Rows.Cast(Of CapaDatos.DsComandas.Comandas_LineasRow)().
            Where(Function(l) l.RowState <> DataRowState.Deleted).ToList()
        _lineLabel.Text = String.Join(vbCrLf, Lineas.Select(Function(l) String.Format("{0:0.###} x {1}  {2:N2}", l.Unidades, If(l.IsNull("Descripcion"), "", l.Descripcion.Trim()), l.Total_Linea)))
        If Lineas.Count = 0 Then Return
        _documentTotal.Total = EventSource.CurrentOrder.Cabecera.Total_Con_Propina
        _documentTotal.Entregado = 0
        _documentTotal.Cambio = 0
    End Sub

#Region "Teclas"

    ''' <summary>
    ''' A PLU adds its article: with the units typed on the calculator, "units*code".
    ''' </summary>
    Private Sub PLUs_ClickPlu(ByVal PLU As zPLU, ByVal e As EventArgs) Handles _pluContainer.ClickPlu
        Dim Unidades As String = _calculator.LabCal
        _calculator.PulsarC()
        EventSource.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPLU, Nothing, If(Unidades = "", "", Unidades & "*") & PLU.Codigo)
    End Sub

    ''' <summary>
    ''' A key runs its function with the calculator's value (no line list here to select lines
    ''' from); the bar's own paging keys page it.
    ''' </summary>
    Private Sub Botonera_ClickTecla(ByVal Funcion As ModTiposTpv.FuncionesTpv, ByVal CodTeclaProgramada As Decimal, ByRef Cancel As Boolean) Handles _tpvButtonBar.ClickTecla
        If Funcion = ModTiposTpv.FuncionesTpv.SiguienteHor OrElse Funcion = ModTiposTpv.FuncionesTpv.AnteriorHor Then Return
        Dim Valor As String = _calculator.LabCal
        _calculator.PulsarC()
        EventSource.ExecuteFunction(Funcion, Nothing, Valor)
    End Sub

#End Region

#Region "Avisos del motor"

    Private Sub EventSource_ItemAdded(ByVal line As CapaDatos.DsComandas.Comandas_LineasRow) Handles EventSource.ItemAdded
        MostrarPedido()
    End Sub

    Private Sub EventSource_QuantityChanged() Handles EventSource.QuantityChanged
        MostrarPedido()
    End Sub

    ''' <summary>
    ''' The sale is saved: its total, what was handed over and the change.
    ''' </summary>
    Private Sub EventSource_KitchenTicketCanceled(ByVal Tipo As ModTiposTpv.TiposDocumento, ByVal Total As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal Bultos As Decimal) Handles EventSource.KitchenTicketCanceled
        _documentTotal.Total = Total
        _documentTotal.Entregado = Entregado
        _documentTotal.Cambio = Cambio
    End Sub

    ''' <summary>
    ''' The engine asks for the sale's dialogs (its payment requests take them): this screen.
    ''' </summary>
    Private Sub EventSource_PendingItem(ByRef dialogs As IPosDialogs) Handles EventSource.PendingItem
        dialogs = Me
    End Sub

    Private Sub EventSource_CloseRequested() Handles EventSource.CloseRequested
        Close()
    End Sub

#End Region

#Region "IPosDialogs"

    ''' <summary>
    ''' The collection screen (App.Sales PaymentMethodsForm) holds fields only (README): the sale is left
    ''' unpaid, as when the user leaves that screen.
    ''' </summary>
    Public Sub SelectCustomer(DndOrigen As PaymentDistributor, ByRef Objeto As DocumentHeader, ByRef huboCambios As Boolean) Implements IPosDialogs.SelectCustomer
        huboCambios = False
    End Sub

    ''' <summary>
    ''' The redistribution of a document's payments goes through the same collection screen.
    ''' </summary>
    Public Sub ConfirmCustomerChange(DndOrigen As PaymentDistributor, Objeto As DocumentHeader, ByRef ObjetoEnVenta As DocumentHeader, ByRef huboCambios As Boolean) Implements IPosDialogs.ConfirmCustomerChange
        huboCambios = False
    End Sub

    Public Function AskConfirmation(Etiqueta As String) As Boolean Implements IPosDialogs.AskConfirmation
        Return zInterCU.MessageBoxQuestion(Etiqueta) = DialogResult.Yes
    End Function

    Public Function ShowQuestion(MensajeDescriptivo As String, IconoAviso As MessageBoxIcon) As Boolean Implements IPosDialogs.ShowQuestion
        Dim Respuesta As DialogResult
        zInterCU.MessageBoxQuestion(MensajeDescriptivo, MessageBoxButtons.YesNo, IconoAviso, MessageBoxDefaultButton.Button1, Respuesta)
        Return Respuesta = DialogResult.Yes
    End Function

    ''' <summary>
    ''' An amount to confirm: App.Sales's amount screen (AmountEntryForm) holds fields only, so it is asked
    ''' in CapaUtil's message box.
    ''' </summary>
    Public Function ConfirmAmount(Total As Decimal, Motivo As String) As Boolean Implements IPosDialogs.ConfirmAmount
        Return AskConfirmation(String.Format("{0}: {1:N2}", Motivo, Total))
    End Function

    Public Function ValidateAmount(Total As Decimal, Motivo As String) As Boolean Implements IPosDialogs.ValidateAmount
        Return ConfirmAmount(Total, Motivo)
    End Function

    Public Function GetOwnerWindow() As IWin32Window Implements IPosDialogs.GetOwnerWindow
        Return Me
    End Function

    ''' <summary>
    ''' A PIN on CapaUtil's numeric keypad, hidden as it is typed.
    ''' </summary>
    Public Sub RequestPin(ByRef codigoPrecio As String, ByRef seleccionado As Boolean) Implements IPosDialogs.RequestPin
        Dim Cancelado As Boolean
        zInterCU.TecladoNumericoContrasenya(codigoPrecio, Cancelado, "", "PIN", True, "", "*"c)
        seleccionado = Not Cancelado
    End Sub

    Public Sub ConfirmPayment(TasaDolar As Decimal, etiqueta As String, ByRef Cancelar As Boolean) Implements IPosDialogs.ConfirmPayment
        Cancelar = Not AskConfirmation(etiqueta)
    End Sub

    Public Sub ConfirmRefund(TasaEURO As Decimal, etiqueta As String, ByRef Cancelar As Boolean) Implements IPosDialogs.ConfirmRefund
        Cancelar = Not AskConfirmation(etiqueta)
    End Sub

    ''' <summary>
    ''' The card's details and the gateway's dialog (CapaDatosProcesos CardPaymentForm, VisaCyteviaPayForm) hold
    ''' fields only (README): cancelled.
    ''' </summary>
    Public Sub PromptPaymentDetails(ByRef datosReparto As CardPayments.CardRequest, ByRef punteosSeleccionados As CardResponse, ByRef Cancelar As Boolean, MotivoDelCambio As CardPayments.CardOptions) Implements IPosDialogs.PromptPaymentDetails
        Cancelar = True
    End Sub

    Public Sub ShowVisaPaylinkDialog(Operacion As PaymentGatewayManager.Operacion, Importe As Decimal, ImporteIngresado As Decimal, Referencia As String, CodAutorizacion As String,
                                     linea As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow, conReferencia As Boolean,
                                     ByRef codigoTransaccion As String, ByRef Observaciones As String) Implements IPosDialogs.ShowVisaPaylinkDialog
        codigoTransaccion = ""
    End Sub

#End Region

End Class
