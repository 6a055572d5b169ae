Imports CapaUtil.ModuloFormatos
Imports CapaDatos
Imports CapaUtil


Partial Public Class VendingTerminal
    Implements IDisposable


#Region " Variables de entorno "
    '----------------------------------------------------------------
    'Variables de entorno
    '----------------------------------------------------------------
    Private ConfigVending As DsConfig_Vending.Config_VendingRow
    Private dtFondoPantalla As DsConfig_Vending.Config_Vending_FondoPantallaDataTable
    Private MargenTicketNumericoPlus As Decimal
    Private dicPerfiles As Dictionary(Of Decimal, VendingProfileLoader)
    Private TpvTicket As CapaUtil.zClsImpresion
    Private TpvTicketCobro As CapaUtil.zClsImpresion
    Private terminal As DsParametrosTpv.ParametrosDelTerminalRow
    Protected _printerConfig As zClsImpresion.ConfiguracionImpresora
    Private ReadOnly terminalActual As Decimal
    Private _cestaTactil As PaymentRoute
    Private loginOApertura As TimeoutMonitor
    Private TipoVendETpv As DsSeriesTpv.SeriesTpvRow
    Private Property TickCambioImagen As Integer
    Private Property ModosTrabajoTabla As DsConfig_Vending.ModosTrabajoDataTable
    Private Property rModoApertura As DsConfig_Vending.ModosTrabajoRow
    Private Property perfil As VendingProfileLoader
    Public ReadOnly Layout As LayoutMap
    Public Const MaxTransitionTime As Integer = 10
    Public Const DefaultTimeoutSeconds As Integer = 30
    ''' <summary>
    ''' The order screen's cancel timer: an order left untouched is cancelled.
    ''' </summary>
    Public Property ControladorTemporizador As FormTimerController
    Private mBloqueado As Boolean
    Private terminalActualObjeto As CapaDatosProcesos.PosTerminalConfig
    Private AgrupacionPantalla As Integer
    Private ControlImpresionTPV As zClsImpresion.ConfiguracionImpresora
    Private ReadOnly Traduccion As New DisenyosTerminal

    ''' <summary>
    ''' The terminal's vending configuration (Config_Vending): its screens' colours, graphics,
    ''' payment methods and times.
    ''' </summary>
    Public ReadOnly Property Cliente As DsConfig_Vending.Config_VendingRow
        Get
            Return ConfigVending
        End Get
    End Property

    ''' <summary>
    ''' The language the customer chose; the messages are shown in it.
    ''' </summary>
    Public Property Idioma As Integer

#End Region

    ''' <summary>
    ''' The vending terminal of the given terminal code; LoadTerminalSetup loads its set-up.
    ''' </summary>
    Public Sub New(ByVal Terminal As Decimal)
        terminalActual = Terminal
        Layout = New LayoutMap
        ModosTrabajoTabla = New DsConfig_Vending.ModosTrabajoDataTable
    End Sub

    ''' <summary>
    ''' Releases the opening monitor and the loaded profiles.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If loginOApertura IsNot Nothing Then loginOApertura.Dispose()
        If dicPerfiles IsNot Nothing Then
            For Each Perfil As VendingProfileLoader In dicPerfiles.Values
                Perfil.Dispose()
            Next
        End If
    End Sub

#Region " Inicializaciones "
    '----------------------------------------------------------------
    'Carga los datos iniciales de la clase AppConfig
    '----------------------------------------------------------------
    Public Function LoadTerminalSetup() As String
        ' Returns an empty string on success, otherwise an error message; the caller must check it
        ' because nothing here throws for missing setup.
        Dim daConf As New zTableAdapter
        Dim dtConf As New DsConfig_Vending.Config_VendingDataTable
        daConf.Fill(dtConf, "*", "Config_Vending", String.Format("Terminal = {0}", Me.terminalActual), "", False, True, "")

        ' Without a configuration row nothing else can load, so this stops before any other object
        ' is created.
        If dtConf.Count = 0 Then
            Return String.Format("Error 5:Configuración no válida para el terminal {0}", Me.terminalActual)
        End If
        ConfigVending = dtConf(0)

        'Carga las imágenes del fondo de pantalla
        daConf = New zTableAdapter
        dtFondoPantalla = New DsConfig_Vending.Config_Vending_FondoPantallaDataTable
        ' An empty background table is not an error here; the terminal still starts.
        daConf.Fill(dtFondoPantalla, "*", "Config_Vending_FondoPantalla", String.Format("Terminal = {0}", Me.terminalActual), "", False, True, "")

        'Cargar los datos en variables
        TPVVending.ClsEstiloVending.CargarDatos(ConfigVending)

        'Oculto el cursor
        If Not ConfigVending.Mostrar_Puntero Then System.Windows.Forms.Cursor.Hide()

        'Miramos si queremos o no que haya transición de imágenes:
        If ConfigVending.TiempoTransicion > 0 Then
            ' TiempoTransicion is divided by 10 and clamped to 1..10. For example, 35 gives 3, 5
            ' gives 0 and is raised to 1, and 250 gives 25 and is cut to 10. Zero or negative
            ' values turn the transition off.
            TickCambioImagen = Math.Min(Math.Max(CInt(ConfigVending.TiempoTransicion) \ 10, 1), 10)
        Else
            TickCambioImagen = 0
        End If

        loginOApertura = New TimeoutMonitor(Date.Today, Me.terminalActual, Me)
        ' Any non-empty message from the monitor aborts the load and is passed back as the error.
        If loginOApertura.MensajeError().Length > 0 Then
            Return loginOApertura.MensajeError()
        End If

        Dim idMaquinaTPV = loginOApertura.IdMaquinaTpv()
        Dim _idCursoTrabajo As Integer = CInt(loginOApertura.IdCursoTrabajo())

        ' The machine and work-course identifiers come from the monitor, so it must be created and
        ' checked first.
        WorkDate = loginOApertura.FechaTrabajo()
        Turno = _idCursoTrabajo
        terminalActualObjeto = New CapaDatosProcesos.PosTerminalConfig(CInt(ConfigVending.Terminal), WorkDate, CInt(idMaquinaTPV), True)

        If terminalActualObjeto.HasPendingSync Then
            Return terminalActualObjeto.TerminalName
        End If

        terminal = terminalActualObjeto.TerminalSettings
        AgrupacionPantalla = CInt(terminal.Tipo_Agrupacion)

        'Recarga de tarjetas
        If ConfigVending.Tipo_Vending = 2 Then
            _cestaTactil = New CashDrawerPeripheral(Me)
        Else
            _cestaTactil = New DefaultPeripheral
        End If

        For Each maquinaAuxiliar As DsTerminales.Terminales_Impresoras_AuxiliaresRow In ImpresorasAuxiliares()
            Traduccion.Traducir(maquinaAuxiliar.Diseno)
            ' The design is translated for every auxiliary printer, but only printers with a
            ' positive code are fetched.
            If maquinaAuxiliar.Codigo_Impresora > 0 Then
                ObtenerImpresora(maquinaAuxiliar.Codigo_Impresora)
            End If

        Next


        Dim dtSeries As New DsSeriesTpv.SeriesTpvDataTable
        Dim dc As New CapaUtil.zTableAdapter
        ' Only series linked to this terminal with movement type 0 are read.
        dc.Fill(dtSeries, "SeriesTpv.*", _
                "TerminalesSeries inner Join SeriesTpv on SeriesTpv.Serie = TerminalesSeries.Serie", _
                        String.Format("TerminalesSeries.Terminal = {0} and TerminalesSeries.TipoMovimiento = {1}", terminal.Codigo, 0), "", False, True, "")

        ' Only the first matching series is used. With none, the monitor is released before the
        ' error is returned.
        If dtSeries.Count = 0 Then
            loginOApertura.Dispose()
            Return String.Format("Error 6: Serie de venta incorrecta")
        End If
        'Serie de venta
        TipoVendETpv = CType(dtSeries.Rows(0), DsSeriesTpv.SeriesTpvRow)


        'Cargar parámetros impresora ticket

        Dim vImpresoras = ImpresorasDeSerie(terminal.Codigo, TipoVendETpv.Serie, CapaUtil.ModTiposTpv.TipoSerieEnTerminal.BarraMostrador)
        ' Type 1 rows are ticket printers. If several match, only the first is used.
        Dim FiltroImpresorasTicket = vImpresoras.Select("ImpNormalOpcionalComprobante=1")
        If FiltroImpresorasTicket.Length > 0 Then
            Dim rImpresora = CType(FiltroImpresorasTicket(0), CapaDatos.DsSeriesTpv.VistaImpresorasYDidenyosPorSerieYTerminalRow)

            'Cargando Dataset de Impresoras
            _printerConfig = New zClsImpresion.ConfiguracionImpresora(ObtenerImpresora(rImpresora.CodImpresora))
            'Datos del diseño para Ticket
            If DemoLicense.IsDemo() Then
                'Carga datos Demo
                TpvTicket = zClsImpresion.CargarDisenyoDemo(CapaUtil.zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV)
            Else
                Traduccion.Traducir(rImpresora.Disenyo)
                TpvTicket = Traduccion.DameDisenyo(rImpresora.Disenyo)
            End If
        Else
            ' Si no hay impresora de ticket liberamos recursos, nos vamos.
            loginOApertura.Dispose()
            ' This branch returns, so _printerConfig is always set once execution passes this
            ' block.
            Return " Error 3: Parámetros  de impresión incorrecto"
        End If


        'Cargar parámetros impresora ticket cobro

        Dim filtroImpresorasTicketCobro = vImpresoras.Select("ImpNormalOpcionalComprobante=3")
        ' Type 3 rows are the receipt printers. A missing one aborts the load, the same as a
        ' missing ticket printer.
        If filtroImpresorasTicketCobro.Length > 0 Then
            Dim rImpresora = CType(filtroImpresorasTicketCobro(0), CapaDatos.DsSeriesTpv.VistaImpresorasYDidenyosPorSerieYTerminalRow)
            'Cargando Dataset de Impresoras de Cobro

            'datos de demo
            If DemoLicense.IsDemo() Then
                'Carga datos Demo
                TpvTicketCobro = zClsImpresion.CargarDisenyoDemo(CapaUtil.zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV)
            Else

                Traduccion.Traducir(rImpresora.Disenyo)
                TpvTicketCobro = Traduccion.DameDisenyo(rImpresora.Disenyo)
            End If
        Else
            'Si no hay impresora de ticket cobro liberamos recursos, nos vamos.
            loginOApertura.Dispose()
            Return "Error 4:Parámetros de impresión de comprobantes incorrecto"
        End If


        'Cargamos información cabecera comprobante
        Dim CodigoCommplet As Decimal = 0
        ' CodigoCommplet stays 0 unless the licence is valid and the single-department option is
        ' on.
        If DemoLicense.EsValida() AndAlso ConfigVending.Departamento_Unico Then
            CodigoCommplet = ConfigVending.Cod_Departamento_Unico
        End If
        ' This depends on _printerConfig, which the ticket-printer block above guarantees.
        ControlImpresionTPV = New zClsImpresion.ConfiguracionImpresora(CType(_printerConfig.DrImpresora, DsImpresoras.ImpresorasRow))

        Layout.CargarDistribucion()


        'Carga variable con los diferentes perfiles con artículos de vending
        ModosTrabajoTabla.Clear()
        ' Mode 1 is always added, and it is the only mode whose values come from typed columns.
        ModosTrabajoTabla.AddModosTrabajoRow(1, _
                                                ConfigVending.Descripcion_Modo1, _
                                                ConfigVending.Comentario_Comanda_Modo1, _
                                                ConfigVending.Tipo_Precio, _
                                                ConfigVending.Num_Perfil, _
                                                ConfigVending.Ruta_Grafico_Modo1, _
                                                ConfigVending.Empleado, _
                                                ConfigVending.EntradaDeCodigoNumerica_Modo1)


        'Recuerda el IdPerfil del modo 1 para no volver a crearlo
        dicPerfiles = New Dictionary(Of Decimal, VendingProfileLoader)

        'Crea el perfil predeterminado y comprueba si esta activado el importe del ticket
        Dim pe As New VendingProfileLoader(ConfigVending.Num_Perfil, terminalActualObjeto, CodigoCommplet)
        pe.LoadProfile()
        ' The mode 1 profile is registered first so later modes that share its number reuse it.
        dicPerfiles.Add(ConfigVending.Num_Perfil, pe)


        ' Modes 2 and 3 read columns by built names, such as "Activar_Modo2". Renaming a column
        ' makes Item throw at run time.
        For i As Integer = 2 To 3

            'Añade los perfiles para cada modo de trabajo
            If CBool(ConfigVending.Item(String.Format("Activar_Modo{0}", i))) Then

                Dim Descripcion As String = ConfigVending.Item(String.Format("Descripcion_Modo{0}", i)).ToString
                Dim ComentarioComanda As String = ConfigVending.Item(String.Format("Comentario_Comanda_Modo{0}", i)).ToString
                Dim RutaGrafico As String = ConfigVending.Item(String.Format("Ruta_Grafico_Modo{0}", i)).ToString
                Dim IdPerfil As Decimal = CDec(ConfigVending.Item(String.Format("Num_Perfil_Modo{0}", i)))
                Dim tipoPrecio As Decimal = CDec(ConfigVending.Item(String.Format("Tipo_Precio_Modo{0}", i)))
                Dim Empleado As Decimal = CDec(ConfigVending.Item(String.Format("Empleado_Modo{0}", i)))
                Dim EntradaDeCodigoNumerica As Boolean = CBool(ConfigVending.Item(String.Format("EntradaDeCodigoNumerica_Modo{0}", i)))

                ModosTrabajoTabla.AddModosTrabajoRow(i, _
                                                        Descripcion, _
                                                        ComentarioComanda, _
                                                        tipoPrecio, _
                                                        IdPerfil, _
                                                        RutaGrafico, _
                                                        Empleado, _
                                                        EntradaDeCodigoNumerica)

                ' Several modes may point to the same profile. Dictionary.Add would throw on a
                ' repeated key, so each profile is loaded only once.
                If Not dicPerfiles.ContainsKey(IdPerfil) Then
                    pe = New VendingProfileLoader(IdPerfil, terminalActualObjeto, CodigoCommplet)
                    pe.LoadProfile()
                    dicPerfiles.Add(IdPerfil, pe)
                End If

            End If
        Next

        '28/09/2016 Comprobamos si está activado el modo de recarga de tarjetas
        If CBool(ConfigVending.Item("Activar_RecargaTarjetas")) Then
            ' The card recharge mode uses code 4 with profile 0 and no price type. No profile is
            ' loaded for it, so code that reads this mode must not look it up in dicPerfiles.
            Dim i As Integer = 4
            Dim Descripcion As String = ConfigVending.Item("Descripcion_RecargaTarjetas").ToString
            Dim RutaGrafico As String = ConfigVending.Item("Ruta_Grafico_RecargaTarjetas").ToString
            ModosTrabajoTabla.AddModosTrabajoRow(i, _
                                                        Descripcion, _
                                                        "", _
                                                        0, _
                                                        0, _
                                                        RutaGrafico, _
                                                        0, _
                                                        False)
        End If


        ' With exactly one mode, that mode can only be mode 1, whose profile is always in
        ' dicPerfiles. With more modes, rModoApertura and perfil stay unset here.
        If ModosTrabajoTabla.Count = 1 Then
            rModoApertura = ModosTrabajoTabla(0)
            perfil = dicPerfiles.Item(rModoApertura.CodPerfil)
        End If
        ' An empty string signals that the whole setup completed.
        Return ""
    End Function
#End Region

    ''' <summary>
    ''' The working date and shift of the terminal's opening (its cash day).
    ''' </summary>
    Public Property WorkDate As Date

    ''' <summary>
    ''' The documents the terminal has made on its working date (its current Z).
    ''' </summary>
    Public ReadOnly Property NumeroZ As Decimal
        Get
            Using Ta As New zTableAdapter
                Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Documentos_Cabecera WHERE Terminal = @Terminal AND Fecha = @Fecha",
                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", terminalActual), New SqlClient.SqlParameter("@Fecha", WorkDate)})
                If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
                Return CDec(Valor)
            End Using
        End Get
    End Property
    Public Property Turno As Integer

    ''' <summary>
    ''' The terminal's point of sale configuration (its parameters, articles and payment methods).
    ''' </summary>
    Public ReadOnly Property Configuracion As CapaDatosProcesos.PosTerminalConfig
        Get
            Return terminalActualObjeto
        End Get
    End Property

    ''' <summary>
    ''' The terminal's payments (cash, card through its gateway).
    ''' </summary>
    Public ReadOnly Property EventosTpv As VendingPaymentEvents
        Get
            If _eventosTpv Is Nothing Then _eventosTpv = New VendingPaymentEvents(terminalActual)
            Return _eventosTpv
        End Get
    End Property
    Private _eventosTpv As VendingPaymentEvents

    ''' <summary>
    ''' The vending runtime the screens read: itself, with its loaded profile (clsCarga) and its
    ''' configuration (General).
    ''' </summary>
    Public ReadOnly Property Tpv As VendingTerminal
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property clsCarga As VendingProfileLoader
        Get
            Return perfil
        End Get
    End Property

    Public ReadOnly Property General As DsConfig_Vending.Config_VendingRow
        Get
            Return ConfigVending
        End Get
    End Property

    ''' <summary>
    ''' The order screen shows its articles in one column, without the departments panel.
    ''' </summary>
    Public ReadOnly Property VistaVending_SoloUnaColumna As Boolean
        Get
            Return Not ConfigVending.IsNull("VistaVending_SoloUnaColumna") AndAlso CBool(ConfigVending("VistaVending_SoloUnaColumna"))
        End Get
    End Property

    ''' <summary>
    ''' The terminal's parameters (its environment on this machine).
    ''' </summary>
    Public ReadOnly Property ParamEntornoTPV As DsParametrosTpv.ParametrosDelTerminalRow
        Get
            Return terminal
        End Get
    End Property

    ''' <summary>
    ''' The terminal's sales series (its prices with or without VAT).
    ''' </summary>
    Public ReadOnly Property SerieVenta As DsSeriesTpv.SeriesTpvRow
        Get
            Return TipoVendETpv
        End Get
    End Property

    ''' <summary>
    ''' The terminal's sales go out of its output warehouse (Almacen_Salida); without one it keeps
    ''' no stock. Each sale is posted as it is saved.
    ''' </summary>
    Public ReadOnly Property StockMode As StockSettings.StockKind
        Get
            If terminal Is Nothing OrElse terminal.IsNull("Almacen_Salida") OrElse terminal.Almacen_Salida <= 0 Then Return StockSettings.StockKind.NoStock
            Return StockSettings.StockKind.Stocks
        End Get
    End Property

    Public ReadOnly Property SynchronizeStock As Boolean
        Get
            Return StockMode = StockSettings.StockKind.Stocks
        End Get
    End Property

    ''' <summary>
    ''' The register of the terminal's sales out of its warehouse.
    ''' </summary>
    Public Function GetCashRegister() As CashRegister
        If StockMode = StockSettings.StockKind.NoStock Then Return Nothing
        Return New CashRegister(terminal.Almacen_Salida)
    End Function

    ''' <summary>
    ''' The sales series of the terminal.
    ''' </summary>
    Public ReadOnly Property Serie As String
        Get
            Return TipoVendETpv.Serie
        End Get
    End Property

    ''' <summary>
    ''' Prints a saved document on the ticket printer with the ticket design; its number of prints
    ''' goes up. False when it could not be printed.
    ''' </summary>
    Public Function ImprimirTicket(ByVal Documento As CapaDatosProcesos.DocumentoVenta) As Boolean
        If TpvTicket Is Nothing Then Return False
        If TpvTicket.ImprimirDisenyo(False, Documento.Cabecera.Table.DataSet, Documento.Cabecera.Table) <> "" Then Return False
        Documento.Cabecera.Num_Impresiones += 1
        Return True
    End Function

    ''' <summary>
    ''' The printers and designs of the terminal's series (1 ticket, 2 optional, 3 receipt).
    ''' </summary>
    Private Function ImpresorasDeSerie(ByVal Terminal As Decimal, ByVal Serie As String, ByVal Tipo As CapaUtil.ModTiposTpv.TipoSerieEnTerminal) As DsSeriesTpv.VistaImpresorasYDidenyosPorSerieYTerminalDataTable
        Dim Tabla As New DsSeriesTpv.VistaImpresorasYDidenyosPorSerieYTerminalDataTable
        Dim Ta As New zTableAdapter
        Ta.FillConParametros(Tabla, "Serie, Terminal, ImpNormalOpcionalComprobante, CodImpresora, Disenyo", "VistaImpresorasYDidenyosPorSerieYTerminal",
                             "Terminal = @Terminal AND Serie = @Serie AND TipoMovimiento = @Tipo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal), New SqlClient.SqlParameter("@Serie", Serie), New SqlClient.SqlParameter("@Tipo", CInt(Tipo))}, "", True)
        Return Tabla
    End Function

    ''' <summary>
    ''' The terminal's auxiliary printers (kitchen, bar...).
    ''' </summary>
    Private Function ImpresorasAuxiliares() As DsTerminales.Terminales_Impresoras_AuxiliaresDataTable
        Dim Tabla As New DsTerminales.Terminales_Impresoras_AuxiliaresDataTable
        Dim Ta As New zTableAdapter
        Ta.FillConParametros(Tabla, "*", "Terminales_Impresoras_Auxiliares", "Codigo = @Codigo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", terminal.Codigo)}, "Linea", True)
        Return Tabla
    End Function

    ''' <summary>
    ''' The printer of that code (Nothing when it doesn't exist).
    ''' </summary>
    Private Function ObtenerImpresora(ByVal Codigo As Decimal) As DsImpresoras.ImpresorasRow
        Dim Tabla As New DsImpresoras.ImpresorasDataTable
        Dim Ta As New zTableAdapter
        Ta.FillConParametros(Tabla, "*", "Impresoras", "Codigo = @Codigo",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "", True)
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The print designs the terminal uses, each read once from its XML file (Traducir) and handed
    ''' out by name.
    ''' </summary>
    Public Class DisenyosTerminal
        Implements IProveedorDisenyosImpresion
        Private ReadOnly Disenyos As New Dictionary(Of String, zClsImpresion)(StringComparer.OrdinalIgnoreCase)

        Public Sub Traducir(ByVal NombreDisenyo As String)
            If String.IsNullOrWhiteSpace(NombreDisenyo) OrElse Disenyos.ContainsKey(NombreDisenyo) Then Return
            Dim Disenyo As zClsImpresion = zClsImpresion.CargarDisenyoDesdeXML(NombreDisenyo)
            If Disenyo IsNot Nothing Then Disenyos.Add(NombreDisenyo, Disenyo)
        End Sub

        Public Function DameDisenyo(ByVal NombreDisenyo As String) As zClsImpresion Implements IProveedorDisenyosImpresion.DameDisenyo
            Traducir(NombreDisenyo)
            Dim Disenyo As zClsImpresion = Nothing
            If NombreDisenyo IsNot Nothing Then Disenyos.TryGetValue(NombreDisenyo, Disenyo)
            Return Disenyo
        End Function
    End Class

    Public Class LayoutMap
        Private nombre As String
        Private dicDepartamentos As Dictionary(Of Decimal, List(Of Integer))
        Private cargadoDepartamentos As Boolean
        Private dicFamilias As Dictionary(Of Decimal, List(Of Integer))
        Private dicPosiciones As Dictionary(Of Integer, Integer)
        Private cargadoFamilias As Boolean

        ''' <summary>
        ''' The screen's layout starts empty: departments, families and positions are placed as
        ''' their profile gives them until each is loaded.
        ''' </summary>
        Public Sub CargarDistribucion()
            dicDepartamentos = New Dictionary(Of Decimal, List(Of Integer))
            dicFamilias = New Dictionary(Of Decimal, List(Of Integer))
            dicPosiciones = New Dictionary(Of Integer, Integer)
            cargadoDepartamentos = False
            cargadoFamilias = False
        End Sub
    End Class

    Public Enum SalesGrouping As Integer
        [Single] = 1
        ByDepartment = 2
        ByFamily = 3
        ByPlu = 4
    End Enum

End Class


<Serializable()>
Public Class ClsEstiloVending
    Private Shared shEstiloVending As ClsEstiloVending

    Public Shared DefaultImageFPEfectivo As Image
    Public Shared DefaultImageFPTarjeta As Image
    Public Shared DefaultImageFPTarjetaPrepago As Image
    Public Shared DefaultImageFPBarra As Image
    Public Shared DefaultImageScrollUp As Image
    Public Shared DefaultImageScrollDown As Image
    Public Shared DefaultImagePluAnterior As Image
    Public Shared DefaultImagePluSiguiente As Image
    Public Shared DefaultImageDepAnterior As Image
    Public Shared DefaultImageDepSiguiente As Image

    Private dicOpciones As Dictionary(Of ScreenOption, CapaUtil.IOpcionesTPVVisualizacion)

    ''' <summary>
    ''' The vending style in use (one per process).
    ''' </summary>
    Public Shared Function ObtenEstilo() As ClsEstiloVending
        If shEstiloVending Is Nothing Then shEstiloVending = New ClsEstiloVending
        Return shEstiloVending
    End Function
    ''' <summary>
    ''' The default images of the vending screens (payment methods, scroll, previous and next
    ''' buttons) from the terminal's vending configuration.
    ''' </summary>
    Public Shared Sub CargarDatos(ByVal Config As DsConfig_Vending.Config_VendingRow)
        ConfigEstilo = Config
        DefaultImageFPEfectivo = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Pago_Efectivo)
        DefaultImageFPTarjeta = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Pago_Tarjeta)
        DefaultImageFPTarjetaPrepago = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Pago_TarjetaPrepago)
        DefaultImageFPBarra = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Pago_Barra)
        DefaultImageScrollUp = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Scroll_Comanda_Up)
        DefaultImageScrollDown = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Scroll_Comanda_Down)
        DefaultImagePluAnterior = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Anterior_Plus)
        DefaultImagePluSiguiente = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Siguiente_Plus)
        DefaultImageDepAnterior = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Anterior_Dep)
        DefaultImageDepSiguiente = zClsGraf.bCargarImagen(Config.Ruta_Grafico_Siguiente_Dep)
    End Sub
    Private perfilEstilo As Decimal
    Private Shared ConfigEstilo As DsConfig_Vending.Config_VendingRow

    ''' <summary>
    ''' The style of profile Perfil: its departments and articles carry their own colours; the
    ''' defaults are the configuration's where it holds one (the previous/next department buttons'
    ''' colour) and the currency the order's total shows. No column holds the articles' or the
    ''' departments' own default colours (README).
    ''' </summary>
    Public Sub LoadProfileStyle(ByVal Perfil As Decimal, ByVal Releer As Boolean)
        perfilEstilo = Perfil
        DepartamentoSigAntColor = CInt(ConfigEstilo("Color_Fondo_Boton_Siguiente_Dep"))
        Moneda = Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
    End Sub
    Private mBotonPluSiguiente As CapaUtil.IPluTPVVisualizacion
    Private mBotonPluAnterior As CapaUtil.IPluTPVVisualizacion


    'Propiedades para el PLU
    Public Property PLUColor As Integer
    Public Property PLUColorLetra As Integer
    Public Property PLUColorBorde As Integer
    Public Property PLUColorLetraPrecio As Integer

    Public Property ContenedorPLUSFondo As Color
    Public Property ContenedorDepartamentosFondo As Color


    'Propiedades para el Departamento
    Public Property DepartamentoColor As Integer
    Public Property DepartamentoSigAntColor As Integer


    'Moneda a mostrar en pantalla
    Public Property Moneda As String

    Public Enum ScreenOption As Integer
        Normal = 0
        Alternate = 1
        Extra = 2
        Custom = 3
    End Enum

End Class
