Partial Class FormConfiguracionMonitor
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RutaSonidoNuevaComandaLabel1 As System.Windows.Forms.Label
        Dim RutaSonidoModificacionComandaLabel1 As System.Windows.Forms.Label
        Dim NumFilasEnPantallaLabel As System.Windows.Forms.Label
        Dim NumColumnasEnPantallaLabel As System.Windows.Forms.Label
        Dim RutaSonidoAvisoLabel1 As System.Windows.Forms.Label
        Dim DireccionLabel As System.Windows.Forms.Label
        Dim NombreParaTPVLabel As System.Windows.Forms.Label
        Dim IdPantallaLabel As System.Windows.Forms.Label
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfiguracionMonitor))
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook6 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem53 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem54 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem55 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem56 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem57 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook7 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook8 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ReestablecerLineaUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.AutoScrollUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetNumeracioVisible = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBoxOrdenacion = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSetOrdenacion = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.IdPantallaTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.AxWindowsMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorCodigo()
        Me.MostrarNoCantadasEnResumen = New CapaUtil.TellaNoEditorCheck()
        Me.EstadoLineaCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ExpandirResumenTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.MostarResumenTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.BorrarMesasFacturadasTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComportamientoCambiosUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BotonSonidoComandaNueva = New CapaRecursos.BotonNaranja()
        Me.BotonSonidoComandaModificada = New CapaRecursos.BotonNaranja()
        Me.RutaSonidoNuevaComandaLabel = New System.Windows.Forms.Label()
        Me.RutaSonidoAvisoLabel = New System.Windows.Forms.Label()
        Me.RutaSonidoModificacionComandaLabel = New System.Windows.Forms.Label()
        Me.BotonSonidoAviso = New CapaRecursos.BotonNaranja()
        Me.GroupBoxNumeroComandas = New System.Windows.Forms.GroupBox()
        Me.NumColumnasEnPantallaTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.NumFilasEnPantallaTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxNivelesMostrados = New System.Windows.Forms.GroupBox()
        Me.NivelesMostradosUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBoxTipoLineaVisual = New System.Windows.Forms.GroupBox()
        Me.TipoLineaVisualOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.RedondearCheckBox = New System.Windows.Forms.CheckBox()
        Me.LineasVaciasEnResumenCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FondoComandaLabel = New System.Windows.Forms.Label()
        Me.FondoComandaTellaNoEditorColor = New CapaUtil.TellaNoEditorColor()
        Me.ResumenColorTellaNoEditorColor = New CapaUtil.TellaNoEditorColor()
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ColorPorNivelTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.NivelPlatosTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.MonitorEntregaProbarButton = New System.Windows.Forms.Button()
        Me.NombreParaTPVCMtoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComandasSDO_MonitorEntregas = New CapaUtil.TellaNoEditorCheck()
        Me.ComandasMesas_MonitorEntregas = New CapaUtil.TellaNoEditorCheck()
        Me.ComandasBarra_MonitorEntregas = New CapaUtil.TellaNoEditorCheck()
        Me.MonirEntregaPruebasButton = New System.Windows.Forms.Button()
        Me.ActivaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DireccionTextBox = New System.Windows.Forms.TextBox()
        Me.EnvioAvisosGroupBox = New System.Windows.Forms.GroupBox()
        Me.ConexionesTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.AvisoTPVMomentoEnvíoUltraOptionSet = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.AutoscrollComandaRemota = New CapaUtil.TellaNoEditorCheck()
        Me.MonitoresConsultaGroupBox = New System.Windows.Forms.GroupBox()
        Me.MonitoresConsultaTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.MonitoresEstadoGroupBox = New System.Windows.Forms.GroupBox()
        Me.MonitoresEstadoTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.OpenFileSonido = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTipSonidos = New System.Windows.Forms.ToolTip(Me.components)
        Me.TellaNoPestanya1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ConfiguracionMonitorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigCocina = New CapaDatosCocina.DsConfigCocina()
        Me.NivelPlatosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConexionEntregaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConexionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonitoresConsultaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConexionesEstadoLineaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        RutaSonidoNuevaComandaLabel1 = New System.Windows.Forms.Label()
        RutaSonidoModificacionComandaLabel1 = New System.Windows.Forms.Label()
        NumFilasEnPantallaLabel = New System.Windows.Forms.Label()
        NumColumnasEnPantallaLabel = New System.Windows.Forms.Label()
        RutaSonidoAvisoLabel1 = New System.Windows.Forms.Label()
        DireccionLabel = New System.Windows.Forms.Label()
        NombreParaTPVLabel = New System.Windows.Forms.Label()
        IdPantallaLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ReestablecerLineaUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.AutoScrollUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.AvisoTPVEmpleadoEnvioUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UltraOptionSetNumeracioVisible, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOrdenacion.SuspendLayout()
        CType(Me.UltraOptionSetOrdenacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.IdPantallaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ComportamientoCambiosUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ComportamientoAlServirUltimaLineaUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBoxNumeroComandas.SuspendLayout()
        CType(Me.NumColumnasEnPantallaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumFilasEnPantallaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxNivelesMostrados.SuspendLayout()
        CType(Me.NivelesMostradosUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTipoLineaVisual.SuspendLayout()
        CType(Me.TipoLineaVisualOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FondoComandaTellaNoEditorColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResumenColorTellaNoEditorColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelPlatosTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.NombreParaTPVCMtoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.EnvioAvisosGroupBox.SuspendLayout()
        CType(Me.ConexionesTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.AvisoTPVMomentoEnvíoUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.MonitoresConsultaGroupBox.SuspendLayout()
        CType(Me.MonitoresConsultaTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonitoresEstadoGroupBox.SuspendLayout()
        CType(Me.MonitoresEstadoTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TellaNoPestanya1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TellaNoPestanya1.SuspendLayout()
        CType(Me.ConfiguracionMonitorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigCocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelPlatosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConexionEntregaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConexionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonitoresConsultaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConexionesEstadoLineaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoPestanya1)
        Me.PanelPpal.Size = New System.Drawing.Size(830, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoPestanya1, 0)
        '
        'RutaSonidoNuevaComandaLabel1
        '
        RutaSonidoNuevaComandaLabel1.AutoSize = True
        RutaSonidoNuevaComandaLabel1.ForeColor = System.Drawing.Color.Black
        RutaSonidoNuevaComandaLabel1.Location = New System.Drawing.Point(28, 36)
        RutaSonidoNuevaComandaLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RutaSonidoNuevaComandaLabel1.Name = "RutaSonidoNuevaComandaLabel1"
        RutaSonidoNuevaComandaLabel1.Size = New System.Drawing.Size(128, 18)
        RutaSonidoNuevaComandaLabel1.TabIndex = 11
        RutaSonidoNuevaComandaLabel1.Text = "Comanda Nueva "
        '
        'RutaSonidoModificacionComandaLabel1
        '
        RutaSonidoModificacionComandaLabel1.AutoSize = True
        RutaSonidoModificacionComandaLabel1.ForeColor = System.Drawing.Color.Black
        RutaSonidoModificacionComandaLabel1.Location = New System.Drawing.Point(28, 80)
        RutaSonidoModificacionComandaLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RutaSonidoModificacionComandaLabel1.Name = "RutaSonidoModificacionComandaLabel1"
        RutaSonidoModificacionComandaLabel1.Size = New System.Drawing.Size(155, 18)
        RutaSonidoModificacionComandaLabel1.TabIndex = 13
        RutaSonidoModificacionComandaLabel1.Text = "Comanda Modificada"
        '
        'NumFilasEnPantallaLabel
        '
        NumFilasEnPantallaLabel.AutoSize = True
        NumFilasEnPantallaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        NumFilasEnPantallaLabel.Location = New System.Drawing.Point(17, 48)
        NumFilasEnPantallaLabel.Name = "NumFilasEnPantallaLabel"
        NumFilasEnPantallaLabel.Size = New System.Drawing.Size(41, 18)
        NumFilasEnPantallaLabel.TabIndex = 24
        NumFilasEnPantallaLabel.Text = "Filas"
        '
        'NumColumnasEnPantallaLabel
        '
        NumColumnasEnPantallaLabel.AutoSize = True
        NumColumnasEnPantallaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        NumColumnasEnPantallaLabel.Location = New System.Drawing.Point(17, 83)
        NumColumnasEnPantallaLabel.Name = "NumColumnasEnPantallaLabel"
        NumColumnasEnPantallaLabel.Size = New System.Drawing.Size(78, 18)
        NumColumnasEnPantallaLabel.TabIndex = 25
        NumColumnasEnPantallaLabel.Text = "Columnas"
        '
        'RutaSonidoAvisoLabel1
        '
        RutaSonidoAvisoLabel1.AutoSize = True
        RutaSonidoAvisoLabel1.ForeColor = System.Drawing.Color.Black
        RutaSonidoAvisoLabel1.Location = New System.Drawing.Point(454, 40)
        RutaSonidoAvisoLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RutaSonidoAvisoLabel1.Name = "RutaSonidoAvisoLabel1"
        RutaSonidoAvisoLabel1.Size = New System.Drawing.Size(46, 18)
        RutaSonidoAvisoLabel1.TabIndex = 25
        RutaSonidoAvisoLabel1.Text = "Aviso"
        '
        'DireccionLabel
        '
        DireccionLabel.AutoSize = True
        DireccionLabel.BackColor = System.Drawing.Color.White
        DireccionLabel.ForeColor = System.Drawing.SystemColors.WindowText
        DireccionLabel.Location = New System.Drawing.Point(27, 66)
        DireccionLabel.Name = "DireccionLabel"
        DireccionLabel.Size = New System.Drawing.Size(76, 18)
        DireccionLabel.TabIndex = 34
        DireccionLabel.Text = "Dirección"
        '
        'NombreParaTPVLabel
        '
        NombreParaTPVLabel.AutoSize = True
        NombreParaTPVLabel.BackColor = System.Drawing.Color.Transparent
        NombreParaTPVLabel.Location = New System.Drawing.Point(199, 31)
        NombreParaTPVLabel.Name = "NombreParaTPVLabel"
        NombreParaTPVLabel.Size = New System.Drawing.Size(132, 18)
        NombreParaTPVLabel.TabIndex = 30
        NombreParaTPVLabel.Text = "Nombre para TPV"
        '
        'IdPantallaLabel
        '
        IdPantallaLabel.AutoSize = True
        IdPantallaLabel.Location = New System.Drawing.Point(14, 12)
        IdPantallaLabel.Name = "IdPantallaLabel"
        IdPantallaLabel.Size = New System.Drawing.Size(81, 18)
        IdPantallaLabel.TabIndex = 30
        IdPantallaLabel.Text = "Id Pantalla"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox11)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox8)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxOrdenacion)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxNumeroComandas)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(807, 622)
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.ReestablecerLineaUltraOptionSet)
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(493, 403)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(297, 85)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Reeestablecer Línea"
        '
        'ReestablecerLineaUltraOptionSet
        '
        Me.ReestablecerLineaUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ReestablecerLineaUltraOptionSet.CheckedIndex = 0
        Me.ReestablecerLineaUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "AlReestablecerLinea", True))
        Me.ReestablecerLineaUltraOptionSet.ItemAppearance = Appearance27
        ValueListItem25.DataValue = CType(0, Short)
        ValueListItem25.DisplayText = "Permitir"
        ValueListItem26.DataValue = CType(1, Short)
        ValueListItem26.DisplayText = "No Permitir"
        ValueListItem27.DataValue = CType(2, Short)
        ValueListItem27.DisplayText = "Avisar"
        Me.ReestablecerLineaUltraOptionSet.Items.Add(ValueListItem25)
        Me.ReestablecerLineaUltraOptionSet.Items.Add(ValueListItem26)
        Me.ReestablecerLineaUltraOptionSet.Items.Add(ValueListItem27)
        Me.ReestablecerLineaUltraOptionSet.ItemSpacingHorizontal = 20
        Me.ReestablecerLineaUltraOptionSet.ItemSpacingVertical = 6
        Me.ReestablecerLineaUltraOptionSet.Location = New System.Drawing.Point(7, 22)
        Me.ReestablecerLineaUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.ReestablecerLineaUltraOptionSet.Name = "ReestablecerLineaUltraOptionSet"
        Me.ReestablecerLineaUltraOptionSet.Size = New System.Drawing.Size(269, 60)
        Me.ReestablecerLineaUltraOptionSet.TabIndex = 0
        Me.ReestablecerLineaUltraOptionSet.Text = "Permitir"
        Me.ReestablecerLineaUltraOptionSet.ValueMember = "ComportamientoAlServirUltimaLinea"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.AutoScrollUltraOptionSet)
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(14, 403)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(464, 85)
        Me.GroupBox8.TabIndex = 29
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "AutoScroll"
        '
        'AutoScrollUltraOptionSet
        '
        Me.AutoScrollUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AutoScrollUltraOptionSet.CheckedIndex = 0
        Me.AutoScrollUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "AutoscrollTipo", True))
        Me.AutoScrollUltraOptionSet.ItemAppearance = Appearance28
        ValueListItem28.DataValue = CType(0, Short)
        ValueListItem28.DisplayText = "Desactivado"
        ValueListItem29.DataValue = CType(2, Short)
        ValueListItem29.DisplayText = "Nivel"
        ValueListItem30.DataValue = CType(3, Short)
        ValueListItem30.DisplayText = "Linea pasada"
        Me.AutoScrollUltraOptionSet.Items.Add(ValueListItem28)
        Me.AutoScrollUltraOptionSet.Items.Add(ValueListItem29)
        Me.AutoScrollUltraOptionSet.Items.Add(ValueListItem30)
        Me.AutoScrollUltraOptionSet.ItemSpacingHorizontal = 10
        Me.AutoScrollUltraOptionSet.ItemSpacingVertical = 5
        Me.AutoScrollUltraOptionSet.Location = New System.Drawing.Point(7, 23)
        Me.AutoScrollUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.AutoScrollUltraOptionSet.MinColumnWidth = 150
        Me.AutoScrollUltraOptionSet.Name = "AutoScrollUltraOptionSet"
        Me.AutoScrollUltraOptionSet.Size = New System.Drawing.Size(448, 55)
        Me.AutoScrollUltraOptionSet.TabIndex = 1
        Me.AutoScrollUltraOptionSet.Text = "Desactivado"
        Me.AutoScrollUltraOptionSet.ValueMember = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.AvisoTPVEmpleadoEnvioUltraOptionSet)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(492, 284)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(298, 112)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Empleado de Referencia"
        '
        'AvisoTPVEmpleadoEnvioUltraOptionSet
        '
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.BackColor = System.Drawing.Color.White
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.CheckedIndex = 0
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "AvisosTPVEmpleado", True))
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.ItemAppearance = Appearance29
        ValueListItem31.DataValue = CType(0, Short)
        ValueListItem31.DisplayText = "Empleado de la comanda"
        ValueListItem32.DataValue = CType(1, Short)
        ValueListItem32.DisplayText = "Empleado de la última línea"
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Items.Add(ValueListItem31)
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Items.Add(ValueListItem32)
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.ItemSpacingVertical = 5
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Location = New System.Drawing.Point(19, 27)
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Name = "AvisoTPVEmpleadoEnvioUltraOptionSet"
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Size = New System.Drawing.Size(258, 50)
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.TabIndex = 4
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.Text = "Empleado de la comanda"
        Me.AvisoTPVEmpleadoEnvioUltraOptionSet.ValueMember = "ComportamientoCambios"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.UltraOptionSetNumeracioVisible)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 131)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(237, 148)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Numeración Visible"
        '
        'UltraOptionSetNumeracioVisible
        '
        Me.UltraOptionSetNumeracioVisible.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraOptionSetNumeracioVisible.CheckedIndex = 0
        Me.UltraOptionSetNumeracioVisible.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "TipoNumeracionesVisibles", True))
        Me.UltraOptionSetNumeracioVisible.ItemAppearance = Appearance30
        ValueListItem33.DataValue = CType(0, Short)
        ValueListItem33.DisplayText = "Comanda"
        ValueListItem34.DataValue = CType(1, Short)
        ValueListItem34.DisplayText = "Su Turno"
        ValueListItem35.DataValue = CType(2, Short)
        ValueListItem35.DisplayText = "Comanda y Turno"
        ValueListItem36.DataValue = CType(3, Short)
        ValueListItem36.DisplayText = "Número y Tipo"
        ValueListItem37.DataValue = CType(4, Short)
        ValueListItem37.DisplayText = "Comanda y Vending"
        Me.UltraOptionSetNumeracioVisible.Items.Add(ValueListItem33)
        Me.UltraOptionSetNumeracioVisible.Items.Add(ValueListItem34)
        Me.UltraOptionSetNumeracioVisible.Items.Add(ValueListItem35)
        Me.UltraOptionSetNumeracioVisible.Items.Add(ValueListItem36)
        Me.UltraOptionSetNumeracioVisible.Items.Add(ValueListItem37)
        Me.UltraOptionSetNumeracioVisible.ItemSpacingVertical = 5
        Me.UltraOptionSetNumeracioVisible.Location = New System.Drawing.Point(14, 20)
        Me.UltraOptionSetNumeracioVisible.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraOptionSetNumeracioVisible.Name = "UltraOptionSetNumeracioVisible"
        Me.UltraOptionSetNumeracioVisible.Size = New System.Drawing.Size(219, 123)
        Me.UltraOptionSetNumeracioVisible.TabIndex = 1
        Me.UltraOptionSetNumeracioVisible.Text = "Comanda"
        Me.UltraOptionSetNumeracioVisible.ValueMember = "ComportamientoCambios"
        '
        'GroupBoxOrdenacion
        '
        Me.GroupBoxOrdenacion.BackColor = System.Drawing.Color.White
        Me.GroupBoxOrdenacion.Controls.Add(Me.UltraOptionSetOrdenacion)
        Me.GroupBoxOrdenacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxOrdenacion.Location = New System.Drawing.Point(493, 131)
        Me.GroupBoxOrdenacion.Name = "GroupBoxOrdenacion"
        Me.GroupBoxOrdenacion.Size = New System.Drawing.Size(297, 148)
        Me.GroupBoxOrdenacion.TabIndex = 6
        Me.GroupBoxOrdenacion.TabStop = False
        Me.GroupBoxOrdenacion.Text = "Ordenación de Comandas"
        '
        'UltraOptionSetOrdenacion
        '
        Me.UltraOptionSetOrdenacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraOptionSetOrdenacion.CheckedIndex = 0
        Me.UltraOptionSetOrdenacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "OrdenacionComandas", True))
        Me.UltraOptionSetOrdenacion.ItemAppearance = Appearance31
        ValueListItem38.DataValue = CType(0, Short)
        ValueListItem38.DisplayText = "Número de Comanda"
        ValueListItem39.DataValue = CType(1, Short)
        ValueListItem39.DisplayText = "Hora de Llegada"
        ValueListItem40.DataValue = CType(2, Short)
        ValueListItem40.DisplayText = "Hora de Última Modificación"
        ValueListItem41.DataValue = CType(3, Short)
        ValueListItem41.DisplayText = "Número Inverso"
        Me.UltraOptionSetOrdenacion.Items.Add(ValueListItem38)
        Me.UltraOptionSetOrdenacion.Items.Add(ValueListItem39)
        Me.UltraOptionSetOrdenacion.Items.Add(ValueListItem40)
        Me.UltraOptionSetOrdenacion.Items.Add(ValueListItem41)
        Me.UltraOptionSetOrdenacion.ItemSpacingVertical = 5
        Me.UltraOptionSetOrdenacion.Location = New System.Drawing.Point(18, 25)
        Me.UltraOptionSetOrdenacion.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraOptionSetOrdenacion.Name = "UltraOptionSetOrdenacion"
        Me.UltraOptionSetOrdenacion.Size = New System.Drawing.Size(258, 102)
        Me.UltraOptionSetOrdenacion.TabIndex = 1
        Me.UltraOptionSetOrdenacion.Text = "Número de Comanda"
        Me.UltraOptionSetOrdenacion.ValueMember = "ComportamientoCambios"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.IdPantallaTellaNoEditorNumerico)
        Me.Panel1.Controls.Add(IdPantallaLabel)
        Me.Panel1.Controls.Add(Me.AxWindowsMediaPlayer)
        Me.Panel1.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.Panel1.Controls.Add(Me.MostrarNoCantadasEnResumen)
        Me.Panel1.Controls.Add(Me.EstadoLineaCheck)
        Me.Panel1.Controls.Add(Me.ExpandirResumenTellaNoEditorCheck)
        Me.Panel1.Controls.Add(Me.MostarResumenTellaNoEditorCheck)
        Me.Panel1.Controls.Add(Me.BorrarMesasFacturadasTellaNoEditorCheck)
        Me.Panel1.Location = New System.Drawing.Point(14, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(776, 116)
        Me.Panel1.TabIndex = 0
        '
        'IdPantallaTellaNoEditorNumerico
        '
        Me.IdPantallaTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "IdPantalla", True))
        Me.IdPantallaTellaNoEditorNumerico.Location = New System.Drawing.Point(110, 7)
        Me.IdPantallaTellaNoEditorNumerico.Name = "IdPantallaTellaNoEditorNumerico"
        Me.IdPantallaTellaNoEditorNumerico.Size = New System.Drawing.Size(100, 26)
        Me.IdPantallaTellaNoEditorNumerico.TabIndex = 31
        Me.IdPantallaTellaNoEditorNumerico.Value = Nothing
        '
        'AxWindowsMediaPlayer
        '
        Me.AxWindowsMediaPlayer.Enabled = True
        Me.AxWindowsMediaPlayer.Location = New System.Drawing.Point(672, 36)
        Me.AxWindowsMediaPlayer.Name = "AxWindowsMediaPlayer"
        Me.AxWindowsMediaPlayer.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer.TabIndex = 23
        Me.AxWindowsMediaPlayer.Visible = False
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.DisplayMember = ""
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(642, 66)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(100, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 29
        Me.CodigoTellaNoEditorNumerico.ValueMember = ""
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'MostrarNoCantadasEnResumen
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MostrarNoCantadasEnResumen.Appearance = Appearance32
        Me.MostrarNoCantadasEnResumen.BackColor = System.Drawing.Color.Transparent
        Me.MostrarNoCantadasEnResumen.BitAsociado = 0
        Me.MostrarNoCantadasEnResumen.BloquearEdicion = False
        Me.MostrarNoCantadasEnResumen.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "MostrarNoCantadasEnResumen", True))
        Me.MostrarNoCantadasEnResumen.Location = New System.Drawing.Point(314, 39)
        Me.MostrarNoCantadasEnResumen.Margin = New System.Windows.Forms.Padding(4)
        Me.MostrarNoCantadasEnResumen.Name = "MostrarNoCantadasEnResumen"
        Me.MostrarNoCantadasEnResumen.Size = New System.Drawing.Size(425, 20)
        Me.MostrarNoCantadasEnResumen.TabIndex = 30
        Me.MostrarNoCantadasEnResumen.Text = "Mostrar Líneas No Cantadas en Resumen"
        '
        'EstadoLineaCheck
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Transparent
        Me.EstadoLineaCheck.Appearance = Appearance33
        Me.EstadoLineaCheck.BackColor = System.Drawing.Color.Transparent
        Me.EstadoLineaCheck.BitAsociado = 0
        Me.EstadoLineaCheck.BloquearEdicion = False
        Me.EstadoLineaCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "EstadoLineaCantada", True))
        Me.EstadoLineaCheck.Location = New System.Drawing.Point(288, 12)
        Me.EstadoLineaCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.EstadoLineaCheck.Name = "EstadoLineaCheck"
        Me.EstadoLineaCheck.Size = New System.Drawing.Size(451, 20)
        Me.EstadoLineaCheck.TabIndex = 29
        Me.EstadoLineaCheck.Text = "Trabajar con Estado en Líneas Nuevas (Cantadas)"
        '
        'ExpandirResumenTellaNoEditorCheck
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ExpandirResumenTellaNoEditorCheck.Appearance = Appearance34
        Me.ExpandirResumenTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ExpandirResumenTellaNoEditorCheck.BitAsociado = 0
        Me.ExpandirResumenTellaNoEditorCheck.BloquearEdicion = False
        Me.ExpandirResumenTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "ExpandirResumen", True))
        Me.ExpandirResumenTellaNoEditorCheck.Location = New System.Drawing.Point(35, 66)
        Me.ExpandirResumenTellaNoEditorCheck.Name = "ExpandirResumenTellaNoEditorCheck"
        Me.ExpandirResumenTellaNoEditorCheck.Size = New System.Drawing.Size(231, 20)
        Me.ExpandirResumenTellaNoEditorCheck.TabIndex = 27
        Me.ExpandirResumenTellaNoEditorCheck.Text = "Resumen Expandido"
        '
        'MostarResumenTellaNoEditorCheck
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MostarResumenTellaNoEditorCheck.Appearance = Appearance35
        Me.MostarResumenTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.MostarResumenTellaNoEditorCheck.BitArray = 1
        Me.MostarResumenTellaNoEditorCheck.BitAsociado = 0
        Me.MostarResumenTellaNoEditorCheck.BloquearEdicion = False
        Me.MostarResumenTellaNoEditorCheck.Checked = True
        Me.MostarResumenTellaNoEditorCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MostarResumenTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "MostrarResumen", True))
        Me.MostarResumenTellaNoEditorCheck.Location = New System.Drawing.Point(17, 39)
        Me.MostarResumenTellaNoEditorCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.MostarResumenTellaNoEditorCheck.Name = "MostarResumenTellaNoEditorCheck"
        Me.MostarResumenTellaNoEditorCheck.Size = New System.Drawing.Size(231, 20)
        Me.MostarResumenTellaNoEditorCheck.TabIndex = 0
        Me.MostarResumenTellaNoEditorCheck.Text = "Mostrar Resumen"
        '
        'BorrarMesasFacturadasTellaNoEditorCheck
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Transparent
        Me.BorrarMesasFacturadasTellaNoEditorCheck.Appearance = Appearance36
        Me.BorrarMesasFacturadasTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.BorrarMesasFacturadasTellaNoEditorCheck.BitAsociado = 0
        Me.BorrarMesasFacturadasTellaNoEditorCheck.BloquearEdicion = False
        Me.BorrarMesasFacturadasTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "BorrarMesasFacturadas", True))
        Me.BorrarMesasFacturadasTellaNoEditorCheck.Location = New System.Drawing.Point(288, 66)
        Me.BorrarMesasFacturadasTellaNoEditorCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.BorrarMesasFacturadasTellaNoEditorCheck.Name = "BorrarMesasFacturadasTellaNoEditorCheck"
        Me.BorrarMesasFacturadasTellaNoEditorCheck.Size = New System.Drawing.Size(224, 20)
        Me.BorrarMesasFacturadasTellaNoEditorCheck.TabIndex = 3
        Me.BorrarMesasFacturadasTellaNoEditorCheck.Text = "Borrar Mesas Facturadas"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ComportamientoCambiosUltraOptionSet)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 284)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 112)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cambios"
        '
        'ComportamientoCambiosUltraOptionSet
        '
        Me.ComportamientoCambiosUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ComportamientoCambiosUltraOptionSet.CheckedIndex = 0
        Me.ComportamientoCambiosUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "ComportamientoCambios", True))
        Me.ComportamientoCambiosUltraOptionSet.ItemAppearance = Appearance37
        ValueListItem42.DataValue = CType(0, Short)
        ValueListItem42.DisplayText = "Tachar Original"
        ValueListItem43.DataValue = CType(1, Short)
        ValueListItem43.DisplayText = "Línea Intermitente"
        ValueListItem44.DataValue = CType(2, Short)
        ValueListItem44.DisplayText = "Cambio Directo"
        Me.ComportamientoCambiosUltraOptionSet.Items.Add(ValueListItem42)
        Me.ComportamientoCambiosUltraOptionSet.Items.Add(ValueListItem43)
        Me.ComportamientoCambiosUltraOptionSet.Items.Add(ValueListItem44)
        Me.ComportamientoCambiosUltraOptionSet.ItemSpacingVertical = 6
        Me.ComportamientoCambiosUltraOptionSet.Location = New System.Drawing.Point(18, 26)
        Me.ComportamientoCambiosUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.ComportamientoCambiosUltraOptionSet.Name = "ComportamientoCambiosUltraOptionSet"
        Me.ComportamientoCambiosUltraOptionSet.Size = New System.Drawing.Size(208, 78)
        Me.ComportamientoCambiosUltraOptionSet.TabIndex = 0
        Me.ComportamientoCambiosUltraOptionSet.Text = "Tachar Original"
        Me.ComportamientoCambiosUltraOptionSet.ValueMember = "ComportamientoCambios"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ComportamientoAlServirUltimaLineaUltraOptionSet)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(262, 284)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 112)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Al Servir la Última Línea"
        '
        'ComportamientoAlServirUltimaLineaUltraOptionSet
        '
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.CheckedIndex = 0
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "ComportamientoAlServirUltimaLinea", True))
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.ItemAppearance = Appearance38
        ValueListItem45.DataValue = CType(0, Short)
        ValueListItem45.DisplayText = "Mantener Comanda"
        ValueListItem46.DataValue = CType(1, Short)
        ValueListItem46.DisplayText = "Avisar Para Borrar"
        ValueListItem47.DataValue = CType(2, Short)
        ValueListItem47.DisplayText = "Borrar Comanda"
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Items.Add(ValueListItem45)
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Items.Add(ValueListItem46)
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Items.Add(ValueListItem47)
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.ItemSpacingVertical = 6
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Location = New System.Drawing.Point(7, 26)
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Name = "ComportamientoAlServirUltimaLineaUltraOptionSet"
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Size = New System.Drawing.Size(200, 78)
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.TabIndex = 0
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.Text = "Mantener Comanda"
        Me.ComportamientoAlServirUltimaLineaUltraOptionSet.ValueMember = "ComportamientoAlServirUltimaLinea"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(RutaSonidoNuevaComandaLabel1)
        Me.GroupBox5.Controls.Add(Me.BotonSonidoComandaNueva)
        Me.GroupBox5.Controls.Add(Me.BotonSonidoComandaModificada)
        Me.GroupBox5.Controls.Add(Me.RutaSonidoNuevaComandaLabel)
        Me.GroupBox5.Controls.Add(Me.RutaSonidoAvisoLabel)
        Me.GroupBox5.Controls.Add(RutaSonidoModificacionComandaLabel1)
        Me.GroupBox5.Controls.Add(Me.RutaSonidoModificacionComandaLabel)
        Me.GroupBox5.Controls.Add(Me.BotonSonidoAviso)
        Me.GroupBox5.Controls.Add(RutaSonidoAvisoLabel1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(14, 492)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(776, 122)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sonidos"
        '
        'BotonSonidoComandaNueva
        '
        Me.BotonSonidoComandaNueva.BackColor = System.Drawing.Color.Transparent
        Me.BotonSonidoComandaNueva.ConHover = True
        Me.BotonSonidoComandaNueva.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSonidoComandaNueva.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BotonSonidoComandaNueva.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSonidoComandaNueva.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonSonidoComandaNueva.Image = Nothing
        Me.BotonSonidoComandaNueva.Location = New System.Drawing.Point(368, 35)
        Me.BotonSonidoComandaNueva.Name = "BotonSonidoComandaNueva"
        Me.BotonSonidoComandaNueva.Size = New System.Drawing.Size(63, 23)
        Me.BotonSonidoComandaNueva.TabIndex = 7
        Me.BotonSonidoComandaNueva.Text = "..."
        Me.BotonSonidoComandaNueva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonSonidoComandaModificada
        '
        Me.BotonSonidoComandaModificada.BackColor = System.Drawing.Color.Transparent
        Me.BotonSonidoComandaModificada.ConHover = True
        Me.BotonSonidoComandaModificada.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSonidoComandaModificada.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BotonSonidoComandaModificada.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSonidoComandaModificada.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonSonidoComandaModificada.Image = Nothing
        Me.BotonSonidoComandaModificada.Location = New System.Drawing.Point(368, 79)
        Me.BotonSonidoComandaModificada.Name = "BotonSonidoComandaModificada"
        Me.BotonSonidoComandaModificada.Size = New System.Drawing.Size(63, 23)
        Me.BotonSonidoComandaModificada.TabIndex = 8
        Me.BotonSonidoComandaModificada.Text = "..."
        Me.BotonSonidoComandaModificada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RutaSonidoNuevaComandaLabel
        '
        Me.RutaSonidoNuevaComandaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RutaSonidoNuevaComandaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RutaSonidoNuevaComandaLabel.Location = New System.Drawing.Point(190, 35)
        Me.RutaSonidoNuevaComandaLabel.Name = "RutaSonidoNuevaComandaLabel"
        Me.RutaSonidoNuevaComandaLabel.Size = New System.Drawing.Size(172, 23)
        Me.RutaSonidoNuevaComandaLabel.TabIndex = 23
        '
        'RutaSonidoAvisoLabel
        '
        Me.RutaSonidoAvisoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RutaSonidoAvisoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RutaSonidoAvisoLabel.Location = New System.Drawing.Point(507, 36)
        Me.RutaSonidoAvisoLabel.Name = "RutaSonidoAvisoLabel"
        Me.RutaSonidoAvisoLabel.Size = New System.Drawing.Size(172, 23)
        Me.RutaSonidoAvisoLabel.TabIndex = 26
        '
        'RutaSonidoModificacionComandaLabel
        '
        Me.RutaSonidoModificacionComandaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RutaSonidoModificacionComandaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RutaSonidoModificacionComandaLabel.Location = New System.Drawing.Point(190, 79)
        Me.RutaSonidoModificacionComandaLabel.Name = "RutaSonidoModificacionComandaLabel"
        Me.RutaSonidoModificacionComandaLabel.Size = New System.Drawing.Size(172, 23)
        Me.RutaSonidoModificacionComandaLabel.TabIndex = 23
        '
        'BotonSonidoAviso
        '
        Me.BotonSonidoAviso.BackColor = System.Drawing.Color.Transparent
        Me.BotonSonidoAviso.ConHover = True
        Me.BotonSonidoAviso.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSonidoAviso.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.BotonSonidoAviso.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSonidoAviso.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BotonSonidoAviso.Image = Nothing
        Me.BotonSonidoAviso.Location = New System.Drawing.Point(685, 36)
        Me.BotonSonidoAviso.Name = "BotonSonidoAviso"
        Me.BotonSonidoAviso.Size = New System.Drawing.Size(63, 23)
        Me.BotonSonidoAviso.TabIndex = 24
        Me.BotonSonidoAviso.Text = "..."
        Me.BotonSonidoAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxNumeroComandas
        '
        Me.GroupBoxNumeroComandas.BackColor = System.Drawing.Color.White
        Me.GroupBoxNumeroComandas.Controls.Add(Me.NumColumnasEnPantallaTellaNoEditorNumerico)
        Me.GroupBoxNumeroComandas.Controls.Add(Me.NumFilasEnPantallaTellaNoEditorNumerico)
        Me.GroupBoxNumeroComandas.Controls.Add(NumFilasEnPantallaLabel)
        Me.GroupBoxNumeroComandas.Controls.Add(NumColumnasEnPantallaLabel)
        Me.GroupBoxNumeroComandas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxNumeroComandas.Location = New System.Drawing.Point(258, 131)
        Me.GroupBoxNumeroComandas.Name = "GroupBoxNumeroComandas"
        Me.GroupBoxNumeroComandas.Size = New System.Drawing.Size(220, 148)
        Me.GroupBoxNumeroComandas.TabIndex = 4
        Me.GroupBoxNumeroComandas.TabStop = False
        Me.GroupBoxNumeroComandas.Text = "Comandas en Pantalla"
        '
        'NumColumnasEnPantallaTellaNoEditorNumerico
        '
        Me.NumColumnasEnPantallaTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "NumColumnasEnPantalla", True))
        Me.NumColumnasEnPantallaTellaNoEditorNumerico.Location = New System.Drawing.Point(101, 78)
        Me.NumColumnasEnPantallaTellaNoEditorNumerico.Name = "NumColumnasEnPantallaTellaNoEditorNumerico"
        Me.NumColumnasEnPantallaTellaNoEditorNumerico.Size = New System.Drawing.Size(31, 26)
        Me.NumColumnasEnPantallaTellaNoEditorNumerico.TabIndex = 30
        Me.NumColumnasEnPantallaTellaNoEditorNumerico.Value = Nothing
        '
        'NumFilasEnPantallaTellaNoEditorNumerico
        '
        Me.NumFilasEnPantallaTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "NumFilasEnPantalla", True))
        Me.NumFilasEnPantallaTellaNoEditorNumerico.Location = New System.Drawing.Point(101, 43)
        Me.NumFilasEnPantallaTellaNoEditorNumerico.MaskInput = "nn"
        Me.NumFilasEnPantallaTellaNoEditorNumerico.Name = "NumFilasEnPantallaTellaNoEditorNumerico"
        Me.NumFilasEnPantallaTellaNoEditorNumerico.Size = New System.Drawing.Size(31, 26)
        Me.NumFilasEnPantallaTellaNoEditorNumerico.TabIndex = 30
        Me.NumFilasEnPantallaTellaNoEditorNumerico.Value = Nothing
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl2.Controls.Add(Me.NivelPlatosTellaNoGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 26)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(807, 622)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.GroupBoxNivelesMostrados)
        Me.GroupBox3.Controls.Add(Me.GroupBoxTipoLineaVisual)
        Me.GroupBox3.Controls.Add(Me.RedondearCheckBox)
        Me.GroupBox3.Controls.Add(Me.LineasVaciasEnResumenCheckBox)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.FondoComandaLabel)
        Me.GroupBox3.Controls.Add(Me.FondoComandaTellaNoEditorColor)
        Me.GroupBox3.Controls.Add(Me.ResumenColorTellaNoEditorColor)
        Me.GroupBox3.Controls.Add(Me.ColorPorNivelEnSublineasTellaNoEditorCheck)
        Me.GroupBox3.Controls.Add(Me.ColorPorNivelTellaNoEditorCheck)
        Me.GroupBox3.Controls.Add(Me.MostrarCabeceraDeNivelTellaNoEditorCheck)
        Me.GroupBox3.Location = New System.Drawing.Point(27, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(752, 302)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'GroupBoxNivelesMostrados
        '
        Me.GroupBoxNivelesMostrados.BackColor = System.Drawing.Color.White
        Me.GroupBoxNivelesMostrados.Controls.Add(Me.NivelesMostradosUltraOptionSet)
        Me.GroupBoxNivelesMostrados.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxNivelesMostrados.Location = New System.Drawing.Point(540, 155)
        Me.GroupBoxNivelesMostrados.Name = "GroupBoxNivelesMostrados"
        Me.GroupBoxNivelesMostrados.Size = New System.Drawing.Size(185, 91)
        Me.GroupBoxNivelesMostrados.TabIndex = 12
        Me.GroupBoxNivelesMostrados.TabStop = False
        Me.GroupBoxNivelesMostrados.Text = "Visibilidad Niveles"
        '
        'NivelesMostradosUltraOptionSet
        '
        Me.NivelesMostradosUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NivelesMostradosUltraOptionSet.CheckedIndex = 0
        Me.NivelesMostradosUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "NivelesMostrados", True))
        Me.NivelesMostradosUltraOptionSet.ItemAppearance = Appearance39
        ValueListItem48.DataValue = CType(0, Short)
        ValueListItem48.DisplayText = "Ver Todos"
        ValueListItem49.DataValue = CType(1, Short)
        ValueListItem49.DisplayText = "Ocultar Finalizados"
        Me.NivelesMostradosUltraOptionSet.Items.Add(ValueListItem48)
        Me.NivelesMostradosUltraOptionSet.Items.Add(ValueListItem49)
        Me.NivelesMostradosUltraOptionSet.ItemSpacingVertical = 5
        Me.NivelesMostradosUltraOptionSet.Location = New System.Drawing.Point(8, 27)
        Me.NivelesMostradosUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.NivelesMostradosUltraOptionSet.Name = "NivelesMostradosUltraOptionSet"
        Me.NivelesMostradosUltraOptionSet.Size = New System.Drawing.Size(170, 57)
        Me.NivelesMostradosUltraOptionSet.TabIndex = 1
        Me.NivelesMostradosUltraOptionSet.Text = "Ver Todos"
        Me.NivelesMostradosUltraOptionSet.ValueMember = "ComportamientoCambios"
        '
        'GroupBoxTipoLineaVisual
        '
        Me.GroupBoxTipoLineaVisual.BackColor = System.Drawing.Color.White
        Me.GroupBoxTipoLineaVisual.Controls.Add(Me.TipoLineaVisualOptionSet)
        Me.GroupBoxTipoLineaVisual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxTipoLineaVisual.Location = New System.Drawing.Point(540, 43)
        Me.GroupBoxTipoLineaVisual.Name = "GroupBoxTipoLineaVisual"
        Me.GroupBoxTipoLineaVisual.Size = New System.Drawing.Size(185, 109)
        Me.GroupBoxTipoLineaVisual.TabIndex = 11
        Me.GroupBoxTipoLineaVisual.TabStop = False
        Me.GroupBoxTipoLineaVisual.Text = "Línea de comanda"
        '
        'TipoLineaVisualOptionSet
        '
        Me.TipoLineaVisualOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TipoLineaVisualOptionSet.CheckedIndex = 0
        Me.TipoLineaVisualOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "TipoLineaComandaVisual", True))
        Me.TipoLineaVisualOptionSet.ItemAppearance = Appearance40
        ValueListItem50.DataValue = CType(0, Short)
        ValueListItem50.DisplayText = "Simple"
        ValueListItem51.DataValue = CType(1, Short)
        ValueListItem51.DisplayText = "Grande"
        ValueListItem52.DataValue = CType(4, Short)
        ValueListItem52.DisplayText = "Multilínea"
        Me.TipoLineaVisualOptionSet.Items.Add(ValueListItem50)
        Me.TipoLineaVisualOptionSet.Items.Add(ValueListItem51)
        Me.TipoLineaVisualOptionSet.Items.Add(ValueListItem52)
        Me.TipoLineaVisualOptionSet.ItemSpacingVertical = 5
        Me.TipoLineaVisualOptionSet.Location = New System.Drawing.Point(8, 23)
        Me.TipoLineaVisualOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.TipoLineaVisualOptionSet.Name = "TipoLineaVisualOptionSet"
        Me.TipoLineaVisualOptionSet.Size = New System.Drawing.Size(140, 70)
        Me.TipoLineaVisualOptionSet.TabIndex = 1
        Me.TipoLineaVisualOptionSet.Text = "Simple"
        Me.TipoLineaVisualOptionSet.ValueMember = "ComportamientoCambios"
        '
        'RedondearCheckBox
        '
        Me.RedondearCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfiguracionMonitorBindingSource, "ComandaRedondeada", True))
        Me.RedondearCheckBox.Location = New System.Drawing.Point(56, 142)
        Me.RedondearCheckBox.Name = "RedondearCheckBox"
        Me.RedondearCheckBox.Size = New System.Drawing.Size(185, 24)
        Me.RedondearCheckBox.TabIndex = 10
        Me.RedondearCheckBox.Text = "Redondear comandas"
        Me.RedondearCheckBox.UseVisualStyleBackColor = True
        '
        'LineasVaciasEnResumenCheckBox
        '
        Me.LineasVaciasEnResumenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ConfiguracionMonitorBindingSource, "LineasVaciasEnResumen", True))
        Me.LineasVaciasEnResumenCheckBox.Location = New System.Drawing.Point(56, 105)
        Me.LineasVaciasEnResumenCheckBox.Name = "LineasVaciasEnResumenCheckBox"
        Me.LineasVaciasEnResumenCheckBox.Size = New System.Drawing.Size(321, 24)
        Me.LineasVaciasEnResumenCheckBox.TabIndex = 9
        Me.LineasVaciasEnResumenCheckBox.Text = "Líneas Vacías en Resumen"
        Me.LineasVaciasEnResumenCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 18)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Fondo de Resumen de Platos"
        '
        'FondoComandaLabel
        '
        Me.FondoComandaLabel.AutoSize = True
        Me.FondoComandaLabel.Location = New System.Drawing.Point(53, 43)
        Me.FondoComandaLabel.Name = "FondoComandaLabel"
        Me.FondoComandaLabel.Size = New System.Drawing.Size(145, 18)
        Me.FondoComandaLabel.TabIndex = 7
        Me.FondoComandaLabel.Text = "Fondo de Comanda"
        '
        'FondoComandaTellaNoEditorColor
        '
        Me.FondoComandaTellaNoEditorColor.AllowTransparent = False
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorDisabled = System.Drawing.Color.White
        Me.FondoComandaTellaNoEditorColor.Appearance = Appearance41
        Me.FondoComandaTellaNoEditorColor.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ConfiguracionMonitorBindingSource, "ColorFondoComanda", True))
        Me.FondoComandaTellaNoEditorColor.Location = New System.Drawing.Point(275, 40)
        Me.FondoComandaTellaNoEditorColor.Name = "FondoComandaTellaNoEditorColor"
        Me.FondoComandaTellaNoEditorColor.Size = New System.Drawing.Size(170, 26)
        Me.FondoComandaTellaNoEditorColor.TabIndex = 2
        Me.FondoComandaTellaNoEditorColor.Text = "Control"
        '
        'ResumenColorTellaNoEditorColor
        '
        Me.ResumenColorTellaNoEditorColor.AllowTransparent = False
        Appearance42.BackColor = System.Drawing.Color.White
        Appearance42.BackColorDisabled = System.Drawing.Color.White
        Me.ResumenColorTellaNoEditorColor.Appearance = Appearance42
        Me.ResumenColorTellaNoEditorColor.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ConfiguracionMonitorBindingSource, "ColorFondoResumen", True))
        Me.ResumenColorTellaNoEditorColor.Location = New System.Drawing.Point(275, 71)
        Me.ResumenColorTellaNoEditorColor.Name = "ResumenColorTellaNoEditorColor"
        Me.ResumenColorTellaNoEditorColor.Size = New System.Drawing.Size(170, 26)
        Me.ResumenColorTellaNoEditorColor.TabIndex = 3
        Me.ResumenColorTellaNoEditorColor.Text = "Control"
        '
        'ColorPorNivelEnSublineasTellaNoEditorCheck
        '
        Appearance43.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance43.ForeColor = System.Drawing.Color.Black
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.Appearance = Appearance43
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.BitAsociado = 0
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.BloquearEdicion = False
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "ColorPorNivelEnSublineas", True))
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.ConfiguracionMonitorBindingSource, "ColorPorNivel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.Location = New System.Drawing.Point(77, 252)
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.Name = "ColorPorNivelEnSublineasTellaNoEditorCheck"
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.Size = New System.Drawing.Size(368, 20)
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.TabIndex = 6
        Me.ColorPorNivelEnSublineasTellaNoEditorCheck.Text = "Color por Nivel en Sublíneas"
        '
        'ColorPorNivelTellaNoEditorCheck
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance44.ForeColor = System.Drawing.Color.Black
        Me.ColorPorNivelTellaNoEditorCheck.Appearance = Appearance44
        Me.ColorPorNivelTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ColorPorNivelTellaNoEditorCheck.BitAsociado = 0
        Me.ColorPorNivelTellaNoEditorCheck.BloquearEdicion = False
        Me.ColorPorNivelTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "ColorPorNivel", True))
        Me.ColorPorNivelTellaNoEditorCheck.Location = New System.Drawing.Point(56, 226)
        Me.ColorPorNivelTellaNoEditorCheck.Name = "ColorPorNivelTellaNoEditorCheck"
        Me.ColorPorNivelTellaNoEditorCheck.Size = New System.Drawing.Size(389, 20)
        Me.ColorPorNivelTellaNoEditorCheck.TabIndex = 4
        Me.ColorPorNivelTellaNoEditorCheck.Text = "Color por Nivel"
        '
        'MostrarCabeceraDeNivelTellaNoEditorCheck
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance45.ForeColor = System.Drawing.Color.Black
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.Appearance = Appearance45
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.BitAsociado = 0
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.BloquearEdicion = False
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "MostrarCabeceraDeNivel", True))
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.Location = New System.Drawing.Point(56, 172)
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.Name = "MostrarCabeceraDeNivelTellaNoEditorCheck"
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.Size = New System.Drawing.Size(242, 20)
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.TabIndex = 2
        Me.MostrarCabeceraDeNivelTellaNoEditorCheck.Text = "Mostrar Cabecera de Nivel"
        '
        'NivelPlatosTellaNoGrid
        '
        Me.NivelPlatosTellaNoGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NivelPlatosTellaNoGrid.ArribaAbajo = False
        Me.NivelPlatosTellaNoGrid.AsignarLayoutEdicion = True
        Me.NivelPlatosTellaNoGrid.AsignarLayoutLectura = False
        Me.NivelPlatosTellaNoGrid.BloquearEdicion = False
        Me.NivelPlatosTellaNoGrid.DataSource = Me.NivelPlatosBindingSource
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Appearance = Appearance46
        Me.NivelPlatosTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.NivelPlatosTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.NivelPlatosTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance47.ForeColor = System.Drawing.Color.Black
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.White
        Appearance48.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.Color.White
        Appearance49.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelPlatosTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance52
        Appearance53.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook5.Appearance = Appearance53
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance54
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance55
        Me.NivelPlatosTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.NivelPlatosTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.NivelPlatosTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NivelPlatosTellaNoGrid.Location = New System.Drawing.Point(112, 337)
        Me.NivelPlatosTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.NivelPlatosTellaNoGrid.Name = "NivelPlatosTellaNoGrid"
        Me.NivelPlatosTellaNoGrid.Size = New System.Drawing.Size(574, 269)
        Me.NivelPlatosTellaNoGrid.TabIndex = 1
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.MonitorEntregaProbarButton)
        Me.UltraTabPageControl3.Controls.Add(Me.NombreParaTPVCMtoEditorTexto)
        Me.UltraTabPageControl3.Controls.Add(NombreParaTPVLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox9)
        Me.UltraTabPageControl3.Controls.Add(Me.EnvioAvisosGroupBox)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(807, 622)
        '
        'MonitorEntregaProbarButton
        '
        Me.MonitorEntregaProbarButton.Location = New System.Drawing.Point(307, 255)
        Me.MonitorEntregaProbarButton.Name = "MonitorEntregaProbarButton"
        Me.MonitorEntregaProbarButton.Size = New System.Drawing.Size(192, 33)
        Me.MonitorEntregaProbarButton.TabIndex = 42
        Me.MonitorEntregaProbarButton.Text = "Probar conexiones"
        Me.MonitorEntregaProbarButton.UseVisualStyleBackColor = True
        '
        'NombreParaTPVCMtoEditorTexto
        '
        Me.NombreParaTPVCMtoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "NombreParaTPV", True))
        Me.NombreParaTPVCMtoEditorTexto.Location = New System.Drawing.Point(337, 28)
        Me.NombreParaTPVCMtoEditorTexto.Name = "NombreParaTPVCMtoEditorTexto"
        Me.NombreParaTPVCMtoEditorTexto.Size = New System.Drawing.Size(260, 26)
        Me.NombreParaTPVCMtoEditorTexto.TabIndex = 32
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.ComandasSDO_MonitorEntregas)
        Me.GroupBox9.Controls.Add(Me.ComandasMesas_MonitorEntregas)
        Me.GroupBox9.Controls.Add(Me.ComandasBarra_MonitorEntregas)
        Me.GroupBox9.Controls.Add(Me.MonirEntregaPruebasButton)
        Me.GroupBox9.Controls.Add(Me.ActivaTellaNoEditorCheck)
        Me.GroupBox9.Controls.Add(DireccionLabel)
        Me.GroupBox9.Controls.Add(Me.DireccionTextBox)
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(443, 75)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(323, 174)
        Me.GroupBox9.TabIndex = 30
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Monitor de Entrega"
        '
        'ComandasSDO_MonitorEntregas
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance56.ForeColor = System.Drawing.Color.Black
        Me.ComandasSDO_MonitorEntregas.Appearance = Appearance56
        Me.ComandasSDO_MonitorEntregas.BackColor = System.Drawing.Color.Transparent
        Me.ComandasSDO_MonitorEntregas.BitAsociado = 0
        Me.ComandasSDO_MonitorEntregas.BloquearEdicion = False
        Me.ComandasSDO_MonitorEntregas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "ComandasSDO_MonitorEntregas", True))
        Me.ComandasSDO_MonitorEntregas.Location = New System.Drawing.Point(30, 147)
        Me.ComandasSDO_MonitorEntregas.Name = "ComandasSDO_MonitorEntregas"
        Me.ComandasSDO_MonitorEntregas.Size = New System.Drawing.Size(275, 20)
        Me.ComandasSDO_MonitorEntregas.TabIndex = 46
        Me.ComandasSDO_MonitorEntregas.Text = "Activar Envío Comandas de SDO"
        '
        'ComandasMesas_MonitorEntregas
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance57.ForeColor = System.Drawing.Color.Black
        Me.ComandasMesas_MonitorEntregas.Appearance = Appearance57
        Me.ComandasMesas_MonitorEntregas.BackColor = System.Drawing.Color.Transparent
        Me.ComandasMesas_MonitorEntregas.BitAsociado = 0
        Me.ComandasMesas_MonitorEntregas.BloquearEdicion = False
        Me.ComandasMesas_MonitorEntregas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "ComandasMesas_MonitorEntregas", True))
        Me.ComandasMesas_MonitorEntregas.Location = New System.Drawing.Point(30, 121)
        Me.ComandasMesas_MonitorEntregas.Name = "ComandasMesas_MonitorEntregas"
        Me.ComandasMesas_MonitorEntregas.Size = New System.Drawing.Size(275, 20)
        Me.ComandasMesas_MonitorEntregas.TabIndex = 45
        Me.ComandasMesas_MonitorEntregas.Text = "Activar Envío Comandas de Mesas"
        '
        'ComandasBarra_MonitorEntregas
        '
        Appearance58.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance58.ForeColor = System.Drawing.Color.Black
        Me.ComandasBarra_MonitorEntregas.Appearance = Appearance58
        Me.ComandasBarra_MonitorEntregas.BackColor = System.Drawing.Color.Transparent
        Me.ComandasBarra_MonitorEntregas.BitAsociado = 0
        Me.ComandasBarra_MonitorEntregas.BloquearEdicion = False
        Me.ComandasBarra_MonitorEntregas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "ComandasBarra_MonitorEntregas", True))
        Me.ComandasBarra_MonitorEntregas.Location = New System.Drawing.Point(30, 95)
        Me.ComandasBarra_MonitorEntregas.Name = "ComandasBarra_MonitorEntregas"
        Me.ComandasBarra_MonitorEntregas.Size = New System.Drawing.Size(275, 20)
        Me.ComandasBarra_MonitorEntregas.TabIndex = 44
        Me.ComandasBarra_MonitorEntregas.Text = "Activar Envío Comandas de Barra"
        '
        'MonirEntregaPruebasButton
        '
        Me.MonirEntregaPruebasButton.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MonirEntregaPruebasButton.Location = New System.Drawing.Point(156, 23)
        Me.MonirEntregaPruebasButton.Name = "MonirEntregaPruebasButton"
        Me.MonirEntregaPruebasButton.Size = New System.Drawing.Size(149, 33)
        Me.MonirEntregaPruebasButton.TabIndex = 43
        Me.MonirEntregaPruebasButton.Text = "Probar"
        Me.MonirEntregaPruebasButton.UseVisualStyleBackColor = True
        '
        'ActivaTellaNoEditorCheck
        '
        Appearance59.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ActivaTellaNoEditorCheck.Appearance = Appearance59
        Me.ActivaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActivaTellaNoEditorCheck.BitAsociado = 0
        Me.ActivaTellaNoEditorCheck.BloquearEdicion = False
        Me.ActivaTellaNoEditorCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConexionEntregaBindingSource, "Activa", True))
        Me.ActivaTellaNoEditorCheck.Location = New System.Drawing.Point(30, 30)
        Me.ActivaTellaNoEditorCheck.Name = "ActivaTellaNoEditorCheck"
        Me.ActivaTellaNoEditorCheck.Size = New System.Drawing.Size(93, 20)
        Me.ActivaTellaNoEditorCheck.TabIndex = 41
        Me.ActivaTellaNoEditorCheck.Text = "Activo"
        '
        'DireccionTextBox
        '
        Me.DireccionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConexionEntregaBindingSource, "Direccion", True))
        Me.DireccionTextBox.Location = New System.Drawing.Point(109, 63)
        Me.DireccionTextBox.Name = "DireccionTextBox"
        Me.DireccionTextBox.Size = New System.Drawing.Size(196, 25)
        Me.DireccionTextBox.TabIndex = 35
        '
        'EnvioAvisosGroupBox
        '
        Me.EnvioAvisosGroupBox.BackColor = System.Drawing.Color.White
        Me.EnvioAvisosGroupBox.Controls.Add(Me.ConexionesTellaNoGrid)
        Me.EnvioAvisosGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnvioAvisosGroupBox.Location = New System.Drawing.Point(90, 291)
        Me.EnvioAvisosGroupBox.Name = "EnvioAvisosGroupBox"
        Me.EnvioAvisosGroupBox.Size = New System.Drawing.Size(626, 240)
        Me.EnvioAvisosGroupBox.TabIndex = 30
        Me.EnvioAvisosGroupBox.TabStop = False
        Me.EnvioAvisosGroupBox.Text = "TPVs para envío de avisos"
        '
        'ConexionesTellaNoGrid
        '
        Me.ConexionesTellaNoGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConexionesTellaNoGrid.ArribaAbajo = False
        Me.ConexionesTellaNoGrid.AsignarLayoutEdicion = True
        Me.ConexionesTellaNoGrid.AsignarLayoutLectura = False
        Me.ConexionesTellaNoGrid.BloquearEdicion = False
        Me.ConexionesTellaNoGrid.DataSource = Me.ConexionesBindingSource
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConexionesTellaNoGrid.DisplayLayout.Appearance = Appearance60
        Me.ConexionesTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ConexionesTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ConexionesTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance61.ForeColor = System.Drawing.Color.Black
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance61
        Appearance62.BackColor = System.Drawing.Color.White
        Appearance62.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.Color.White
        Appearance63.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance63.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConexionesTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance66
        Appearance67.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook6.Appearance = Appearance67
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook6.ThumbAppearance = Appearance68
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook6.TrackAppearance = Appearance69
        Me.ConexionesTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook6
        Me.ConexionesTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ConexionesTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConexionesTellaNoGrid.Location = New System.Drawing.Point(22, 25)
        Me.ConexionesTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ConexionesTellaNoGrid.Name = "ConexionesTellaNoGrid"
        Me.ConexionesTellaNoGrid.Size = New System.Drawing.Size(586, 192)
        Me.ConexionesTellaNoGrid.TabIndex = 2
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.AvisoTPVMomentoEnvíoUltraOptionSet)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(90, 75)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(323, 174)
        Me.GroupBox7.TabIndex = 29
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Avisos Automáticos"
        '
        'AvisoTPVMomentoEnvíoUltraOptionSet
        '
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.BackColor = System.Drawing.Color.White
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.CheckedIndex = 0
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfiguracionMonitorBindingSource, "AvisosTPVTipo", True))
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.ItemAppearance = Appearance70
        ValueListItem53.DataValue = CType(0, Short)
        ValueListItem53.DisplayText = "Desactivados"
        ValueListItem54.DataValue = CType(1, Short)
        ValueListItem54.DisplayText = "Al servir plato"
        ValueListItem55.DataValue = CType(2, Short)
        ValueListItem55.DisplayText = "Al servir nivel completo"
        ValueListItem56.DataValue = CType(3, Short)
        ValueListItem56.DisplayText = "En salida de platos"
        ValueListItem57.DataValue = CType(4, Short)
        ValueListItem57.DisplayText = "Al Borrar Comanda"
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Items.Add(ValueListItem53)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Items.Add(ValueListItem54)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Items.Add(ValueListItem55)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Items.Add(ValueListItem56)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Items.Add(ValueListItem57)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.ItemSpacingVertical = 5
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Location = New System.Drawing.Point(57, 30)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Margin = New System.Windows.Forms.Padding(4)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Name = "AvisoTPVMomentoEnvíoUltraOptionSet"
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Size = New System.Drawing.Size(232, 131)
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.TabIndex = 3
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.Text = "Desactivados"
        Me.AvisoTPVMomentoEnvíoUltraOptionSet.ValueMember = "ComportamientoCambios"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.GroupBox10)
        Me.UltraTabPageControl4.Controls.Add(Me.MonitoresConsultaGroupBox)
        Me.UltraTabPageControl4.Controls.Add(Me.MonitoresEstadoGroupBox)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(807, 622)
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.AutoscrollComandaRemota)
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(86, 509)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(626, 87)
        Me.GroupBox10.TabIndex = 46
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "AutoScroll"
        '
        'AutoscrollComandaRemota
        '
        Appearance71.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance71.ForeColor = System.Drawing.Color.Black
        Me.AutoscrollComandaRemota.Appearance = Appearance71
        Me.AutoscrollComandaRemota.BackColor = System.Drawing.Color.Transparent
        Me.AutoscrollComandaRemota.BitAsociado = 0
        Me.AutoscrollComandaRemota.BloquearEdicion = False
        Me.AutoscrollComandaRemota.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfiguracionMonitorBindingSource, "AutoscrollComandaRemota", True))
        Me.AutoscrollComandaRemota.Location = New System.Drawing.Point(20, 39)
        Me.AutoscrollComandaRemota.Name = "AutoscrollComandaRemota"
        Me.AutoscrollComandaRemota.Size = New System.Drawing.Size(586, 20)
        Me.AutoscrollComandaRemota.TabIndex = 45
        Me.AutoscrollComandaRemota.Text = "Scroll en comandas modificadas desde otros monitores"
        '
        'MonitoresConsultaGroupBox
        '
        Me.MonitoresConsultaGroupBox.BackColor = System.Drawing.Color.White
        Me.MonitoresConsultaGroupBox.Controls.Add(Me.MonitoresConsultaTellaNoGrid)
        Me.MonitoresConsultaGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MonitoresConsultaGroupBox.Location = New System.Drawing.Point(86, 259)
        Me.MonitoresConsultaGroupBox.Name = "MonitoresConsultaGroupBox"
        Me.MonitoresConsultaGroupBox.Size = New System.Drawing.Size(626, 236)
        Me.MonitoresConsultaGroupBox.TabIndex = 45
        Me.MonitoresConsultaGroupBox.TabStop = False
        Me.MonitoresConsultaGroupBox.Text = "Monitores de consulta"
        '
        'MonitoresConsultaTellaNoGrid
        '
        Me.MonitoresConsultaTellaNoGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonitoresConsultaTellaNoGrid.ArribaAbajo = False
        Me.MonitoresConsultaTellaNoGrid.AsignarLayoutEdicion = True
        Me.MonitoresConsultaTellaNoGrid.AsignarLayoutLectura = False
        Me.MonitoresConsultaTellaNoGrid.BloquearEdicion = False
        Me.MonitoresConsultaTellaNoGrid.DataSource = Me.MonitoresConsultaBindingSource
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Appearance = Appearance72
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance73.ForeColor = System.Drawing.Color.Black
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance73
        Appearance74.BackColor = System.Drawing.Color.White
        Appearance74.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance74
        Appearance75.BackColor = System.Drawing.Color.White
        Appearance75.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance75.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance78
        Appearance79.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook7.Appearance = Appearance79
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook7.ThumbAppearance = Appearance80
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook7.TrackAppearance = Appearance81
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook7
        Me.MonitoresConsultaTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.MonitoresConsultaTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonitoresConsultaTellaNoGrid.Location = New System.Drawing.Point(20, 25)
        Me.MonitoresConsultaTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.MonitoresConsultaTellaNoGrid.Name = "MonitoresConsultaTellaNoGrid"
        Me.MonitoresConsultaTellaNoGrid.Size = New System.Drawing.Size(586, 194)
        Me.MonitoresConsultaTellaNoGrid.TabIndex = 2
        '
        'MonitoresEstadoGroupBox
        '
        Me.MonitoresEstadoGroupBox.BackColor = System.Drawing.Color.White
        Me.MonitoresEstadoGroupBox.Controls.Add(Me.MonitoresEstadoTellaNoGrid)
        Me.MonitoresEstadoGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MonitoresEstadoGroupBox.Location = New System.Drawing.Point(86, 18)
        Me.MonitoresEstadoGroupBox.Name = "MonitoresEstadoGroupBox"
        Me.MonitoresEstadoGroupBox.Size = New System.Drawing.Size(626, 230)
        Me.MonitoresEstadoGroupBox.TabIndex = 43
        Me.MonitoresEstadoGroupBox.TabStop = False
        Me.MonitoresEstadoGroupBox.Text = "Monitores para notificar estado de línea"
        '
        'MonitoresEstadoTellaNoGrid
        '
        Me.MonitoresEstadoTellaNoGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonitoresEstadoTellaNoGrid.ArribaAbajo = False
        Me.MonitoresEstadoTellaNoGrid.AsignarLayoutEdicion = True
        Me.MonitoresEstadoTellaNoGrid.AsignarLayoutLectura = False
        Me.MonitoresEstadoTellaNoGrid.BloquearEdicion = False
        Me.MonitoresEstadoTellaNoGrid.DataSource = Me.ConexionesEstadoLineaBindingSource
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Appearance = Appearance82
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance83.ForeColor = System.Drawing.Color.Black
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance83
        Appearance84.BackColor = System.Drawing.Color.White
        Appearance84.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance84
        Appearance85.BackColor = System.Drawing.Color.White
        Appearance85.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance85.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance85
        Appearance86.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance86
        Appearance87.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance87
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance88
        Appearance89.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook8.Appearance = Appearance89
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook8.ThumbAppearance = Appearance90
        Appearance91.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook8.TrackAppearance = Appearance91
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook8
        Me.MonitoresEstadoTellaNoGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.MonitoresEstadoTellaNoGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonitoresEstadoTellaNoGrid.Location = New System.Drawing.Point(20, 25)
        Me.MonitoresEstadoTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.MonitoresEstadoTellaNoGrid.Name = "MonitoresEstadoTellaNoGrid"
        Me.MonitoresEstadoTellaNoGrid.Size = New System.Drawing.Size(586, 188)
        Me.MonitoresEstadoTellaNoGrid.TabIndex = 2
        '
        'OpenFileSonido
        '
        Me.OpenFileSonido.FileName = "OpenFileDialog1"
        '
        'TellaNoPestanya1
        '
        Appearance92.BackColor = System.Drawing.Color.White
        Me.TellaNoPestanya1.ActiveTabAppearance = Appearance92
        Me.TellaNoPestanya1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance93.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance93.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance93.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance93.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance93.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TellaNoPestanya1.Appearance = Appearance93
        Appearance94.BackColor = System.Drawing.Color.White
        Appearance94.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance94.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance94.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance94.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance94.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TellaNoPestanya1.ClientAreaAppearance = Appearance94
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl1)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl2)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl3)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl4)
        Me.TellaNoPestanya1.Location = New System.Drawing.Point(12, 48)
        Me.TellaNoPestanya1.Name = "TellaNoPestanya1"
        Me.TellaNoPestanya1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TellaNoPestanya1.Size = New System.Drawing.Size(811, 651)
        Me.TellaNoPestanya1.TabIndex = 29
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "General"
        UltraTab2.Key = "NivelPlatos"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Nivel de platos y Aspecto"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Avisos en TPV"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Monitores Enlazados"
        Me.TellaNoPestanya1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.TellaNoPestanya1.TabStop = False
        Me.TellaNoPestanya1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(807, 622)
        '
        'ConfiguracionMonitorBindingSource
        '
        Me.ConfiguracionMonitorBindingSource.DataMember = "ConfiguracionMonitor"
        Me.ConfiguracionMonitorBindingSource.DataSource = Me.DsConfigCocina
        '
        'DsConfigCocina
        '
        Me.DsConfigCocina.DataSetName = "DsConfigCocina"
        Me.DsConfigCocina.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NivelPlatosBindingSource
        '
        Me.NivelPlatosBindingSource.DataMember = "NivelPlatos"
        Me.NivelPlatosBindingSource.DataSource = Me.DsConfigCocina
        '
        'ConexionEntregaBindingSource
        '
        Me.ConexionEntregaBindingSource.DataMember = "Conexiones"
        Me.ConexionEntregaBindingSource.DataSource = Me.DsConfigCocina
        Me.ConexionEntregaBindingSource.Filter = "TipoConexion = 2"
        '
        'ConexionesBindingSource
        '
        Me.ConexionesBindingSource.DataMember = "Conexiones"
        Me.ConexionesBindingSource.DataSource = Me.DsConfigCocina
        Me.ConexionesBindingSource.Filter = "TipoConexion=1"
        '
        'MonitoresConsultaBindingSource
        '
        Me.MonitoresConsultaBindingSource.DataMember = "Conexiones"
        Me.MonitoresConsultaBindingSource.DataSource = Me.DsConfigCocina
        Me.MonitoresConsultaBindingSource.Filter = "TipoConexion=8"
        '
        'ConexionesEstadoLineaBindingSource
        '
        Me.ConexionesEstadoLineaBindingSource.DataMember = "Conexiones"
        Me.ConexionesEstadoLineaBindingSource.DataSource = Me.DsConfigCocina
        Me.ConexionesEstadoLineaBindingSource.Filter = "TipoConexion=4"
        '
        'FormConfiguracionMonitor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(830, 704)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1050, 768)
        Me.Name = "FormConfiguracionMonitor"
        Me.Text = "Configuración del Monitor de Cocina"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.ReestablecerLineaUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.AutoScrollUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.AvisoTPVEmpleadoEnvioUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.UltraOptionSetNumeracioVisible, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOrdenacion.ResumeLayout(False)
        CType(Me.UltraOptionSetOrdenacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.IdPantallaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ComportamientoCambiosUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.ComportamientoAlServirUltimaLineaUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBoxNumeroComandas.ResumeLayout(False)
        Me.GroupBoxNumeroComandas.PerformLayout()
        CType(Me.NumColumnasEnPantallaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumFilasEnPantallaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBoxNivelesMostrados.ResumeLayout(False)
        CType(Me.NivelesMostradosUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTipoLineaVisual.ResumeLayout(False)
        CType(Me.TipoLineaVisualOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FondoComandaTellaNoEditorColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResumenColorTellaNoEditorColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelPlatosTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.NombreParaTPVCMtoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.EnvioAvisosGroupBox.ResumeLayout(False)
        CType(Me.ConexionesTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.AvisoTPVMomentoEnvíoUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.MonitoresConsultaGroupBox.ResumeLayout(False)
        CType(Me.MonitoresConsultaTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonitoresEstadoGroupBox.ResumeLayout(False)
        CType(Me.MonitoresEstadoTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TellaNoPestanya1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TellaNoPestanya1.ResumeLayout(False)
        CType(Me.ConfiguracionMonitorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigCocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelPlatosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConexionEntregaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConexionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonitoresConsultaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConexionesEstadoLineaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
