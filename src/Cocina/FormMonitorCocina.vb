' Kitchen display screen that lays out a grid of order tiles sized to the screen, pages through
' the orders that ClsMonitorCocina holds in DsMonitorCocina, and turns tile actions into TPV
' messages, dish output, deletions and pins. The constructor reads the configuration, builds every
' tile and the outbound notifiers; Load must then start the monitor with IniciarMonitor before
' Cargar fills the data. Monitor events (added, deleted, modified, external line change) end in
' MostrarPaginaComandas, which rebuilds a list with pinned orders first and fills one page of
' tiles starting at mIndiceInicialVisible. Failed background sends set bits in
' mNotificacionesActivas, shown by a flashing label whose click opens the matching dialog and
' clears the bit.
Option Explicit On
Option Infer On
Imports CapaUtil
Imports CapaDatosCocina
Imports CapaDatosCocina.Recursos
Imports System.ServiceModel
Imports ClienteWCFMonitores
Imports CapaUtil.zMsgBox
Imports CapaUtil.zTools

Public Class FormMonitorCocina
    ''' <summary>
    ''' Absolute index, in the list from ObtenerComandasOrdenadas, of the order shown in the first
    ''' tile; MostrarPaginaComandas keeps it between 0 and the start of the last page.
    ''' </summary>
    Private mIndiceInicialVisible As Integer
    Private mComandasXPagina As Integer = 6
    ''' <summary>
    ''' Order count reported by the monitor events and recomputed on every page render.
    ''' ObtenerComandasOrdenadas asks the monitor for exactly this many rows and returns nothing at
    ''' all while it is 0, so it stays 0 until ComandaAnyadida or ComandaBorrada reports a new
    ''' count.
    ''' </summary>
    Private mTotalComandas As Integer = 0
    Private ReadOnly mComandasVisibles As DsMonitorCocina.CabeceraComandaRow()
    Private ReadOnly mTipoNumeracionesVisibles As Integer
    ''' <summary>
    ''' Tiles that take part in paging, in slot order. MostrarResumen removes tiles from its tail
    ''' and adds them back when the dish summary takes or frees their space.
    ''' </summary>
    Private ReadOnly ctrlComandasVisibles As List(Of CtrlComandaCocina)
    ''' <summary>
    ''' Every tile ever created, including those dropped from ctrlComandasVisibles, so FormClosing
    ''' can detach the handlers from all of them.
    ''' </summary>
    Private ReadOnly ctrlComandas As List(Of CtrlComandaCocina)
    ''' <summary>
    ''' Wait splash shown from the constructor until Load's Finally, and again while the monitor
    ''' shuts down on close.
    ''' </summary>
    Private ReadOnly f As New SplashEspere2
    ''' <summary>
    ''' Notices viewer bound to the AvisoDeComanda table; its Avisos event raises the Avisos bit in
    ''' mNotificacionesActivas.
    ''' </summary>
    Private WithEvents FAvisos As FormVisorAvisos
    ''' <summary>
    ''' Size of one tile as computed in the constructor; in expanded summary mode it also gives the
    ''' width of the summary column.
    ''' </summary>
    Private mSizeComanda As Size
    'Monitor de entregas
    Private ReadOnly mFormLogEmisionAvisos As LogEnListOfString
    ''' <summary>
    ''' REST sender for TPV messages, built over DtConexionesActivas after inactive delivery-monitor
    ''' rows have been removed.
    ''' </summary>
    Private ReadOnly mEmisorAvisos As ClienteRestAPIAdapter
    ''' <summary>
    ''' Never Nothing once the constructor ends, because every failure path builds an inactive
    ''' wrapper. Its Activo flag is held False until Load has run Cargar.
    ''' </summary>
    Private ReadOnly mEmisorMonitorEntrega As ClienteMonitorDeEntregaWrapper
    ''' <summary>
    ''' Stays Nothing if its constructor throws; CtrlComandaCocina_AvisosCambioEstado uses ?. so
    ''' state-change broadcasts are then skipped.
    ''' </summary>
    Private ReadOnly mEmisorCambioEstado As EmisorWCFMonitores
    Private ReadOnly mTipoAvisostpv As CapaDatosCocina.EnumAvisosTPV
    ''' <summary>
    ''' Chooses which employee code on the order header receives TPV messages: the one who opened it
    ''' or the one who sent last.
    ''' </summary>
    Private ReadOnly mMostrarEmpleadoApertura As Boolean
    ''' <summary>
    ''' True only when the last delivery-monitor connection row produced an active wrapper; every
    ''' delivery-monitor send in this form is gated on it.
    ''' </summary>
    Private ReadOnly mEmisorMonitorEntregaConfigurado As Boolean = False
    ''' <summary>
    ''' Private copy of the configured connections, with inactive delivery-monitor rows deleted; it
    ''' is handed to the senders and to the connection dialogs.
    ''' </summary>
    Private ReadOnly DtConexionesActivas As DsConfigCocina.ConexionesDataTable
    ''' <summary>
    ''' Set only by LeerFicheroRensatro, which the constructor calls before
    ''' ClsGestorEstados.Inicializa and before the tiles are built, since both read it.
    ''' </summary>
    Private OcultarEstadoPostPasadoActivo As Boolean = False

    Private WithEvents MMonitorCocina As ClsMonitorCocina
    Private WithEvents TimerIntermitencia As New Timer ' Controla la intermitencia de avisos en las comandas

    ''' <summary>
    ''' Bit set of TipoConexion values combined with Or; each bit marks a pending failure or notice,
    ''' and 0 means the warning label stays off.
    ''' </summary>
    Private mNotificacionesActivas As CapaDatosCocina.ClsMonitorCocina.TipoConexion = 0

    ''' <summary>
    ''' Pinned orders in the order they were pinned, which is the order they take at the head of
    ''' every page list.
    ''' </summary>
    Private ReadOnly mComandasFijadas As New List(Of IdComanda)()
    ''' <summary>
    ''' Same keys as mComandasFijadas, for constant-time lookups; every add or remove is made on
    ''' both collections together.
    ''' </summary>
    Private ReadOnly mComandasFijadasLookup As New HashSet(Of IdComanda)()
    Private ReadOnly MostrarCantadasYNuevasEnResumen As Boolean = False

#Region "Interfaz Publica"
    ''' <summary>
    ''' Builds the full screen before Load: scales the form, reads the configuration, creates one
    ''' tile per grid cell, sizes the dish summary and prepares the three senders from the
    ''' connection table.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' The splash stays up through the rest of the constructor and is hidden by the Finally
        ' block in Load.
        f.zMostrar("Iniciando Monitor de Cocina...")

        Dim screenBounds As Rectangle = Screen.FromControl(Me).Bounds
        ' The layout is designed for 1024×768; a 1920×1080 screen gives a factor of 1.875 ×
        ' 1.40625, which Scale applies to the form and is later passed to every tile.
        Dim Factor As New SizeF(screenBounds.Width / 1024, screenBounds.Height / 768)

        Scale(Factor)

        FAvisos = New FormVisorAvisos
        FAvisos.AsignarDatos(DsMonitorCocina.AvisoDeComanda)

        ctrlComandasVisibles = New List(Of CtrlComandaCocina)
        ctrlComandas = New List(Of CtrlComandaCocina)

        Dim ConfigCocina As New CapaDatosCocina.ClsConfiguracion
        ConfigCocina.Leer("1")
        ConfigCocina.LeerSublineas(False, True)

        ' Must run before ClsGestorEstados.Inicializa below, which receives
        ' OcultarEstadoPostPasadoActivo, and before the tiles that call SetOcultarPostPasado.
        LeerFicheroRensatro()

        CapaDatosCocina.ClsGestorImpresorasXSalon.Init()

        mTipoAvisostpv = ConfigCocina.C.AvisosTPVTipo
        ' The second argument is True only for TPV notice modes other than NoNotificar and
        ' NotificarAlFinalizar, that is, modes that notify before the whole order is finished.
        ClsGestorEstados.Inicializa(ConfigCocina.C.EstadoLineaCantada, mTipoAvisostpv <> CapaDatosCocina.EnumAvisosTPV.NoNotificar And mTipoAvisostpv <> CapaDatosCocina.EnumAvisosTPV.NotificarAlFinalizar,
                                    CapaDatosCocina.ClsGestorImpresorasXSalon.DameInstancia.HayImpresorasXSalonConfiguradas, OcultarEstadoPostPasadoActivo)
        ' Assigning the WithEvents field wires the MMonitorCocina_* handlers below to this
        ' instance.
        MMonitorCocina = New CapaDatosCocina.ClsMonitorCocina(DsMonitorCocina, ConfigCocina.C)

        Dim NumFilas As Integer = ConfigCocina.C.NumFilasEnPantalla
        Dim NumColumnas As Integer = ConfigCocina.C.NumColumnasEnPantalla
        mTipoNumeracionesVisibles = ConfigCocina.C.TipoNumeracionesVisibles
        MostrarCantadasYNuevasEnResumen = ConfigCocina.C.MostrarNoCantadasEnResumen

        Const margen As Integer = 1
        Dim margenes As New Padding(margen * 2)
        ' Each tile has a 2-pixel margin on every side, so 4 pixels per tile horizontally; with 4
        ' columns and no panel padding this totals 16.
        Dim paddingsFlow As Integer = (margenes.Horizontal * NumColumnas) + FlowLayoutPanel1.Padding.Horizontal
        Dim paddingsFlowV As Integer = (margenes.Vertical * NumFilas) + FlowLayoutPanel1.Padding.Vertical
        ' Width comes from the table panel and height from the flow panel; integer division drops
        ' the remainder, e.g. (1920 − 16) \ 4 = 476 pixels per tile.
        mSizeComanda = New Size((TableLayoutPanel1.ClientSize.Width - paddingsFlow) \ NumColumnas, (FlowLayoutPanel1.ClientSize.Height - paddingsFlowV) \ NumFilas)
        CtrlResumenPlatos.Size = mSizeComanda
        CtrlResumenPlatos.Margin = margenes

        Dim colorFondo As Color = ColorTranslator.FromOle(ConfigCocina.C.ColorFondoComanda)
        FlowLayoutPanel1.Controls.Clear()

        ' Tiles are built once here and reused for every page; MostrarPaginaComandas only binds a
        ' different row to each.
        For I As Integer = 1 To NumFilas * NumColumnas
            Dim NuevaComanda As New CtrlComandaCocina With {
                .Dock = DockStyle.None,
                .IntermitenteOn = False,
                .Location = New Point(2, 3),
                .Margin = margenes,
                .Name = "CtrlComandaCocina" & I.ToString,
                .Seleccionado = False,
                .Size = mSizeComanda,
                .TabIndex = 9
                }

            NuevaComanda.ColorFondoComanda = colorFondo
            NuevaComanda.SetParámetrosDeVisualizacion(Factor, ConfigCocina.C, False)
            NuevaComanda.AsignarDatos(DsMonitorCocina)
            If OcultarEstadoPostPasadoActivo Then
                NuevaComanda.SetOcultarPostPasado()
            End If

            ' Creation order is also the order in FlowLayoutPanel1, which MostrarResumen relies on
            ' when it re-adds tiles from the end of that panel.
            ctrlComandasVisibles.Add(NuevaComanda)

            ' The tile raises this before it selects itself; the handler clears the previous
            ' selection so at most one tile is selected.
            AddHandler NuevaComanda.ComandaAntesDeSeleccionar, AddressOf CtrlComandaCocina_ComandaSeleccionada
            AddHandler NuevaComanda.AvisarTPV, AddressOf CtrlComandaCocina_AvisosATPV
            AddHandler NuevaComanda.RealizarCambio, AddressOf CtrlComandaCocina_RealizarCambio
            AddHandler NuevaComanda.BorrarComanda, AddressOf CtrlComandaCocina_BorrarComanda
            AddHandler NuevaComanda.LineaCambioEstado, AddressOf CtrlComandaCocina_AvisosCambioEstado
            AddHandler NuevaComanda.AlternarComandaFijadaSolicitada, AddressOf CtrlComandaCocina_AlternarComandaFijadaSolicitada

            AddHandler NuevaComanda.SalidaPlatosSolicitada, AddressOf CtrlComandaCocina_SalidaPlatosSolicitada
            AddHandler NuevaComanda.AnularComandaSolicitada, AddressOf CtrlComandaCocina_AnularComandaSolicitada
        Next

        ' Snapshot of all tiles, kept even after some leave ctrlComandasVisibles.
        ctrlComandas.AddRange(ctrlComandasVisibles.ToArray)

        FlowLayoutPanel1.Controls.AddRange(ctrlComandasVisibles.ToArray)

        ' Initially rows × columns; Load's call to MostrarResumen recomputes it.
        mComandasXPagina = ctrlComandasVisibles.Count
        CtrlResumenPlatos.Size = mSizeComanda
        CtrlResumenPlatos.Margin = margenes
        CtrlResumenPlatos.MostrarLineasVacias = ConfigCocina.C.LineasVaciasEnResumen
        CtrlResumenPlatos.ColorFondoComanda = ColorTranslator.FromOle(ConfigCocina.C.ColorFondoResumen)
        CtrlResumenPlatos.AsignarDatos(DsMonitorCocina, ConfigCocina.C.ComandaRedondeada)
        AxWindowsMediaPlayer1.settings.volume = 100      'Ponemos el volumen a tope para que no afecte en megafonía

        ' Works on a copy so that the row deletions below only affect this form's view of the
        ' connections.
        DtConexionesActivas = ConfigCocina.Lin(2).Copy()

        mFormLogEmisionAvisos = New LogEnListOfString()
        Dim Log As ILog = New LogEnDebug()

        ' Each matching row overwrites mEmisorMonitorEntrega, so with several delivery-monitor
        ' rows the last one decides the wrapper and the configured flag.
        For Each dr As DsConfigCocina.ConexionesRow In DtConexionesActivas.Select($"TipoConexion = {CInt(ClsMonitorCocina.TipoConexion.MonitorEntrega)}")
            Try
                mEmisorMonitorEntrega = New ClienteMonitorDeEntregaWrapper(dr.Direccion, Log, dr.Activa, ConfigCocina.C.ComandasBarra_MonitorEntregas,
                                                                           ConfigCocina.C.ComandasMesas_MonitorEntregas, ConfigCocina.C.ComandasSDO_MonitorEntregas)
            Catch ex As Exception
                ' A failed wrapper is replaced by an inactive one with an empty address, which the
                ' code below treats as not configured.
                mEmisorMonitorEntrega = New ClienteMonitorDeEntregaWrapper("", Log, False, False, False, False)
            End Try

            mEmisorMonitorEntregaConfigurado = mEmisorMonitorEntrega.Activo
            ' Sends stay off during startup; Load restores the configured value after
            ' MMonitorCocina.Cargar.
            mEmisorMonitorEntrega.Activo = False
            If mEmisorMonitorEntregaConfigurado Then
                MonitorEntregaToolStripButton.Visible = True
            Else
                ' Deleting inside the loop is allowed because Select returned an array;
                ' AcceptChanges below commits the deletions so the removed rows disappear from the
                ' table.
                dr.Delete()
                MonitorEntregaToolStripButton.Visible = False
                MonitorEntregaToolStripSeparator.Visible = False
            End If
        Next
        DtConexionesActivas.AcceptChanges()

        ' No delivery-monitor row at all: an inactive placeholder keeps later calls from meeting
        ' Nothing.
        If mEmisorMonitorEntrega Is Nothing Then
            mEmisorMonitorEntrega = New ClienteMonitorDeEntregaWrapper("", Log, False, False, False, False)
            mEmisorMonitorEntregaConfigurado = False
        End If

        mTipoAvisostpv = ConfigCocina.C.AvisosTPVTipo
        mEmisorAvisos = New ClienteRestAPIAdapter(DtConexionesActivas, mFormLogEmisionAvisos)

        ' With no TPV connection there is nobody to message, so the manual TPV message button is
        ' hidden.
        If DtConexionesActivas.Select("TipoConexion = " & CapaDatosCocina.ClsMonitorCocina.TipoConexion.TPV).Length = 0 Then
            AvisoTPVToolStripButton.Visible = False
            AvisoTPVToolStripSeparator.Visible = False
        End If
        ' A failure here is swallowed and leaves mEmisorCambioEstado as Nothing.
        Try
            mEmisorCambioEstado = New EmisorWCFMonitores(DtConexionesActivas, Log)
        Catch ex As Exception
        End Try

        mMostrarEmpleadoApertura = ConfigCocina.C.MostrarEmpleadoApertura

        ' Dish output to per-room printers is only offered when such printers are configured.
        TellaNoBotonEnviarPasado.Enabled = CapaDatosCocina.ClsGestorImpresorasXSalon.DameInstancia.HayImpresorasXSalonConfiguradas
    End Sub


    ''' <summary>
    ''' Stops the monitor under a splash, halts the blink timer, then detaches the tile handlers
    ''' from every tile in ctrlComandas, including those hidden for the summary.
    ''' </summary>
    Private Sub FormMonitorCocina_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        f.zMostrar("CERRANDO EL SISTEMA" & vbCrLf & "ESPERE POR FAVOR ...")
        MMonitorCocina.Finalizar()
        f.zOcultar()

        TimerIntermitencia.Enabled = False
        TimerIntermitencia.Dispose()

        For Each ctrl As CtrlComandaCocina In ctrlComandas
            RemoveHandler ctrl.ComandaAntesDeSeleccionar, AddressOf CtrlComandaCocina_ComandaSeleccionada
            RemoveHandler ctrl.BorrarComanda, AddressOf CtrlComandaCocina_BorrarComanda
            RemoveHandler ctrl.RealizarCambio, AddressOf CtrlComandaCocina_RealizarCambio
            RemoveHandler ctrl.AvisarTPV, AddressOf CtrlComandaCocina_AvisosATPV
            RemoveHandler ctrl.SalidaPlatosSolicitada, AddressOf CtrlComandaCocina_SalidaPlatosSolicitada
            RemoveHandler ctrl.AnularComandaSolicitada, AddressOf CtrlComandaCocina_AnularComandaSolicitada
            RemoveHandler ctrl.AlternarComandaFijadaSolicitada, AddressOf CtrlComandaCocina_AlternarComandaFijadaSolicitada
        Next
    End Sub

    Private Sub FormMonitorCocina_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then e.Handled = True
    End Sub

    ''' <summary>
    ''' IniciarMonitor must succeed before anything is loaded; any failure shows a message and
    ''' closes the form, and the Return keeps Cargar from running on a closing form.
    ''' </summary>
    Private Sub FormMonitorCocina_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            MMonitorCocina.IniciarMonitor()
        Catch ex As AddressAlreadyInUseException
            zInterCU.MessageBoxOk("Puerto de Comunicaciones Ocupado", MessageBoxIcon.Error)
            Me.Close()
            Return
        Catch ex As Exception
            zInterCU.MessageBoxOk("Error Servidor de Cocina : " & ex.Message, MessageBoxIcon.Error)
            f.zOcultar()
            Me.Close()
            Return
        Finally
            ' Runs on success and on both failure paths, so the startup splash is always hidden.
            f.zOcultar()
        End Try

        'Cargamos el monitor de cocina
        MMonitorCocina.Cargar()

        ' Lets pending window messages be processed before delivery-monitor sends are switched on.
        Application.DoEvents()

        'Segun queremos envíos o no a los monitores de entrega
        mEmisorMonitorEntrega.Activo = mEmisorMonitorEntregaConfigurado


        'Resumen de platos
        If MMonitorCocina.ResumenDePlatosExpandido = False Then
            TableLayoutPanel1.Controls.Remove(CtrlResumenPlatos)
            CtrlResumenPlatos.Dock = DockStyle.None
            FlowLayoutPanel1.Controls.Add(CtrlResumenPlatos)
            TableLayoutPanel1.ColumnStyles(1).Width = 0
        Else
            CtrlResumenPlatos.Visible = True
            If MMonitorCocina.ResumenDePlatos = False Then
                For I As Integer = ctrlComandasVisibles.Count - 1 To ctrlComandasVisibles.Count - MMonitorCocina.NumFilas Step -1
                    ctrlComandasVisibles.Item(I).Visible = False
                    ctrlComandasVisibles.Item(I).LimpiarComanda()
                    ctrlComandasVisibles.Remove(ctrlComandasVisibles.Item(I))

                Next
            End If
        End If


        'Marcamos en rojo el botón del resumen de platos si está activo Resumen de platos
        If MMonitorCocina.ResumenDePlatos Then
            ' A red ForeColor is how this button stores the summary's on/off state;
            ' ToolStripButtonResumenPlatos_Click reads it back.
            ToolStripButtonResumenPlatos.ForeColor = Color.Red
        End If

        ' Applies the summary layout, fixes the page size to the tiles left visible and renders
        ' the first page.
        MostrarResumen(MMonitorCocina.ResumenDePlatos)
        ' Each 500 ms tick flips every visible tile's IntermitenteOn, so one on/off cycle lasts
        ' one second.
        TimerIntermitencia.Interval = 500
        TimerIntermitencia.Enabled = True
    End Sub



    ''' <summary>
    ''' Updates the count and redraws the current page, then notifies the delivery monitor on a pool
    ''' task; a False result raises the MonitorEntrega bit on the UI thread.
    ''' </summary>
    Private Sub MMonitorCocina_ComandaAnyadida(ByVal dr As DsMonitorCocina.CabeceraComandaRow, ByVal NumeroDeComandas As Integer) Handles MMonitorCocina.ComandaAnyadida
        mTotalComandas = NumeroDeComandas
        PaginaActual()

        If mEmisorMonitorEntregaConfigurado Then
            ' The continuation runs off the UI thread, so the flag change and label refresh are
            ' marshalled back with Invoke when InvokeRequired.
            Task.Factory.StartNew(Function() mEmisorMonitorEntrega.ComandaAnyadida(dr)).ContinueWith(Sub(t2)
                                                                                                         If Not t2.Result Then
                                                                                                             If InvokeRequired Then
                                                                                                                 Me.Invoke(Sub()
                                                                                                                               mNotificacionesActivas = mNotificacionesActivas Or ClsMonitorCocina.TipoConexion.MonitorEntrega
                                                                                                                               RefrescarNotificaciones()
                                                                                                                           End Sub)
                                                                                                             Else
                                                                                                                 mNotificacionesActivas = mNotificacionesActivas Or ClsMonitorCocina.TipoConexion.MonitorEntrega
                                                                                                                 RefrescarNotificaciones()
                                                                                                             End If
                                                                                                         End If
                                                                                                     End Sub)
        End If

    End Sub

    ''' <summary>
    ''' Same refresh as for an added order; the delivery monitor is told the order is finished only
    ''' when configured, and asks first when the order was only partly served.
    ''' </summary>
    Private Sub MMonitorCocina_ComandaBorrada(Terminal As Decimal, numComandaCocina As Decimal,
                                              NumeroDeComandas As Integer, NotificarComandaParcialmentePasada As Boolean, TipoComanda As ClsMonitorCocina.TipoComandaMostrada) Handles MMonitorCocina.ComandaBorrada
        mTotalComandas = NumeroDeComandas
        PaginaActual()

        ' OrElse short-circuits: a fully served order is sent without a prompt, and when the
        ' monitor is not configured no prompt appears at all.
        If mEmisorMonitorEntregaConfigurado AndAlso
           (Not NotificarComandaParcialmentePasada OrElse zInterCU.MessageBoxQuestion("La comanda a borrar no está totalmente servida ¿ Quiere notificar la preparación al monitor de entregas ?", MessageBoxDefaultButton.Button1) = DialogResult.Yes) Then
            Task.Factory.StartNew(Function() mEmisorMonitorEntrega.ComandaFinalizada(Terminal, numComandaCocina, TipoComanda)).ContinueWith(Sub(t2)
                                                                                                                                                If Not t2.Result Then
                                                                                                                                                    If InvokeRequired Then
                                                                                                                                                        Me.Invoke(Sub()
                                                                                                                                                                      mNotificacionesActivas = mNotificacionesActivas Or ClsMonitorCocina.TipoConexion.MonitorEntrega
                                                                                                                                                                      RefrescarNotificaciones()
                                                                                                                                                                  End Sub)
                                                                                                                                                    Else
                                                                                                                                                        mNotificacionesActivas = mNotificacionesActivas Or ClsMonitorCocina.TipoConexion.MonitorEntrega
                                                                                                                                                        RefrescarNotificaciones()
                                                                                                                                                    End If
                                                                                                                                                End If
                                                                                                                                            End Sub)
        End If
    End Sub

    ''' <summary>
    ''' This event may arrive off the UI thread; BeginInvoke queues the work without waiting, and
    ''' the DirectCast gives it the delegate type it needs.
    ''' </summary>
    Private Sub MMonitorCocina_ComandaModificada(ByVal drComanda As DsMonitorCocina.CabeceraComandaRow, ByVal ReordenarComandas As Boolean) Handles MMonitorCocina.ComandaModificada
        If InvokeRequired Then
            BeginInvoke(DirectCast(AddressOf ProcesarComandaModificada, Action(Of DsMonitorCocina.CabeceraComandaRow, Boolean)), drComanda, ReordenarComandas)
        Else
            ProcesarComandaModificada(drComanda, ReordenarComandas)
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the one tile bound to the same terminal and order number and stops there;
    ''' re-sorting the page is done only when the monitor asks for it.
    ''' </summary>
    Private Sub ProcesarComandaModificada(drComanda As DsMonitorCocina.CabeceraComandaRow, reordenarComandas As Boolean)
        For Each ctrl As CtrlComandaCocina In ctrlComandasVisibles
            If ctrl.ComandaMostrada IsNot Nothing AndAlso
               ctrl.ComandaMostrada.Num_Comanda = drComanda.Num_Comanda AndAlso
               ctrl.ComandaMostrada.Terminal = drComanda.Terminal Then

                ctrl.ActualizarLabelsCabecera()
                ctrl.Expandir()
                Exit For
            End If
        Next

        If reordenarComandas Then PaginaActual()
    End Sub

    Private Sub MMonitorCocina_LanzarSonido(ByVal RutaSonido As String) Handles MMonitorCocina.LanzarSonido
        ' An empty path is ignored; otherwise the file is handed to the embedded Windows Media
        ' Player control.
        If Not String.IsNullOrEmpty(RutaSonido) Then AxWindowsMediaPlayer1.URL = RutaSonido
    End Sub

    ''' <summary>
    ''' A line changed on another monitor is scrolled into view only when its order is on the page
    ''' now shown; otherwise the next render picks up the change.
    ''' </summary>
    Private Sub MMonitorCocina_EstadoLineaComandaModificadoExterno(drLinea As DsMonitorCocina.ComandasLineasRow) Handles MMonitorCocina.EstadoLineaComandaModificadoExterno
        Dim NumComanda As Decimal = drLinea.Num_Comanda
        Dim Terminal As Decimal = drLinea.Terminal
        Dim drComanda As DsMonitorCocina.CabeceraComandaRow = DsMonitorCocina.CabeceraComanda.FindByTerminalNum_Comanda(Terminal, NumComanda)

        ' Page start of the order's index: index 13 with 6 per page gives (13 \ 6) × 6 = 12.
        ' IndexOf returns −1 for an unlisted order, which maps to page 0, and then no tile
        ' matches.
        If drComanda IsNot Nothing AndAlso (Math.Min(ObtenerComandasOrdenadas().IndexOf(drComanda), mTotalComandas) \ mComandasXPagina) * mComandasXPagina = mIndiceInicialVisible Then
            For Each Comanda As CtrlComandaCocina In ctrlComandasVisibles
                ' Compared by reference, so only the tile bound to this same row object is
                ' updated.
                If Comanda.ComandaMostrada Is drComanda Then
                    Comanda.ScrollLineaPasadaEnOtroMonitor(drLinea)
                    Comanda.SetOcultarPostPasado()
                    Exit For
                End If
            Next
        End If
    End Sub

#End Region

#Region "Interfaces de las CtrlComandas"

    ''' <summary>
    ''' The local is a tile, not a number: the tile selected so far is deselected before the sender
    ''' becomes selected.
    ''' </summary>
    Private Sub CtrlComandaCocina_ComandaSeleccionada(ByVal sender As CtrlComandaCocina)

        Dim NumComanda As CtrlComandaCocina = ComandaSeleccionada()

        If NumComanda IsNot Nothing Then NumComanda.Seleccionado = False
    End Sub

    ''' <summary>
    ''' Builds the TPV text for the notice type, marks the order as notified and sends in the
    ''' background; any other type leaves the text empty.
    ''' </summary>
    Private Sub CtrlComandaCocina_AvisosATPV(ByVal drComanda As DsMonitorCocina.CabeceraComandaRow, ByVal drLinea As DsMonitorCocina.ComandasLineasRow, ByVal tipo As CapaDatosCocina.EnumAvisosTPV)
        Dim mensaje As String = ""
        Dim IdComanda As String = ObtenerCadenaIdDeLaComanda(drComanda)

        Select Case tipo
            Case EnumAvisosTPV.NotificarAlPasar
                ' The ### format prints 2 as "2" and drops a zero quantity entirely; e.g. "Mesa 12
                ' -> Plato 2x 'Sopa' Preparado en cocina.".
                mensaje = $"{IdComanda} -> Plato {drLinea.Unidades:###}x '{drLinea.Descripcion}' Preparado en cocina."
            Case EnumAvisosTPV.NotificarUltimoPlatoDeNivel
                Dim NivelPlato As DsMonitorCocina.NivelPlatosRow = DsMonitorCocina.NivelPlatos.FindByCodigo(drLinea.Nivel)
                ' A level with an empty description is shown as "Nivel" plus its code.
                mensaje = $"{IdComanda} -> '{If(NivelPlato.Descripcion.Length = 0, $"Nivel {NivelPlato.Codigo}", NivelPlato.Descripcion)}' Preparado en cocina"
            Case EnumAvisosTPV.NotificarAlFinalizar
                mensaje = $"{IdComanda} -> Finalizado en cocina"
        End Select

        ' Marked before sending, so the mark does not depend on whether the send succeeds.
        MMonitorCocina.MarcarPasadoAAvisado(drComanda)

        ' The recipient is the opening or last-send employee per mMostrarEmpleadoApertura; a False
        ' result raises the TPV bit on the UI thread.
        Task.Factory.StartNew(Function() mEmisorAvisos.EmitirMensajeSimple(drComanda, mensaje, If(mMostrarEmpleadoApertura, drComanda.CodEmpleadoApertura, drComanda.CodEmpleadoUltimoEnvio))).ContinueWith(Sub(t2)
                                                                                                                                        If Not t2.Result Then
                                                                                                                                            If InvokeRequired Then
                                                                                                                                                Me.Invoke(Sub()
                                                                                                                                                              mNotificacionesActivas = mNotificacionesActivas Or
                                                                                                                                                                  ClsMonitorCocina.TipoConexion.TPV
                                                                                                                                                              RefrescarNotificaciones()
                                                                                                                                                          End Sub)
                                                                                                                                            Else
                                                                                                                                                mNotificacionesActivas = mNotificacionesActivas Or
                                                                                                                                                    ClsMonitorCocina.TipoConexion.TPV
                                                                                                                                                RefrescarNotificaciones()
                                                                                                                                            End If
                                                                                                                                        End If
                                                                                                                                    End Sub)
    End Sub

    Private Sub CtrlComandaCocina_AvisosCambioEstado(ByVal drLinea As DsMonitorCocina.ComandasLineasRow)
        mEmisorCambioEstado?.EnviarCambioEstado(drLinea)
    End Sub

    ''' <summary>
    ''' Turns the flashing off, then picks colours by exact value: MonitorEntrega plus TPV gives red
    ''' on white, TPV alone yellow with red text, and any other non-zero set (Avisos alone, or
    ''' Avisos with TPV) orange with black text.
    ''' </summary>
    Public Sub RefrescarNotificaciones()
        AvisoTellaNoLabelParpadeo.Activo = False
        If mNotificacionesActivas <> 0 Then
            If mNotificacionesActivas = (ClsMonitorCocina.TipoConexion.MonitorEntrega Or ClsMonitorCocina.TipoConexion.TPV) Then
                AvisoTellaNoLabelParpadeo.BackColor2 = Color.Red
                AvisoTellaNoLabelParpadeo.ForeColor2 = Color.White
            ElseIf mNotificacionesActivas = ClsMonitorCocina.TipoConexion.TPV Then
                AvisoTellaNoLabelParpadeo.BackColor2 = Color.Yellow
                AvisoTellaNoLabelParpadeo.ForeColor2 = Color.Red
            Else
                AvisoTellaNoLabelParpadeo.BackColor2 = Color.Orange
                AvisoTellaNoLabelParpadeo.ForeColor2 = Color.Black
            End If

            AvisoTellaNoLabelParpadeo.Activo = True
        End If
    End Sub

    ''' <summary>
    ''' Reference 7 gives "Tab 7" for bar orders, "SDO 7" for home delivery and "Mesa 7" for every
    ''' other type; a reference of 0 or less gives "Barra". Shared, so callers need no form
    ''' instance.
    ''' </summary>
    Public Shared Function ObtenerCadenaIdDeLaComanda(mComandaMostrada As DsMonitorCocina.CabeceraComandaRow) As String
        Dim IdComanda As String

        If mComandaMostrada.NumeroReferencia > 0 Then
            Dim tipo As String

            Select Case mComandaMostrada.Tipo_Comanda
                Case ClsMonitorCocina.TipoComandaMostrada.Barra
                    tipo = "Tab"
                Case ClsMonitorCocina.TipoComandaMostrada.ServicioADomicilio
                    tipo = "SDO"
                Case Else
                    tipo = "Mesa"
            End Select

            IdComanda = $"{tipo} {mComandaMostrada.NumeroReferencia}"
        Else
            IdComanda = "Barra"
        End If

        Return IdComanda
    End Function

    ''' <summary>
    ''' Acts only while some tile is selected; that tile is used for dish output and the passed row
    ''' for deletion.
    ''' </summary>
    Private Sub CtrlComandaCocina_BorrarComanda(ByVal comanda As DsMonitorCocina.CabeceraComandaRow)

        Dim CtrlComandaSeleccionada As CtrlComandaCocina = ComandaSeleccionada()

        If CtrlComandaSeleccionada IsNot Nothing Then
            If ClsGestorImpresorasXSalon.DameInstancia.HayImpresorasXSalonConfiguradas Then

                Dim NumSalon As Decimal
                ' Home-delivery orders are looked up under room 99; all others use their own
                ' Salon_Barra.
                If comanda.Tipo_Comanda = ClsMonitorCocina.TipoComandaMostrada.ServicioADomicilio Then
                    NumSalon = 99
                Else
                    NumSalon = comanda.Salon_Barra
                End If

                ' Dishes go out only when that room has a printer; the order is deleted either
                ' way.
                If CapaDatosCocina.ClsGestorImpresorasXSalon.DameInstancia.ImpresoraDelSalon(NumSalon) IsNot Nothing Then
                    MMonitorCocina.SalidaPlatosComanda(CtrlComandaSeleccionada, mEmisorAvisos, True)
                End If
            End If
            MMonitorCocina.BorrarComanda(comanda, True)
        End If
    End Sub

    ''' <summary>
    ''' Nothing changes unless the change dialog returns Yes; the dialog is disposed before the
    ''' change is applied.
    ''' </summary>
    Private Sub CtrlComandaCocina_RealizarCambio(ByVal LineaACambiar As DsMonitorCocina.ComandasLineasRow)

        Using fcl As New FormCambioLinea
            If fcl.Seleccionar(DsMonitorCocina, LineaACambiar.IdLinea) <> Windows.Forms.DialogResult.Yes Then Return
        End Using
        MMonitorCocina.RealizarCambio(LineaACambiar)
        ' The change can move orders, so the page is rebuilt and every visible tile is expanded
        ' again.
        PaginaActual()
        For Each comandaV As CtrlComandaCocina In ctrlComandasVisibles
            comandaV.Expandir()
        Next
    End Sub

    Private Sub BotonBuscar_Click(sender As Object, e As EventArgs) Handles BotonBuscar.Click
        Dim NumeroComandaFinal As Decimal
        Dim NumeroTerminalFinal As Decimal
        Using FBS = New FormBusquedaSeleccion
            NumeroComandaFinal = FBS.Seleccionar(mTipoNumeracionesVisibles)
            NumeroTerminalFinal = FBS.numTerminalSeleccionado
        End Using
        ' A number below 1 means the search was cancelled or found nothing.
        If NumeroComandaFinal >= 1 Then IrAComanda(NumeroTerminalFinal, NumeroComandaFinal)
    End Sub

    ''' <summary>
    ''' Shows the page holding the order and selects its tile; an order not in the list leaves the
    ''' screen as it is.
    ''' </summary>
    Private Sub IrAComanda(Terminal As Decimal, NumComanda As Decimal)
        Dim indiceAbsoluto As Integer = ObtenerComandasOrdenadas().FindIndex(Function(comanda) comanda.Terminal = Terminal AndAlso comanda.Num_Comanda = NumComanda)
        If indiceAbsoluto >= 0 Then
            ' Rounds down to the page start: index 8 with 6 per page gives 6, so the order lands
            ' in slot 2.
            Dim nuevaPagina As Integer = (indiceAbsoluto \ mComandasXPagina) * mComandasXPagina
            MostrarPaginaComandas(nuevaPagina)
            For Each Comanda As CtrlComandaCocina In ctrlComandasVisibles
                If Comanda.ComandaMostrada.Num_Comanda = NumComanda AndAlso Comanda.ComandaMostrada.Terminal = Terminal Then
                    Comanda.SeleccionarComanda()
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub ToolStripButtonSalir_Click(sender As Object, e As System.EventArgs) Handles ToolStripButtonSalir.Click
        Me.Close()
    End Sub

    Private Sub BotonAnularComanda_Click(sender As Object, e As System.EventArgs) Handles BotonAnularComanda.Click
        AnularComanda(ComandaSeleccionada())
    End Sub

    ''' <summary>
    ''' Handles each pending bit in turn. Notices are cleared unless their dialog is cancelled;
    ''' delivery monitor, TPV and keypad bits are cleared once their connections dialog closes,
    ''' whatever was done in it.
    ''' </summary>
    Private Sub AvisoTellaNoLabelParpadeo_Click(sender As System.Object, e As System.EventArgs) Handles AvisoTellaNoLabelParpadeo.Click
        If AvisoTellaNoLabelParpadeo.Activo Then
            If ((mNotificacionesActivas And ClsMonitorCocina.TipoConexion.Avisos) = ClsMonitorCocina.TipoConexion.Avisos) Then
                Dim rtdo As DialogResult = FAvisos.ShowDialog(Me)

                If rtdo <> Windows.Forms.DialogResult.Cancel Then
                    mNotificacionesActivas = mNotificacionesActivas And (Not ClsMonitorCocina.TipoConexion.Avisos)
                    RefrescarNotificaciones()
                End If
            End If

            If ((mNotificacionesActivas And ClsMonitorCocina.TipoConexion.MonitorEntrega) = ClsMonitorCocina.TipoConexion.MonitorEntrega) Then
                Using FConexActivas As New FormConexionesActivas(DtConexionesActivas, ClsMonitorCocina.TipoConexion.MonitorEntrega)
                    FConexActivas.ShowDialog()

                    mNotificacionesActivas = mNotificacionesActivas And (Not ClsMonitorCocina.TipoConexion.MonitorEntrega)
                    RefrescarNotificaciones()
                End Using
            End If


            If ((mNotificacionesActivas And ClsMonitorCocina.TipoConexion.TPV) = ClsMonitorCocina.TipoConexion.TPV) Then
                Using FConexActivas As New FormConexionesActivas(DtConexionesActivas, ClsMonitorCocina.TipoConexion.TPV)
                    FConexActivas.ShowDialog()

                    mNotificacionesActivas = mNotificacionesActivas And (Not ClsMonitorCocina.TipoConexion.TPV)
                    RefrescarNotificaciones()
                End Using
            End If

            If ((mNotificacionesActivas And ClsMonitorCocina.TipoConexion.Teclados) = ClsMonitorCocina.TipoConexion.Teclados) Then
                Using FConexActivas As New FormConexionesActivas(DtConexionesActivas, ClsMonitorCocina.TipoConexion.Teclados)
                    FConexActivas.ShowDialog()

                    mNotificacionesActivas = mNotificacionesActivas And (Not ClsMonitorCocina.TipoConexion.Teclados)
                    RefrescarNotificaciones()
                End Using
            End If

        End If
    End Sub


    Private Sub BotonOpciones_Click(sender As System.Object, e As System.EventArgs) Handles BotonOpciones.Click
        ToggleOpciones()
    End Sub

    Private Sub TellaNoBotonEnviarPasado_Click(sender As Object, e As EventArgs) Handles TellaNoBotonEnviarPasado.Click
        ' A missing or empty selection is ignored inside RealizarSalidaPlatos.
        RealizarSalidaPlatos(ComandaSeleccionada())
    End Sub

#End Region


#Region "Menú Options"
    ''' <summary>
    ''' Opens the options strip centred above its button and 5 pixels clear of it, or closes it; a
    ''' red button caption marks it as open.
    ''' </summary>
    Private Sub ToggleOpciones()
        If Not ToolStripOpciones.Visible Then
            Dim ubicacion As New Point
            ubicacion.Y = Height - ToolStripOpciones.Height - (PanelPie.Height - BotonOpciones.Top) - 5
            ' Centres the strip on the button: left 500, width 100 and strip width 200 give X =
            ' 500 + (100 − 200) \ 2 = 450.
            ubicacion.X = BotonOpciones.Left + (BotonOpciones.Width - ToolStripOpciones.Width) \ 2
            ToolStripOpciones.BringToFront()
            BotonOpciones.ForeColor = Color.Red
            ToolStripOpciones.Location = ubicacion
        Else
            BotonOpciones.ForeColor = Color.Black
        End If

        ToolStripOpciones.Visible = Not ToolStripOpciones.Visible
    End Sub

    ''' <summary>
    ''' Toggles the summary from the red/black caption state, then closes the options strip.
    ''' </summary>
    Private Sub ToolStripButtonResumenPlatos_Click(sender As Object, e As System.EventArgs) Handles ToolStripButtonResumenPlatos.Click
        If ToolStripButtonResumenPlatos.ForeColor = Color.Red Then
            ToolStripButtonResumenPlatos.ForeColor = Color.Black
            MostrarResumen(False)
        Else
            ToolStripButtonResumenPlatos.ForeColor = Color.Red
            MostrarResumen(True)
        End If
        ToggleOpciones()
    End Sub

    Private Sub ToolStripButtonHistorico_Click(sender As Object, e As System.EventArgs) Handles ToolStripButtonHistorico.Click
        ToggleOpciones()
        ' The options strip is closed before the modal history for today opens.
        Using mFormHistorico As New FormHistorico
            mFormHistorico.MostrarHistorico(Date.Today)
        End Using
    End Sub

    Private Sub ToolStripButttonAvisos_Click(sender As Object, e As System.EventArgs) Handles ToolStripButttonAvisos.Click
        Using FormAvisosPantalla As New FormAvisosLeidos
            FormAvisosPantalla.AsingarDatos(DsMonitorCocina.AvisoDeComanda)
            FormAvisosPantalla.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Builds a list of employees from a copy of the order headers, taking both the opening and the
    ''' last-send employee and skipping codes already present; with no employees it only shows the
    ''' TPV connections.
    ''' </summary>
    Private Sub AvisoTPVToolStripButton_Click(sender As Object, e As EventArgs) Handles AvisoTPVToolStripButton.Click
        Dim DtEmpleados As New DsConfigCocina.DtCoDescDataTable
        ' Iterating a copy keeps the loop unaffected if the monitor changes the live table
        ' meanwhile.
        For Each drc As DsMonitorCocina.CabeceraComandaRow In DirectCast(DsMonitorCocina.CabeceraComanda.Copy(), DsMonitorCocina.CabeceraComandaDataTable).Select()
            If DtEmpleados.FindByCodigo(drc.CodEmpleadoApertura) Is Nothing Then DtEmpleados.AddDtCoDescRow(drc.CodEmpleadoApertura, drc.NombreEmpleadoApertura)
            If drc.CodEmpleadoApertura <> drc.CodEmpleadoUltimoEnvio AndAlso DtEmpleados.FindByCodigo(drc.CodEmpleadoUltimoEnvio) Is Nothing Then DtEmpleados.AddDtCoDescRow(drc.CodEmpleadoUltimoEnvio, drc.NombreEmpleadoUltimoEnvio)
        Next
        If DtEmpleados.Select.Length = 0 Then
            Using FormEs As New FormConexionesActivas(DtConexionesActivas, CapaDatosCocina.ClsMonitorCocina.TipoConexion.TPV)
                FormEs.ShowDialog()
            End Using
        Else
            Dim texto As String = ""
            Dim targetsDeMensaje As New List(Of Integer)
            Dim sendToAllActive As Boolean = True

            Using FEs As New FormMensajesEmpleadosEnvio
                FEs.Seleccionar(DtEmpleados, texto, targetsDeMensaje, sendToAllActive)

                If FEs.MostrarConexionesDespuesDeCerrar Then
                    Using FormConexionesActivas As New FormConexionesActivas(DtConexionesActivas, ClsMonitorCocina.TipoConexion.TPV)

                        FormConexionesActivas.ShowDialog()
                    End Using
                End If
            End Using

            ' When not sending to all, the text is sent to each selected code in turn.
            If Not sendToAllActive Then
                Dim respuesta As Boolean = True
                For Each destino As Integer In targetsDeMensaje
                    ' And does not short-circuit, so every destination is tried even after a
                    ' failure, and respuesta ends False if any send failed.
                    respuesta = respuesta And mEmisorAvisos.EmitirMensajeSimple(destino, texto)
                Next

                If respuesta = False AndAlso zInterCU.MessageBoxQuestion("No se ha podido enviar a todos los destinos. ¿ Quiere comprobar las conexiones ? ", MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Using FormConexionesActivas As New FormConexionesActivas(DtConexionesActivas, ClsMonitorCocina.TipoConexion.TPV)

                        FormConexionesActivas.ShowDialog()
                    End Using
                End If
            End If
        End If
    End Sub


#End Region

#Region "Paginación"

    Private Sub PaginaPrimera()
        MostrarPaginaComandas(0)
    End Sub

    ''' <summary>
    ''' Start of the last page: 13 orders with 6 per page give ((13 − 1) \ 6) × 6 = 12.
    ''' </summary>
    Private Sub PaginaUltima()
        If mTotalComandas <= 0 Then
            MostrarPaginaComandas(0)
            Return
        End If

        Dim ultimaPosicion As Integer = ((mTotalComandas - 1) \ mComandasXPagina) * mComandasXPagina
        MostrarPaginaComandas(ultimaPosicion)
    End Sub

    ''' <summary>
    ''' Going past the end is allowed; MostrarPaginaComandas clamps to the last page, and
    ''' PaginaMenos below 0 is clamped to 0.
    ''' </summary>
    Private Sub PaginaMas()
        MostrarPaginaComandas(mIndiceInicialVisible + mComandasXPagina)
    End Sub

    Private Sub PaginaMenos()
        MostrarPaginaComandas(mIndiceInicialVisible - mComandasXPagina)
    End Sub

    ''' <summary>
    ''' Redraws after data changes; if deletions shrink the list, the clamp moves back to the new
    ''' last page.
    ''' </summary>
    Private Sub PaginaActual()
        MostrarPaginaComandas(mIndiceInicialVisible)
    End Sub

    ''' <summary>
    ''' Rebuilds the ordered list, recounts it, clamps the start and binds each tile slot to its
    ''' row, or to Nothing to clear it. Asking for 18 with 13 orders and 6 per page gives start 12:
    ''' slot 0 shows order 12 and slots 1–5 are cleared.
    ''' </summary>
    Private Sub MostrarPaginaComandas(indiceInicial As Integer)
        Dim comandasOrdenadas = ObtenerComandasOrdenadas()
        mTotalComandas = comandasOrdenadas.Count

        ' Evita división entre cero según la configuración actual.
        If mComandasXPagina <= 0 Then
            Return
        End If

        If mTotalComandas = 0 Then
            mIndiceInicialVisible = 0
        Else
            Dim paginaMaxima = ((mTotalComandas - 1) \ mComandasXPagina) * mComandasXPagina
            mIndiceInicialVisible = Math.Max(0, Math.Min(indiceInicial, paginaMaxima))
        End If

        ' Relies on mComandasXPagina matching ctrlComandasVisibles.Count, or the slot index would
        ' fall outside the tile list.
        For I As Integer = 0 To mComandasXPagina - 1
            Dim indiceAbsoluto As Integer = mIndiceInicialVisible + I
            Dim comanda As DsMonitorCocina.CabeceraComandaRow = Nothing

            If indiceAbsoluto < comandasOrdenadas.Count Then
                comanda = comandasOrdenadas(indiceAbsoluto)
            End If

            Dim fijada As Boolean = ComandaEstaFijada(comanda)
            ctrlComandasVisibles(I).MostrarComanda(comanda, fijada)
        Next

        ActualizarContadorPaginas()
    End Sub

    ''' <summary>
    ''' Shows "page / pages", then "(first − last) / total" on a second line; start 12, 6 per page
    ''' and 13 orders give "3 / 3" and "(13 - 13) / 13".
    ''' </summary>
    Private Sub ActualizarContadorPaginas()
        If mComandasXPagina <= 0 Then
            LabelContadorPaginas.Text = String.Empty
            Return
        End If

        If mTotalComandas <= 0 Then
            LabelContadorPaginas.Text = "0 / 0" & vbCrLf & "(0 - 0) / 0"
            Return
        End If

        Dim paginaActual As Integer = mIndiceInicialVisible \ mComandasXPagina + 1
        Dim paginasTotales As Integer = ((mTotalComandas - 1) \ mComandasXPagina) + 1
        Dim inicioVisible As Integer = mIndiceInicialVisible + 1
        Dim finVisible As Integer = Math.Min(mIndiceInicialVisible + mComandasXPagina, mTotalComandas)

        LabelContadorPaginas.Text = $"{paginaActual} / {paginasTotales}{vbCrLf}({inicioVisible} - {finVisible}) / {mTotalComandas}"
    End Sub

    ''' <summary>
    ''' Expects an array with at least mComandasXPagina entries, such as ObtenerComandasPagina
    ''' returns; a Nothing entry clears its tile.
    ''' </summary>
    Private Sub MostrarComandas(ComandasVisibles() As DsMonitorCocina.CabeceraComandaRow)
        For I As Integer = 0 To mComandasXPagina - 1
            ctrlComandasVisibles(I).MostrarComanda(ComandasVisibles(I), ComandaEstaFijada(ComandasVisibles(I)))
        Next
        LabelContadorPaginas.Text = $"{mIndiceInicialVisible \ mComandasXPagina + 1} / {((mTotalComandas - 1) \ mComandasXPagina) + 1}{vbCrLf}" &
            $"({Math.Min(mIndiceInicialVisible + 1, mTotalComandas)} - {Math.Min(mComandasXPagina + mIndiceInicialVisible, mTotalComandas)}) / {mTotalComandas}"
    End Sub

#End Region

#Region "Buscar Comanda"

    ''' <summary>
    ''' Only tiles in the paging list are searched, so a tile hidden for the summary is never
    ''' returned; Nothing means no selection.
    ''' </summary>
    Private Function ComandaSeleccionada() As CtrlComandaCocina
        For Each CtrlComanda As CtrlComandaCocina In ctrlComandasVisibles
            If CtrlComanda.Seleccionado Then Return CtrlComanda
        Next
        Return Nothing
    End Function

#End Region


#Region "Eventos del FormMain"

    Private Sub BotonPaginaSiguiente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPaginaSiguiente.Click
        PaginaMas()
    End Sub

    Private Sub BotonPaginaAnterior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPaginaAnterior.Click
        PaginaMenos()
    End Sub

    Private Sub BotonPaginaInicial_Click(sender As System.Object, e As System.EventArgs) Handles BotonPaginaInicial.Click
        PaginaPrimera()
    End Sub

    Private Sub BotonPaginaUltima_Click(sender As System.Object, e As System.EventArgs) Handles BotonPaginaUltima.Click
        PaginaUltima()
    End Sub

    ''' <summary>
    ''' Deleted, detached or missing rows are ignored. Otherwise the key is added to or removed from
    ''' both pin collections; new pins go to the end, and the view jumps to the first page where
    ''' pins are shown.
    ''' </summary>
    Private Sub AlternarComandaFijada(comanda As DsMonitorCocina.CabeceraComandaRow)
        If comanda Is Nothing OrElse comanda.RowState = DataRowState.Deleted OrElse comanda.RowState = DataRowState.Detached Then
            Return
        End If

        Dim clave As New IdComanda(comanda.Terminal, comanda.Num_Comanda)

        If mComandasFijadasLookup.Contains(clave) Then
            mComandasFijadasLookup.Remove(clave)
            mComandasFijadas.Remove(clave)
        Else
            mComandasFijadasLookup.Add(clave)
            mComandasFijadas.Add(clave)
        End If

        mIndiceInicialVisible = 0
        PaginaActual()
    End Sub

    ''' <summary>
    ''' An empty slot (Nothing) counts as not pinned.
    ''' </summary>
    Private Function ComandaEstaFijada(comanda As DsMonitorCocina.CabeceraComandaRow) As Boolean
        If comanda Is Nothing Then
            Return False
        End If

        Dim clave As New IdComanda(comanda.Terminal, comanda.Num_Comanda)
        Return mComandasFijadasLookup.Contains(clave)
    End Function

    ''' <summary>
    ''' Pinned orders come first in pin order, then the monitor's orders in its own order, skipping
    ''' pinned ones. With monitor order A, B, C, D and pins C then A, the result is C, A, B, D.
    ''' </summary>
    Private Function ObtenerComandasOrdenadas() As List(Of DsMonitorCocina.CabeceraComandaRow)
        Dim comandasOrdenadas As New List(Of DsMonitorCocina.CabeceraComandaRow)()
        If mTotalComandas <= 0 Then
            Return comandasOrdenadas
        End If

        ' Asks for every order from position 0, using the count last recorded in mTotalComandas.
        Dim comandasVisibles = MMonitorCocina.ComandasAMostrar(0, mTotalComandas)

        Dim comandasNormales As New List(Of DsMonitorCocina.CabeceraComandaRow)()

        For Each comanda In comandasVisibles
            If comanda IsNot Nothing AndAlso comanda.RowState <> DataRowState.Deleted AndAlso comanda.RowState <> DataRowState.Detached Then
                comandasNormales.Add(comanda)
            End If
        Next

        ' Loops over a copy so stale pins can be removed during the loop; a pin survives whenever
        ' its row still exists in CabeceraComanda, even if ComandasAMostrar did not return it.
        For Each fijada In mComandasFijadas.ToArray()
            Dim encontrada = DsMonitorCocina.CabeceraComanda.FindByTerminalNum_Comanda(fijada.Terminal, fijada.NumeroComanda)
            If encontrada IsNot Nothing AndAlso encontrada.RowState <> DataRowState.Deleted AndAlso encontrada.RowState <> DataRowState.Detached Then
                comandasOrdenadas.Add(encontrada)
            Else
                mComandasFijadas.Remove(fijada)
                mComandasFijadasLookup.Remove(fijada)
            End If
        Next

        For Each comanda In comandasNormales
            If Not ComandaEstaFijada(comanda) Then
                comandasOrdenadas.Add(comanda)
            End If
        Next

        Return comandasOrdenadas
    End Function

    ''' <summary>
    ''' Returns exactly numeroComandas slots and leaves those past the end as Nothing: start 12, 6
    ''' slots and 13 orders give order 12 followed by five Nothing entries.
    ''' </summary>
    Private Function ObtenerComandasPagina(indiceInicial As Integer, numeroComandas As Integer) As DsMonitorCocina.CabeceraComandaRow()
        Dim resultado(numeroComandas - 1) As DsMonitorCocina.CabeceraComandaRow
        Dim comandasOrdenadas = ObtenerComandasOrdenadas()

        For i As Integer = 0 To numeroComandas - 1
            Dim indiceAbsoluto As Integer = indiceInicial + i

            If indiceAbsoluto >= comandasOrdenadas.Count Then
                Exit For
            End If

            resultado(i) = comandasOrdenadas(indiceAbsoluto)
        Next

        Return resultado
    End Function

#End Region

#Region "Timer intermitencia avisos comandas"

    ''' <summary>
    ''' Tiles removed from the paging list for the summary are not toggled and keep their last
    ''' state.
    ''' </summary>
    Private Sub TimerIntermitencia_Tick(sender As Object, e As EventArgs) Handles TimerIntermitencia.Tick
        ' Invierte el estado de intermitente en todas las comandas
        For Each comanda In ctrlComandasVisibles
            comanda.IntermitenteOn = Not comanda.IntermitenteOn
        Next
    End Sub

#End Region

#Region "Mostrar Resumen y Comandas"

    Private Sub FAvisos_Avisos() Handles FAvisos.Avisos
        mNotificacionesActivas = mNotificacionesActivas Or ClsMonitorCocina.TipoConexion.Avisos
        RefrescarNotificaciones()
    End Sub


    ''' <summary>
    ''' Collapsed mode swaps the last tile for the summary control; expanded mode opens or closes
    ''' the side column and drops or restores the last NumFilas tiles. Afterwards the page size
    ''' follows the visible tiles and the start is rescaled to the same page number.
    ''' </summary>
    Private Sub MostrarResumen(ByVal Activado As Boolean)
        MMonitorCocina.ResumenDePlatos = Activado

        If Not MMonitorCocina.ResumenDePlatosExpandido Then
            If MMonitorCocina.ResumenDePlatos Then
                'Ocultamos la última comanda
                ctrlComandasVisibles(ctrlComandasVisibles.Count - 1).Visible = False
                ctrlComandasVisibles(ctrlComandasVisibles.Count - 1).LimpiarComanda()
                ctrlComandasVisibles.Remove(ctrlComandasVisibles(ctrlComandasVisibles.Count - 1))
                CtrlResumenPlatos.Visible = True
            Else
                ' Checked so that a second False call does not add the same tile to the list
                ' twice.
                If CtrlResumenPlatos.Visible Then
                    ' The summary is the flow panel's last control, so Count − 2 is the last order
                    ' tile.
                    ctrlComandasVisibles.Add(FlowLayoutPanel1.Controls(FlowLayoutPanel1.Controls.Count - 2))
                    ctrlComandasVisibles.Item(ctrlComandasVisibles.Count - 1).Visible = True
                    CtrlResumenPlatos.Visible = False
                End If
            End If
        Else
            If MMonitorCocina.ResumenDePlatos Then
                TableLayoutPanel1.ColumnStyles(1).Width = mSizeComanda.Width
                ' Counts down so removals do not shift indices still to be visited.
                For I As Integer = ctrlComandasVisibles.Count - 1 To ctrlComandasVisibles.Count - MMonitorCocina.NumFilas Step -1
                    ctrlComandasVisibles.Item(I).Visible = False
                    ctrlComandasVisibles.Item(I).LimpiarComanda()
                    ctrlComandasVisibles.Remove(ctrlComandasVisibles.Item(I))
                Next
            Else
                TableLayoutPanel1.ColumnStyles(1).Width = 0
                ' In expanded mode the flow panel holds only tiles, so its last NumFilas controls
                ' are exactly the ones removed; adding them in ascending order restores the
                ' original slot order.
                For I As Integer = FlowLayoutPanel1.Controls.Count - MMonitorCocina.NumFilas To FlowLayoutPanel1.Controls.Count - 1
                    Dim Comanda = DirectCast(FlowLayoutPanel1.Controls.Item(I), CtrlComandaCocina)
                    ctrlComandasVisibles.Add(Comanda)
                    Comanda.Visible = True
                Next
            End If
        End If
        Dim comandasXPaginaPrevio As Integer = mComandasXPagina
        mComandasXPagina = ctrlComandasVisibles.Count

        ' Keeps the page number: start 12 at 6 per page is page 2, which becomes start 10 at 5 per
        ' page; Math.Max avoids dividing by zero.
        mIndiceInicialVisible = (mIndiceInicialVisible \ Math.Max(comandasXPaginaPrevio, 1)) * mComandasXPagina
        PaginaActual()
    End Sub

    ''' <summary>
    ''' Opens the delivery-monitor manager for the first delivery-monitor row; if there is no such
    ''' row, or anything else fails, the exception is swallowed and nothing opens.
    ''' </summary>
    Private Sub MonitorEntregaToolStripButton_Click(sender As Object, e As EventArgs) Handles MonitorEntregaToolStripButton.Click
        Try
            Dim direccion As String = DtConexionesActivas.Select("TipoConexion = " & ClsMonitorCocina.TipoConexion.MonitorEntrega)(0).Item("Direccion").ToString()

            Using FGestorMonitorEntrega As New CapaUtil.FormGestorMonitorEntrega
                FGestorMonitorEntrega.Seleccionar(direccion, 100)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picks an active linked external monitor (directly when there is one, through a picker when
    ''' there are several), tests a database connection to it and opens a read-only view of its
    ''' screen.
    ''' </summary>
    Private Sub VerMonitorToolStripButton_Click(sender As Object, e As EventArgs) Handles VerMonitorToolStripButton.Click

        Dim DtMonitorCocina As New DsConfigCocina.ConexionesDataTable
        Dim DtMonitorCocinaRow As DsConfigCocina.ConexionesRow

        For Each DrMonitorCocina As DsConfigCocina.ConexionesRow In DtConexionesActivas.Select($"TipoConexion = {CInt(ClsMonitorCocina.TipoConexion.MonitorExterno)} AND Activa = True")
            DtMonitorCocina.ImportRow(DrMonitorCocina)
        Next

        If DtMonitorCocina.Count = 0 Then
            zInterCU.MessageBoxOk("No existen monitores enlazados activos")
            Exit Sub
        ElseIf DtMonitorCocina.Count = 1 Then
            DtMonitorCocinaRow = DtMonitorCocina.Rows(0)
        Else
            Using FLecturas As New FormTpvLecturasRestyling
                Dim ResultadoSeleccion = FLecturas.Seleccionar(DtMonitorCocina, "Seleccione Monitor", 3)
                ' Nothing from the picker means the user cancelled.
                If ResultadoSeleccion Is Nothing Then Exit Sub
                DtMonitorCocinaRow = ResultadoSeleccion.Datos
            End Using
        End If

        Dim MiConex As New zClsAplicacion.ConexBdp
        ' Copies the active connection's parameters and changes only the machine and description,
        ' so every other connection setting is reused.
        MiConex.CopiarParametros(zClsAplicacion.ConexionActiva)
        MiConex.ConexSql.Maquina = DtMonitorCocinaRow.Direccion
        MiConex.DescripcionConexion = DtMonitorCocinaRow.Descripcion
        Using SplashEspere2 As New CapaUtil.SplashEspere2
            SplashEspere2.zMostrar($"Conectando con '{MiConex.DescripcionConexion}'")
            Dim TAdap As New zTableAdapter(MiConex.ConexSql)
            TAdap.MostrarMensajesError = False
            ' A 3-second timeout and no error dialogs keep an unreachable monitor from blocking
            ' the screen; a count below 1 is reported as a connection failure.
            TAdap.TimeOut = 3
            Dim Respuesta As Integer = TAdap.EjecutarEscalarInt("select count(*) from ConfiguracionMonitor")
            SplashEspere2.zOcultar()
            If Respuesta < 1 Then
                zInterCU.MessageBoxOk($"Error al conectar con Monitor Externo '{DtMonitorCocinaRow.Descripcion}':'{DtMonitorCocinaRow.Direccion}'")
                Exit Sub
            End If
        End Using

        Using FORMCICOReader As New FormMonitorCocinaReader(MiConex)
            FORMCICOReader.Owner = Me
            FORMCICOReader.ShowDialog()
        End Using

    End Sub

#End Region

#Region "Opciones Finales"

    ''' <summary>
    ''' Only the file's existence matters: it switches post-pass hiding on, its contents are never
    ''' read, and any exception leaves the flag False.
    ''' </summary>
    Private Sub LeerFicheroRensatro()
        Try
            Dim PathRensatro As String = $"{zClsAplicacion.Rutas.Ampliaciones}\OcultarDespuesDePasarLinea.txt"
            If Not My.Computer.FileSystem.FileExists(PathRensatro) Then Exit Sub
            OcultarEstadoPostPasadoActivo = True
        Catch ex As Exception
            'NO PROCESAR ESTO SI SON ERRORES RELACIONADS CON FICHEROS
        End Try
    End Sub

#End Region

#Region "Mensajes"


    ''' <summary>
    ''' Ignores missing or empty tiles; the same monitor call is used by the delete and cancel
    ''' paths, but with False as its third argument.
    ''' </summary>
    Private Sub RealizarSalidaPlatos(controlComanda As CtrlComandaCocina)
        If controlComanda IsNot Nothing AndAlso Not controlComanda.SinDatos Then
            MMonitorCocina.SalidaPlatosComanda(controlComanda, mEmisorAvisos, False)
        End If
    End Sub

    Private Sub CtrlComandaCocina_AlternarComandaFijadaSolicitada(sender As CtrlComandaCocina, comanda As DsMonitorCocina.CabeceraComandaRow)
        AlternarComandaFijada(comanda)
    End Sub

    ''' <summary>
    ''' Acts on the tile that raised the event; the row argument is not used.
    ''' </summary>
    Private Sub CtrlComandaCocina_SalidaPlatosSolicitada(sender As CtrlComandaCocina, comanda As DsMonitorCocina.CabeceraComandaRow)
        RealizarSalidaPlatos(sender)
    End Sub

    Private Sub CtrlComandaCocina_AnularComandaSolicitada(sender As CtrlComandaCocina, comanda As DsMonitorCocina.CabeceraComandaRow)
        AnularComanda(sender)
    End Sub

    ''' <summary>
    ''' Asks for confirmation with No as the default and deselects the tile. In NotificarAlFinalizar
    ''' mode it sends "Finalizado" synchronously, so a failure here does not raise the TPV bit. Then
    ''' it outputs the tile's dishes before deleting the order row.
    ''' </summary>
    Private Sub AnularComanda(comandaABorrar As CtrlComandaCocina)
        If comandaABorrar IsNot Nothing AndAlso Not comandaABorrar.SinDatos Then
            If comandaABorrar IsNot Nothing AndAlso Not comandaABorrar.SinDatos Then
                If zInterCU.MessageBoxQuestion("¿ DESEA ANULAR LA COMANDA SELECCIONADA ?", MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    comandaABorrar.Seleccionado = False

                    If mTipoAvisostpv = EnumAvisosTPV.NotificarAlFinalizar Then
                        Dim IdComanda As String = ObtenerCadenaIdDeLaComanda(comandaABorrar.ComandaMostrada)

                        Dim mensaje As String = String.Format($"{IdComanda} -> Finalizado en cocina")
                        mEmisorAvisos.EmitirMensajeSimple(comandaABorrar.ComandaMostrada, mensaje, If(mMostrarEmpleadoApertura, comandaABorrar.ComandaMostrada.CodEmpleadoApertura, comandaABorrar.ComandaMostrada.CodEmpleadoUltimoEnvio))
                    End If

                    MMonitorCocina.SalidaPlatosComanda(comandaABorrar, mEmisorAvisos, True)

                    MMonitorCocina.BorrarComanda(comandaABorrar.ComandaMostrada, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The summary passes Integer values, which widen to the Decimal parameters of IrAComanda.
    ''' </summary>
    Private Sub CtrlResumenPlatos_IrAComandaSolicitado(terminal As Integer, numeroComanda As Integer) Handles CtrlResumenPlatos.IrAComandaSolicitado
        IrAComanda(terminal, numeroComanda)
    End Sub
#End Region


End Class
