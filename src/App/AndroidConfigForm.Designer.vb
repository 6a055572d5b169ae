Partial Class AndroidConfigForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Config_Handys_GrupoDeTrabajo", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodGrupoTrabajo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo_Activo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Perfil_DepArt")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Documento")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresora")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Diseno")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresora_Comprobante")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Diseno_Comprobante")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon2")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon3")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon4")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon5")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peticion_Comensales")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Hora_Feliz")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edicion_Aut_Menu")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edicion_Aut_FastFood")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peticion_Cambio")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Visualizacion_Comanda")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pago_Directo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Permitir_Cambio_Empleado_Por_Operacion")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Obligatorio_EntrarComensales")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Utilizar_FormasDePago_DelTpv")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Permitir_Cobrar")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_Android_FormasPago_Config_Handys_GrupoDeTrabajo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_Android_Sugerencias_Config_Handys_GrupoDeTrabajo")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_Android_FormasPago_Config_Handys_GrupoDeTrabajo", 0)
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodGrupoTrabajo")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaDePago")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_Android_Sugerencias_Config_Handys_GrupoDeTrabajo", 0)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodGrupoTrabajo")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPerfilSugerencias")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodGrupoTrabajo")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPerfilSugerencias")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodGrupoTrabajo")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaDePago")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MaxGuestCount = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource2 = New System.Windows.Forms.BindingSource(Me._components)
        Me.ConfigDataSet2 = New CapaDatos.DsConfigAndroid()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.StatusLabel15 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Activar_Modo_Demo = New CapaUtil.TellaNoEditorCheck()
        Me.IP_Escucha = New CapaUtil.TellaNoEditorTexto()
        Me.Puerto_Escucha = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.DiagnosticsLabel = New System.Windows.Forms.Label()
        Me.LabelNumAplicacionAndroid = New System.Windows.Forms.Label()
        Me.Camarero_Obligatorio9 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio8 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio7 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio6 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio5 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Camarero_Obligatorio1 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio9 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio8 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio7 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio6 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio5 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio2 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Obligatorio1 = New CapaUtil.TellaNoEditorNumerico()
        Me.IP_Handy9 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy8 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy7 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy6 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy5 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy4 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy3 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy2 = New CapaUtil.TellaNoEditorTexto()
        Me.IP_Handy1 = New CapaUtil.TellaNoEditorTexto()
        Me.AssociatedLabel1 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel2 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel3 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel4 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel5 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel6 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel7 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel8 = New CapaUtil.TellaNoLabelAsociado()
        Me.AssociatedLabel9 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton2 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton3 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton4 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton5 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton6 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton7 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton8 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton9 = New CapaUtil.TellaNoBotonBuscador()
        Me.SearchButton1 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.StatusLabel4 = New System.Windows.Forms.Label()
        Me.StatusLabel5 = New System.Windows.Forms.Label()
        Me.StatusLabel6 = New System.Windows.Forms.Label()
        Me.StatusLabel7 = New System.Windows.Forms.Label()
        Me.StatusLabel8 = New System.Windows.Forms.Label()
        Me.StatusLabel9 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ActionButton = New CapaRecursos.BotonNaranja()
        Me.ProductGrid = New CapaUtil.TellaNoGrid()
        Me.ProductBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SectionGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PrinterGroup = New System.Windows.Forms.GroupBox()
        Me.PaymentGrid2 = New CapaUtil.TellaNoGrid()
        Me.GuestBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.GridFP = New CapaUtil.TellaNoGrid()
        Me.PaymentBindingSource2 = New System.Windows.Forms.BindingSource(Me._components)
        Me.LabelDescripcionGrupo = New System.Windows.Forms.Label()
        Me.SeatCountLimit = New CapaUtil.TellaNoEditorNumerico()
        Me.SectionGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AllowEmployeeChangeCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PrinterOption = New CapaUtil.TellaNoEditorOption()
        Me.LayoutLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Grupo_Diseno = New CapaUtil.TellaNoLabelAsociado()
        Me.Grupo_Impresora_Comprobante_TicBarra = New CapaUtil.TellaNoEditorNumerico()
        Me.TableCountLimit = New CapaUtil.TellaNoEditorNumerico()
        Me.ActionButton4 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton3 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton1 = New CapaUtil.TellaNoBotonClick()
        Me.ActionButton2 = New CapaUtil.TellaNoBotonClick()
        Me.SearchButton12 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel12 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton11 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel11 = New CapaUtil.TellaNoLabelAsociado()
        Me.StatusLabel11 = New System.Windows.Forms.Label()
        Me.StatusLabel12 = New System.Windows.Forms.Label()
        Me.StatusLabel13 = New System.Windows.Forms.Label()
        Me.StatusLabel14 = New System.Windows.Forms.Label()
        Me.PaymentSettingsGroup = New System.Windows.Forms.GroupBox()
        Me.ReceiptModeOption = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Grupo_Salon5 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Salon4 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Salon3 = New CapaUtil.TellaNoEditorNumerico()
        Me.Grupo_Salon2 = New CapaUtil.TellaNoEditorNumerico()
        Me.RoomCountLimit = New CapaUtil.TellaNoEditorNumerico()
        Me.AssociatedLabel16 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton16 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel17 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton17 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel14 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton14 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel15 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton15 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel13 = New CapaUtil.TellaNoLabelAsociado()
        Me.SearchButton13 = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Utilizar_FormasDePago_DelTpv = New CapaUtil.TellaNoEditorCheck()
        Me.AllowSplitBillCheckBox = New System.Windows.Forms.CheckBox()
        Me.Grupo_Obligatorio_EntrarComensales = New CapaUtil.TellaNoEditorCheck()
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox = New CapaUtil.TellaNoEditorCheck()
        Me.Grupo_Peticion_Comensales = New CapaUtil.TellaNoEditorCheck()
        Me.Grupo_Edicion_Aut_FastFood = New CapaUtil.TellaNoEditorCheck()
        Me.Grupo_Aplicar_Hora_Feliz = New CapaUtil.TellaNoEditorCheck()
        Me.Grupo_Peticion_Cambio = New CapaUtil.TellaNoEditorCheck()
        Me.AutoFastFoodEnabled = New CapaUtil.TellaNoEditorCheck()
        Me.SearchButton10 = New CapaUtil.TellaNoBotonBuscador()
        Me.AssociatedLabel10 = New CapaUtil.TellaNoLabelAsociado()
        Me.StatusLabel10 = New System.Windows.Forms.Label()
        Me.TabSelector = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.TicketGroup = New System.Windows.Forms.GroupBox()
        Me.LayoutGroup = New System.Windows.Forms.GroupBox()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MaxGuestCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Escucha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto_Escucha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.Camarero_Obligatorio9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Camarero_Obligatorio1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Obligatorio1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IP_Handy1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionGroupBox1.SuspendLayout()
        Me.PrinterGroup.SuspendLayout()
        CType(Me.PaymentGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeatCountLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionGroupBox2.SuspendLayout()
        CType(Me.PrinterOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Impresora_Comprobante_TicBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableCountLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentSettingsGroup.SuspendLayout()
        CType(Me.ReceiptModeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Grupo_Salon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Salon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Salon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupo_Salon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomCountLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TabSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSelector.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TicketGroup.SuspendLayout()
        Me.LayoutGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TabSelector)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabSelector, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(969, 561)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.MaxGuestCount)
        Me.GroupBox2.Controls.Add(Me.StatusLabel)
        Me.GroupBox2.Controls.Add(Me.StatusLabel15)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Activar_Modo_Demo)
        Me.GroupBox2.Controls.Add(Me.IP_Escucha)
        Me.GroupBox2.Controls.Add(Me.Puerto_Escucha)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(51, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(871, 114)
        Me.GroupBox2.TabIndex = 89
        Me.GroupBox2.TabStop = False
        '
        'MaxGuestCount
        '
        Me.MaxGuestCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Puerto_Notificaciones", True))
        Me.MaxGuestCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxGuestCount.Location = New System.Drawing.Point(197, 75)
        Me.MaxGuestCount.Name = "Puerto_NotificacionesTellaNoEditorNumerico"
        Me.MaxGuestCount.Size = New System.Drawing.Size(145, 22)
        Me.MaxGuestCount.TabIndex = 89
        Me.MaxGuestCount.Value = Nothing
        '
        'ConfigBindingSource2
        '
        Me.ConfigBindingSource2.DataMember = "Config_Android"
        Me.ConfigBindingSource2.DataSource = Me.ConfigDataSet2
        '
        'ConfigDataSet2
        '
        Me.ConfigDataSet2.DataSetName = "DsConfigAndroid"
        Me.ConfigDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(23, 80)
        Me.StatusLabel.Name = "Puerto_NotificacionesLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(149, 15)
        Me.StatusLabel.TabIndex = 88
        Me.StatusLabel.Text = "Puerto de  Notificaciones"
        '
        'StatusLabel15
        '
        Me.StatusLabel15.AutoSize = True
        Me.StatusLabel15.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel15.Location = New System.Drawing.Point(23, 51)
        Me.StatusLabel15.Name = "Puerto_EntradaLabel"
        Me.StatusLabel15.Size = New System.Drawing.Size(92, 15)
        Me.StatusLabel15.TabIndex = 3
        Me.StatusLabel15.Text = "Puerto Entrada"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(23, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 15)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "IP Entrada"
        '
        'Activar_Modo_Demo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Activar_Modo_Demo.Appearance = Appearance1
        Me.Activar_Modo_Demo.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Modo_Demo.BitAsociado = 0
        Me.Activar_Modo_Demo.BloquearEdicion = False
        Me.Activar_Modo_Demo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_Modo_Demo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource2, "Activar_Modo_Demo", True))
        Me.Activar_Modo_Demo.Location = New System.Drawing.Point(410, 49)
        Me.Activar_Modo_Demo.Name = "Activar_Modo_Demo"
        Me.Activar_Modo_Demo.Size = New System.Drawing.Size(160, 20)
        Me.Activar_Modo_Demo.TabIndex = 3
        Me.Activar_Modo_Demo.Text = "Activar Modo Demo"
        '
        'IP_Escucha
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.IP_Escucha.Appearance = Appearance2
        Me.IP_Escucha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Escucha", True))
        Me.IP_Escucha.Location = New System.Drawing.Point(197, 18)
        Me.IP_Escucha.Name = "IP_Escucha"
        Me.IP_Escucha.Size = New System.Drawing.Size(145, 22)
        Me.IP_Escucha.TabIndex = 87
        '
        'Puerto_Escucha
        '
        Me.Puerto_Escucha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Puerto_Escucha", True))
        Me.Puerto_Escucha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puerto_Escucha.Location = New System.Drawing.Point(197, 47)
        Me.Puerto_Escucha.Name = "Puerto_Escucha"
        Me.Puerto_Escucha.Size = New System.Drawing.Size(145, 22)
        Me.Puerto_Escucha.TabIndex = 86
        Me.Puerto_Escucha.Value = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ButtonPanel)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio9)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio8)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio7)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio6)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio5)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio4)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio3)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio2)
        Me.GroupBox1.Controls.Add(Me.Camarero_Obligatorio1)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio9)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio8)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio7)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio6)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio5)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio4)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio3)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio2)
        Me.GroupBox1.Controls.Add(Me.Grupo_Obligatorio1)
        Me.GroupBox1.Controls.Add(Me.IP_Handy9)
        Me.GroupBox1.Controls.Add(Me.IP_Handy8)
        Me.GroupBox1.Controls.Add(Me.IP_Handy7)
        Me.GroupBox1.Controls.Add(Me.IP_Handy6)
        Me.GroupBox1.Controls.Add(Me.IP_Handy5)
        Me.GroupBox1.Controls.Add(Me.IP_Handy4)
        Me.GroupBox1.Controls.Add(Me.IP_Handy3)
        Me.GroupBox1.Controls.Add(Me.IP_Handy2)
        Me.GroupBox1.Controls.Add(Me.IP_Handy1)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel1)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel2)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel3)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel4)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel5)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel6)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel7)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel8)
        Me.GroupBox1.Controls.Add(Me.AssociatedLabel9)
        Me.GroupBox1.Controls.Add(Me.SearchButton2)
        Me.GroupBox1.Controls.Add(Me.SearchButton3)
        Me.GroupBox1.Controls.Add(Me.SearchButton4)
        Me.GroupBox1.Controls.Add(Me.SearchButton5)
        Me.GroupBox1.Controls.Add(Me.SearchButton6)
        Me.GroupBox1.Controls.Add(Me.SearchButton7)
        Me.GroupBox1.Controls.Add(Me.SearchButton8)
        Me.GroupBox1.Controls.Add(Me.SearchButton9)
        Me.GroupBox1.Controls.Add(Me.SearchButton1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.StatusLabel1)
        Me.GroupBox1.Controls.Add(Me.StatusLabel2)
        Me.GroupBox1.Controls.Add(Me.StatusLabel3)
        Me.GroupBox1.Controls.Add(Me.StatusLabel4)
        Me.GroupBox1.Controls.Add(Me.StatusLabel5)
        Me.GroupBox1.Controls.Add(Me.StatusLabel6)
        Me.GroupBox1.Controls.Add(Me.StatusLabel7)
        Me.GroupBox1.Controls.Add(Me.StatusLabel8)
        Me.GroupBox1.Controls.Add(Me.StatusLabel9)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(51, 141)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(871, 391)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ButtonPanel
        '
        Me.ButtonPanel.AutoSize = True
        Me.ButtonPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Controls.Add(Me.DiagnosticsLabel)
        Me.ButtonPanel.Controls.Add(Me.LabelNumAplicacionAndroid)
        Me.ButtonPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPanel.Location = New System.Drawing.Point(222, 343)
        Me.ButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonPanel.Name = "FlowLayoutPanelVersionAndroid"
        Me.ButtonPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonPanel.Size = New System.Drawing.Size(436, 28)
        Me.ButtonPanel.TabIndex = 93
        '
        'DiagnosticsLabel
        '
        Me.DiagnosticsLabel.AutoSize = True
        Me.DiagnosticsLabel.Location = New System.Drawing.Point(3, 3)
        Me.DiagnosticsLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.DiagnosticsLabel.Name = "LabelVersionAPK"
        Me.DiagnosticsLabel.Size = New System.Drawing.Size(364, 20)
        Me.DiagnosticsLabel.TabIndex = 91
        Me.DiagnosticsLabel.Text = "Versión apk de BDP para Android requerida:"
        '
        'LabelNumAplicacionAndroid
        '
        Me.LabelNumAplicacionAndroid.AutoSize = True
        Me.LabelNumAplicacionAndroid.Location = New System.Drawing.Point(367, 3)
        Me.LabelNumAplicacionAndroid.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelNumAplicacionAndroid.Name = "LabelNumAplicacionAndroid"
        Me.LabelNumAplicacionAndroid.Size = New System.Drawing.Size(64, 20)
        Me.LabelNumAplicacionAndroid.TabIndex = 92
        Me.LabelNumAplicacionAndroid.Text = "30.02+"
        '
        'Camarero_Obligatorio9
        '
        Me.Camarero_Obligatorio9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio9", True))
        Me.Camarero_Obligatorio9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio9.Location = New System.Drawing.Point(338, 303)
        Me.Camarero_Obligatorio9.Name = "Camarero_Obligatorio9"
        Me.Camarero_Obligatorio9.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio9.TabIndex = 87
        Me.Camarero_Obligatorio9.Value = Nothing
        '
        'Camarero_Obligatorio8
        '
        Me.Camarero_Obligatorio8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio8", True))
        Me.Camarero_Obligatorio8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio8.Location = New System.Drawing.Point(338, 276)
        Me.Camarero_Obligatorio8.Name = "Camarero_Obligatorio8"
        Me.Camarero_Obligatorio8.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio8.TabIndex = 87
        Me.Camarero_Obligatorio8.Value = Nothing
        '
        'Camarero_Obligatorio7
        '
        Me.Camarero_Obligatorio7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio7", True))
        Me.Camarero_Obligatorio7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio7.Location = New System.Drawing.Point(338, 249)
        Me.Camarero_Obligatorio7.Name = "Camarero_Obligatorio7"
        Me.Camarero_Obligatorio7.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio7.TabIndex = 87
        Me.Camarero_Obligatorio7.Value = Nothing
        '
        'Camarero_Obligatorio6
        '
        Me.Camarero_Obligatorio6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio6", True))
        Me.Camarero_Obligatorio6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio6.Location = New System.Drawing.Point(338, 222)
        Me.Camarero_Obligatorio6.Name = "Camarero_Obligatorio6"
        Me.Camarero_Obligatorio6.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio6.TabIndex = 87
        Me.Camarero_Obligatorio6.Value = Nothing
        '
        'Camarero_Obligatorio5
        '
        Me.Camarero_Obligatorio5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio5", True))
        Me.Camarero_Obligatorio5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio5.Location = New System.Drawing.Point(338, 195)
        Me.Camarero_Obligatorio5.Name = "Camarero_Obligatorio5"
        Me.Camarero_Obligatorio5.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio5.TabIndex = 87
        Me.Camarero_Obligatorio5.Value = Nothing
        '
        'Camarero_Obligatorio4
        '
        Me.Camarero_Obligatorio4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio4", True))
        Me.Camarero_Obligatorio4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio4.Location = New System.Drawing.Point(338, 168)
        Me.Camarero_Obligatorio4.Name = "Camarero_Obligatorio4"
        Me.Camarero_Obligatorio4.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio4.TabIndex = 87
        Me.Camarero_Obligatorio4.Value = Nothing
        '
        'Camarero_Obligatorio3
        '
        Me.Camarero_Obligatorio3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio3", True))
        Me.Camarero_Obligatorio3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio3.Location = New System.Drawing.Point(338, 141)
        Me.Camarero_Obligatorio3.Name = "Camarero_Obligatorio3"
        Me.Camarero_Obligatorio3.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio3.TabIndex = 87
        Me.Camarero_Obligatorio3.Value = Nothing
        '
        'Camarero_Obligatorio2
        '
        Me.Camarero_Obligatorio2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio2", True))
        Me.Camarero_Obligatorio2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio2.Location = New System.Drawing.Point(338, 113)
        Me.Camarero_Obligatorio2.Name = "Camarero_Obligatorio2"
        Me.Camarero_Obligatorio2.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio2.TabIndex = 87
        Me.Camarero_Obligatorio2.Value = Nothing
        '
        'Camarero_Obligatorio1
        '
        Me.Camarero_Obligatorio1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Camarero_Obligatorio1", True))
        Me.Camarero_Obligatorio1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camarero_Obligatorio1.Location = New System.Drawing.Point(338, 86)
        Me.Camarero_Obligatorio1.Name = "Camarero_Obligatorio1"
        Me.Camarero_Obligatorio1.Size = New System.Drawing.Size(64, 22)
        Me.Camarero_Obligatorio1.TabIndex = 87
        Me.Camarero_Obligatorio1.Value = Nothing
        '
        'Grupo_Obligatorio9
        '
        Me.Grupo_Obligatorio9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio9", True))
        Me.Grupo_Obligatorio9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio9.Location = New System.Drawing.Point(238, 303)
        Me.Grupo_Obligatorio9.Name = "Grupo_Obligatorio9"
        Me.Grupo_Obligatorio9.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio9.TabIndex = 87
        Me.Grupo_Obligatorio9.Value = Nothing
        '
        'Grupo_Obligatorio8
        '
        Me.Grupo_Obligatorio8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio8", True))
        Me.Grupo_Obligatorio8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio8.Location = New System.Drawing.Point(238, 276)
        Me.Grupo_Obligatorio8.Name = "Grupo_Obligatorio8"
        Me.Grupo_Obligatorio8.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio8.TabIndex = 87
        Me.Grupo_Obligatorio8.Value = Nothing
        '
        'Grupo_Obligatorio7
        '
        Me.Grupo_Obligatorio7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio7", True))
        Me.Grupo_Obligatorio7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio7.Location = New System.Drawing.Point(238, 249)
        Me.Grupo_Obligatorio7.Name = "Grupo_Obligatorio7"
        Me.Grupo_Obligatorio7.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio7.TabIndex = 87
        Me.Grupo_Obligatorio7.Value = Nothing
        '
        'Grupo_Obligatorio6
        '
        Me.Grupo_Obligatorio6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio6", True))
        Me.Grupo_Obligatorio6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio6.Location = New System.Drawing.Point(238, 222)
        Me.Grupo_Obligatorio6.Name = "Grupo_Obligatorio6"
        Me.Grupo_Obligatorio6.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio6.TabIndex = 87
        Me.Grupo_Obligatorio6.Value = Nothing
        '
        'Grupo_Obligatorio5
        '
        Me.Grupo_Obligatorio5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio5", True))
        Me.Grupo_Obligatorio5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio5.Location = New System.Drawing.Point(238, 195)
        Me.Grupo_Obligatorio5.Name = "Grupo_Obligatorio5"
        Me.Grupo_Obligatorio5.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio5.TabIndex = 87
        Me.Grupo_Obligatorio5.Value = Nothing
        '
        'Grupo_Obligatorio4
        '
        Me.Grupo_Obligatorio4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio4", True))
        Me.Grupo_Obligatorio4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio4.Location = New System.Drawing.Point(238, 168)
        Me.Grupo_Obligatorio4.Name = "Grupo_Obligatorio4"
        Me.Grupo_Obligatorio4.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio4.TabIndex = 87
        Me.Grupo_Obligatorio4.Value = Nothing
        '
        'Grupo_Obligatorio3
        '
        Me.Grupo_Obligatorio3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio3", True))
        Me.Grupo_Obligatorio3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio3.Location = New System.Drawing.Point(238, 141)
        Me.Grupo_Obligatorio3.Name = "Grupo_Obligatorio3"
        Me.Grupo_Obligatorio3.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio3.TabIndex = 87
        Me.Grupo_Obligatorio3.Value = Nothing
        '
        'Grupo_Obligatorio2
        '
        Me.Grupo_Obligatorio2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio2", True))
        Me.Grupo_Obligatorio2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio2.Location = New System.Drawing.Point(238, 113)
        Me.Grupo_Obligatorio2.Name = "Grupo_Obligatorio2"
        Me.Grupo_Obligatorio2.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio2.TabIndex = 87
        Me.Grupo_Obligatorio2.Value = Nothing
        '
        'Grupo_Obligatorio1
        '
        Me.Grupo_Obligatorio1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Grupo_Obligatorio1", True))
        Me.Grupo_Obligatorio1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Obligatorio1.Location = New System.Drawing.Point(238, 85)
        Me.Grupo_Obligatorio1.Name = "Grupo_Obligatorio1"
        Me.Grupo_Obligatorio1.Size = New System.Drawing.Size(43, 22)
        Me.Grupo_Obligatorio1.TabIndex = 87
        Me.Grupo_Obligatorio1.Value = Nothing
        '
        'IP_Handy9
        '
        Me.IP_Handy9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy9", True))
        Me.IP_Handy9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy9.Location = New System.Drawing.Point(78, 302)
        Me.IP_Handy9.Name = "IP_Handy9"
        Me.IP_Handy9.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy9.TabIndex = 87
        '
        'IP_Handy8
        '
        Me.IP_Handy8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy8", True))
        Me.IP_Handy8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy8.Location = New System.Drawing.Point(78, 275)
        Me.IP_Handy8.Name = "IP_Handy8"
        Me.IP_Handy8.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy8.TabIndex = 87
        '
        'IP_Handy7
        '
        Me.IP_Handy7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy7", True))
        Me.IP_Handy7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy7.Location = New System.Drawing.Point(78, 248)
        Me.IP_Handy7.Name = "IP_Handy7"
        Me.IP_Handy7.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy7.TabIndex = 87
        '
        'IP_Handy6
        '
        Me.IP_Handy6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy6", True))
        Me.IP_Handy6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy6.Location = New System.Drawing.Point(78, 221)
        Me.IP_Handy6.Name = "IP_Handy6"
        Me.IP_Handy6.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy6.TabIndex = 87
        '
        'IP_Handy5
        '
        Me.IP_Handy5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy5", True))
        Me.IP_Handy5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy5.Location = New System.Drawing.Point(78, 194)
        Me.IP_Handy5.Name = "IP_Handy5"
        Me.IP_Handy5.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy5.TabIndex = 87
        '
        'IP_Handy4
        '
        Me.IP_Handy4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy4", True))
        Me.IP_Handy4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy4.Location = New System.Drawing.Point(78, 167)
        Me.IP_Handy4.Name = "IP_Handy4"
        Me.IP_Handy4.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy4.TabIndex = 87
        '
        'IP_Handy3
        '
        Me.IP_Handy3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy3", True))
        Me.IP_Handy3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy3.Location = New System.Drawing.Point(78, 140)
        Me.IP_Handy3.Name = "IP_Handy3"
        Me.IP_Handy3.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy3.TabIndex = 87
        '
        'IP_Handy2
        '
        Me.IP_Handy2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy2", True))
        Me.IP_Handy2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy2.Location = New System.Drawing.Point(78, 113)
        Me.IP_Handy2.Name = "IP_Handy2"
        Me.IP_Handy2.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy2.TabIndex = 87
        '
        'IP_Handy1
        '
        Me.IP_Handy1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "IP_Handy1", True))
        Me.IP_Handy1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_Handy1.Location = New System.Drawing.Point(78, 86)
        Me.IP_Handy1.Name = "IP_Handy1"
        Me.IP_Handy1.Size = New System.Drawing.Size(111, 22)
        Me.IP_Handy1.TabIndex = 87
        '
        'AssociatedLabel1
        '
        Me.AssociatedLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel1.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel1.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel1.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel1.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel1.Location = New System.Drawing.Point(457, 194)
        Me.AssociatedLabel1.Name = "LblCam5"
        Me.AssociatedLabel1.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel1.TabIndex = 98
        Me.AssociatedLabel1.UseMnemonic = False
        '
        'AssociatedLabel2
        '
        Me.AssociatedLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel2.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel2.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel2.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel2.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel2.Location = New System.Drawing.Point(457, 221)
        Me.AssociatedLabel2.Name = "LblCam6"
        Me.AssociatedLabel2.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel2.TabIndex = 97
        Me.AssociatedLabel2.UseMnemonic = False
        '
        'AssociatedLabel3
        '
        Me.AssociatedLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel3.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel3.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel3.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel3.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel3.Location = New System.Drawing.Point(457, 248)
        Me.AssociatedLabel3.Name = "LblCam7"
        Me.AssociatedLabel3.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel3.TabIndex = 96
        Me.AssociatedLabel3.UseMnemonic = False
        '
        'AssociatedLabel4
        '
        Me.AssociatedLabel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel4.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel4.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel4.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel4.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel4.Location = New System.Drawing.Point(457, 275)
        Me.AssociatedLabel4.Name = "LblCam8"
        Me.AssociatedLabel4.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel4.TabIndex = 95
        Me.AssociatedLabel4.UseMnemonic = False
        '
        'AssociatedLabel5
        '
        Me.AssociatedLabel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel5.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel5.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel5.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel5.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel5.Location = New System.Drawing.Point(457, 302)
        Me.AssociatedLabel5.Name = "LblCam9"
        Me.AssociatedLabel5.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel5.TabIndex = 94
        Me.AssociatedLabel5.UseMnemonic = False
        '
        'AssociatedLabel6
        '
        Me.AssociatedLabel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel6.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel6.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel6.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel6.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel6.Location = New System.Drawing.Point(457, 167)
        Me.AssociatedLabel6.Name = "LblCam4"
        Me.AssociatedLabel6.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel6.TabIndex = 93
        Me.AssociatedLabel6.UseMnemonic = False
        '
        'AssociatedLabel7
        '
        Me.AssociatedLabel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel7.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel7.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel7.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel7.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel7.Location = New System.Drawing.Point(457, 140)
        Me.AssociatedLabel7.Name = "LblCam3"
        Me.AssociatedLabel7.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel7.TabIndex = 92
        Me.AssociatedLabel7.UseMnemonic = False
        '
        'AssociatedLabel8
        '
        Me.AssociatedLabel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel8.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel8.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel8.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel8.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel8.Location = New System.Drawing.Point(457, 113)
        Me.AssociatedLabel8.Name = "LblCam2"
        Me.AssociatedLabel8.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel8.TabIndex = 91
        Me.AssociatedLabel8.UseMnemonic = False
        '
        'AssociatedLabel9
        '
        Me.AssociatedLabel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel9.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel9.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel9.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel9.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel9.Location = New System.Drawing.Point(457, 86)
        Me.AssociatedLabel9.Name = "LblCam1"
        Me.AssociatedLabel9.Size = New System.Drawing.Size(388, 21)
        Me.AssociatedLabel9.TabIndex = 90
        Me.AssociatedLabel9.UseMnemonic = False
        '
        'SearchButton2
        '
        Me.SearchButton2.CausesValidation = False
        Me.SearchButton2.Cfg01_ControlEnlace = Nothing
        Me.SearchButton2.Cfg02_TablaSQL = Nothing
        Me.SearchButton2.Cfg03_ColumnasSQL = "*"
        Me.SearchButton2.Cfg04_WhereSQL = ""
        Me.SearchButton2.Cfg05_OrderBySQL = ""
        Me.SearchButton2.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton2.Location = New System.Drawing.Point(410, 194)
        Me.SearchButton2.Name = "CamBuscar5"
        Me.SearchButton2.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton2.TabIndex = 89
        Me.SearchButton2.TabStop = False
        Me.SearchButton2.Text = "..."
        Me.SearchButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton2.UseVisualStyleBackColor = True
        '
        'SearchButton3
        '
        Me.SearchButton3.CausesValidation = False
        Me.SearchButton3.Cfg01_ControlEnlace = Nothing
        Me.SearchButton3.Cfg02_TablaSQL = Nothing
        Me.SearchButton3.Cfg03_ColumnasSQL = "*"
        Me.SearchButton3.Cfg04_WhereSQL = ""
        Me.SearchButton3.Cfg05_OrderBySQL = ""
        Me.SearchButton3.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton3.Location = New System.Drawing.Point(410, 221)
        Me.SearchButton3.Name = "CamBuscar6"
        Me.SearchButton3.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton3.TabIndex = 88
        Me.SearchButton3.TabStop = False
        Me.SearchButton3.Text = "..."
        Me.SearchButton3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton3.UseVisualStyleBackColor = True
        '
        'SearchButton4
        '
        Me.SearchButton4.CausesValidation = False
        Me.SearchButton4.Cfg01_ControlEnlace = Nothing
        Me.SearchButton4.Cfg02_TablaSQL = Nothing
        Me.SearchButton4.Cfg03_ColumnasSQL = "*"
        Me.SearchButton4.Cfg04_WhereSQL = ""
        Me.SearchButton4.Cfg05_OrderBySQL = ""
        Me.SearchButton4.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton4.Location = New System.Drawing.Point(410, 248)
        Me.SearchButton4.Name = "CamBuscar7"
        Me.SearchButton4.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton4.TabIndex = 87
        Me.SearchButton4.TabStop = False
        Me.SearchButton4.Text = "..."
        Me.SearchButton4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton4.UseVisualStyleBackColor = True
        '
        'SearchButton5
        '
        Me.SearchButton5.CausesValidation = False
        Me.SearchButton5.Cfg01_ControlEnlace = Nothing
        Me.SearchButton5.Cfg02_TablaSQL = Nothing
        Me.SearchButton5.Cfg03_ColumnasSQL = "*"
        Me.SearchButton5.Cfg04_WhereSQL = ""
        Me.SearchButton5.Cfg05_OrderBySQL = ""
        Me.SearchButton5.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton5.Location = New System.Drawing.Point(410, 275)
        Me.SearchButton5.Name = "CamBuscar8"
        Me.SearchButton5.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton5.TabIndex = 86
        Me.SearchButton5.TabStop = False
        Me.SearchButton5.Text = "..."
        Me.SearchButton5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton5.UseVisualStyleBackColor = True
        '
        'SearchButton6
        '
        Me.SearchButton6.CausesValidation = False
        Me.SearchButton6.Cfg01_ControlEnlace = Nothing
        Me.SearchButton6.Cfg02_TablaSQL = Nothing
        Me.SearchButton6.Cfg03_ColumnasSQL = "*"
        Me.SearchButton6.Cfg04_WhereSQL = ""
        Me.SearchButton6.Cfg05_OrderBySQL = ""
        Me.SearchButton6.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton6.Location = New System.Drawing.Point(410, 302)
        Me.SearchButton6.Name = "CamBuscar9"
        Me.SearchButton6.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton6.TabIndex = 85
        Me.SearchButton6.TabStop = False
        Me.SearchButton6.Text = "..."
        Me.SearchButton6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton6.UseVisualStyleBackColor = True
        '
        'SearchButton7
        '
        Me.SearchButton7.CausesValidation = False
        Me.SearchButton7.Cfg01_ControlEnlace = Nothing
        Me.SearchButton7.Cfg02_TablaSQL = Nothing
        Me.SearchButton7.Cfg03_ColumnasSQL = "*"
        Me.SearchButton7.Cfg04_WhereSQL = ""
        Me.SearchButton7.Cfg05_OrderBySQL = ""
        Me.SearchButton7.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton7.Location = New System.Drawing.Point(410, 167)
        Me.SearchButton7.Name = "CamBuscar4"
        Me.SearchButton7.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton7.TabIndex = 84
        Me.SearchButton7.TabStop = False
        Me.SearchButton7.Text = "..."
        Me.SearchButton7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton7.UseVisualStyleBackColor = True
        '
        'SearchButton8
        '
        Me.SearchButton8.CausesValidation = False
        Me.SearchButton8.Cfg01_ControlEnlace = Nothing
        Me.SearchButton8.Cfg02_TablaSQL = Nothing
        Me.SearchButton8.Cfg03_ColumnasSQL = "*"
        Me.SearchButton8.Cfg04_WhereSQL = ""
        Me.SearchButton8.Cfg05_OrderBySQL = ""
        Me.SearchButton8.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton8.Location = New System.Drawing.Point(410, 140)
        Me.SearchButton8.Name = "CamBuscar3"
        Me.SearchButton8.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton8.TabIndex = 83
        Me.SearchButton8.TabStop = False
        Me.SearchButton8.Text = "..."
        Me.SearchButton8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton8.UseVisualStyleBackColor = True
        '
        'SearchButton9
        '
        Me.SearchButton9.CausesValidation = False
        Me.SearchButton9.Cfg01_ControlEnlace = Nothing
        Me.SearchButton9.Cfg02_TablaSQL = Nothing
        Me.SearchButton9.Cfg03_ColumnasSQL = "*"
        Me.SearchButton9.Cfg04_WhereSQL = ""
        Me.SearchButton9.Cfg05_OrderBySQL = ""
        Me.SearchButton9.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton9.Location = New System.Drawing.Point(410, 113)
        Me.SearchButton9.Name = "CamBuscar2"
        Me.SearchButton9.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton9.TabIndex = 82
        Me.SearchButton9.TabStop = False
        Me.SearchButton9.Text = "..."
        Me.SearchButton9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton9.UseVisualStyleBackColor = True
        '
        'SearchButton1
        '
        Me.SearchButton1.CausesValidation = False
        Me.SearchButton1.Cfg01_ControlEnlace = Nothing
        Me.SearchButton1.Cfg02_TablaSQL = Nothing
        Me.SearchButton1.Cfg03_ColumnasSQL = "*"
        Me.SearchButton1.Cfg04_WhereSQL = ""
        Me.SearchButton1.Cfg05_OrderBySQL = ""
        Me.SearchButton1.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton1.Location = New System.Drawing.Point(410, 86)
        Me.SearchButton1.Name = "CamBuscar1"
        Me.SearchButton1.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton1.TabIndex = 81
        Me.SearchButton1.TabStop = False
        Me.SearchButton1.Text = "..."
        Me.SearchButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(338, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(508, 45)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Empleado Único"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(212, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 45)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Grupo Obligatorio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(77, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 45)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Dirección IP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusLabel1
        '
        Me.StatusLabel1.AutoSize = True
        Me.StatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel1.Location = New System.Drawing.Point(23, 305)
        Me.StatusLabel1.Name = "IP_Handy9Label"
        Me.StatusLabel1.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel1.TabIndex = 16
        Me.StatusLabel1.Text = "IP 9"
        '
        'StatusLabel2
        '
        Me.StatusLabel2.AutoSize = True
        Me.StatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel2.Location = New System.Drawing.Point(23, 278)
        Me.StatusLabel2.Name = "IP_Handy8Label"
        Me.StatusLabel2.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel2.TabIndex = 14
        Me.StatusLabel2.Text = "IP 8"
        '
        'StatusLabel3
        '
        Me.StatusLabel3.AutoSize = True
        Me.StatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel3.Location = New System.Drawing.Point(23, 251)
        Me.StatusLabel3.Name = "IP_Handy7Label"
        Me.StatusLabel3.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel3.TabIndex = 12
        Me.StatusLabel3.Text = "IP 7"
        '
        'StatusLabel4
        '
        Me.StatusLabel4.AutoSize = True
        Me.StatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel4.Location = New System.Drawing.Point(23, 224)
        Me.StatusLabel4.Name = "IP_Handy6Label"
        Me.StatusLabel4.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel4.TabIndex = 10
        Me.StatusLabel4.Text = "IP 6"
        '
        'StatusLabel5
        '
        Me.StatusLabel5.AutoSize = True
        Me.StatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel5.Location = New System.Drawing.Point(23, 197)
        Me.StatusLabel5.Name = "IP_Handy5Label"
        Me.StatusLabel5.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel5.TabIndex = 8
        Me.StatusLabel5.Text = "IP 5"
        '
        'StatusLabel6
        '
        Me.StatusLabel6.AutoSize = True
        Me.StatusLabel6.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel6.Location = New System.Drawing.Point(23, 170)
        Me.StatusLabel6.Name = "IP_Handy4Label"
        Me.StatusLabel6.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel6.TabIndex = 6
        Me.StatusLabel6.Text = "IP 4"
        '
        'StatusLabel7
        '
        Me.StatusLabel7.AutoSize = True
        Me.StatusLabel7.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel7.Location = New System.Drawing.Point(23, 143)
        Me.StatusLabel7.Name = "IP_Handy3Label"
        Me.StatusLabel7.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel7.TabIndex = 4
        Me.StatusLabel7.Text = "IP 3"
        '
        'StatusLabel8
        '
        Me.StatusLabel8.AutoSize = True
        Me.StatusLabel8.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel8.Location = New System.Drawing.Point(23, 117)
        Me.StatusLabel8.Name = "IP_Handy2Label"
        Me.StatusLabel8.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel8.TabIndex = 2
        Me.StatusLabel8.Text = "IP 2"
        '
        'StatusLabel9
        '
        Me.StatusLabel9.AutoSize = True
        Me.StatusLabel9.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel9.Location = New System.Drawing.Point(23, 89)
        Me.StatusLabel9.Name = "IP_Handy1Label"
        Me.StatusLabel9.Size = New System.Drawing.Size(28, 15)
        Me.StatusLabel9.TabIndex = 0
        Me.StatusLabel9.Text = "IP 1"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl2.Controls.Add(Me.ActionButton)
        Me.UltraTabPageControl2.Controls.Add(Me.ProductGrid)
        Me.UltraTabPageControl2.Controls.Add(Me.SectionGroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(969, 561)
        '
        'ActionButton
        '
        Me.ActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton.ConHover = True
        Me.ActionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ActionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.ActionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ActionButton.Image = Nothing
        Me.ActionButton.Location = New System.Drawing.Point(3, 300)
        Me.ActionButton.Name = "GrupoNuevoBotonNaranja"
        Me.ActionButton.Size = New System.Drawing.Size(273, 33)
        Me.ActionButton.TabIndex = 117
        Me.ActionButton.Text = "Nuevo Grupo"
        Me.ActionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductGrid
        '
        Me.ProductGrid.ArribaAbajo = False
        Me.ProductGrid.AsignarLayoutEdicion = True
        Me.ProductGrid.AsignarLayoutLectura = False
        Me.ProductGrid.BloquearEdicion = False
        Me.ProductGrid.DataSource = Me.ProductBindingSource
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 45
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 91
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28})
        UltraGridColumn29.Header.VisiblePosition = 0
        UltraGridColumn30.Header.VisiblePosition = 1
        UltraGridColumn31.Header.VisiblePosition = 2
        UltraGridColumn32.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        Me.ProductGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ProductGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ProductGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ProductGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ProductGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ProductGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ProductGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.ProductGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ProductGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ProductGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProductGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance12
        Me.ProductGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ProductGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ProductGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductGrid.Location = New System.Drawing.Point(4, 3)
        Me.ProductGrid.Name = "Config_Handys_GrupoDeTrabajoTellanoGrid"
        Me.ProductGrid.Size = New System.Drawing.Size(273, 289)
        Me.ProductGrid.TabIndex = 116
        '
        'ProductBindingSource
        '
        Me.ProductBindingSource.DataMember = "Config_Handys_GrupoDeTrabajo"
        Me.ProductBindingSource.DataSource = Me.ConfigDataSet2
        '
        'SectionGroupBox1
        '
        Me.SectionGroupBox1.BackColor = System.Drawing.Color.White
        Me.SectionGroupBox1.Controls.Add(Me.LayoutGroup)
        Me.SectionGroupBox1.Controls.Add(Me.PrinterGroup)
        Me.SectionGroupBox1.Controls.Add(Me.LabelDescripcionGrupo)
        Me.SectionGroupBox1.Controls.Add(Me.SeatCountLimit)
        Me.SectionGroupBox1.Controls.Add(Me.SectionGroupBox2)
        Me.SectionGroupBox1.Controls.Add(Me.PaymentSettingsGroup)
        Me.SectionGroupBox1.Controls.Add(Me.GroupBox6)
        Me.SectionGroupBox1.Controls.Add(Me.SearchButton10)
        Me.SectionGroupBox1.Controls.Add(Me.AssociatedLabel10)
        Me.SectionGroupBox1.Controls.Add(Me.StatusLabel10)
        Me.SectionGroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroupBox1.Location = New System.Drawing.Point(282, 3)
        Me.SectionGroupBox1.Name = "GrupoSeleccionadoGroupBox"
        Me.SectionGroupBox1.Size = New System.Drawing.Size(694, 550)
        Me.SectionGroupBox1.TabIndex = 0
        Me.SectionGroupBox1.TabStop = False
        Me.SectionGroupBox1.Text = "Grupo Seleccionado"
        '
        'PrinterGroup
        '
        Me.PrinterGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrinterGroup.Controls.Add(Me.PaymentGrid2)
        Me.PrinterGroup.Location = New System.Drawing.Point(362, 414)
        Me.PrinterGroup.Name = "GroupBoxSugerencias"
        Me.PrinterGroup.Size = New System.Drawing.Size(322, 120)
        Me.PrinterGroup.TabIndex = 420
        Me.PrinterGroup.TabStop = False
        Me.PrinterGroup.Text = "Sugerencias"
        '
        'PaymentGrid2
        '
        Me.PaymentGrid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentGrid2.ArribaAbajo = False
        Me.PaymentGrid2.AsignarLayoutEdicion = True
        Me.PaymentGrid2.AsignarLayoutLectura = False
        Me.PaymentGrid2.BloquearEdicion = False
        Me.PaymentGrid2.DataSource = Me.GuestBindingSource
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PaymentGrid2.DisplayLayout.Appearance = Appearance13
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        Me.PaymentGrid2.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.PaymentGrid2.DisplayLayout.MaxColScrollRegions = 1
        Me.PaymentGrid2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.PaymentGrid2.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PaymentGrid2.DisplayLayout.Override.FixedRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PaymentGrid2.DisplayLayout.Override.HeaderAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.PaymentGrid2.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PaymentGrid2.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PaymentGrid2.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance22
        Me.PaymentGrid2.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.PaymentGrid2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentGrid2.Location = New System.Drawing.Point(11, 22)
        Me.PaymentGrid2.Name = "SugerenciasTellaNoGrid"
        Me.PaymentGrid2.Size = New System.Drawing.Size(301, 88)
        Me.PaymentGrid2.TabIndex = 420
        '
        'GuestBindingSource
        '
        Me.GuestBindingSource.DataMember = "FK_Config_Android_Sugerencias_Config_Handys_GrupoDeTrabajo"
        Me.GuestBindingSource.DataSource = Me.ProductBindingSource
        '
        'GridFP
        '
        Me.GridFP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridFP.ArribaAbajo = False
        Me.GridFP.AsignarLayoutEdicion = True
        Me.GridFP.AsignarLayoutLectura = False
        Me.GridFP.BloquearEdicion = False
        Me.GridFP.DataSource = Me.PaymentBindingSource2
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Appearance = Appearance23
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 3
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        Me.GridFP.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridFP.DisplayLayout.MaxColScrollRegions = 1
        Me.GridFP.DisplayLayout.MaxRowScrollRegions = 1
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance24.ForeColor = System.Drawing.Color.Black
        Me.GridFP.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFP.DisplayLayout.Override.FixedRowAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.White
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFP.DisplayLayout.Override.HeaderAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowAlternateAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowSelectorAppearance = Appearance29
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance32
        Me.GridFP.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GridFP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFP.Location = New System.Drawing.Point(6, 106)
        Me.GridFP.Name = "GridFP"
        Me.GridFP.Size = New System.Drawing.Size(305, 94)
        Me.GridFP.TabIndex = 419
        '
        'PaymentBindingSource2
        '
        Me.PaymentBindingSource2.DataMember = "FK_Config_Android_FormasPago_Config_Handys_GrupoDeTrabajo"
        Me.PaymentBindingSource2.DataSource = Me.ProductBindingSource
        '
        'LabelDescripcionGrupo
        '
        Me.LabelDescripcionGrupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelDescripcionGrupo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "Descripcion", True))
        Me.LabelDescripcionGrupo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescripcionGrupo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelDescripcionGrupo.Location = New System.Drawing.Point(193, 14)
        Me.LabelDescripcionGrupo.Name = "LabelDescripcionGrupo"
        Me.LabelDescripcionGrupo.Size = New System.Drawing.Size(305, 27)
        Me.LabelDescripcionGrupo.TabIndex = 418
        Me.LabelDescripcionGrupo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SeatCountLimit
        '
        Me.SeatCountLimit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Num_Perfil_DepArt", True))
        Me.SeatCountLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeatCountLimit.Location = New System.Drawing.Point(186, 47)
        Me.SeatCountLimit.Name = "Grupo_Num_Perfil_DepArt"
        Me.SeatCountLimit.Size = New System.Drawing.Size(57, 22)
        Me.SeatCountLimit.TabIndex = 109
        Me.SeatCountLimit.Value = Nothing
        '
        'SectionGroupBox2
        '
        Me.SectionGroupBox2.BackColor = System.Drawing.Color.White
        Me.SectionGroupBox2.Controls.Add(Me.AllowEmployeeChangeCheck)
        Me.SectionGroupBox2.Controls.Add(Me.PrinterOption)
        Me.SectionGroupBox2.Controls.Add(Me.LayoutLabel)
        Me.SectionGroupBox2.Controls.Add(Me.Grupo_Diseno)
        Me.SectionGroupBox2.Controls.Add(Me.Grupo_Impresora_Comprobante_TicBarra)
        Me.SectionGroupBox2.Controls.Add(Me.TableCountLimit)
        Me.SectionGroupBox2.Controls.Add(Me.ActionButton4)
        Me.SectionGroupBox2.Controls.Add(Me.ActionButton3)
        Me.SectionGroupBox2.Controls.Add(Me.ActionButton1)
        Me.SectionGroupBox2.Controls.Add(Me.ActionButton2)
        Me.SectionGroupBox2.Controls.Add(Me.SearchButton12)
        Me.SectionGroupBox2.Controls.Add(Me.AssociatedLabel12)
        Me.SectionGroupBox2.Controls.Add(Me.SearchButton11)
        Me.SectionGroupBox2.Controls.Add(Me.AssociatedLabel11)
        Me.SectionGroupBox2.Controls.Add(Me.StatusLabel11)
        Me.SectionGroupBox2.Controls.Add(Me.StatusLabel12)
        Me.SectionGroupBox2.Controls.Add(Me.StatusLabel13)
        Me.SectionGroupBox2.Controls.Add(Me.StatusLabel14)
        Me.SectionGroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionGroupBox2.Location = New System.Drawing.Point(12, 75)
        Me.SectionGroupBox2.Name = "GroupBoxGrupo_Documentos"
        Me.SectionGroupBox2.Size = New System.Drawing.Size(672, 122)
        Me.SectionGroupBox2.TabIndex = 1
        Me.SectionGroupBox2.TabStop = False
        Me.SectionGroupBox2.Text = "Documentos"
        '
        'AllowEmployeeChangeCheck
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AllowEmployeeChangeCheck.Appearance = Appearance33
        Me.AllowEmployeeChangeCheck.BackColor = System.Drawing.Color.Transparent
        Me.AllowEmployeeChangeCheck.BitAsociado = 0
        Me.AllowEmployeeChangeCheck.BloquearEdicion = False
        Me.AllowEmployeeChangeCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Permitir_Cobrar", True))
        Me.AllowEmployeeChangeCheck.Location = New System.Drawing.Point(8, 92)
        Me.AllowEmployeeChangeCheck.Name = "PermitirCobrosTellaNoEditorCheck"
        Me.AllowEmployeeChangeCheck.Size = New System.Drawing.Size(146, 20)
        Me.AllowEmployeeChangeCheck.TabIndex = 416
        Me.AllowEmployeeChangeCheck.Text = "Permitir Cobros"
        '
        'PrinterOption
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PrinterOption.Appearance = Appearance34
        Me.PrinterOption.BackColor = System.Drawing.Color.Transparent
        Me.PrinterOption.BloquearEdicion = False
        Me.PrinterOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PrinterOption.CheckedIndex = 0
        Me.PrinterOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Tipo_Documento", True))
        Me.PrinterOption.ItemAppearance = Appearance35
        ValueListItem1.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem1.DisplayText = "Usar Serie de Barra"
        ValueListItem2.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem2.DisplayText = "Usar Serie de Mesa"
        Me.PrinterOption.Items.Add(ValueListItem1)
        Me.PrinterOption.Items.Add(ValueListItem2)
        Me.PrinterOption.ItemSpacingHorizontal = 5
        Me.PrinterOption.ItemSpacingVertical = 10
        Me.PrinterOption.Location = New System.Drawing.Point(6, 37)
        Me.PrinterOption.Name = "Grupo_TipoDocumentoTellaNoEditorOption"
        Me.PrinterOption.Size = New System.Drawing.Size(164, 51)
        Me.PrinterOption.TabIndex = 412
        Me.PrinterOption.Text = "Usar Serie de Barra"
        '
        'LayoutLabel
        '
        Me.LayoutLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LayoutLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LayoutLabel.Cfg01_ControlEnlace = Nothing
        Me.LayoutLabel.cfg02_TablaLectura = Nothing
        Me.LayoutLabel.cfg03_ColumnaLectura = Nothing
        Me.LayoutLabel.cfg04_ColumnaMostrar = Nothing
        Me.LayoutLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "Diseno_Comprobante", True))
        Me.LayoutLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutLabel.Location = New System.Drawing.Point(391, 93)
        Me.LayoutLabel.Name = "Grupo_Diseno_Comprobante"
        Me.LayoutLabel.Size = New System.Drawing.Size(187, 21)
        Me.LayoutLabel.TabIndex = 113
        Me.LayoutLabel.UseMnemonic = False
        '
        'Grupo_Diseno
        '
        Me.Grupo_Diseno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Grupo_Diseno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Grupo_Diseno.Cfg01_ControlEnlace = Nothing
        Me.Grupo_Diseno.cfg02_TablaLectura = Nothing
        Me.Grupo_Diseno.cfg03_ColumnaLectura = Nothing
        Me.Grupo_Diseno.cfg04_ColumnaMostrar = Nothing
        Me.Grupo_Diseno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "Diseno", True))
        Me.Grupo_Diseno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Diseno.Location = New System.Drawing.Point(391, 67)
        Me.Grupo_Diseno.Name = "Grupo_Diseno"
        Me.Grupo_Diseno.Size = New System.Drawing.Size(187, 21)
        Me.Grupo_Diseno.TabIndex = 113
        Me.Grupo_Diseno.UseMnemonic = False
        '
        'Grupo_Impresora_Comprobante_TicBarra
        '
        Me.Grupo_Impresora_Comprobante_TicBarra.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Impresora_Comprobante", True))
        Me.Grupo_Impresora_Comprobante_TicBarra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Impresora_Comprobante_TicBarra.Location = New System.Drawing.Point(391, 40)
        Me.Grupo_Impresora_Comprobante_TicBarra.Name = "Grupo_Impresora_Comprobante_TicBarra"
        Me.Grupo_Impresora_Comprobante_TicBarra.Size = New System.Drawing.Size(48, 22)
        Me.Grupo_Impresora_Comprobante_TicBarra.TabIndex = 113
        Me.Grupo_Impresora_Comprobante_TicBarra.Value = Nothing
        '
        'TableCountLimit
        '
        Me.TableCountLimit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Impresora", True))
        Me.TableCountLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableCountLimit.Location = New System.Drawing.Point(391, 15)
        Me.TableCountLimit.Name = "Grupo_Impresora"
        Me.TableCountLimit.Size = New System.Drawing.Size(48, 22)
        Me.TableCountLimit.TabIndex = 113
        Me.TableCountLimit.Value = Nothing
        '
        'ActionButton4
        '
        Me.ActionButton4.CausesValidation = False
        Me.ActionButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton4.Image = My.Resources.Resources.Image52
        Me.ActionButton4.Location = New System.Drawing.Point(631, 95)
        Me.ActionButton4.Name = "Grupo_Diseno_ComprobanteBorrarTellaNoBotonBuscador"
        Me.ActionButton4.Size = New System.Drawing.Size(35, 21)
        Me.ActionButton4.TabIndex = 415
        Me.ActionButton4.TabStop = False
        Me.ActionButton4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ActionButton4.UseVisualStyleBackColor = True
        '
        'ActionButton3
        '
        Me.ActionButton3.CausesValidation = False
        Me.ActionButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton3.Image = My.Resources.Resources.Image52
        Me.ActionButton3.Location = New System.Drawing.Point(631, 68)
        Me.ActionButton3.Name = "Grupo_DisenoBorrarTellaNoBotonBuscador"
        Me.ActionButton3.Size = New System.Drawing.Size(35, 21)
        Me.ActionButton3.TabIndex = 414
        Me.ActionButton3.TabStop = False
        Me.ActionButton3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ActionButton3.UseVisualStyleBackColor = True
        '
        'ActionButton1
        '
        Me.ActionButton1.CausesValidation = False
        Me.ActionButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton1.Location = New System.Drawing.Point(584, 95)
        Me.ActionButton1.Name = "Grupo_Diseno_ComprobanteTellaNoBotonBuscador"
        Me.ActionButton1.Size = New System.Drawing.Size(41, 21)
        Me.ActionButton1.TabIndex = 92
        Me.ActionButton1.TabStop = False
        Me.ActionButton1.Text = "..."
        Me.ActionButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ActionButton1.UseVisualStyleBackColor = True
        '
        'ActionButton2
        '
        Me.ActionButton2.CausesValidation = False
        Me.ActionButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton2.Location = New System.Drawing.Point(584, 68)
        Me.ActionButton2.Name = "Grupo_DisenoTellaNoBotonBuscador"
        Me.ActionButton2.Size = New System.Drawing.Size(41, 21)
        Me.ActionButton2.TabIndex = 91
        Me.ActionButton2.TabStop = False
        Me.ActionButton2.Text = "..."
        Me.ActionButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ActionButton2.UseVisualStyleBackColor = True
        '
        'SearchButton12
        '
        Me.SearchButton12.CausesValidation = False
        Me.SearchButton12.Cfg01_ControlEnlace = Nothing
        Me.SearchButton12.Cfg02_TablaSQL = Nothing
        Me.SearchButton12.Cfg03_ColumnasSQL = "*"
        Me.SearchButton12.Cfg04_WhereSQL = ""
        Me.SearchButton12.Cfg05_OrderBySQL = ""
        Me.SearchButton12.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton12.Location = New System.Drawing.Point(446, 41)
        Me.SearchButton12.Name = "ImpresoraComprobante"
        Me.SearchButton12.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton12.TabIndex = 86
        Me.SearchButton12.TabStop = False
        Me.SearchButton12.Text = "..."
        Me.SearchButton12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton12.UseVisualStyleBackColor = True
        '
        'AssociatedLabel12
        '
        Me.AssociatedLabel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel12.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel12.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel12.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel12.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel12.Location = New System.Drawing.Point(493, 41)
        Me.AssociatedLabel12.Name = "LblImpresoraComprobante"
        Me.AssociatedLabel12.Size = New System.Drawing.Size(173, 21)
        Me.AssociatedLabel12.TabIndex = 85
        Me.AssociatedLabel12.UseMnemonic = False
        '
        'SearchButton11
        '
        Me.SearchButton11.CausesValidation = False
        Me.SearchButton11.Cfg01_ControlEnlace = Nothing
        Me.SearchButton11.Cfg02_TablaSQL = Nothing
        Me.SearchButton11.Cfg03_ColumnasSQL = "*"
        Me.SearchButton11.Cfg04_WhereSQL = ""
        Me.SearchButton11.Cfg05_OrderBySQL = ""
        Me.SearchButton11.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton11.Location = New System.Drawing.Point(446, 16)
        Me.SearchButton11.Name = "ImpresoraBuscar"
        Me.SearchButton11.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton11.TabIndex = 84
        Me.SearchButton11.TabStop = False
        Me.SearchButton11.Text = "..."
        Me.SearchButton11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton11.UseVisualStyleBackColor = True
        '
        'AssociatedLabel11
        '
        Me.AssociatedLabel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel11.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel11.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel11.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel11.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel11.Location = New System.Drawing.Point(493, 16)
        Me.AssociatedLabel11.Name = "LblImpresora"
        Me.AssociatedLabel11.Size = New System.Drawing.Size(173, 21)
        Me.AssociatedLabel11.TabIndex = 83
        Me.AssociatedLabel11.UseMnemonic = False
        '
        'StatusLabel11
        '
        Me.StatusLabel11.AutoSize = True
        Me.StatusLabel11.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel11.Location = New System.Drawing.Point(187, 97)
        Me.StatusLabel11.Name = "Grupo_Diseno_ComprobanteLabel"
        Me.StatusLabel11.Size = New System.Drawing.Size(126, 15)
        Me.StatusLabel11.TabIndex = 8
        Me.StatusLabel11.Text = "Diseño Comprobante"
        '
        'StatusLabel12
        '
        Me.StatusLabel12.AutoSize = True
        Me.StatusLabel12.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel12.Location = New System.Drawing.Point(187, 44)
        Me.StatusLabel12.Name = "G1_Impresora_Comprobante_TicBarraLabel"
        Me.StatusLabel12.Size = New System.Drawing.Size(146, 15)
        Me.StatusLabel12.TabIndex = 6
        Me.StatusLabel12.Text = "Impresora Comprobante"
        '
        'StatusLabel13
        '
        Me.StatusLabel13.AutoSize = True
        Me.StatusLabel13.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel13.Location = New System.Drawing.Point(187, 70)
        Me.StatusLabel13.Name = "Grupo_DisenoLabel"
        Me.StatusLabel13.Size = New System.Drawing.Size(46, 15)
        Me.StatusLabel13.TabIndex = 4
        Me.StatusLabel13.Text = "Diseño"
        '
        'StatusLabel14
        '
        Me.StatusLabel14.AutoSize = True
        Me.StatusLabel14.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel14.Location = New System.Drawing.Point(187, 19)
        Me.StatusLabel14.Name = "Grupo_ImpresoraLabel"
        Me.StatusLabel14.Size = New System.Drawing.Size(66, 15)
        Me.StatusLabel14.TabIndex = 2
        Me.StatusLabel14.Text = "Impresora"
        '
        'PaymentSettingsGroup
        '
        Me.PaymentSettingsGroup.Controls.Add(Me.ReceiptModeOption)
        Me.PaymentSettingsGroup.Location = New System.Drawing.Point(12, 197)
        Me.PaymentSettingsGroup.Name = "Grupo_GroupboxTipoVisaulaizacion"
        Me.PaymentSettingsGroup.Size = New System.Drawing.Size(344, 100)
        Me.PaymentSettingsGroup.TabIndex = 416
        Me.PaymentSettingsGroup.TabStop = False
        Me.PaymentSettingsGroup.Text = "Pantalla de Comanda"
        '
        'ReceiptModeOption
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ReceiptModeOption.Appearance = Appearance36
        Me.ReceiptModeOption.BackColor = System.Drawing.Color.Transparent
        Me.ReceiptModeOption.BloquearEdicion = False
        Me.ReceiptModeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ReceiptModeOption.CheckedIndex = 0
        Me.ReceiptModeOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Tipo_Visualizacion_Comanda", True))
        Me.ReceiptModeOption.ItemAppearance = Appearance37
        ValueListItem3.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem3.DisplayText = "Normal"
        ValueListItem4.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem4.DisplayText = "Intercambiar Comanda y Artículos"
        ValueListItem5.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem5.DisplayText = "Extender Artículos y Departamentos"
        Me.ReceiptModeOption.Items.Add(ValueListItem3)
        Me.ReceiptModeOption.Items.Add(ValueListItem4)
        Me.ReceiptModeOption.Items.Add(ValueListItem5)
        Me.ReceiptModeOption.ItemSpacingHorizontal = 5
        Me.ReceiptModeOption.ItemSpacingVertical = 5
        Me.ReceiptModeOption.Location = New System.Drawing.Point(35, 19)
        Me.ReceiptModeOption.Name = "Grupo_TipoVisualizacionComanda"
        Me.ReceiptModeOption.Size = New System.Drawing.Size(278, 61)
        Me.ReceiptModeOption.TabIndex = 411
        Me.ReceiptModeOption.Text = "Normal"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.TicketGroup)
        Me.GroupBox7.Controls.Add(Me.Grupo_Salon4)
        Me.GroupBox7.Controls.Add(Me.Grupo_Salon3)
        Me.GroupBox7.Controls.Add(Me.Grupo_Salon2)
        Me.GroupBox7.Controls.Add(Me.RoomCountLimit)
        Me.GroupBox7.Controls.Add(Me.AssociatedLabel17)
        Me.GroupBox7.Controls.Add(Me.SearchButton17)
        Me.GroupBox7.Controls.Add(Me.AssociatedLabel14)
        Me.GroupBox7.Controls.Add(Me.SearchButton14)
        Me.GroupBox7.Controls.Add(Me.AssociatedLabel15)
        Me.GroupBox7.Controls.Add(Me.SearchButton15)
        Me.GroupBox7.Controls.Add(Me.AssociatedLabel13)
        Me.GroupBox7.Controls.Add(Me.SearchButton13)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(3, 340)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(274, 211)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Salones Utilizables"
        '
        'Grupo_Salon5
        '
        Me.Grupo_Salon5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Salon5", True))
        Me.Grupo_Salon5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Salon5.Location = New System.Drawing.Point(4, 25)
        Me.Grupo_Salon5.Name = "Grupo_Salon5"
        Me.Grupo_Salon5.Size = New System.Drawing.Size(44, 22)
        Me.Grupo_Salon5.TabIndex = 113
        Me.Grupo_Salon5.Value = Nothing
        '
        'Grupo_Salon4
        '
        Me.Grupo_Salon4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Salon4", True))
        Me.Grupo_Salon4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Salon4.Location = New System.Drawing.Point(7, 102)
        Me.Grupo_Salon4.Name = "Grupo_Salon4"
        Me.Grupo_Salon4.Size = New System.Drawing.Size(44, 22)
        Me.Grupo_Salon4.TabIndex = 113
        Me.Grupo_Salon4.Value = Nothing
        '
        'Grupo_Salon3
        '
        Me.Grupo_Salon3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Salon3", True))
        Me.Grupo_Salon3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Salon3.Location = New System.Drawing.Point(7, 75)
        Me.Grupo_Salon3.Name = "Grupo_Salon3"
        Me.Grupo_Salon3.Size = New System.Drawing.Size(44, 22)
        Me.Grupo_Salon3.TabIndex = 113
        Me.Grupo_Salon3.Value = Nothing
        '
        'Grupo_Salon2
        '
        Me.Grupo_Salon2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Salon2", True))
        Me.Grupo_Salon2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo_Salon2.Location = New System.Drawing.Point(7, 48)
        Me.Grupo_Salon2.Name = "Grupo_Salon2"
        Me.Grupo_Salon2.Size = New System.Drawing.Size(44, 22)
        Me.Grupo_Salon2.TabIndex = 113
        Me.Grupo_Salon2.Value = Nothing
        '
        'RoomCountLimit
        '
        Me.RoomCountLimit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "Salon1", True))
        Me.RoomCountLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomCountLimit.Location = New System.Drawing.Point(7, 21)
        Me.RoomCountLimit.Name = "Grupo_Salon1"
        Me.RoomCountLimit.Size = New System.Drawing.Size(44, 22)
        Me.RoomCountLimit.TabIndex = 113
        Me.RoomCountLimit.Value = Nothing
        '
        'AssociatedLabel16
        '
        Me.AssociatedLabel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel16.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel16.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel16.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel16.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel16.Location = New System.Drawing.Point(101, 26)
        Me.AssociatedLabel16.Name = "LblG1Salon5"
        Me.AssociatedLabel16.Size = New System.Drawing.Size(158, 21)
        Me.AssociatedLabel16.TabIndex = 96
        Me.AssociatedLabel16.UseMnemonic = False
        '
        'SearchButton16
        '
        Me.SearchButton16.CausesValidation = False
        Me.SearchButton16.Cfg01_ControlEnlace = Nothing
        Me.SearchButton16.Cfg02_TablaSQL = Nothing
        Me.SearchButton16.Cfg03_ColumnasSQL = "*"
        Me.SearchButton16.Cfg04_WhereSQL = ""
        Me.SearchButton16.Cfg05_OrderBySQL = ""
        Me.SearchButton16.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton16.Location = New System.Drawing.Point(55, 26)
        Me.SearchButton16.Name = "GrupoSalonBuscar5"
        Me.SearchButton16.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton16.TabIndex = 95
        Me.SearchButton16.TabStop = False
        Me.SearchButton16.Text = "..."
        Me.SearchButton16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton16.UseVisualStyleBackColor = True
        '
        'AssociatedLabel17
        '
        Me.AssociatedLabel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel17.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel17.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel17.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel17.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel17.Location = New System.Drawing.Point(104, 103)
        Me.AssociatedLabel17.Name = "LblGrupoSalon4"
        Me.AssociatedLabel17.Size = New System.Drawing.Size(158, 21)
        Me.AssociatedLabel17.TabIndex = 94
        Me.AssociatedLabel17.UseMnemonic = False
        '
        'SearchButton17
        '
        Me.SearchButton17.CausesValidation = False
        Me.SearchButton17.Cfg01_ControlEnlace = Nothing
        Me.SearchButton17.Cfg02_TablaSQL = Nothing
        Me.SearchButton17.Cfg03_ColumnasSQL = "*"
        Me.SearchButton17.Cfg04_WhereSQL = ""
        Me.SearchButton17.Cfg05_OrderBySQL = ""
        Me.SearchButton17.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton17.Location = New System.Drawing.Point(58, 103)
        Me.SearchButton17.Name = "GrupoSalonBuscar4"
        Me.SearchButton17.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton17.TabIndex = 93
        Me.SearchButton17.TabStop = False
        Me.SearchButton17.Text = "..."
        Me.SearchButton17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton17.UseVisualStyleBackColor = True
        '
        'AssociatedLabel14
        '
        Me.AssociatedLabel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel14.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel14.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel14.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel14.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel14.Location = New System.Drawing.Point(104, 76)
        Me.AssociatedLabel14.Name = "LblGrupoSalon3"
        Me.AssociatedLabel14.Size = New System.Drawing.Size(158, 21)
        Me.AssociatedLabel14.TabIndex = 92
        Me.AssociatedLabel14.UseMnemonic = False
        '
        'SearchButton14
        '
        Me.SearchButton14.CausesValidation = False
        Me.SearchButton14.Cfg01_ControlEnlace = Nothing
        Me.SearchButton14.Cfg02_TablaSQL = Nothing
        Me.SearchButton14.Cfg03_ColumnasSQL = "*"
        Me.SearchButton14.Cfg04_WhereSQL = ""
        Me.SearchButton14.Cfg05_OrderBySQL = ""
        Me.SearchButton14.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton14.Location = New System.Drawing.Point(58, 76)
        Me.SearchButton14.Name = "GrupoSalonBuscar3"
        Me.SearchButton14.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton14.TabIndex = 91
        Me.SearchButton14.TabStop = False
        Me.SearchButton14.Text = "..."
        Me.SearchButton14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton14.UseVisualStyleBackColor = True
        '
        'AssociatedLabel15
        '
        Me.AssociatedLabel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel15.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel15.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel15.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel15.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel15.Location = New System.Drawing.Point(104, 49)
        Me.AssociatedLabel15.Name = "LblGrupoSalon2"
        Me.AssociatedLabel15.Size = New System.Drawing.Size(158, 21)
        Me.AssociatedLabel15.TabIndex = 90
        Me.AssociatedLabel15.UseMnemonic = False
        '
        'SearchButton15
        '
        Me.SearchButton15.CausesValidation = False
        Me.SearchButton15.Cfg01_ControlEnlace = Nothing
        Me.SearchButton15.Cfg02_TablaSQL = Nothing
        Me.SearchButton15.Cfg03_ColumnasSQL = "*"
        Me.SearchButton15.Cfg04_WhereSQL = ""
        Me.SearchButton15.Cfg05_OrderBySQL = ""
        Me.SearchButton15.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton15.Location = New System.Drawing.Point(58, 49)
        Me.SearchButton15.Name = "GrupoSalonBuscar2"
        Me.SearchButton15.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton15.TabIndex = 89
        Me.SearchButton15.TabStop = False
        Me.SearchButton15.Text = "..."
        Me.SearchButton15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton15.UseVisualStyleBackColor = True
        '
        'AssociatedLabel13
        '
        Me.AssociatedLabel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel13.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel13.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel13.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel13.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel13.Location = New System.Drawing.Point(104, 22)
        Me.AssociatedLabel13.Name = "LblGrupoSalon1"
        Me.AssociatedLabel13.Size = New System.Drawing.Size(158, 21)
        Me.AssociatedLabel13.TabIndex = 86
        Me.AssociatedLabel13.UseMnemonic = False
        '
        'SearchButton13
        '
        Me.SearchButton13.CausesValidation = False
        Me.SearchButton13.Cfg01_ControlEnlace = Nothing
        Me.SearchButton13.Cfg02_TablaSQL = Nothing
        Me.SearchButton13.Cfg03_ColumnasSQL = "*"
        Me.SearchButton13.Cfg04_WhereSQL = ""
        Me.SearchButton13.Cfg05_OrderBySQL = ""
        Me.SearchButton13.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton13.Location = New System.Drawing.Point(58, 22)
        Me.SearchButton13.Name = "GrupoSalonBuscar1"
        Me.SearchButton13.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton13.TabIndex = 85
        Me.SearchButton13.TabStop = False
        Me.SearchButton13.Text = "..."
        Me.SearchButton13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton13.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Grupo_Obligatorio_EntrarComensales)
        Me.GroupBox6.Controls.Add(Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox)
        Me.GroupBox6.Controls.Add(Me.Grupo_Peticion_Comensales)
        Me.GroupBox6.Controls.Add(Me.Grupo_Edicion_Aut_FastFood)
        Me.GroupBox6.Controls.Add(Me.Grupo_Aplicar_Hora_Feliz)
        Me.GroupBox6.Controls.Add(Me.AutoFastFoodEnabled)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 295)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(344, 239)
        Me.GroupBox6.TabIndex = 115
        Me.GroupBox6.TabStop = False
        '
        'Utilizar_FormasDePago_DelTpv
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Utilizar_FormasDePago_DelTpv.Appearance = Appearance38
        Me.Utilizar_FormasDePago_DelTpv.BackColor = System.Drawing.Color.Transparent
        Me.Utilizar_FormasDePago_DelTpv.BitAsociado = 0
        Me.Utilizar_FormasDePago_DelTpv.BloquearEdicion = False
        Me.Utilizar_FormasDePago_DelTpv.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Utilizar_FormasDePago_DelTpv", True))
        Me.Utilizar_FormasDePago_DelTpv.Location = New System.Drawing.Point(8, 74)
        Me.Utilizar_FormasDePago_DelTpv.Name = "Utilizar_FormasDePago_DelTpv"
        Me.Utilizar_FormasDePago_DelTpv.Size = New System.Drawing.Size(305, 20)
        Me.Utilizar_FormasDePago_DelTpv.TabIndex = 418
        Me.Utilizar_FormasDePago_DelTpv.Text = "Utilizar las Formas de Pago del Terminal"
        '
        'AllowSplitBillCheckBox
        '
        Me.AllowSplitBillCheckBox.AutoSize = True
        Me.AllowSplitBillCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProductBindingSource, "Pago_Directo", True))
        Me.AllowSplitBillCheckBox.Location = New System.Drawing.Point(9, 26)
        Me.AllowSplitBillCheckBox.Name = "Grupo_Pago_Directo"
        Me.AllowSplitBillCheckBox.Size = New System.Drawing.Size(99, 19)
        Me.AllowSplitBillCheckBox.TabIndex = 416
        Me.AllowSplitBillCheckBox.Text = "Pago Directo"
        Me.AllowSplitBillCheckBox.UseVisualStyleBackColor = True
        '
        'Grupo_Obligatorio_EntrarComensales
        '
        Appearance39.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Grupo_Obligatorio_EntrarComensales.Appearance = Appearance39
        Me.Grupo_Obligatorio_EntrarComensales.BackColor = System.Drawing.Color.Transparent
        Me.Grupo_Obligatorio_EntrarComensales.BitAsociado = 0
        Me.Grupo_Obligatorio_EntrarComensales.BloquearEdicion = False
        Me.Grupo_Obligatorio_EntrarComensales.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Obligatorio_EntrarComensales", True))
        Me.Grupo_Obligatorio_EntrarComensales.Location = New System.Drawing.Point(41, 52)
        Me.Grupo_Obligatorio_EntrarComensales.Name = "Grupo_Obligatorio_EntrarComensales"
        Me.Grupo_Obligatorio_EntrarComensales.Size = New System.Drawing.Size(264, 20)
        Me.Grupo_Obligatorio_EntrarComensales.TabIndex = 418
        Me.Grupo_Obligatorio_EntrarComensales.Text = "Obligatorio introducir Comensales"
        '
        'Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Appearance = Appearance40
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.BitAsociado = 0
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.BloquearEdicion = False
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "No_Permitir_Cambio_Empleado_Por_Operacion", True))
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Location = New System.Drawing.Point(11, 175)
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Name = "Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox"
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Size = New System.Drawing.Size(305, 20)
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.TabIndex = 417
        Me.Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Text = "NO Permitir Cambio de Empleado x Operación"
        '
        'Grupo_Peticion_Comensales
        '
        Appearance41.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Grupo_Peticion_Comensales.Appearance = Appearance41
        Me.Grupo_Peticion_Comensales.BackColor = System.Drawing.Color.Transparent
        Me.Grupo_Peticion_Comensales.BitAsociado = 0
        Me.Grupo_Peticion_Comensales.BloquearEdicion = False
        Me.Grupo_Peticion_Comensales.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Peticion_Comensales", True))
        Me.Grupo_Peticion_Comensales.Location = New System.Drawing.Point(11, 24)
        Me.Grupo_Peticion_Comensales.Name = "Grupo_Peticion_Comensales"
        Me.Grupo_Peticion_Comensales.Size = New System.Drawing.Size(305, 20)
        Me.Grupo_Peticion_Comensales.TabIndex = 110
        Me.Grupo_Peticion_Comensales.Text = "Petición Comensales"
        '
        'Grupo_Edicion_Aut_FastFood
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Grupo_Edicion_Aut_FastFood.Appearance = Appearance42
        Me.Grupo_Edicion_Aut_FastFood.BackColor = System.Drawing.Color.Transparent
        Me.Grupo_Edicion_Aut_FastFood.BitAsociado = 0
        Me.Grupo_Edicion_Aut_FastFood.BloquearEdicion = False
        Me.Grupo_Edicion_Aut_FastFood.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Edicion_Aut_FastFood", True))
        Me.Grupo_Edicion_Aut_FastFood.Location = New System.Drawing.Point(11, 144)
        Me.Grupo_Edicion_Aut_FastFood.Name = "Grupo_Edicion_Aut_FastFood"
        Me.Grupo_Edicion_Aut_FastFood.Size = New System.Drawing.Size(305, 20)
        Me.Grupo_Edicion_Aut_FastFood.TabIndex = 114
        Me.Grupo_Edicion_Aut_FastFood.Text = "Edición Automática FastFood"
        '
        'Grupo_Aplicar_Hora_Feliz
        '
        Appearance43.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Grupo_Aplicar_Hora_Feliz.Appearance = Appearance43
        Me.Grupo_Aplicar_Hora_Feliz.BackColor = System.Drawing.Color.Transparent
        Me.Grupo_Aplicar_Hora_Feliz.BitAsociado = 0
        Me.Grupo_Aplicar_Hora_Feliz.BloquearEdicion = False
        Me.Grupo_Aplicar_Hora_Feliz.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Aplicar_Hora_Feliz", True))
        Me.Grupo_Aplicar_Hora_Feliz.Location = New System.Drawing.Point(11, 82)
        Me.Grupo_Aplicar_Hora_Feliz.Name = "Grupo_Aplicar_Hora_Feliz"
        Me.Grupo_Aplicar_Hora_Feliz.Size = New System.Drawing.Size(305, 20)
        Me.Grupo_Aplicar_Hora_Feliz.TabIndex = 111
        Me.Grupo_Aplicar_Hora_Feliz.Text = "Aplicar Hora Feliz"
        '
        'Grupo_Peticion_Cambio
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Grupo_Peticion_Cambio.Appearance = Appearance44
        Me.Grupo_Peticion_Cambio.BackColor = System.Drawing.Color.Transparent
        Me.Grupo_Peticion_Cambio.BitAsociado = 0
        Me.Grupo_Peticion_Cambio.BloquearEdicion = False
        Me.Grupo_Peticion_Cambio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Peticion_Cambio", True))
        Me.Grupo_Peticion_Cambio.Location = New System.Drawing.Point(35, 48)
        Me.Grupo_Peticion_Cambio.Name = "Grupo_Peticion_Cambio"
        Me.Grupo_Peticion_Cambio.Size = New System.Drawing.Size(256, 20)
        Me.Grupo_Peticion_Cambio.TabIndex = 112
        Me.Grupo_Peticion_Cambio.Text = "Pedir Importe Entregado"
        '
        'AutoFastFoodEnabled
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AutoFastFoodEnabled.Appearance = Appearance45
        Me.AutoFastFoodEnabled.BackColor = System.Drawing.Color.Transparent
        Me.AutoFastFoodEnabled.BitAsociado = 0
        Me.AutoFastFoodEnabled.BloquearEdicion = False
        Me.AutoFastFoodEnabled.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ProductBindingSource, "Edicion_Aut_Menu", True))
        Me.AutoFastFoodEnabled.Location = New System.Drawing.Point(11, 113)
        Me.AutoFastFoodEnabled.Name = "Grupo_Edicion_Aut_Menu"
        Me.AutoFastFoodEnabled.Size = New System.Drawing.Size(305, 20)
        Me.AutoFastFoodEnabled.TabIndex = 113
        Me.AutoFastFoodEnabled.Text = "Edición Automática Menús"
        '
        'SearchButton10
        '
        Me.SearchButton10.CausesValidation = False
        Me.SearchButton10.Cfg01_ControlEnlace = Nothing
        Me.SearchButton10.Cfg02_TablaSQL = Nothing
        Me.SearchButton10.Cfg03_ColumnasSQL = "*"
        Me.SearchButton10.Cfg04_WhereSQL = ""
        Me.SearchButton10.Cfg05_OrderBySQL = ""
        Me.SearchButton10.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton10.Location = New System.Drawing.Point(254, 48)
        Me.SearchButton10.Name = "PerfilBuscar"
        Me.SearchButton10.Size = New System.Drawing.Size(41, 21)
        Me.SearchButton10.TabIndex = 84
        Me.SearchButton10.TabStop = False
        Me.SearchButton10.Text = "..."
        Me.SearchButton10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchButton10.UseVisualStyleBackColor = True
        '
        'AssociatedLabel10
        '
        Me.AssociatedLabel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedLabel10.Cfg01_ControlEnlace = Nothing
        Me.AssociatedLabel10.cfg02_TablaLectura = Nothing
        Me.AssociatedLabel10.cfg03_ColumnaLectura = Nothing
        Me.AssociatedLabel10.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedLabel10.Location = New System.Drawing.Point(303, 48)
        Me.AssociatedLabel10.Name = "LblPerfil"
        Me.AssociatedLabel10.Size = New System.Drawing.Size(377, 21)
        Me.AssociatedLabel10.TabIndex = 83
        Me.AssociatedLabel10.UseMnemonic = False
        '
        'StatusLabel10
        '
        Me.StatusLabel10.AutoSize = True
        Me.StatusLabel10.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel10.Location = New System.Drawing.Point(18, 50)
        Me.StatusLabel10.Name = "Grupo_Num_Perfil_DepArtLabel"
        Me.StatusLabel10.Size = New System.Drawing.Size(133, 15)
        Me.StatusLabel10.TabIndex = 4
        Me.StatusLabel10.Text = "Código Perfil Artículos"
        '
        'TabSelector
        '
        Appearance46.BackColor = System.Drawing.Color.White
        Me.TabSelector.ActiveTabAppearance = Appearance46
        Me.TabSelector.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Me.TabSelector.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance47.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance47.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance47.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance47.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance47.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabSelector.Appearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.White
        Appearance48.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance48.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance48.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance48.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance48.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabSelector.ClientAreaAppearance = Appearance48
        Me.TabSelector.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabSelector.Controls.Add(Me.UltraTabPageControl1)
        Me.TabSelector.Controls.Add(Me.UltraTabPageControl2)
        Me.TabSelector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSelector.Location = New System.Drawing.Point(8, 109)
        Me.TabSelector.Name = "TellaNoPestanya1"
        Me.TabSelector.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabSelector.Size = New System.Drawing.Size(973, 587)
        Me.TabSelector.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Grupos de Trabajo"
        Me.TabSelector.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.TabSelector.TabStop = False
        Me.TabSelector.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(969, 561)
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(150, 21)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'TerminalBuscar
        '
        Me.TerminalBuscar.CausesValidation = False
        Me.TerminalBuscar.Cfg01_ControlEnlace = Nothing
        Me.TerminalBuscar.Cfg02_TablaSQL = Nothing
        Me.TerminalBuscar.Cfg03_ColumnasSQL = "*"
        Me.TerminalBuscar.Cfg04_WhereSQL = ""
        Me.TerminalBuscar.Cfg05_OrderBySQL = ""
        Me.TerminalBuscar.Cfg06_Enlazado_A_Clave = False
        Me.TerminalBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalBuscar.Location = New System.Drawing.Point(294, 18)
        Me.TerminalBuscar.Name = "TerminalBuscar"
        Me.TerminalBuscar.Size = New System.Drawing.Size(41, 21)
        Me.TerminalBuscar.TabIndex = 80
        Me.TerminalBuscar.TabStop = False
        Me.TerminalBuscar.Text = "..."
        Me.TerminalBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalBuscar.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource2, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(223, 18)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(64, 21)
        Me.Terminal.TabIndex = 84
        Me.Terminal.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Controls.Add(Me.TerminalBuscar)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(970, 58)
        Me.Panel1.TabIndex = 31
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(342, 18)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(413, 21)
        Me.Descripcion.TabIndex = 91
        Me.Descripcion.UseMnemonic = False
        '
        'TicketGroup
        '
        Me.TicketGroup.Controls.Add(Me.Grupo_Salon5)
        Me.TicketGroup.Controls.Add(Me.SearchButton16)
        Me.TicketGroup.Controls.Add(Me.AssociatedLabel16)
        Me.TicketGroup.Location = New System.Drawing.Point(3, 138)
        Me.TicketGroup.Name = "GroupBoxSalonVentaDirecta"
        Me.TicketGroup.Size = New System.Drawing.Size(265, 59)
        Me.TicketGroup.TabIndex = 114
        Me.TicketGroup.TabStop = False
        Me.TicketGroup.Text = "Salón para Venta Directa"
        '
        'LayoutGroup
        '
        Me.LayoutGroup.Controls.Add(Me.AllowSplitBillCheckBox)
        Me.LayoutGroup.Controls.Add(Me.Utilizar_FormasDePago_DelTpv)
        Me.LayoutGroup.Controls.Add(Me.GridFP)
        Me.LayoutGroup.Controls.Add(Me.Grupo_Peticion_Cambio)
        Me.LayoutGroup.Location = New System.Drawing.Point(362, 197)
        Me.LayoutGroup.Name = "GroupBoxFormasDePago"
        Me.LayoutGroup.Size = New System.Drawing.Size(325, 211)
        Me.LayoutGroup.TabIndex = 421
        Me.LayoutGroup.TabStop = False
        Me.LayoutGroup.Text = "Formas de Pago"
        '
        'AndroidConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormConfigAndroid"
        Me.PermitirSiguienteCodigo = False
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MaxGuestCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Escucha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto_Escucha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ButtonPanel.PerformLayout()
        CType(Me.Camarero_Obligatorio9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Camarero_Obligatorio1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Obligatorio1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IP_Handy1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionGroupBox1.ResumeLayout(False)
        Me.SectionGroupBox1.PerformLayout()
        Me.PrinterGroup.ResumeLayout(False)
        CType(Me.PaymentGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeatCountLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionGroupBox2.ResumeLayout(False)
        Me.SectionGroupBox2.PerformLayout()
        CType(Me.PrinterOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Impresora_Comprobante_TicBarra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableCountLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentSettingsGroup.ResumeLayout(False)
        CType(Me.ReceiptModeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Grupo_Salon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Salon4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Salon3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupo_Salon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomCountLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.TabSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSelector.ResumeLayout(False)
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TicketGroup.ResumeLayout(False)
        Me.TicketGroup.PerformLayout()
        Me.LayoutGroup.ResumeLayout(False)
        Me.LayoutGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
