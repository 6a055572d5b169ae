<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TerminalConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PrintersTab = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.PrintersPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.DesignPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.OptionsPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.DsTerminales = New CapaDatos.DsTerminales
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsDatos1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblCamarero_Defecto = New System.Windows.Forms.Label
        Me.Camarero_Defecto = New CapaUtil.TellaNoEditorNumerico
        Me.WaiterSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.WaiterLabel = New CapaUtil.TellaNoLabelAsociado
        Me.WaiterMtoButton = New CapaUtil.TellaNoBotonMto
        Me.LblMaxiPantalla_Defecto = New System.Windows.Forms.Label
        Me.MaxiPantalla_Defecto = New CapaUtil.TellaNoEditorNumerico
        Me.MaxiScreenSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.MaxiScreenLabel = New CapaUtil.TellaNoLabelAsociado
        Me.LblDescuento = New System.Windows.Forms.Label
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico
        Me.Cantidad_Sola = New CapaUtil.TellaNoEditorOption
        Me.Imprimir_Ticket = New CapaUtil.TellaNoEditorCheck
        Me.Con_Dto_Linea = New CapaUtil.TellaNoEditorCheck
        Me.Entrada_Deposito = New CapaUtil.TellaNoEditorCheck
        Me.Control_Empleados = New CapaUtil.TellaNoEditorCheck
        Me.No_Permitir_Cambio_Empleado_Por_Operacion = New CapaUtil.TellaNoEditorCheck
        Me.Recuperar_Empleado_Ultima_Linea = New CapaUtil.TellaNoEditorCheck
        Me.gbGrupo2 = New System.Windows.Forms.GroupBox
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados = New CapaUtil.TellaNoEditorCheck
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo = New CapaUtil.TellaNoEditorCheck
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados = New CapaUtil.TellaNoEditorCheck
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo = New CapaUtil.TellaNoEditorCheck
        Me.Cerrar_Sin_Imprimir = New CapaUtil.TellaNoEditorCheck
        Me.CloseOptionsGroup = New System.Windows.Forms.GroupBox
        Me.Sistema_Acsesos = New CapaUtil.TellaNoEditorOption
        Me.AccessGroup = New System.Windows.Forms.GroupBox
        Me.Peticion_Cambio = New CapaUtil.TellaNoEditorOption
        Me.LblPeticion_Cambio_Mesas = New System.Windows.Forms.Label
        Me.Peticion_Cambio_Mesas = New CapaUtil.TellaNoEditorOption
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ShiftsGrid = New CapaUtil.TellaNoGrid
        Me.gbGrupo3 = New System.Windows.Forms.GroupBox
        Me.ReceiptNumberCaption = New System.Windows.Forms.Label
        Me.Series1Editor = New CapaUtil.TellaNoEditorTexto
        Me.Series1SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Series1Label = New CapaUtil.TellaNoLabelAsociado
        Me.Series1MtoButton = New CapaUtil.TellaNoBotonMto
        Me.TicketTextCaption = New System.Windows.Forms.Label
        Me.Series2Editor = New CapaUtil.TellaNoEditorTexto
        Me.Series2SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Series2Label = New CapaUtil.TellaNoLabelAsociado
        Me.Series2MtoButton = New CapaUtil.TellaNoBotonMto
        Me.LblImpresora_Tickets = New System.Windows.Forms.Label
        Me.TicketCopiesEditor = New CapaUtil.TellaNoEditorNumerico
        Me.ReceiptLookupButton = New CapaUtil.TellaNoBotonBuscador
        Me.ReceiptLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ReceiptMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.LblImpresora_Comprobante_Tic = New System.Windows.Forms.Label
        Me.ReceiptCopiesEditor = New CapaUtil.TellaNoEditorNumerico
        Me.TicketLookupButton = New CapaUtil.TellaNoBotonBuscador
        Me.TicketLabel = New CapaUtil.TellaNoLabelAsociado
        Me.TicketMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LblImpresora_Tickets_Mesas = New System.Windows.Forms.Label
        Me.NumberingEditor = New CapaUtil.TellaNoEditorNumerico
        Me.DesignLookupButton = New CapaUtil.TellaNoBotonBuscador
        Me.DesignLabel = New CapaUtil.TellaNoLabelAsociado
        Me.DesignMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.LblImpresora_Comprobante_TicMesas = New System.Windows.Forms.Label
        Me.RepeatMaxEditor = New CapaUtil.TellaNoEditorNumerico
        Me.NumberingLookupButton = New CapaUtil.TellaNoBotonBuscador
        Me.NumberingLabel = New CapaUtil.TellaNoLabelAsociado
        Me.NumberingMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.lblTexto1 = New System.Windows.Forms.Label
        Me.RectifyingSeriesEditor = New CapaUtil.TellaNoEditorTexto
        Me.RectifyingSeriesSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.LblSerieRectificativa = New CapaUtil.TellaNoLabelAsociado
        Me.RectifyingSeriesMtoButton = New CapaUtil.TellaNoBotonMto
        Me.Impresora_Fra_RectificativasLabel = New System.Windows.Forms.Label
        Me.Impresora_Fra_Rectificativas = New CapaUtil.TellaNoEditorNumerico
        Me.ExtraPrinterLookupButton = New CapaUtil.TellaNoBotonBuscador
        Me.ExtraPrinterLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ExtraPrinterMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.gbGrupo1 = New System.Windows.Forms.GroupBox
        Me.Aparca_Tic_Empleado = New CapaUtil.TellaNoEditorCheck
        Me.Coment_Tic_Aparcados = New CapaUtil.TellaNoEditorCheck
        Me.Imprimir_Comprobante_Aparcar = New CapaUtil.TellaNoEditorCheck
        Me.Impresora_Comprobante_Tic_AparcLabel = New System.Windows.Forms.Label
        Me.Impresora_Comprobante_Tic_Aparc = New CapaUtil.TellaNoEditorNumerico
        Me.PrintersLookupButton = New CapaUtil.TellaNoBotonBuscador
        Me.PrintersLabel = New CapaUtil.TellaNoLabelAsociado
        Me.PrintersMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.DesignTicketCaption = New System.Windows.Forms.Label
        Me.Diseno_Comprobante_Tic_Aparc = New CapaUtil.TellaNoLabelAsociado
        Me.ReceiptPrintersGroup = New System.Windows.Forms.GroupBox
        Me.LblComentario_Repeticiones_TicFac = New System.Windows.Forms.Label
        Me.Comentario_Repeticiones_TicFac = New CapaUtil.TellaNoEditorTexto
        Me.LblNumero_Max_Repeticiones_TicFac = New System.Windows.Forms.Label
        Me.Numero_Max_Repeticiones_TicFac = New CapaUtil.TellaNoEditorNumerico
        Me.Label14 = New System.Windows.Forms.Label
        Me.Numero_Max_Repeticiones_Justificantes = New CapaUtil.TellaNoEditorNumerico
        Me.LblTexto_Emision_Comprobante = New System.Windows.Forms.Label
        Me.Texto_Emision_Comprobante = New CapaUtil.TellaNoEditorTexto
        Me.EmissionGroup = New System.Windows.Forms.GroupBox
        Me.Forma_Pago1 = New CapaUtil.TellaNoEditorNumerico
        Me.Row9SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row9Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row9MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago2 = New CapaUtil.TellaNoEditorNumerico
        Me.Row8SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row8Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row8MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago3 = New CapaUtil.TellaNoEditorNumerico
        Me.Row7SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row7Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row7MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago4 = New CapaUtil.TellaNoEditorNumerico
        Me.Row6SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row6Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row6MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago5 = New CapaUtil.TellaNoEditorNumerico
        Me.Row5SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row5Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row5MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago6 = New CapaUtil.TellaNoEditorNumerico
        Me.Row4SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row4Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row4MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago7 = New CapaUtil.TellaNoEditorNumerico
        Me.Row3SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row3Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row3MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago8 = New CapaUtil.TellaNoEditorNumerico
        Me.Row2SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row2Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row2MtoButton = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago9 = New CapaUtil.TellaNoEditorNumerico
        Me.Row1SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row1Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row1MtoButton = New CapaUtil.TellaNoBotonMto
        Me.PaymentMethodGroup = New System.Windows.Forms.GroupBox
        Me.Forma_Pago10 = New CapaUtil.TellaNoEditorNumerico
        Me.Row0SearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Row0Label = New CapaUtil.TellaNoLabelAsociado
        Me.Row0MtoButton = New CapaUtil.TellaNoBotonMto
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Visualizar_Camarero_Comanda = New CapaUtil.TellaNoEditorCheck
        Me.Visualizar_Nivel_Comandas = New CapaUtil.TellaNoEditorCheck
        Me.VisualizarEtiquetaComprobanteEnTpv = New CapaUtil.TellaNoEditorCheck
        Me.VisualizationGroup = New System.Windows.Forms.GroupBox
        Me.Desactivar_Combinado_Auto = New CapaUtil.TellaNoEditorCheck
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket = New CapaUtil.TellaNoEditorCheck
        Me.CombinedDeactivationGroup = New System.Windows.Forms.GroupBox
        Me.LblPagoDirecto = New System.Windows.Forms.Label
        Me.Pago_Directo = New CapaUtil.TellaNoEditorOption
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.LblImpresora_Display = New System.Windows.Forms.Label
        Me.Impresora_Display = New CapaUtil.TellaNoEditorNumerico
        Me.DisplaySearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.DisplayLabel = New CapaUtil.TellaNoLabelAsociado
        Me.DisplayMtoButton = New CapaUtil.TellaNoBotonMto
        Me.LblTexto_Display_Linea_Inicial1 = New System.Windows.Forms.Label
        Me.Texto_Display_Linea_Inicial1 = New CapaUtil.TellaNoEditorTexto
        Me.LblTexto_Display_Linea_Inicial2 = New System.Windows.Forms.Label
        Me.Texto_Display_Linea_Inicial2 = New CapaUtil.TellaNoEditorTexto
        Me.LblTexto_Display_Cortesia_Linea1 = New System.Windows.Forms.Label
        Me.Texto_Display_Cortesia_Linea1 = New CapaUtil.TellaNoEditorTexto
        Me.LblTexto_Display_Cortesia_Linea2 = New System.Windows.Forms.Label
        Me.Texto_Display_Cortesia_Linea2 = New CapaUtil.TellaNoEditorTexto
        Me.LblTexto_Display_Linea_Final1 = New System.Windows.Forms.Label
        Me.Texto_Display_Linea_Final1 = New CapaUtil.TellaNoEditorTexto
        Me.LblTexto_Display_Linea_Final2 = New System.Windows.Forms.Label
        Me.Texto_Display_Linea_Final2 = New CapaUtil.TellaNoEditorTexto
        Me.TiempoDisplayMensajeLabel = New System.Windows.Forms.Label
        Me.Tiempo_Display_Mensaje_Cortesia = New CapaUtil.TellaNoEditorFecha
        Me.LblTiempoMedio = New System.Windows.Forms.Label
        Me.VisualizacionDisplayPeso = New CapaUtil.TellaNoEditorCheck
        Me.BorrarDisplayDespuesDeTicket = New CapaUtil.TellaNoEditorCheck
        Me.LblImpresora_Cajon = New System.Windows.Forms.Label
        Me.Impresora_Cajon = New CapaUtil.TellaNoEditorNumerico
        Me.DrawerSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.ZlbCajon = New CapaUtil.TellaNoLabelAsociado
        Me.DrawerMtoButton = New CapaUtil.TellaNoBotonMto
        Me.OpcionParaCerrarAlCobrar = New CapaUtil.TellaNoEditorOption
        Me.AbrirCajonDespuesDeCerrar = New CapaUtil.TellaNoEditorCheck
        Me.CashDrawerGroup = New System.Windows.Forms.GroupBox
        Me.Apagar_Ordenador = New CapaUtil.TellaNoEditorOption
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LblImpresora_Informes = New System.Windows.Forms.Label
        Me.Impresora_Informes = New CapaUtil.TellaNoEditorNumerico
        Me.ReportsSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.ReportsLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ReportsMtoButton = New CapaUtil.TellaNoBotonMto
        Me.LblInformes_Nombre_Empresa = New System.Windows.Forms.Label
        Me.Informes_Nombre_Empresa = New CapaUtil.TellaNoEditorTexto
        Me.LblInformes_Direccion = New System.Windows.Forms.Label
        Me.Informes_Direccion = New CapaUtil.TellaNoEditorTexto
        Me.LblInformes_Poblacion = New System.Windows.Forms.Label
        Me.Informes_Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.LblInformes_Nif = New System.Windows.Forms.Label
        Me.Informes_Nif = New CapaUtil.TellaNoEditorTexto
        Me.LblTipo_Impresion_Informes = New System.Windows.Forms.Label
        Me.Tipo_Impresion_Informes = New CapaUtil.TellaNoEditorOption
        Me.Label1 = New System.Windows.Forms.Label
        Me.Tipo_Agrupacion = New CapaUtil.TellaNoEditorOption
        Me.Hora_Informes = New CapaUtil.TellaNoEditorCheck
        Me.Informes_Codigo_Desc = New CapaUtil.TellaNoEditorOption
        Me.LblNumeracion_Informes = New System.Windows.Forms.Label
        Me.Numeracion_Informes = New CapaUtil.TellaNoEditorNumerico
        Me.ReportsGroup = New System.Windows.Forms.GroupBox
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.Panel1.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.PrintersPage.SuspendLayout()
        Me.DesignPage.SuspendLayout()
        Me.OptionsPage.SuspendLayout()
        Me.gbGrupo2.SuspendLayout()
        Me.CloseOptionsGroup.SuspendLayout()
        Me.AccessGroup.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.gbGrupo3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.gbGrupo1.SuspendLayout()
        Me.ReceiptPrintersGroup.SuspendLayout()
        Me.EmissionGroup.SuspendLayout()
        Me.PaymentMethodGroup.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.VisualizationGroup.SuspendLayout()
        Me.CombinedDeactivationGroup.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.CashDrawerGroup.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ReportsGroup.SuspendLayout()
        CType(Me.PrintersTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDatos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Defecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxiPantalla_Defecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cantidad_Sola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imprimir_Ticket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Con_Dto_Linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Entrada_Deposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Control_Empleados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No_Permitir_Cambio_Empleado_Por_Operacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Recuperar_Empleado_Ultima_Linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No_Cerrar_Dias_Si_Tickets_Aparcados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No_Cerrar_Turno_Si_Tickets_Aparcados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cerrar_Sin_Imprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sistema_Acsesos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Peticion_Cambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Peticion_Cambio_Mesas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Series1Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Series2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketCopiesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptCopiesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberingEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepeatMaxEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RectifyingSeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora_Fra_Rectificativas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aparca_Tic_Empleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Coment_Tic_Aparcados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imprimir_Comprobante_Aparcar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora_Comprobante_Tic_Aparc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comentario_Repeticiones_TicFac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Max_Repeticiones_TicFac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Max_Repeticiones_Justificantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Emision_Comprobante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Visualizar_Camarero_Comanda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Visualizar_Nivel_Comandas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualizarEtiquetaComprobanteEnTpv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Desactivar_Combinado_Auto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoDesactivar_Combinado_AL_Cerrar_Ticket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pago_Directo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Display_Linea_Inicial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Display_Linea_Inicial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Display_Cortesia_Linea1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Display_Cortesia_Linea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Display_Linea_Final1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_Display_Linea_Final2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tiempo_Display_Mensaje_Cortesia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualizacionDisplayPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BorrarDisplayDespuesDeTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora_Cajon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcionParaCerrarAlCobrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbrirCajonDespuesDeCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Apagar_Ordenador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora_Informes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informes_Nombre_Empresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informes_Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informes_Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informes_Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Impresion_Informes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Agrupacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hora_Informes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informes_Codigo_Desc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeracion_Informes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(920, 40)
        Me.Panel1.TabIndex = 0
        '
        'PrintersTab
        '
        Me.PrintersTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.PrintersTab.Controls.Add(Me.UltraTabPageControl1)
        Me.PrintersTab.Controls.Add(Me.UltraTabPageControl2)
        Me.PrintersTab.Controls.Add(Me.PrintersPage)
        Me.PrintersTab.Controls.Add(Me.DesignPage)
        Me.PrintersTab.Controls.Add(Me.OptionsPage)
        Me.PrintersTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintersTab.Location = New System.Drawing.Point(0, 40)
        Me.PrintersTab.Name = "PrintersTab"
        Me.PrintersTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.PrintersTab.Size = New System.Drawing.Size(920, 600)
        Me.PrintersTab.TabIndex = 1
        UltraTab1.Key = "Generalidades"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Generalidades"
        UltraTab2.Key = "Tickets"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Tickets"
        UltraTab3.Key = "Param1"
        UltraTab3.TabPage = Me.PrintersPage
        UltraTab3.Text = "Param1"
        UltraTab4.Key = "Param3"
        UltraTab4.TabPage = Me.DesignPage
        UltraTab4.Text = "Param3"
        UltraTab5.Key = "Param5"
        UltraTab5.TabPage = Me.OptionsPage
        UltraTab5.Text = "Param5"
        Me.PrintersTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(916, 574)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.AutoScroll = True
        Me.UltraTabPageControl1.Controls.Add(Me.gbGrupo2)
        Me.UltraTabPageControl1.Controls.Add(Me.CloseOptionsGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.AccessGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox20)
        Me.UltraTabPageControl1.Controls.Add(Me.gbGrupo3)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(916, 574)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.AutoScroll = True
        Me.UltraTabPageControl2.Controls.Add(Me.ReceiptNumberCaption)
        Me.UltraTabPageControl2.Controls.Add(Me.Series1Editor)
        Me.UltraTabPageControl2.Controls.Add(Me.Series1SearchButton)
        Me.UltraTabPageControl2.Controls.Add(Me.Series1Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Series1MtoButton)
        Me.UltraTabPageControl2.Controls.Add(Me.TicketTextCaption)
        Me.UltraTabPageControl2.Controls.Add(Me.Series2Editor)
        Me.UltraTabPageControl2.Controls.Add(Me.Series2SearchButton)
        Me.UltraTabPageControl2.Controls.Add(Me.Series2Label)
        Me.UltraTabPageControl2.Controls.Add(Me.Series2MtoButton)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox19)
        Me.UltraTabPageControl2.Controls.Add(Me.gbGrupo1)
        Me.UltraTabPageControl2.Controls.Add(Me.ReceiptPrintersGroup)
        Me.UltraTabPageControl2.Controls.Add(Me.EmissionGroup)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(916, 574)
        '
        'PrintersPage
        '
        Me.PrintersPage.AutoScroll = True
        Me.PrintersPage.Controls.Add(Me.PaymentMethodGroup)
        Me.PrintersPage.Controls.Add(Me.GroupBox10)
        Me.PrintersPage.Controls.Add(Me.VisualizationGroup)
        Me.PrintersPage.Controls.Add(Me.CombinedDeactivationGroup)
        Me.PrintersPage.Controls.Add(Me.GroupBox21)
        Me.PrintersPage.Location = New System.Drawing.Point(1, 22)
        Me.PrintersPage.Name = "PrintersPage"
        Me.PrintersPage.Size = New System.Drawing.Size(916, 574)
        '
        'DesignPage
        '
        Me.DesignPage.AutoScroll = True
        Me.DesignPage.Controls.Add(Me.LblImpresora_Display)
        Me.DesignPage.Controls.Add(Me.Impresora_Display)
        Me.DesignPage.Controls.Add(Me.DisplaySearchButton)
        Me.DesignPage.Controls.Add(Me.DisplayLabel)
        Me.DesignPage.Controls.Add(Me.DisplayMtoButton)
        Me.DesignPage.Controls.Add(Me.LblTexto_Display_Linea_Inicial1)
        Me.DesignPage.Controls.Add(Me.Texto_Display_Linea_Inicial1)
        Me.DesignPage.Controls.Add(Me.LblTexto_Display_Linea_Inicial2)
        Me.DesignPage.Controls.Add(Me.Texto_Display_Linea_Inicial2)
        Me.DesignPage.Controls.Add(Me.LblTexto_Display_Cortesia_Linea1)
        Me.DesignPage.Controls.Add(Me.Texto_Display_Cortesia_Linea1)
        Me.DesignPage.Controls.Add(Me.LblTexto_Display_Cortesia_Linea2)
        Me.DesignPage.Controls.Add(Me.Texto_Display_Cortesia_Linea2)
        Me.DesignPage.Controls.Add(Me.LblTexto_Display_Linea_Final1)
        Me.DesignPage.Controls.Add(Me.Texto_Display_Linea_Final1)
        Me.DesignPage.Controls.Add(Me.LblTexto_Display_Linea_Final2)
        Me.DesignPage.Controls.Add(Me.Texto_Display_Linea_Final2)
        Me.DesignPage.Controls.Add(Me.TiempoDisplayMensajeLabel)
        Me.DesignPage.Controls.Add(Me.Tiempo_Display_Mensaje_Cortesia)
        Me.DesignPage.Controls.Add(Me.LblTiempoMedio)
        Me.DesignPage.Controls.Add(Me.VisualizacionDisplayPeso)
        Me.DesignPage.Controls.Add(Me.BorrarDisplayDespuesDeTicket)
        Me.DesignPage.Controls.Add(Me.CashDrawerGroup)
        Me.DesignPage.Controls.Add(Me.GroupBox5)
        Me.DesignPage.Location = New System.Drawing.Point(1, 22)
        Me.DesignPage.Name = "DesignPage"
        Me.DesignPage.Size = New System.Drawing.Size(916, 574)
        '
        'OptionsPage
        '
        Me.OptionsPage.AutoScroll = True
        Me.OptionsPage.Controls.Add(Me.ReportsGroup)
        Me.OptionsPage.Location = New System.Drawing.Point(1, 22)
        Me.OptionsPage.Name = "OptionsPage"
        Me.OptionsPage.Size = New System.Drawing.Size(916, 574)
        '
        'LblCamarero_Defecto
        '
        Me.LblCamarero_Defecto.Location = New System.Drawing.Point(8, 18)
        Me.LblCamarero_Defecto.Name = "LblCamarero_Defecto"
        Me.LblCamarero_Defecto.Size = New System.Drawing.Size(140, 20)
        Me.LblCamarero_Defecto.TabIndex = 0
        '
        'Camarero_Defecto
        '
        Me.Camarero_Defecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Camarero_Defecto", True))
        Me.Camarero_Defecto.Location = New System.Drawing.Point(152, 18)
        Me.Camarero_Defecto.Name = "Camarero_Defecto"
        Me.Camarero_Defecto.Size = New System.Drawing.Size(70, 21)
        Me.Camarero_Defecto.TabIndex = 1
        '
        'WaiterSearchButton
        '
        Me.WaiterSearchButton.Location = New System.Drawing.Point(226, 18)
        Me.WaiterSearchButton.Name = "WaiterSearchButton"
        Me.WaiterSearchButton.Size = New System.Drawing.Size(24, 22)
        Me.WaiterSearchButton.TabIndex = 2
        '
        'WaiterLabel
        '
        Me.WaiterLabel.Location = New System.Drawing.Point(254, 18)
        Me.WaiterLabel.Name = "WaiterLabel"
        Me.WaiterLabel.Size = New System.Drawing.Size(200, 20)
        Me.WaiterLabel.TabIndex = 3
        '
        'WaiterMtoButton
        '
        Me.WaiterMtoButton.Location = New System.Drawing.Point(458, 18)
        Me.WaiterMtoButton.Name = "WaiterMtoButton"
        Me.WaiterMtoButton.Size = New System.Drawing.Size(24, 22)
        Me.WaiterMtoButton.TabIndex = 4
        '
        'LblMaxiPantalla_Defecto
        '
        Me.LblMaxiPantalla_Defecto.Location = New System.Drawing.Point(8, 45)
        Me.LblMaxiPantalla_Defecto.Name = "LblMaxiPantalla_Defecto"
        Me.LblMaxiPantalla_Defecto.Size = New System.Drawing.Size(140, 20)
        Me.LblMaxiPantalla_Defecto.TabIndex = 5
        '
        'MaxiPantalla_Defecto
        '
        Me.MaxiPantalla_Defecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "MaxiPantalla_Defecto", True))
        Me.MaxiPantalla_Defecto.Location = New System.Drawing.Point(152, 45)
        Me.MaxiPantalla_Defecto.Name = "MaxiPantalla_Defecto"
        Me.MaxiPantalla_Defecto.Size = New System.Drawing.Size(70, 21)
        Me.MaxiPantalla_Defecto.TabIndex = 6
        '
        'MaxiScreenSearchButton
        '
        Me.MaxiScreenSearchButton.Location = New System.Drawing.Point(226, 45)
        Me.MaxiScreenSearchButton.Name = "MaxiScreenSearchButton"
        Me.MaxiScreenSearchButton.Size = New System.Drawing.Size(24, 22)
        Me.MaxiScreenSearchButton.TabIndex = 7
        '
        'MaxiScreenLabel
        '
        Me.MaxiScreenLabel.Location = New System.Drawing.Point(254, 45)
        Me.MaxiScreenLabel.Name = "MaxiScreenLabel"
        Me.MaxiScreenLabel.Size = New System.Drawing.Size(200, 20)
        Me.MaxiScreenLabel.TabIndex = 8
        '
        'LblDescuento
        '
        Me.LblDescuento.Location = New System.Drawing.Point(8, 72)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(140, 20)
        Me.LblDescuento.TabIndex = 9
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(152, 72)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(70, 21)
        Me.Descuento.TabIndex = 10
        '
        'Cantidad_Sola
        '
        Me.Cantidad_Sola.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Cantidad_Sola", True))
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = ""
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = ""
        Me.Cantidad_Sola.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.Cantidad_Sola.Location = New System.Drawing.Point(8, 98)
        Me.Cantidad_Sola.Name = "Cantidad_Sola"
        Me.Cantidad_Sola.Size = New System.Drawing.Size(400, 44)
        Me.Cantidad_Sola.TabIndex = 11
        '
        'Imprimir_Ticket
        '
        Me.Imprimir_Ticket.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Imprimir_Ticket", True))
        Me.Imprimir_Ticket.Location = New System.Drawing.Point(8, 147)
        Me.Imprimir_Ticket.Name = "Imprimir_Ticket"
        Me.Imprimir_Ticket.Size = New System.Drawing.Size(400, 20)
        Me.Imprimir_Ticket.TabIndex = 12
        '
        'Con_Dto_Linea
        '
        Me.Con_Dto_Linea.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Con_Dto_Linea", True))
        Me.Con_Dto_Linea.Location = New System.Drawing.Point(8, 172)
        Me.Con_Dto_Linea.Name = "Con_Dto_Linea"
        Me.Con_Dto_Linea.Size = New System.Drawing.Size(400, 20)
        Me.Con_Dto_Linea.TabIndex = 13
        '
        'Entrada_Deposito
        '
        Me.Entrada_Deposito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Entrada_Deposito", True))
        Me.Entrada_Deposito.Location = New System.Drawing.Point(8, 197)
        Me.Entrada_Deposito.Name = "Entrada_Deposito"
        Me.Entrada_Deposito.Size = New System.Drawing.Size(400, 20)
        Me.Entrada_Deposito.TabIndex = 14
        '
        'Control_Empleados
        '
        Me.Control_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Control_Empleados", True))
        Me.Control_Empleados.Location = New System.Drawing.Point(8, 222)
        Me.Control_Empleados.Name = "Control_Empleados"
        Me.Control_Empleados.Size = New System.Drawing.Size(400, 20)
        Me.Control_Empleados.TabIndex = 15
        '
        'No_Permitir_Cambio_Empleado_Por_Operacion
        '
        Me.No_Permitir_Cambio_Empleado_Por_Operacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "No_Permitir_Cambio_Empleado_Por_Operacion", True))
        Me.No_Permitir_Cambio_Empleado_Por_Operacion.Location = New System.Drawing.Point(8, 247)
        Me.No_Permitir_Cambio_Empleado_Por_Operacion.Name = "No_Permitir_Cambio_Empleado_Por_Operacion"
        Me.No_Permitir_Cambio_Empleado_Por_Operacion.Size = New System.Drawing.Size(400, 20)
        Me.No_Permitir_Cambio_Empleado_Por_Operacion.TabIndex = 16
        '
        'Recuperar_Empleado_Ultima_Linea
        '
        Me.Recuperar_Empleado_Ultima_Linea.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Recuperar_Empleado_Ultima_Linea", True))
        Me.Recuperar_Empleado_Ultima_Linea.Location = New System.Drawing.Point(8, 272)
        Me.Recuperar_Empleado_Ultima_Linea.Name = "Recuperar_Empleado_Ultima_Linea"
        Me.Recuperar_Empleado_Ultima_Linea.Size = New System.Drawing.Size(400, 20)
        Me.Recuperar_Empleado_Ultima_Linea.TabIndex = 17
        '
        'gbGrupo2
        '
        Me.gbGrupo2.Controls.Add(Me.LblCamarero_Defecto)
        Me.gbGrupo2.Controls.Add(Me.Camarero_Defecto)
        Me.gbGrupo2.Controls.Add(Me.WaiterSearchButton)
        Me.gbGrupo2.Controls.Add(Me.WaiterLabel)
        Me.gbGrupo2.Controls.Add(Me.WaiterMtoButton)
        Me.gbGrupo2.Controls.Add(Me.LblMaxiPantalla_Defecto)
        Me.gbGrupo2.Controls.Add(Me.MaxiPantalla_Defecto)
        Me.gbGrupo2.Controls.Add(Me.MaxiScreenSearchButton)
        Me.gbGrupo2.Controls.Add(Me.MaxiScreenLabel)
        Me.gbGrupo2.Controls.Add(Me.LblDescuento)
        Me.gbGrupo2.Controls.Add(Me.Descuento)
        Me.gbGrupo2.Controls.Add(Me.Cantidad_Sola)
        Me.gbGrupo2.Controls.Add(Me.Imprimir_Ticket)
        Me.gbGrupo2.Controls.Add(Me.Con_Dto_Linea)
        Me.gbGrupo2.Controls.Add(Me.Entrada_Deposito)
        Me.gbGrupo2.Controls.Add(Me.Control_Empleados)
        Me.gbGrupo2.Controls.Add(Me.No_Permitir_Cambio_Empleado_Por_Operacion)
        Me.gbGrupo2.Controls.Add(Me.Recuperar_Empleado_Ultima_Linea)
        Me.gbGrupo2.Location = New System.Drawing.Point(8, 8)
        Me.gbGrupo2.Name = "gbGrupo2"
        Me.gbGrupo2.Size = New System.Drawing.Size(440, 303)
        Me.gbGrupo2.TabIndex = 18
        Me.gbGrupo2.TabStop = False
        '
        'No_Cerrar_Dias_Si_Tickets_Aparcados
        '
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "No_Cerrar_Dias_Si_Tickets_Aparcados", True))
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados.Location = New System.Drawing.Point(8, 18)
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados.Name = "No_Cerrar_Dias_Si_Tickets_Aparcados"
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados.Size = New System.Drawing.Size(400, 20)
        Me.No_Cerrar_Dias_Si_Tickets_Aparcados.TabIndex = 19
        '
        'No_Cerrar_Dia_Si_Mesa_Con_Saldo
        '
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "No_Cerrar_Dia_Si_Mesa_Con_Saldo", True))
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo.Location = New System.Drawing.Point(8, 43)
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo.Name = "No_Cerrar_Dia_Si_Mesa_Con_Saldo"
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo.Size = New System.Drawing.Size(400, 20)
        Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo.TabIndex = 20
        '
        'No_Cerrar_Turno_Si_Tickets_Aparcados
        '
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "No_Cerrar_Turno_Si_Tickets_Aparcados", True))
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados.Location = New System.Drawing.Point(8, 68)
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados.Name = "No_Cerrar_Turno_Si_Tickets_Aparcados"
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados.Size = New System.Drawing.Size(400, 20)
        Me.No_Cerrar_Turno_Si_Tickets_Aparcados.TabIndex = 21
        '
        'No_Cerrar_Turno_Si_Mesa_Con_Saldo
        '
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "No_Cerrar_Turno_Si_Mesa_Con_Saldo", True))
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo.Location = New System.Drawing.Point(8, 93)
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo.Name = "No_Cerrar_Turno_Si_Mesa_Con_Saldo"
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo.Size = New System.Drawing.Size(400, 20)
        Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo.TabIndex = 22
        '
        'Cerrar_Sin_Imprimir
        '
        Me.Cerrar_Sin_Imprimir.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Cerrar_Sin_Imprimir", True))
        Me.Cerrar_Sin_Imprimir.Location = New System.Drawing.Point(8, 118)
        Me.Cerrar_Sin_Imprimir.Name = "Cerrar_Sin_Imprimir"
        Me.Cerrar_Sin_Imprimir.Size = New System.Drawing.Size(400, 20)
        Me.Cerrar_Sin_Imprimir.TabIndex = 23
        '
        'CloseOptionsGroup
        '
        Me.CloseOptionsGroup.Controls.Add(Me.No_Cerrar_Dias_Si_Tickets_Aparcados)
        Me.CloseOptionsGroup.Controls.Add(Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo)
        Me.CloseOptionsGroup.Controls.Add(Me.No_Cerrar_Turno_Si_Tickets_Aparcados)
        Me.CloseOptionsGroup.Controls.Add(Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo)
        Me.CloseOptionsGroup.Controls.Add(Me.Cerrar_Sin_Imprimir)
        Me.CloseOptionsGroup.Location = New System.Drawing.Point(8, 317)
        Me.CloseOptionsGroup.Name = "CloseOptionsGroup"
        Me.CloseOptionsGroup.Size = New System.Drawing.Size(440, 149)
        Me.CloseOptionsGroup.TabIndex = 24
        Me.CloseOptionsGroup.TabStop = False
        '
        'Sistema_Acsesos
        '
        Me.Sistema_Acsesos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Sistema_Acsesos", True))
        ValueListItem3.DataValue = 0
        ValueListItem3.DisplayText = ""
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = ""
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = ""
        Me.Sistema_Acsesos.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5})
        Me.Sistema_Acsesos.Location = New System.Drawing.Point(8, 18)
        Me.Sistema_Acsesos.Name = "Sistema_Acsesos"
        Me.Sistema_Acsesos.Size = New System.Drawing.Size(400, 66)
        Me.Sistema_Acsesos.TabIndex = 25
        '
        'AccessGroup
        '
        Me.AccessGroup.Controls.Add(Me.Sistema_Acsesos)
        Me.AccessGroup.Location = New System.Drawing.Point(458, 8)
        Me.AccessGroup.Name = "AccessGroup"
        Me.AccessGroup.Size = New System.Drawing.Size(440, 95)
        Me.AccessGroup.TabIndex = 26
        Me.AccessGroup.TabStop = False
        '
        'Peticion_Cambio
        '
        Me.Peticion_Cambio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Peticion_Cambio", True))
        ValueListItem6.DataValue = 0
        ValueListItem6.DisplayText = ""
        ValueListItem7.DataValue = 1
        ValueListItem7.DisplayText = ""
        ValueListItem8.DataValue = 2
        ValueListItem8.DisplayText = ""
        Me.Peticion_Cambio.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem6, ValueListItem7, ValueListItem8})
        Me.Peticion_Cambio.Location = New System.Drawing.Point(8, 18)
        Me.Peticion_Cambio.Name = "Peticion_Cambio"
        Me.Peticion_Cambio.Size = New System.Drawing.Size(400, 66)
        Me.Peticion_Cambio.TabIndex = 27
        '
        'LblPeticion_Cambio_Mesas
        '
        Me.LblPeticion_Cambio_Mesas.Location = New System.Drawing.Point(8, 89)
        Me.LblPeticion_Cambio_Mesas.Name = "LblPeticion_Cambio_Mesas"
        Me.LblPeticion_Cambio_Mesas.Size = New System.Drawing.Size(140, 20)
        Me.LblPeticion_Cambio_Mesas.TabIndex = 28
        '
        'Peticion_Cambio_Mesas
        '
        Me.Peticion_Cambio_Mesas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Peticion_Cambio_Mesas", True))
        ValueListItem9.DataValue = 0
        ValueListItem9.DisplayText = ""
        ValueListItem10.DataValue = 1
        ValueListItem10.DisplayText = ""
        ValueListItem11.DataValue = 2
        ValueListItem11.DisplayText = ""
        Me.Peticion_Cambio_Mesas.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem11})
        Me.Peticion_Cambio_Mesas.Location = New System.Drawing.Point(8, 114)
        Me.Peticion_Cambio_Mesas.Name = "Peticion_Cambio_Mesas"
        Me.Peticion_Cambio_Mesas.Size = New System.Drawing.Size(400, 66)
        Me.Peticion_Cambio_Mesas.TabIndex = 29
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Peticion_Cambio)
        Me.GroupBox20.Controls.Add(Me.LblPeticion_Cambio_Mesas)
        Me.GroupBox20.Controls.Add(Me.Peticion_Cambio_Mesas)
        Me.GroupBox20.Location = New System.Drawing.Point(458, 109)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(440, 191)
        Me.GroupBox20.TabIndex = 30
        Me.GroupBox20.TabStop = False
        '
        'ShiftsGrid
        '
        Me.ShiftsGrid.DataSource = Me.bsDatos1
        Me.ShiftsGrid.Location = New System.Drawing.Point(8, 18)
        Me.ShiftsGrid.Name = "ShiftsGrid"
        Me.ShiftsGrid.Size = New System.Drawing.Size(420, 200)
        Me.ShiftsGrid.TabIndex = 31
        '
        'gbGrupo3
        '
        Me.gbGrupo3.Controls.Add(Me.ShiftsGrid)
        Me.gbGrupo3.Location = New System.Drawing.Point(458, 306)
        Me.gbGrupo3.Name = "gbGrupo3"
        Me.gbGrupo3.Size = New System.Drawing.Size(440, 229)
        Me.gbGrupo3.TabIndex = 32
        Me.gbGrupo3.TabStop = False
        '
        'ReceiptNumberCaption
        '
        Me.ReceiptNumberCaption.Location = New System.Drawing.Point(8, 8)
        Me.ReceiptNumberCaption.Name = "ReceiptNumberCaption"
        Me.ReceiptNumberCaption.Size = New System.Drawing.Size(140, 20)
        Me.ReceiptNumberCaption.TabIndex = 33
        '
        'Series1Editor
        '
        Me.Series1Editor.Location = New System.Drawing.Point(152, 8)
        Me.Series1Editor.Name = "Series1Editor"
        Me.Series1Editor.Size = New System.Drawing.Size(70, 21)
        Me.Series1Editor.TabIndex = 34
        '
        'Series1SearchButton
        '
        Me.Series1SearchButton.Location = New System.Drawing.Point(226, 8)
        Me.Series1SearchButton.Name = "Series1SearchButton"
        Me.Series1SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Series1SearchButton.TabIndex = 35
        '
        'Series1Label
        '
        Me.Series1Label.Location = New System.Drawing.Point(254, 8)
        Me.Series1Label.Name = "Series1Label"
        Me.Series1Label.Size = New System.Drawing.Size(200, 20)
        Me.Series1Label.TabIndex = 36
        '
        'Series1MtoButton
        '
        Me.Series1MtoButton.Location = New System.Drawing.Point(458, 8)
        Me.Series1MtoButton.Name = "Series1MtoButton"
        Me.Series1MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Series1MtoButton.TabIndex = 37
        '
        'TicketTextCaption
        '
        Me.TicketTextCaption.Location = New System.Drawing.Point(8, 35)
        Me.TicketTextCaption.Name = "TicketTextCaption"
        Me.TicketTextCaption.Size = New System.Drawing.Size(140, 20)
        Me.TicketTextCaption.TabIndex = 38
        '
        'Series2Editor
        '
        Me.Series2Editor.Location = New System.Drawing.Point(152, 35)
        Me.Series2Editor.Name = "Series2Editor"
        Me.Series2Editor.Size = New System.Drawing.Size(70, 21)
        Me.Series2Editor.TabIndex = 39
        '
        'Series2SearchButton
        '
        Me.Series2SearchButton.Location = New System.Drawing.Point(226, 35)
        Me.Series2SearchButton.Name = "Series2SearchButton"
        Me.Series2SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Series2SearchButton.TabIndex = 40
        '
        'Series2Label
        '
        Me.Series2Label.Location = New System.Drawing.Point(254, 35)
        Me.Series2Label.Name = "Series2Label"
        Me.Series2Label.Size = New System.Drawing.Size(200, 20)
        Me.Series2Label.TabIndex = 41
        '
        'Series2MtoButton
        '
        Me.Series2MtoButton.Location = New System.Drawing.Point(458, 35)
        Me.Series2MtoButton.Name = "Series2MtoButton"
        Me.Series2MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Series2MtoButton.TabIndex = 42
        '
        'LblImpresora_Tickets
        '
        Me.LblImpresora_Tickets.Location = New System.Drawing.Point(8, 18)
        Me.LblImpresora_Tickets.Name = "LblImpresora_Tickets"
        Me.LblImpresora_Tickets.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Tickets.TabIndex = 43
        '
        'TicketCopiesEditor
        '
        Me.TicketCopiesEditor.Location = New System.Drawing.Point(152, 18)
        Me.TicketCopiesEditor.Name = "TicketCopiesEditor"
        Me.TicketCopiesEditor.Size = New System.Drawing.Size(70, 21)
        Me.TicketCopiesEditor.TabIndex = 44
        '
        'ReceiptLookupButton
        '
        Me.ReceiptLookupButton.Location = New System.Drawing.Point(226, 18)
        Me.ReceiptLookupButton.Name = "ReceiptLookupButton"
        Me.ReceiptLookupButton.Size = New System.Drawing.Size(24, 22)
        Me.ReceiptLookupButton.TabIndex = 45
        '
        'ReceiptLabel
        '
        Me.ReceiptLabel.Location = New System.Drawing.Point(254, 18)
        Me.ReceiptLabel.Name = "ReceiptLabel"
        Me.ReceiptLabel.Size = New System.Drawing.Size(200, 20)
        Me.ReceiptLabel.TabIndex = 46
        '
        'ReceiptMaintenanceButton
        '
        Me.ReceiptMaintenanceButton.Location = New System.Drawing.Point(458, 18)
        Me.ReceiptMaintenanceButton.Name = "ReceiptMaintenanceButton"
        Me.ReceiptMaintenanceButton.Size = New System.Drawing.Size(24, 22)
        Me.ReceiptMaintenanceButton.TabIndex = 47
        '
        'LblImpresora_Comprobante_Tic
        '
        Me.LblImpresora_Comprobante_Tic.Location = New System.Drawing.Point(8, 45)
        Me.LblImpresora_Comprobante_Tic.Name = "LblImpresora_Comprobante_Tic"
        Me.LblImpresora_Comprobante_Tic.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Comprobante_Tic.TabIndex = 48
        '
        'ReceiptCopiesEditor
        '
        Me.ReceiptCopiesEditor.Location = New System.Drawing.Point(152, 45)
        Me.ReceiptCopiesEditor.Name = "ReceiptCopiesEditor"
        Me.ReceiptCopiesEditor.Size = New System.Drawing.Size(70, 21)
        Me.ReceiptCopiesEditor.TabIndex = 49
        '
        'TicketLookupButton
        '
        Me.TicketLookupButton.Location = New System.Drawing.Point(226, 45)
        Me.TicketLookupButton.Name = "TicketLookupButton"
        Me.TicketLookupButton.Size = New System.Drawing.Size(24, 22)
        Me.TicketLookupButton.TabIndex = 50
        '
        'TicketLabel
        '
        Me.TicketLabel.Location = New System.Drawing.Point(254, 45)
        Me.TicketLabel.Name = "TicketLabel"
        Me.TicketLabel.Size = New System.Drawing.Size(200, 20)
        Me.TicketLabel.TabIndex = 51
        '
        'TicketMaintenanceButton
        '
        Me.TicketMaintenanceButton.Location = New System.Drawing.Point(458, 45)
        Me.TicketMaintenanceButton.Name = "TicketMaintenanceButton"
        Me.TicketMaintenanceButton.Size = New System.Drawing.Size(24, 22)
        Me.TicketMaintenanceButton.TabIndex = 52
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 20)
        Me.Label22.TabIndex = 53
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LblImpresora_Tickets)
        Me.GroupBox7.Controls.Add(Me.TicketCopiesEditor)
        Me.GroupBox7.Controls.Add(Me.ReceiptLookupButton)
        Me.GroupBox7.Controls.Add(Me.ReceiptLabel)
        Me.GroupBox7.Controls.Add(Me.ReceiptMaintenanceButton)
        Me.GroupBox7.Controls.Add(Me.LblImpresora_Comprobante_Tic)
        Me.GroupBox7.Controls.Add(Me.ReceiptCopiesEditor)
        Me.GroupBox7.Controls.Add(Me.TicketLookupButton)
        Me.GroupBox7.Controls.Add(Me.TicketLabel)
        Me.GroupBox7.Controls.Add(Me.TicketMaintenanceButton)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 66)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(440, 103)
        Me.GroupBox7.TabIndex = 54
        Me.GroupBox7.TabStop = False
        '
        'LblImpresora_Tickets_Mesas
        '
        Me.LblImpresora_Tickets_Mesas.Location = New System.Drawing.Point(8, 18)
        Me.LblImpresora_Tickets_Mesas.Name = "LblImpresora_Tickets_Mesas"
        Me.LblImpresora_Tickets_Mesas.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Tickets_Mesas.TabIndex = 55
        '
        'NumberingEditor
        '
        Me.NumberingEditor.Location = New System.Drawing.Point(152, 18)
        Me.NumberingEditor.Name = "NumberingEditor"
        Me.NumberingEditor.Size = New System.Drawing.Size(70, 21)
        Me.NumberingEditor.TabIndex = 56
        '
        'DesignLookupButton
        '
        Me.DesignLookupButton.Location = New System.Drawing.Point(226, 18)
        Me.DesignLookupButton.Name = "DesignLookupButton"
        Me.DesignLookupButton.Size = New System.Drawing.Size(24, 22)
        Me.DesignLookupButton.TabIndex = 57
        '
        'DesignLabel
        '
        Me.DesignLabel.Location = New System.Drawing.Point(254, 18)
        Me.DesignLabel.Name = "DesignLabel"
        Me.DesignLabel.Size = New System.Drawing.Size(200, 20)
        Me.DesignLabel.TabIndex = 58
        '
        'DesignMaintenanceButton
        '
        Me.DesignMaintenanceButton.Location = New System.Drawing.Point(458, 18)
        Me.DesignMaintenanceButton.Name = "DesignMaintenanceButton"
        Me.DesignMaintenanceButton.Size = New System.Drawing.Size(24, 22)
        Me.DesignMaintenanceButton.TabIndex = 59
        '
        'LblImpresora_Comprobante_TicMesas
        '
        Me.LblImpresora_Comprobante_TicMesas.Location = New System.Drawing.Point(8, 45)
        Me.LblImpresora_Comprobante_TicMesas.Name = "LblImpresora_Comprobante_TicMesas"
        Me.LblImpresora_Comprobante_TicMesas.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Comprobante_TicMesas.TabIndex = 60
        '
        'RepeatMaxEditor
        '
        Me.RepeatMaxEditor.Location = New System.Drawing.Point(152, 45)
        Me.RepeatMaxEditor.Name = "RepeatMaxEditor"
        Me.RepeatMaxEditor.Size = New System.Drawing.Size(70, 21)
        Me.RepeatMaxEditor.TabIndex = 61
        '
        'NumberingLookupButton
        '
        Me.NumberingLookupButton.Location = New System.Drawing.Point(226, 45)
        Me.NumberingLookupButton.Name = "NumberingLookupButton"
        Me.NumberingLookupButton.Size = New System.Drawing.Size(24, 22)
        Me.NumberingLookupButton.TabIndex = 62
        '
        'NumberingLabel
        '
        Me.NumberingLabel.Location = New System.Drawing.Point(254, 45)
        Me.NumberingLabel.Name = "NumberingLabel"
        Me.NumberingLabel.Size = New System.Drawing.Size(200, 20)
        Me.NumberingLabel.TabIndex = 63
        '
        'NumberingMaintenanceButton
        '
        Me.NumberingMaintenanceButton.Location = New System.Drawing.Point(458, 45)
        Me.NumberingMaintenanceButton.Name = "NumberingMaintenanceButton"
        Me.NumberingMaintenanceButton.Size = New System.Drawing.Size(24, 22)
        Me.NumberingMaintenanceButton.TabIndex = 64
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 72)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 20)
        Me.Label24.TabIndex = 65
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.LblImpresora_Tickets_Mesas)
        Me.GroupBox19.Controls.Add(Me.NumberingEditor)
        Me.GroupBox19.Controls.Add(Me.DesignLookupButton)
        Me.GroupBox19.Controls.Add(Me.DesignLabel)
        Me.GroupBox19.Controls.Add(Me.DesignMaintenanceButton)
        Me.GroupBox19.Controls.Add(Me.LblImpresora_Comprobante_TicMesas)
        Me.GroupBox19.Controls.Add(Me.RepeatMaxEditor)
        Me.GroupBox19.Controls.Add(Me.NumberingLookupButton)
        Me.GroupBox19.Controls.Add(Me.NumberingLabel)
        Me.GroupBox19.Controls.Add(Me.NumberingMaintenanceButton)
        Me.GroupBox19.Controls.Add(Me.Label24)
        Me.GroupBox19.Location = New System.Drawing.Point(8, 175)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(440, 103)
        Me.GroupBox19.TabIndex = 66
        Me.GroupBox19.TabStop = False
        '
        'lblTexto1
        '
        Me.lblTexto1.Location = New System.Drawing.Point(8, 18)
        Me.lblTexto1.Name = "lblTexto1"
        Me.lblTexto1.Size = New System.Drawing.Size(140, 20)
        Me.lblTexto1.TabIndex = 67
        '
        'RectifyingSeriesEditor
        '
        Me.RectifyingSeriesEditor.Location = New System.Drawing.Point(152, 18)
        Me.RectifyingSeriesEditor.Name = "RectifyingSeriesEditor"
        Me.RectifyingSeriesEditor.Size = New System.Drawing.Size(70, 21)
        Me.RectifyingSeriesEditor.TabIndex = 68
        '
        'RectifyingSeriesSearchButton
        '
        Me.RectifyingSeriesSearchButton.Location = New System.Drawing.Point(226, 18)
        Me.RectifyingSeriesSearchButton.Name = "RectifyingSeriesSearchButton"
        Me.RectifyingSeriesSearchButton.Size = New System.Drawing.Size(24, 22)
        Me.RectifyingSeriesSearchButton.TabIndex = 69
        '
        'LblSerieRectificativa
        '
        Me.LblSerieRectificativa.Location = New System.Drawing.Point(254, 18)
        Me.LblSerieRectificativa.Name = "LblSerieRectificativa"
        Me.LblSerieRectificativa.Size = New System.Drawing.Size(200, 20)
        Me.LblSerieRectificativa.TabIndex = 70
        '
        'RectifyingSeriesMtoButton
        '
        Me.RectifyingSeriesMtoButton.Location = New System.Drawing.Point(458, 18)
        Me.RectifyingSeriesMtoButton.Name = "RectifyingSeriesMtoButton"
        Me.RectifyingSeriesMtoButton.Size = New System.Drawing.Size(24, 22)
        Me.RectifyingSeriesMtoButton.TabIndex = 71
        '
        'Impresora_Fra_RectificativasLabel
        '
        Me.Impresora_Fra_RectificativasLabel.Location = New System.Drawing.Point(8, 45)
        Me.Impresora_Fra_RectificativasLabel.Name = "Impresora_Fra_RectificativasLabel"
        Me.Impresora_Fra_RectificativasLabel.Size = New System.Drawing.Size(140, 20)
        Me.Impresora_Fra_RectificativasLabel.TabIndex = 72
        '
        'Impresora_Fra_Rectificativas
        '
        Me.Impresora_Fra_Rectificativas.Location = New System.Drawing.Point(152, 45)
        Me.Impresora_Fra_Rectificativas.Name = "Impresora_Fra_Rectificativas"
        Me.Impresora_Fra_Rectificativas.Size = New System.Drawing.Size(70, 21)
        Me.Impresora_Fra_Rectificativas.TabIndex = 73
        '
        'ExtraPrinterLookupButton
        '
        Me.ExtraPrinterLookupButton.Location = New System.Drawing.Point(226, 45)
        Me.ExtraPrinterLookupButton.Name = "ExtraPrinterLookupButton"
        Me.ExtraPrinterLookupButton.Size = New System.Drawing.Size(24, 22)
        Me.ExtraPrinterLookupButton.TabIndex = 74
        '
        'ExtraPrinterLabel
        '
        Me.ExtraPrinterLabel.Location = New System.Drawing.Point(254, 45)
        Me.ExtraPrinterLabel.Name = "ExtraPrinterLabel"
        Me.ExtraPrinterLabel.Size = New System.Drawing.Size(200, 20)
        Me.ExtraPrinterLabel.TabIndex = 75
        '
        'ExtraPrinterMaintenanceButton
        '
        Me.ExtraPrinterMaintenanceButton.Location = New System.Drawing.Point(458, 45)
        Me.ExtraPrinterMaintenanceButton.Name = "ExtraPrinterMaintenanceButton"
        Me.ExtraPrinterMaintenanceButton.Size = New System.Drawing.Size(24, 22)
        Me.ExtraPrinterMaintenanceButton.TabIndex = 76
        '
        'gbGrupo1
        '
        Me.gbGrupo1.Controls.Add(Me.lblTexto1)
        Me.gbGrupo1.Controls.Add(Me.RectifyingSeriesEditor)
        Me.gbGrupo1.Controls.Add(Me.RectifyingSeriesSearchButton)
        Me.gbGrupo1.Controls.Add(Me.LblSerieRectificativa)
        Me.gbGrupo1.Controls.Add(Me.RectifyingSeriesMtoButton)
        Me.gbGrupo1.Controls.Add(Me.Impresora_Fra_RectificativasLabel)
        Me.gbGrupo1.Controls.Add(Me.Impresora_Fra_Rectificativas)
        Me.gbGrupo1.Controls.Add(Me.ExtraPrinterLookupButton)
        Me.gbGrupo1.Controls.Add(Me.ExtraPrinterLabel)
        Me.gbGrupo1.Controls.Add(Me.ExtraPrinterMaintenanceButton)
        Me.gbGrupo1.Location = New System.Drawing.Point(8, 284)
        Me.gbGrupo1.Name = "gbGrupo1"
        Me.gbGrupo1.Size = New System.Drawing.Size(440, 78)
        Me.gbGrupo1.TabIndex = 77
        Me.gbGrupo1.TabStop = False
        '
        'Aparca_Tic_Empleado
        '
        Me.Aparca_Tic_Empleado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Aparca_Tic_Empleado", True))
        Me.Aparca_Tic_Empleado.Location = New System.Drawing.Point(8, 18)
        Me.Aparca_Tic_Empleado.Name = "Aparca_Tic_Empleado"
        Me.Aparca_Tic_Empleado.Size = New System.Drawing.Size(400, 20)
        Me.Aparca_Tic_Empleado.TabIndex = 78
        '
        'Coment_Tic_Aparcados
        '
        Me.Coment_Tic_Aparcados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Coment_Tic_Aparcados", True))
        Me.Coment_Tic_Aparcados.Location = New System.Drawing.Point(8, 43)
        Me.Coment_Tic_Aparcados.Name = "Coment_Tic_Aparcados"
        Me.Coment_Tic_Aparcados.Size = New System.Drawing.Size(400, 20)
        Me.Coment_Tic_Aparcados.TabIndex = 79
        '
        'Imprimir_Comprobante_Aparcar
        '
        Me.Imprimir_Comprobante_Aparcar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Imprimir_Comprobante_Aparcar", True))
        Me.Imprimir_Comprobante_Aparcar.Location = New System.Drawing.Point(8, 68)
        Me.Imprimir_Comprobante_Aparcar.Name = "Imprimir_Comprobante_Aparcar"
        Me.Imprimir_Comprobante_Aparcar.Size = New System.Drawing.Size(400, 20)
        Me.Imprimir_Comprobante_Aparcar.TabIndex = 80
        '
        'Impresora_Comprobante_Tic_AparcLabel
        '
        Me.Impresora_Comprobante_Tic_AparcLabel.Location = New System.Drawing.Point(8, 93)
        Me.Impresora_Comprobante_Tic_AparcLabel.Name = "Impresora_Comprobante_Tic_AparcLabel"
        Me.Impresora_Comprobante_Tic_AparcLabel.Size = New System.Drawing.Size(140, 20)
        Me.Impresora_Comprobante_Tic_AparcLabel.TabIndex = 81
        '
        'Impresora_Comprobante_Tic_Aparc
        '
        Me.Impresora_Comprobante_Tic_Aparc.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Impresora_Comprobante_Tic_Aparc", True))
        Me.Impresora_Comprobante_Tic_Aparc.Location = New System.Drawing.Point(152, 93)
        Me.Impresora_Comprobante_Tic_Aparc.Name = "Impresora_Comprobante_Tic_Aparc"
        Me.Impresora_Comprobante_Tic_Aparc.Size = New System.Drawing.Size(70, 21)
        Me.Impresora_Comprobante_Tic_Aparc.TabIndex = 82
        '
        'PrintersLookupButton
        '
        Me.PrintersLookupButton.Location = New System.Drawing.Point(226, 93)
        Me.PrintersLookupButton.Name = "PrintersLookupButton"
        Me.PrintersLookupButton.Size = New System.Drawing.Size(24, 22)
        Me.PrintersLookupButton.TabIndex = 83
        '
        'PrintersLabel
        '
        Me.PrintersLabel.Location = New System.Drawing.Point(254, 93)
        Me.PrintersLabel.Name = "PrintersLabel"
        Me.PrintersLabel.Size = New System.Drawing.Size(200, 20)
        Me.PrintersLabel.TabIndex = 84
        '
        'PrintersMaintenanceButton
        '
        Me.PrintersMaintenanceButton.Location = New System.Drawing.Point(458, 93)
        Me.PrintersMaintenanceButton.Name = "PrintersMaintenanceButton"
        Me.PrintersMaintenanceButton.Size = New System.Drawing.Size(24, 22)
        Me.PrintersMaintenanceButton.TabIndex = 85
        '
        'DesignTicketCaption
        '
        Me.DesignTicketCaption.Location = New System.Drawing.Point(8, 120)
        Me.DesignTicketCaption.Name = "DesignTicketCaption"
        Me.DesignTicketCaption.Size = New System.Drawing.Size(140, 20)
        Me.DesignTicketCaption.TabIndex = 86
        '
        'Diseno_Comprobante_Tic_Aparc
        '
        Me.Diseno_Comprobante_Tic_Aparc.Location = New System.Drawing.Point(152, 120)
        Me.Diseno_Comprobante_Tic_Aparc.Name = "Diseno_Comprobante_Tic_Aparc"
        Me.Diseno_Comprobante_Tic_Aparc.Size = New System.Drawing.Size(200, 20)
        Me.Diseno_Comprobante_Tic_Aparc.TabIndex = 87
        '
        'ReceiptPrintersGroup
        '
        Me.ReceiptPrintersGroup.Controls.Add(Me.Aparca_Tic_Empleado)
        Me.ReceiptPrintersGroup.Controls.Add(Me.Coment_Tic_Aparcados)
        Me.ReceiptPrintersGroup.Controls.Add(Me.Imprimir_Comprobante_Aparcar)
        Me.ReceiptPrintersGroup.Controls.Add(Me.Impresora_Comprobante_Tic_AparcLabel)
        Me.ReceiptPrintersGroup.Controls.Add(Me.Impresora_Comprobante_Tic_Aparc)
        Me.ReceiptPrintersGroup.Controls.Add(Me.PrintersLookupButton)
        Me.ReceiptPrintersGroup.Controls.Add(Me.PrintersLabel)
        Me.ReceiptPrintersGroup.Controls.Add(Me.PrintersMaintenanceButton)
        Me.ReceiptPrintersGroup.Controls.Add(Me.DesignTicketCaption)
        Me.ReceiptPrintersGroup.Controls.Add(Me.Diseno_Comprobante_Tic_Aparc)
        Me.ReceiptPrintersGroup.Location = New System.Drawing.Point(458, 8)
        Me.ReceiptPrintersGroup.Name = "ReceiptPrintersGroup"
        Me.ReceiptPrintersGroup.Size = New System.Drawing.Size(440, 151)
        Me.ReceiptPrintersGroup.TabIndex = 88
        Me.ReceiptPrintersGroup.TabStop = False
        '
        'LblComentario_Repeticiones_TicFac
        '
        Me.LblComentario_Repeticiones_TicFac.Location = New System.Drawing.Point(8, 18)
        Me.LblComentario_Repeticiones_TicFac.Name = "LblComentario_Repeticiones_TicFac"
        Me.LblComentario_Repeticiones_TicFac.Size = New System.Drawing.Size(140, 20)
        Me.LblComentario_Repeticiones_TicFac.TabIndex = 89
        '
        'Comentario_Repeticiones_TicFac
        '
        Me.Comentario_Repeticiones_TicFac.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Comentario_Repeticiones_TicFac", True))
        Me.Comentario_Repeticiones_TicFac.Location = New System.Drawing.Point(152, 18)
        Me.Comentario_Repeticiones_TicFac.Name = "Comentario_Repeticiones_TicFac"
        Me.Comentario_Repeticiones_TicFac.Size = New System.Drawing.Size(240, 21)
        Me.Comentario_Repeticiones_TicFac.TabIndex = 90
        '
        'LblNumero_Max_Repeticiones_TicFac
        '
        Me.LblNumero_Max_Repeticiones_TicFac.Location = New System.Drawing.Point(8, 44)
        Me.LblNumero_Max_Repeticiones_TicFac.Name = "LblNumero_Max_Repeticiones_TicFac"
        Me.LblNumero_Max_Repeticiones_TicFac.Size = New System.Drawing.Size(140, 20)
        Me.LblNumero_Max_Repeticiones_TicFac.TabIndex = 91
        '
        'Numero_Max_Repeticiones_TicFac
        '
        Me.Numero_Max_Repeticiones_TicFac.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Numero_Max_Repeticiones_TicFac", True))
        Me.Numero_Max_Repeticiones_TicFac.Location = New System.Drawing.Point(152, 44)
        Me.Numero_Max_Repeticiones_TicFac.Name = "Numero_Max_Repeticiones_TicFac"
        Me.Numero_Max_Repeticiones_TicFac.Size = New System.Drawing.Size(70, 21)
        Me.Numero_Max_Repeticiones_TicFac.TabIndex = 92
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 20)
        Me.Label14.TabIndex = 93
        '
        'Numero_Max_Repeticiones_Justificantes
        '
        Me.Numero_Max_Repeticiones_Justificantes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Numero_Max_Repeticiones_Justificantes", True))
        Me.Numero_Max_Repeticiones_Justificantes.Location = New System.Drawing.Point(152, 70)
        Me.Numero_Max_Repeticiones_Justificantes.Name = "Numero_Max_Repeticiones_Justificantes"
        Me.Numero_Max_Repeticiones_Justificantes.Size = New System.Drawing.Size(70, 21)
        Me.Numero_Max_Repeticiones_Justificantes.TabIndex = 94
        '
        'LblTexto_Emision_Comprobante
        '
        Me.LblTexto_Emision_Comprobante.Location = New System.Drawing.Point(8, 96)
        Me.LblTexto_Emision_Comprobante.Name = "LblTexto_Emision_Comprobante"
        Me.LblTexto_Emision_Comprobante.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Emision_Comprobante.TabIndex = 95
        '
        'Texto_Emision_Comprobante
        '
        Me.Texto_Emision_Comprobante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Emision_Comprobante", True))
        Me.Texto_Emision_Comprobante.Location = New System.Drawing.Point(152, 96)
        Me.Texto_Emision_Comprobante.Name = "Texto_Emision_Comprobante"
        Me.Texto_Emision_Comprobante.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Emision_Comprobante.TabIndex = 96
        '
        'EmissionGroup
        '
        Me.EmissionGroup.Controls.Add(Me.LblComentario_Repeticiones_TicFac)
        Me.EmissionGroup.Controls.Add(Me.Comentario_Repeticiones_TicFac)
        Me.EmissionGroup.Controls.Add(Me.LblNumero_Max_Repeticiones_TicFac)
        Me.EmissionGroup.Controls.Add(Me.Numero_Max_Repeticiones_TicFac)
        Me.EmissionGroup.Controls.Add(Me.Label14)
        Me.EmissionGroup.Controls.Add(Me.Numero_Max_Repeticiones_Justificantes)
        Me.EmissionGroup.Controls.Add(Me.LblTexto_Emision_Comprobante)
        Me.EmissionGroup.Controls.Add(Me.Texto_Emision_Comprobante)
        Me.EmissionGroup.Location = New System.Drawing.Point(458, 165)
        Me.EmissionGroup.Name = "EmissionGroup"
        Me.EmissionGroup.Size = New System.Drawing.Size(440, 128)
        Me.EmissionGroup.TabIndex = 97
        Me.EmissionGroup.TabStop = False
        '
        'Forma_Pago1
        '
        Me.Forma_Pago1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago1", True))
        Me.Forma_Pago1.Location = New System.Drawing.Point(8, 18)
        Me.Forma_Pago1.Name = "Forma_Pago1"
        Me.Forma_Pago1.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago1.TabIndex = 98
        '
        'Row9SearchButton
        '
        Me.Row9SearchButton.Location = New System.Drawing.Point(82, 18)
        Me.Row9SearchButton.Name = "Row9SearchButton"
        Me.Row9SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row9SearchButton.TabIndex = 99
        '
        'Row9Label
        '
        Me.Row9Label.Location = New System.Drawing.Point(110, 18)
        Me.Row9Label.Name = "Row9Label"
        Me.Row9Label.Size = New System.Drawing.Size(200, 20)
        Me.Row9Label.TabIndex = 100
        '
        'Row9MtoButton
        '
        Me.Row9MtoButton.Location = New System.Drawing.Point(314, 18)
        Me.Row9MtoButton.Name = "Row9MtoButton"
        Me.Row9MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row9MtoButton.TabIndex = 101
        '
        'Forma_Pago2
        '
        Me.Forma_Pago2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago2", True))
        Me.Forma_Pago2.Location = New System.Drawing.Point(8, 45)
        Me.Forma_Pago2.Name = "Forma_Pago2"
        Me.Forma_Pago2.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago2.TabIndex = 102
        '
        'Row8SearchButton
        '
        Me.Row8SearchButton.Location = New System.Drawing.Point(82, 45)
        Me.Row8SearchButton.Name = "Row8SearchButton"
        Me.Row8SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row8SearchButton.TabIndex = 103
        '
        'Row8Label
        '
        Me.Row8Label.Location = New System.Drawing.Point(110, 45)
        Me.Row8Label.Name = "Row8Label"
        Me.Row8Label.Size = New System.Drawing.Size(200, 20)
        Me.Row8Label.TabIndex = 104
        '
        'Row8MtoButton
        '
        Me.Row8MtoButton.Location = New System.Drawing.Point(314, 45)
        Me.Row8MtoButton.Name = "Row8MtoButton"
        Me.Row8MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row8MtoButton.TabIndex = 105
        '
        'Forma_Pago3
        '
        Me.Forma_Pago3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago3", True))
        Me.Forma_Pago3.Location = New System.Drawing.Point(8, 72)
        Me.Forma_Pago3.Name = "Forma_Pago3"
        Me.Forma_Pago3.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago3.TabIndex = 106
        '
        'Row7SearchButton
        '
        Me.Row7SearchButton.Location = New System.Drawing.Point(82, 72)
        Me.Row7SearchButton.Name = "Row7SearchButton"
        Me.Row7SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row7SearchButton.TabIndex = 107
        '
        'Row7Label
        '
        Me.Row7Label.Location = New System.Drawing.Point(110, 72)
        Me.Row7Label.Name = "Row7Label"
        Me.Row7Label.Size = New System.Drawing.Size(200, 20)
        Me.Row7Label.TabIndex = 108
        '
        'Row7MtoButton
        '
        Me.Row7MtoButton.Location = New System.Drawing.Point(314, 72)
        Me.Row7MtoButton.Name = "Row7MtoButton"
        Me.Row7MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row7MtoButton.TabIndex = 109
        '
        'Forma_Pago4
        '
        Me.Forma_Pago4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago4", True))
        Me.Forma_Pago4.Location = New System.Drawing.Point(8, 99)
        Me.Forma_Pago4.Name = "Forma_Pago4"
        Me.Forma_Pago4.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago4.TabIndex = 110
        '
        'Row6SearchButton
        '
        Me.Row6SearchButton.Location = New System.Drawing.Point(82, 99)
        Me.Row6SearchButton.Name = "Row6SearchButton"
        Me.Row6SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row6SearchButton.TabIndex = 111
        '
        'Row6Label
        '
        Me.Row6Label.Location = New System.Drawing.Point(110, 99)
        Me.Row6Label.Name = "Row6Label"
        Me.Row6Label.Size = New System.Drawing.Size(200, 20)
        Me.Row6Label.TabIndex = 112
        '
        'Row6MtoButton
        '
        Me.Row6MtoButton.Location = New System.Drawing.Point(314, 99)
        Me.Row6MtoButton.Name = "Row6MtoButton"
        Me.Row6MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row6MtoButton.TabIndex = 113
        '
        'Forma_Pago5
        '
        Me.Forma_Pago5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago5", True))
        Me.Forma_Pago5.Location = New System.Drawing.Point(8, 126)
        Me.Forma_Pago5.Name = "Forma_Pago5"
        Me.Forma_Pago5.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago5.TabIndex = 114
        '
        'Row5SearchButton
        '
        Me.Row5SearchButton.Location = New System.Drawing.Point(82, 126)
        Me.Row5SearchButton.Name = "Row5SearchButton"
        Me.Row5SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row5SearchButton.TabIndex = 115
        '
        'Row5Label
        '
        Me.Row5Label.Location = New System.Drawing.Point(110, 126)
        Me.Row5Label.Name = "Row5Label"
        Me.Row5Label.Size = New System.Drawing.Size(200, 20)
        Me.Row5Label.TabIndex = 116
        '
        'Row5MtoButton
        '
        Me.Row5MtoButton.Location = New System.Drawing.Point(314, 126)
        Me.Row5MtoButton.Name = "Row5MtoButton"
        Me.Row5MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row5MtoButton.TabIndex = 117
        '
        'Forma_Pago6
        '
        Me.Forma_Pago6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago6", True))
        Me.Forma_Pago6.Location = New System.Drawing.Point(8, 153)
        Me.Forma_Pago6.Name = "Forma_Pago6"
        Me.Forma_Pago6.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago6.TabIndex = 118
        '
        'Row4SearchButton
        '
        Me.Row4SearchButton.Location = New System.Drawing.Point(82, 153)
        Me.Row4SearchButton.Name = "Row4SearchButton"
        Me.Row4SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row4SearchButton.TabIndex = 119
        '
        'Row4Label
        '
        Me.Row4Label.Location = New System.Drawing.Point(110, 153)
        Me.Row4Label.Name = "Row4Label"
        Me.Row4Label.Size = New System.Drawing.Size(200, 20)
        Me.Row4Label.TabIndex = 120
        '
        'Row4MtoButton
        '
        Me.Row4MtoButton.Location = New System.Drawing.Point(314, 153)
        Me.Row4MtoButton.Name = "Row4MtoButton"
        Me.Row4MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row4MtoButton.TabIndex = 121
        '
        'Forma_Pago7
        '
        Me.Forma_Pago7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago7", True))
        Me.Forma_Pago7.Location = New System.Drawing.Point(8, 180)
        Me.Forma_Pago7.Name = "Forma_Pago7"
        Me.Forma_Pago7.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago7.TabIndex = 122
        '
        'Row3SearchButton
        '
        Me.Row3SearchButton.Location = New System.Drawing.Point(82, 180)
        Me.Row3SearchButton.Name = "Row3SearchButton"
        Me.Row3SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row3SearchButton.TabIndex = 123
        '
        'Row3Label
        '
        Me.Row3Label.Location = New System.Drawing.Point(110, 180)
        Me.Row3Label.Name = "Row3Label"
        Me.Row3Label.Size = New System.Drawing.Size(200, 20)
        Me.Row3Label.TabIndex = 124
        '
        'Row3MtoButton
        '
        Me.Row3MtoButton.Location = New System.Drawing.Point(314, 180)
        Me.Row3MtoButton.Name = "Row3MtoButton"
        Me.Row3MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row3MtoButton.TabIndex = 125
        '
        'Forma_Pago8
        '
        Me.Forma_Pago8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago8", True))
        Me.Forma_Pago8.Location = New System.Drawing.Point(8, 207)
        Me.Forma_Pago8.Name = "Forma_Pago8"
        Me.Forma_Pago8.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago8.TabIndex = 126
        '
        'Row2SearchButton
        '
        Me.Row2SearchButton.Location = New System.Drawing.Point(82, 207)
        Me.Row2SearchButton.Name = "Row2SearchButton"
        Me.Row2SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row2SearchButton.TabIndex = 127
        '
        'Row2Label
        '
        Me.Row2Label.Location = New System.Drawing.Point(110, 207)
        Me.Row2Label.Name = "Row2Label"
        Me.Row2Label.Size = New System.Drawing.Size(200, 20)
        Me.Row2Label.TabIndex = 128
        '
        'Row2MtoButton
        '
        Me.Row2MtoButton.Location = New System.Drawing.Point(314, 207)
        Me.Row2MtoButton.Name = "Row2MtoButton"
        Me.Row2MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row2MtoButton.TabIndex = 129
        '
        'Forma_Pago9
        '
        Me.Forma_Pago9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago9", True))
        Me.Forma_Pago9.Location = New System.Drawing.Point(8, 234)
        Me.Forma_Pago9.Name = "Forma_Pago9"
        Me.Forma_Pago9.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago9.TabIndex = 130
        '
        'Row1SearchButton
        '
        Me.Row1SearchButton.Location = New System.Drawing.Point(82, 234)
        Me.Row1SearchButton.Name = "Row1SearchButton"
        Me.Row1SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row1SearchButton.TabIndex = 131
        '
        'Row1Label
        '
        Me.Row1Label.Location = New System.Drawing.Point(110, 234)
        Me.Row1Label.Name = "Row1Label"
        Me.Row1Label.Size = New System.Drawing.Size(200, 20)
        Me.Row1Label.TabIndex = 132
        '
        'Row1MtoButton
        '
        Me.Row1MtoButton.Location = New System.Drawing.Point(314, 234)
        Me.Row1MtoButton.Name = "Row1MtoButton"
        Me.Row1MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row1MtoButton.TabIndex = 133
        '
        'PaymentMethodGroup
        '
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago1)
        Me.PaymentMethodGroup.Controls.Add(Me.Row9SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row9Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row9MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago2)
        Me.PaymentMethodGroup.Controls.Add(Me.Row8SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row8Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row8MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago3)
        Me.PaymentMethodGroup.Controls.Add(Me.Row7SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row7Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row7MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago4)
        Me.PaymentMethodGroup.Controls.Add(Me.Row6SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row6Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row6MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago5)
        Me.PaymentMethodGroup.Controls.Add(Me.Row5SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row5Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row5MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago6)
        Me.PaymentMethodGroup.Controls.Add(Me.Row4SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row4Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row4MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago7)
        Me.PaymentMethodGroup.Controls.Add(Me.Row3SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row3Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row3MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago8)
        Me.PaymentMethodGroup.Controls.Add(Me.Row2SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row2Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row2MtoButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Forma_Pago9)
        Me.PaymentMethodGroup.Controls.Add(Me.Row1SearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.Row1Label)
        Me.PaymentMethodGroup.Controls.Add(Me.Row1MtoButton)
        Me.PaymentMethodGroup.Location = New System.Drawing.Point(8, 8)
        Me.PaymentMethodGroup.Name = "PaymentMethodGroup"
        Me.PaymentMethodGroup.Size = New System.Drawing.Size(440, 267)
        Me.PaymentMethodGroup.TabIndex = 134
        Me.PaymentMethodGroup.TabStop = False
        '
        'Forma_Pago10
        '
        Me.Forma_Pago10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Forma_Pago10", True))
        Me.Forma_Pago10.Location = New System.Drawing.Point(8, 18)
        Me.Forma_Pago10.Name = "Forma_Pago10"
        Me.Forma_Pago10.Size = New System.Drawing.Size(70, 21)
        Me.Forma_Pago10.TabIndex = 135
        '
        'Row0SearchButton
        '
        Me.Row0SearchButton.Location = New System.Drawing.Point(82, 18)
        Me.Row0SearchButton.Name = "Row0SearchButton"
        Me.Row0SearchButton.Size = New System.Drawing.Size(24, 22)
        Me.Row0SearchButton.TabIndex = 136
        '
        'Row0Label
        '
        Me.Row0Label.Location = New System.Drawing.Point(110, 18)
        Me.Row0Label.Name = "Row0Label"
        Me.Row0Label.Size = New System.Drawing.Size(200, 20)
        Me.Row0Label.TabIndex = 137
        '
        'Row0MtoButton
        '
        Me.Row0MtoButton.Location = New System.Drawing.Point(314, 18)
        Me.Row0MtoButton.Name = "Row0MtoButton"
        Me.Row0MtoButton.Size = New System.Drawing.Size(24, 22)
        Me.Row0MtoButton.TabIndex = 138
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Forma_Pago10)
        Me.GroupBox10.Controls.Add(Me.Row0SearchButton)
        Me.GroupBox10.Controls.Add(Me.Row0Label)
        Me.GroupBox10.Controls.Add(Me.Row0MtoButton)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 281)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(440, 51)
        Me.GroupBox10.TabIndex = 139
        Me.GroupBox10.TabStop = False
        '
        'Visualizar_Camarero_Comanda
        '
        Me.Visualizar_Camarero_Comanda.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Visualizar_Camarero_Comanda", True))
        Me.Visualizar_Camarero_Comanda.Location = New System.Drawing.Point(8, 18)
        Me.Visualizar_Camarero_Comanda.Name = "Visualizar_Camarero_Comanda"
        Me.Visualizar_Camarero_Comanda.Size = New System.Drawing.Size(400, 20)
        Me.Visualizar_Camarero_Comanda.TabIndex = 140
        '
        'Visualizar_Nivel_Comandas
        '
        Me.Visualizar_Nivel_Comandas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Visualizar_Nivel_Comandas", True))
        Me.Visualizar_Nivel_Comandas.Location = New System.Drawing.Point(8, 43)
        Me.Visualizar_Nivel_Comandas.Name = "Visualizar_Nivel_Comandas"
        Me.Visualizar_Nivel_Comandas.Size = New System.Drawing.Size(400, 20)
        Me.Visualizar_Nivel_Comandas.TabIndex = 141
        '
        'VisualizarEtiquetaComprobanteEnTpv
        '
        Me.VisualizarEtiquetaComprobanteEnTpv.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "VisualizarEtiquetaComprobanteEnTpv", True))
        Me.VisualizarEtiquetaComprobanteEnTpv.Location = New System.Drawing.Point(8, 68)
        Me.VisualizarEtiquetaComprobanteEnTpv.Name = "VisualizarEtiquetaComprobanteEnTpv"
        Me.VisualizarEtiquetaComprobanteEnTpv.Size = New System.Drawing.Size(400, 20)
        Me.VisualizarEtiquetaComprobanteEnTpv.TabIndex = 142
        '
        'VisualizationGroup
        '
        Me.VisualizationGroup.Controls.Add(Me.Visualizar_Camarero_Comanda)
        Me.VisualizationGroup.Controls.Add(Me.Visualizar_Nivel_Comandas)
        Me.VisualizationGroup.Controls.Add(Me.VisualizarEtiquetaComprobanteEnTpv)
        Me.VisualizationGroup.Location = New System.Drawing.Point(458, 8)
        Me.VisualizationGroup.Name = "VisualizationGroup"
        Me.VisualizationGroup.Size = New System.Drawing.Size(440, 99)
        Me.VisualizationGroup.TabIndex = 143
        Me.VisualizationGroup.TabStop = False
        '
        'Desactivar_Combinado_Auto
        '
        Me.Desactivar_Combinado_Auto.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Desactivar_Combinado_Auto", True))
        Me.Desactivar_Combinado_Auto.Location = New System.Drawing.Point(8, 18)
        Me.Desactivar_Combinado_Auto.Name = "Desactivar_Combinado_Auto"
        Me.Desactivar_Combinado_Auto.Size = New System.Drawing.Size(400, 20)
        Me.Desactivar_Combinado_Auto.TabIndex = 144
        '
        'NoDesactivar_Combinado_AL_Cerrar_Ticket
        '
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "NoDesactivar_Combinado_AL_Cerrar_Ticket", True))
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket.Location = New System.Drawing.Point(8, 43)
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket.Name = "NoDesactivar_Combinado_AL_Cerrar_Ticket"
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket.Size = New System.Drawing.Size(400, 20)
        Me.NoDesactivar_Combinado_AL_Cerrar_Ticket.TabIndex = 145
        '
        'CombinedDeactivationGroup
        '
        Me.CombinedDeactivationGroup.Controls.Add(Me.Desactivar_Combinado_Auto)
        Me.CombinedDeactivationGroup.Controls.Add(Me.NoDesactivar_Combinado_AL_Cerrar_Ticket)
        Me.CombinedDeactivationGroup.Location = New System.Drawing.Point(458, 113)
        Me.CombinedDeactivationGroup.Name = "CombinedDeactivationGroup"
        Me.CombinedDeactivationGroup.Size = New System.Drawing.Size(440, 74)
        Me.CombinedDeactivationGroup.TabIndex = 146
        Me.CombinedDeactivationGroup.TabStop = False
        '
        'LblPagoDirecto
        '
        Me.LblPagoDirecto.Location = New System.Drawing.Point(8, 18)
        Me.LblPagoDirecto.Name = "LblPagoDirecto"
        Me.LblPagoDirecto.Size = New System.Drawing.Size(140, 20)
        Me.LblPagoDirecto.TabIndex = 147
        '
        'Pago_Directo
        '
        Me.Pago_Directo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Pago_Directo", True))
        ValueListItem12.DataValue = 0
        ValueListItem12.DisplayText = ""
        ValueListItem13.DataValue = 1
        ValueListItem13.DisplayText = ""
        ValueListItem14.DataValue = 2
        ValueListItem14.DisplayText = ""
        Me.Pago_Directo.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem12, ValueListItem13, ValueListItem14})
        Me.Pago_Directo.Location = New System.Drawing.Point(8, 43)
        Me.Pago_Directo.Name = "Pago_Directo"
        Me.Pago_Directo.Size = New System.Drawing.Size(400, 66)
        Me.Pago_Directo.TabIndex = 148
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.LblPagoDirecto)
        Me.GroupBox21.Controls.Add(Me.Pago_Directo)
        Me.GroupBox21.Location = New System.Drawing.Point(458, 193)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(440, 120)
        Me.GroupBox21.TabIndex = 149
        Me.GroupBox21.TabStop = False
        '
        'LblImpresora_Display
        '
        Me.LblImpresora_Display.Location = New System.Drawing.Point(8, 8)
        Me.LblImpresora_Display.Name = "LblImpresora_Display"
        Me.LblImpresora_Display.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Display.TabIndex = 150
        '
        'Impresora_Display
        '
        Me.Impresora_Display.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Impresora_Display", True))
        Me.Impresora_Display.Location = New System.Drawing.Point(152, 8)
        Me.Impresora_Display.Name = "Impresora_Display"
        Me.Impresora_Display.Size = New System.Drawing.Size(70, 21)
        Me.Impresora_Display.TabIndex = 151
        '
        'DisplaySearchButton
        '
        Me.DisplaySearchButton.Location = New System.Drawing.Point(226, 8)
        Me.DisplaySearchButton.Name = "DisplaySearchButton"
        Me.DisplaySearchButton.Size = New System.Drawing.Size(24, 22)
        Me.DisplaySearchButton.TabIndex = 152
        '
        'DisplayLabel
        '
        Me.DisplayLabel.Location = New System.Drawing.Point(254, 8)
        Me.DisplayLabel.Name = "DisplayLabel"
        Me.DisplayLabel.Size = New System.Drawing.Size(200, 20)
        Me.DisplayLabel.TabIndex = 153
        '
        'DisplayMtoButton
        '
        Me.DisplayMtoButton.Location = New System.Drawing.Point(458, 8)
        Me.DisplayMtoButton.Name = "DisplayMtoButton"
        Me.DisplayMtoButton.Size = New System.Drawing.Size(24, 22)
        Me.DisplayMtoButton.TabIndex = 154
        '
        'LblTexto_Display_Linea_Inicial1
        '
        Me.LblTexto_Display_Linea_Inicial1.Location = New System.Drawing.Point(8, 35)
        Me.LblTexto_Display_Linea_Inicial1.Name = "LblTexto_Display_Linea_Inicial1"
        Me.LblTexto_Display_Linea_Inicial1.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Display_Linea_Inicial1.TabIndex = 155
        '
        'Texto_Display_Linea_Inicial1
        '
        Me.Texto_Display_Linea_Inicial1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Display_Linea_Inicial1", True))
        Me.Texto_Display_Linea_Inicial1.Location = New System.Drawing.Point(152, 35)
        Me.Texto_Display_Linea_Inicial1.Name = "Texto_Display_Linea_Inicial1"
        Me.Texto_Display_Linea_Inicial1.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Display_Linea_Inicial1.TabIndex = 156
        '
        'LblTexto_Display_Linea_Inicial2
        '
        Me.LblTexto_Display_Linea_Inicial2.Location = New System.Drawing.Point(8, 61)
        Me.LblTexto_Display_Linea_Inicial2.Name = "LblTexto_Display_Linea_Inicial2"
        Me.LblTexto_Display_Linea_Inicial2.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Display_Linea_Inicial2.TabIndex = 157
        '
        'Texto_Display_Linea_Inicial2
        '
        Me.Texto_Display_Linea_Inicial2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Display_Linea_Inicial2", True))
        Me.Texto_Display_Linea_Inicial2.Location = New System.Drawing.Point(152, 61)
        Me.Texto_Display_Linea_Inicial2.Name = "Texto_Display_Linea_Inicial2"
        Me.Texto_Display_Linea_Inicial2.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Display_Linea_Inicial2.TabIndex = 158
        '
        'LblTexto_Display_Cortesia_Linea1
        '
        Me.LblTexto_Display_Cortesia_Linea1.Location = New System.Drawing.Point(8, 87)
        Me.LblTexto_Display_Cortesia_Linea1.Name = "LblTexto_Display_Cortesia_Linea1"
        Me.LblTexto_Display_Cortesia_Linea1.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Display_Cortesia_Linea1.TabIndex = 159
        '
        'Texto_Display_Cortesia_Linea1
        '
        Me.Texto_Display_Cortesia_Linea1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Display_Cortesia_Linea1", True))
        Me.Texto_Display_Cortesia_Linea1.Location = New System.Drawing.Point(152, 87)
        Me.Texto_Display_Cortesia_Linea1.Name = "Texto_Display_Cortesia_Linea1"
        Me.Texto_Display_Cortesia_Linea1.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Display_Cortesia_Linea1.TabIndex = 160
        '
        'LblTexto_Display_Cortesia_Linea2
        '
        Me.LblTexto_Display_Cortesia_Linea2.Location = New System.Drawing.Point(8, 113)
        Me.LblTexto_Display_Cortesia_Linea2.Name = "LblTexto_Display_Cortesia_Linea2"
        Me.LblTexto_Display_Cortesia_Linea2.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Display_Cortesia_Linea2.TabIndex = 161
        '
        'Texto_Display_Cortesia_Linea2
        '
        Me.Texto_Display_Cortesia_Linea2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Display_Cortesia_Linea2", True))
        Me.Texto_Display_Cortesia_Linea2.Location = New System.Drawing.Point(152, 113)
        Me.Texto_Display_Cortesia_Linea2.Name = "Texto_Display_Cortesia_Linea2"
        Me.Texto_Display_Cortesia_Linea2.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Display_Cortesia_Linea2.TabIndex = 162
        '
        'LblTexto_Display_Linea_Final1
        '
        Me.LblTexto_Display_Linea_Final1.Location = New System.Drawing.Point(8, 139)
        Me.LblTexto_Display_Linea_Final1.Name = "LblTexto_Display_Linea_Final1"
        Me.LblTexto_Display_Linea_Final1.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Display_Linea_Final1.TabIndex = 163
        '
        'Texto_Display_Linea_Final1
        '
        Me.Texto_Display_Linea_Final1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Display_Linea_Final1", True))
        Me.Texto_Display_Linea_Final1.Location = New System.Drawing.Point(152, 139)
        Me.Texto_Display_Linea_Final1.Name = "Texto_Display_Linea_Final1"
        Me.Texto_Display_Linea_Final1.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Display_Linea_Final1.TabIndex = 164
        '
        'LblTexto_Display_Linea_Final2
        '
        Me.LblTexto_Display_Linea_Final2.Location = New System.Drawing.Point(8, 165)
        Me.LblTexto_Display_Linea_Final2.Name = "LblTexto_Display_Linea_Final2"
        Me.LblTexto_Display_Linea_Final2.Size = New System.Drawing.Size(140, 20)
        Me.LblTexto_Display_Linea_Final2.TabIndex = 165
        '
        'Texto_Display_Linea_Final2
        '
        Me.Texto_Display_Linea_Final2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Texto_Display_Linea_Final2", True))
        Me.Texto_Display_Linea_Final2.Location = New System.Drawing.Point(152, 165)
        Me.Texto_Display_Linea_Final2.Name = "Texto_Display_Linea_Final2"
        Me.Texto_Display_Linea_Final2.Size = New System.Drawing.Size(240, 21)
        Me.Texto_Display_Linea_Final2.TabIndex = 166
        '
        'TiempoDisplayMensajeLabel
        '
        Me.TiempoDisplayMensajeLabel.Location = New System.Drawing.Point(8, 191)
        Me.TiempoDisplayMensajeLabel.Name = "TiempoDisplayMensajeLabel"
        Me.TiempoDisplayMensajeLabel.Size = New System.Drawing.Size(140, 20)
        Me.TiempoDisplayMensajeLabel.TabIndex = 167
        '
        'Tiempo_Display_Mensaje_Cortesia
        '
        Me.Tiempo_Display_Mensaje_Cortesia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Tiempo_Display_Mensaje_Cortesia", True))
        Me.Tiempo_Display_Mensaje_Cortesia.Location = New System.Drawing.Point(152, 191)
        Me.Tiempo_Display_Mensaje_Cortesia.Name = "Tiempo_Display_Mensaje_Cortesia"
        Me.Tiempo_Display_Mensaje_Cortesia.Size = New System.Drawing.Size(80, 21)
        Me.Tiempo_Display_Mensaje_Cortesia.TabIndex = 168
        '
        'LblTiempoMedio
        '
        Me.LblTiempoMedio.Location = New System.Drawing.Point(8, 217)
        Me.LblTiempoMedio.Name = "LblTiempoMedio"
        Me.LblTiempoMedio.Size = New System.Drawing.Size(140, 20)
        Me.LblTiempoMedio.TabIndex = 169
        '
        'VisualizacionDisplayPeso
        '
        Me.VisualizacionDisplayPeso.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "VisualizacionDisplayPeso", True))
        Me.VisualizacionDisplayPeso.Location = New System.Drawing.Point(8, 242)
        Me.VisualizacionDisplayPeso.Name = "VisualizacionDisplayPeso"
        Me.VisualizacionDisplayPeso.Size = New System.Drawing.Size(400, 20)
        Me.VisualizacionDisplayPeso.TabIndex = 170
        '
        'BorrarDisplayDespuesDeTicket
        '
        Me.BorrarDisplayDespuesDeTicket.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "BorrarDisplayDespuesDeTicket", True))
        Me.BorrarDisplayDespuesDeTicket.Location = New System.Drawing.Point(8, 267)
        Me.BorrarDisplayDespuesDeTicket.Name = "BorrarDisplayDespuesDeTicket"
        Me.BorrarDisplayDespuesDeTicket.Size = New System.Drawing.Size(400, 20)
        Me.BorrarDisplayDespuesDeTicket.TabIndex = 171
        '
        'LblImpresora_Cajon
        '
        Me.LblImpresora_Cajon.Location = New System.Drawing.Point(8, 18)
        Me.LblImpresora_Cajon.Name = "LblImpresora_Cajon"
        Me.LblImpresora_Cajon.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Cajon.TabIndex = 172
        '
        'Impresora_Cajon
        '
        Me.Impresora_Cajon.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Impresora_Cajon", True))
        Me.Impresora_Cajon.Location = New System.Drawing.Point(152, 18)
        Me.Impresora_Cajon.Name = "Impresora_Cajon"
        Me.Impresora_Cajon.Size = New System.Drawing.Size(70, 21)
        Me.Impresora_Cajon.TabIndex = 173
        '
        'DrawerSearchButton
        '
        Me.DrawerSearchButton.Location = New System.Drawing.Point(226, 18)
        Me.DrawerSearchButton.Name = "DrawerSearchButton"
        Me.DrawerSearchButton.Size = New System.Drawing.Size(24, 22)
        Me.DrawerSearchButton.TabIndex = 174
        '
        'ZlbCajon
        '
        Me.ZlbCajon.Location = New System.Drawing.Point(254, 18)
        Me.ZlbCajon.Name = "ZlbCajon"
        Me.ZlbCajon.Size = New System.Drawing.Size(200, 20)
        Me.ZlbCajon.TabIndex = 175
        '
        'DrawerMtoButton
        '
        Me.DrawerMtoButton.Location = New System.Drawing.Point(458, 18)
        Me.DrawerMtoButton.Name = "DrawerMtoButton"
        Me.DrawerMtoButton.Size = New System.Drawing.Size(24, 22)
        Me.DrawerMtoButton.TabIndex = 176
        '
        'OpcionParaCerrarAlCobrar
        '
        Me.OpcionParaCerrarAlCobrar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "OpcionParaCerrarAlCobrar", True))
        ValueListItem15.DataValue = 0
        ValueListItem15.DisplayText = ""
        ValueListItem16.DataValue = 1
        ValueListItem16.DisplayText = ""
        ValueListItem17.DataValue = 2
        ValueListItem17.DisplayText = ""
        ValueListItem18.DataValue = 3
        ValueListItem18.DisplayText = ""
        Me.OpcionParaCerrarAlCobrar.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem15, ValueListItem16, ValueListItem17, ValueListItem18})
        Me.OpcionParaCerrarAlCobrar.Location = New System.Drawing.Point(8, 45)
        Me.OpcionParaCerrarAlCobrar.Name = "OpcionParaCerrarAlCobrar"
        Me.OpcionParaCerrarAlCobrar.Size = New System.Drawing.Size(400, 88)
        Me.OpcionParaCerrarAlCobrar.TabIndex = 177
        '
        'AbrirCajonDespuesDeCerrar
        '
        Me.AbrirCajonDespuesDeCerrar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "AbrirCajonDespuesDeCerrar", True))
        Me.AbrirCajonDespuesDeCerrar.Location = New System.Drawing.Point(8, 138)
        Me.AbrirCajonDespuesDeCerrar.Name = "AbrirCajonDespuesDeCerrar"
        Me.AbrirCajonDespuesDeCerrar.Size = New System.Drawing.Size(400, 20)
        Me.AbrirCajonDespuesDeCerrar.TabIndex = 178
        '
        'CashDrawerGroup
        '
        Me.CashDrawerGroup.Controls.Add(Me.LblImpresora_Cajon)
        Me.CashDrawerGroup.Controls.Add(Me.Impresora_Cajon)
        Me.CashDrawerGroup.Controls.Add(Me.DrawerSearchButton)
        Me.CashDrawerGroup.Controls.Add(Me.ZlbCajon)
        Me.CashDrawerGroup.Controls.Add(Me.DrawerMtoButton)
        Me.CashDrawerGroup.Controls.Add(Me.OpcionParaCerrarAlCobrar)
        Me.CashDrawerGroup.Controls.Add(Me.AbrirCajonDespuesDeCerrar)
        Me.CashDrawerGroup.Location = New System.Drawing.Point(458, 8)
        Me.CashDrawerGroup.Name = "CashDrawerGroup"
        Me.CashDrawerGroup.Size = New System.Drawing.Size(440, 169)
        Me.CashDrawerGroup.TabIndex = 179
        Me.CashDrawerGroup.TabStop = False
        '
        'Apagar_Ordenador
        '
        Me.Apagar_Ordenador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Apagar_Ordenador", True))
        ValueListItem19.DataValue = 0
        ValueListItem19.DisplayText = ""
        ValueListItem20.DataValue = 1
        ValueListItem20.DisplayText = ""
        ValueListItem21.DataValue = 2
        ValueListItem21.DisplayText = ""
        Me.Apagar_Ordenador.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem19, ValueListItem20, ValueListItem21})
        Me.Apagar_Ordenador.Location = New System.Drawing.Point(8, 18)
        Me.Apagar_Ordenador.Name = "Apagar_Ordenador"
        Me.Apagar_Ordenador.Size = New System.Drawing.Size(400, 66)
        Me.Apagar_Ordenador.TabIndex = 180
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Apagar_Ordenador)
        Me.GroupBox5.Location = New System.Drawing.Point(458, 183)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(440, 95)
        Me.GroupBox5.TabIndex = 181
        Me.GroupBox5.TabStop = False
        '
        'LblImpresora_Informes
        '
        Me.LblImpresora_Informes.Location = New System.Drawing.Point(8, 18)
        Me.LblImpresora_Informes.Name = "LblImpresora_Informes"
        Me.LblImpresora_Informes.Size = New System.Drawing.Size(140, 20)
        Me.LblImpresora_Informes.TabIndex = 182
        '
        'Impresora_Informes
        '
        Me.Impresora_Informes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Impresora_Informes", True))
        Me.Impresora_Informes.Location = New System.Drawing.Point(152, 18)
        Me.Impresora_Informes.Name = "Impresora_Informes"
        Me.Impresora_Informes.Size = New System.Drawing.Size(70, 21)
        Me.Impresora_Informes.TabIndex = 183
        '
        'ReportsSearchButton
        '
        Me.ReportsSearchButton.Location = New System.Drawing.Point(226, 18)
        Me.ReportsSearchButton.Name = "ReportsSearchButton"
        Me.ReportsSearchButton.Size = New System.Drawing.Size(24, 22)
        Me.ReportsSearchButton.TabIndex = 184
        '
        'ReportsLabel
        '
        Me.ReportsLabel.Location = New System.Drawing.Point(254, 18)
        Me.ReportsLabel.Name = "ReportsLabel"
        Me.ReportsLabel.Size = New System.Drawing.Size(200, 20)
        Me.ReportsLabel.TabIndex = 185
        '
        'ReportsMtoButton
        '
        Me.ReportsMtoButton.Location = New System.Drawing.Point(458, 18)
        Me.ReportsMtoButton.Name = "ReportsMtoButton"
        Me.ReportsMtoButton.Size = New System.Drawing.Size(24, 22)
        Me.ReportsMtoButton.TabIndex = 186
        '
        'LblInformes_Nombre_Empresa
        '
        Me.LblInformes_Nombre_Empresa.Location = New System.Drawing.Point(8, 45)
        Me.LblInformes_Nombre_Empresa.Name = "LblInformes_Nombre_Empresa"
        Me.LblInformes_Nombre_Empresa.Size = New System.Drawing.Size(140, 20)
        Me.LblInformes_Nombre_Empresa.TabIndex = 187
        '
        'Informes_Nombre_Empresa
        '
        Me.Informes_Nombre_Empresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Informes_Nombre_Empresa", True))
        Me.Informes_Nombre_Empresa.Location = New System.Drawing.Point(152, 45)
        Me.Informes_Nombre_Empresa.Name = "Informes_Nombre_Empresa"
        Me.Informes_Nombre_Empresa.Size = New System.Drawing.Size(240, 21)
        Me.Informes_Nombre_Empresa.TabIndex = 188
        '
        'LblInformes_Direccion
        '
        Me.LblInformes_Direccion.Location = New System.Drawing.Point(8, 71)
        Me.LblInformes_Direccion.Name = "LblInformes_Direccion"
        Me.LblInformes_Direccion.Size = New System.Drawing.Size(140, 20)
        Me.LblInformes_Direccion.TabIndex = 189
        '
        'Informes_Direccion
        '
        Me.Informes_Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Informes_Direccion", True))
        Me.Informes_Direccion.Location = New System.Drawing.Point(152, 71)
        Me.Informes_Direccion.Name = "Informes_Direccion"
        Me.Informes_Direccion.Size = New System.Drawing.Size(240, 21)
        Me.Informes_Direccion.TabIndex = 190
        '
        'LblInformes_Poblacion
        '
        Me.LblInformes_Poblacion.Location = New System.Drawing.Point(8, 97)
        Me.LblInformes_Poblacion.Name = "LblInformes_Poblacion"
        Me.LblInformes_Poblacion.Size = New System.Drawing.Size(140, 20)
        Me.LblInformes_Poblacion.TabIndex = 191
        '
        'Informes_Poblacion
        '
        Me.Informes_Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Informes_Poblacion", True))
        Me.Informes_Poblacion.Location = New System.Drawing.Point(152, 97)
        Me.Informes_Poblacion.Name = "Informes_Poblacion"
        Me.Informes_Poblacion.Size = New System.Drawing.Size(240, 21)
        Me.Informes_Poblacion.TabIndex = 192
        '
        'LblInformes_Nif
        '
        Me.LblInformes_Nif.Location = New System.Drawing.Point(8, 123)
        Me.LblInformes_Nif.Name = "LblInformes_Nif"
        Me.LblInformes_Nif.Size = New System.Drawing.Size(140, 20)
        Me.LblInformes_Nif.TabIndex = 193
        '
        'Informes_Nif
        '
        Me.Informes_Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Informes_Nif", True))
        Me.Informes_Nif.Location = New System.Drawing.Point(152, 123)
        Me.Informes_Nif.Name = "Informes_Nif"
        Me.Informes_Nif.Size = New System.Drawing.Size(240, 21)
        Me.Informes_Nif.TabIndex = 194
        '
        'LblTipo_Impresion_Informes
        '
        Me.LblTipo_Impresion_Informes.Location = New System.Drawing.Point(8, 149)
        Me.LblTipo_Impresion_Informes.Name = "LblTipo_Impresion_Informes"
        Me.LblTipo_Impresion_Informes.Size = New System.Drawing.Size(140, 20)
        Me.LblTipo_Impresion_Informes.TabIndex = 195
        '
        'Tipo_Impresion_Informes
        '
        Me.Tipo_Impresion_Informes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Tipo_Impresion_Informes", True))
        ValueListItem22.DataValue = 0
        ValueListItem22.DisplayText = ""
        ValueListItem23.DataValue = 1
        ValueListItem23.DisplayText = ""
        Me.Tipo_Impresion_Informes.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem22, ValueListItem23})
        Me.Tipo_Impresion_Informes.Location = New System.Drawing.Point(152, 149)
        Me.Tipo_Impresion_Informes.Name = "Tipo_Impresion_Informes"
        Me.Tipo_Impresion_Informes.Size = New System.Drawing.Size(400, 44)
        Me.Tipo_Impresion_Informes.TabIndex = 196
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 20)
        Me.Label1.TabIndex = 197
        '
        'Tipo_Agrupacion
        '
        Me.Tipo_Agrupacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Tipo_Agrupacion", True))
        ValueListItem24.DataValue = 0
        ValueListItem24.DisplayText = ""
        ValueListItem25.DataValue = 1
        ValueListItem25.DisplayText = ""
        ValueListItem26.DataValue = 2
        ValueListItem26.DisplayText = ""
        ValueListItem27.DataValue = 3
        ValueListItem27.DisplayText = ""
        Me.Tipo_Agrupacion.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem24, ValueListItem25, ValueListItem26, ValueListItem27})
        Me.Tipo_Agrupacion.Location = New System.Drawing.Point(152, 198)
        Me.Tipo_Agrupacion.Name = "Tipo_Agrupacion"
        Me.Tipo_Agrupacion.Size = New System.Drawing.Size(400, 88)
        Me.Tipo_Agrupacion.TabIndex = 198
        '
        'Hora_Informes
        '
        Me.Hora_Informes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalsBindingSource, "Hora_Informes", True))
        Me.Hora_Informes.Location = New System.Drawing.Point(8, 291)
        Me.Hora_Informes.Name = "Hora_Informes"
        Me.Hora_Informes.Size = New System.Drawing.Size(400, 20)
        Me.Hora_Informes.TabIndex = 199
        '
        'Informes_Codigo_Desc
        '
        Me.Informes_Codigo_Desc.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Informes_Codigo_Desc", True))
        ValueListItem28.DataValue = 1
        ValueListItem28.DisplayText = ""
        ValueListItem29.DataValue = 2
        ValueListItem29.DisplayText = ""
        Me.Informes_Codigo_Desc.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem28, ValueListItem29})
        Me.Informes_Codigo_Desc.Location = New System.Drawing.Point(8, 316)
        Me.Informes_Codigo_Desc.Name = "Informes_Codigo_Desc"
        Me.Informes_Codigo_Desc.Size = New System.Drawing.Size(400, 44)
        Me.Informes_Codigo_Desc.TabIndex = 200
        '
        'LblNumeracion_Informes
        '
        Me.LblNumeracion_Informes.Location = New System.Drawing.Point(8, 365)
        Me.LblNumeracion_Informes.Name = "LblNumeracion_Informes"
        Me.LblNumeracion_Informes.Size = New System.Drawing.Size(140, 20)
        Me.LblNumeracion_Informes.TabIndex = 201
        '
        'Numeracion_Informes
        '
        Me.Numeracion_Informes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Numeracion_Informes", True))
        Me.Numeracion_Informes.Location = New System.Drawing.Point(152, 365)
        Me.Numeracion_Informes.Name = "Numeracion_Informes"
        Me.Numeracion_Informes.Size = New System.Drawing.Size(70, 21)
        Me.Numeracion_Informes.TabIndex = 202
        '
        'ReportsGroup
        '
        Me.ReportsGroup.Controls.Add(Me.LblImpresora_Informes)
        Me.ReportsGroup.Controls.Add(Me.Impresora_Informes)
        Me.ReportsGroup.Controls.Add(Me.ReportsSearchButton)
        Me.ReportsGroup.Controls.Add(Me.ReportsLabel)
        Me.ReportsGroup.Controls.Add(Me.ReportsMtoButton)
        Me.ReportsGroup.Controls.Add(Me.LblInformes_Nombre_Empresa)
        Me.ReportsGroup.Controls.Add(Me.Informes_Nombre_Empresa)
        Me.ReportsGroup.Controls.Add(Me.LblInformes_Direccion)
        Me.ReportsGroup.Controls.Add(Me.Informes_Direccion)
        Me.ReportsGroup.Controls.Add(Me.LblInformes_Poblacion)
        Me.ReportsGroup.Controls.Add(Me.Informes_Poblacion)
        Me.ReportsGroup.Controls.Add(Me.LblInformes_Nif)
        Me.ReportsGroup.Controls.Add(Me.Informes_Nif)
        Me.ReportsGroup.Controls.Add(Me.LblTipo_Impresion_Informes)
        Me.ReportsGroup.Controls.Add(Me.Tipo_Impresion_Informes)
        Me.ReportsGroup.Controls.Add(Me.Label1)
        Me.ReportsGroup.Controls.Add(Me.Tipo_Agrupacion)
        Me.ReportsGroup.Controls.Add(Me.Hora_Informes)
        Me.ReportsGroup.Controls.Add(Me.Informes_Codigo_Desc)
        Me.ReportsGroup.Controls.Add(Me.LblNumeracion_Informes)
        Me.ReportsGroup.Controls.Add(Me.Numeracion_Informes)
        Me.ReportsGroup.Location = New System.Drawing.Point(8, 8)
        Me.ReportsGroup.Name = "ReportsGroup"
        Me.ReportsGroup.Size = New System.Drawing.Size(440, 397)
        Me.ReportsGroup.TabIndex = 203
        Me.ReportsGroup.TabStop = False
        '
        'LblCodigo
        '
        Me.LblCodigo.Location = New System.Drawing.Point(8, 10)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(60, 20)
        Me.LblCodigo.TabIndex = 204
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(72, 10)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(70, 21)
        Me.Codigo.TabIndex = 205
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.Location = New System.Drawing.Point(146, 10)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(24, 22)
        Me.CodigoBuscar.TabIndex = 206
        '
        'LblDescripcion
        '
        Me.LblDescripcion.Location = New System.Drawing.Point(174, 10)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(60, 20)
        Me.LblDescripcion.TabIndex = 207
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalsBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(238, 10)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(260, 21)
        Me.Descripcion.TabIndex = 208
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "Terminales"
        Me.TerminalsBindingSource.DataSource = Me.DsTerminales
        '
        'bsDatos1
        '
        Me.bsDatos1.DataMember = "TerminalesTipoPrecio"
        Me.bsDatos1.DataSource = Me.DsTerminales
        '
        'DsTerminales
        '
        Me.DsTerminales.DataSetName = "DsTerminales"
        Me.DsTerminales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 640)
        Me.Controls.Add(Me.PrintersTab)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TerminalConfigForm"
        Me.Panel1.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.PrintersPage.ResumeLayout(False)
        Me.DesignPage.ResumeLayout(False)
        Me.OptionsPage.ResumeLayout(False)
        Me.gbGrupo2.ResumeLayout(False)
        Me.CloseOptionsGroup.ResumeLayout(False)
        Me.AccessGroup.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.gbGrupo3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.gbGrupo1.ResumeLayout(False)
        Me.ReceiptPrintersGroup.ResumeLayout(False)
        Me.EmissionGroup.ResumeLayout(False)
        Me.PaymentMethodGroup.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.VisualizationGroup.ResumeLayout(False)
        Me.CombinedDeactivationGroup.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.CashDrawerGroup.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ReportsGroup.ResumeLayout(False)
        CType(Me.PrintersTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDatos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Defecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxiPantalla_Defecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cantidad_Sola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imprimir_Ticket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Con_Dto_Linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Entrada_Deposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Control_Empleados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No_Permitir_Cambio_Empleado_Por_Operacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Recuperar_Empleado_Ultima_Linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No_Cerrar_Dias_Si_Tickets_Aparcados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No_Cerrar_Dia_Si_Mesa_Con_Saldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No_Cerrar_Turno_Si_Tickets_Aparcados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.No_Cerrar_Turno_Si_Mesa_Con_Saldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cerrar_Sin_Imprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sistema_Acsesos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Peticion_Cambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Peticion_Cambio_Mesas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Series1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Series2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketCopiesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptCopiesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberingEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepeatMaxEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RectifyingSeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora_Fra_Rectificativas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aparca_Tic_Empleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Coment_Tic_Aparcados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imprimir_Comprobante_Aparcar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora_Comprobante_Tic_Aparc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comentario_Repeticiones_TicFac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Max_Repeticiones_TicFac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Max_Repeticiones_Justificantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Emision_Comprobante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Visualizar_Camarero_Comanda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Visualizar_Nivel_Comandas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualizarEtiquetaComprobanteEnTpv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Desactivar_Combinado_Auto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoDesactivar_Combinado_AL_Cerrar_Ticket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pago_Directo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Display_Linea_Inicial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Display_Linea_Inicial2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Display_Cortesia_Linea1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Display_Cortesia_Linea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Display_Linea_Final1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_Display_Linea_Final2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tiempo_Display_Mensaje_Cortesia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualizacionDisplayPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BorrarDisplayDespuesDeTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora_Cajon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcionParaCerrarAlCobrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbrirCajonDespuesDeCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Apagar_Ordenador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora_Informes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informes_Nombre_Empresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informes_Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informes_Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informes_Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Impresion_Informes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Agrupacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hora_Informes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informes_Codigo_Desc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeracion_Informes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblTipo_Impresion_Informes As System.Windows.Forms.Label
    Friend WithEvents LblTiempoMedio As System.Windows.Forms.Label
    Friend WithEvents LblPeticion_Cambio_Mesas As System.Windows.Forms.Label
    Friend WithEvents LblPagoDirecto As System.Windows.Forms.Label

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalsBindingSource As BindingSource
    Friend WithEvents DsTerminales As CapaDatos.DsTerminales
    Friend WithEvents LblDescripcion As Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo As Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PrintersTab As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents LblImpresora_Comprobante_Tic As Label
    Friend WithEvents ReceiptCopiesEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblImpresora_Tickets As Label
    Friend WithEvents TicketCopiesEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ReceiptMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ReceiptLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ReceiptLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TicketMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents TicketLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TicketLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ReceiptCopiesCaption As Label
    Friend WithEvents TicketCopiesCaption As Label
    Friend WithEvents ReceiptNumberCaption As Label
    Friend WithEvents ReceiptFormatCaption As Label
    Friend WithEvents TicketFormatCaption As Label
    Friend WithEvents TicketTextCaption As Label
    Friend WithEvents ReceiptTextCaption As Label
    Friend WithEvents ReceiptLayoutCaption As Label
    Friend WithEvents TicketLayoutCaption As Label
    Friend WithEvents PrintersPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DesignPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DesignBindingSource As BindingSource
    Friend WithEvents OptionsPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ReceiptPrintersGroup As GroupBox
    Friend WithEvents ReceiptPrintClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PrintersMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PrintersLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PrintersLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Impresora_Comprobante_Tic_Aparc As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Imprimir_Comprobante_Aparcar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Coment_Tic_Aparcados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aparca_Tic_Empleado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox20 As GroupBox
    Friend WithEvents Sistema_Acsesos As CapaUtil.TellaNoEditorOption
    Friend WithEvents AccessGroup As GroupBox
    Friend WithEvents EmissionGroup As GroupBox
    Friend WithEvents Texto_Emision_Comprobante As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNumero_Max_Repeticiones_TicFac As Label
    Friend WithEvents Numero_Max_Repeticiones_TicFac As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblComentario_Repeticiones_TicFac As Label
    Friend WithEvents Comentario_Repeticiones_TicFac As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTexto_Emision_Comprobante As Label
    Friend WithEvents ReportsGroup As GroupBox
    Friend WithEvents Informes_Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Informes_Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Informes_Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Informes_Nombre_Empresa As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblInformes_Nif As Label
    Friend WithEvents LblInformes_Poblacion As Label
    Friend WithEvents LblInformes_Direccion As Label
    Friend WithEvents LblInformes_Nombre_Empresa As Label
    Friend WithEvents Diseno_Comprobante_Tic_Aparc As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DesignTicketCaption As Label
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents DesignMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents DesignLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DesignLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RepeatMaxEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NumberingEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NumberingMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents NumberingLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents NumberingLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblImpresora_Comprobante_TicMesas As Label
    Friend WithEvents LblImpresora_Tickets_Mesas As Label
    Friend WithEvents Numeracion_Informes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Hora_Informes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Informes_Codigo_Desc As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label1 As Label
    Friend WithEvents Tipo_Agrupacion As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_Impresion_Informes As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label14 As Label
    Friend WithEvents Numero_Max_Repeticiones_Justificantes As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ConfirmClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Impresora_Comprobante_Tic_AparcLabel As Label
    Friend WithEvents LblNumeracion_Informes As Label
    Friend WithEvents ReportsBindingSource As BindingSource
End Class
