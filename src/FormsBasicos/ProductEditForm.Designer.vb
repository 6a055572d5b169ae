<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductEditForm
    Inherits CapaUtil.zFormBase
    Implements IDesignedForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Codigo_FamiliaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_SubfamiliaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Orden_CocinaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.TipoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.ReferenciaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Es_Opcion_1UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Opcion_2UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Opcion_3UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Opcion_4UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Codigo_GrupoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_SeccionUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Tipo_RecetaUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Tipo_PedidoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Es_Modificable_CombinadoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Codigo_Asociacion_CombinadoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Asociacion_CombinadoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Lineas_CombinadoUltraGrid = New CapaUtil.TellaNoGrid
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim GridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Alternativo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Proveedor")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Proveedor", 0)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl25 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Color_LetraUltraColorPicker = New CapaUtil.TellaNoEditorColor
        Me.ArticulosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArticulos = New CapaDatos.DsArticulos
        Me.Color_FondoUltraColorPicker = New CapaUtil.TellaNoEditorColor
        Me.cmdBuscarGrafico = New System.Windows.Forms.Button
        Me.ZPLU1 = New CapaUtil.zPLU
        Me.Color_FondoLabel = New System.Windows.Forms.Label
        Me.MtoDepartamento = New CapaUtil.TellaNoBotonMto
        Me.Color_LetraLabel = New System.Windows.Forms.Label
        Me.Ruta_GraficoLabel = New System.Windows.Forms.Label
        Me.DeptoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Ruta_GraficoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Label14 = New System.Windows.Forms.Label
        Me.Descripcion_AbreviadaLabel = New System.Windows.Forms.Label
        Me.CADepartamento = New CapaUtil.TellaNoLabelAsociado
        Me.Descripcion_AbreviadaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Cod_Depto_VentaUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_TicketLabel = New System.Windows.Forms.Label
        Me.Cod_Depto_VentaLabel = New System.Windows.Forms.Label
        Me.Descripcion_TicketUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Graf_Lin_3UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_DisplayLabel = New System.Windows.Forms.Label
        Me.Descripcion_Graf_Lin_3Label = New System.Windows.Forms.Label
        Me.Descripcion_DisplayUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Graf_Lin_2UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_CocinaLabel = New System.Windows.Forms.Label
        Me.Descripcion_Graf_Lin_2Label = New System.Windows.Forms.Label
        Me.Descripcion_CocinaUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Graf_Lin_1UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Graf_Lin_1Label = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PVP1UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1Label = New System.Windows.Forms.Label
        Me.PVP5Label = New System.Windows.Forms.Label
        Me.PVP4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2Label = New System.Windows.Forms.Label
        Me.PVP4Label = New System.Windows.Forms.Label
        Me.PVP2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3Label = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Codigo_IVA_VentaUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Impresora_AuxLabel = New System.Windows.Forms.Label
        Me.IVAVBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Impresora_AuxEditorTexto = New CapaUtil.TellaNoEditorTexto
        Me.MtoIVAV = New CapaUtil.TellaNoBotonMto
        Me.Codigo_IVA_VentaLabel = New System.Windows.Forms.Label
        Me.CAIVAVenta = New CapaUtil.TellaNoLabelAsociado
        Me.UltraTabPageControl26 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.LblRegimenIVA_Forzado = New System.Windows.Forms.Label
        Me.RegimenIVA_Forzado = New CapaUtil.TellaNoEditorCombo
        Me.Producto_ServicioDos = New CapaUtil.TellaNoEditorOption
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ActivarComentAutoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.MtoComentario = New CapaUtil.TellaNoBotonMto
        Me.ComentarioBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CAComentario = New CapaUtil.TellaNoLabelAsociado
        Me.Codigo_Perfil_ComentarioLabel = New System.Windows.Forms.Label
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Precio_Modificable = New CapaUtil.TellaNoEditorCheck
        Me.Es_PesoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Confirmacion_PrecioUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Descripcion_LibreUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.UltraTabPageControl27 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Descripcion_Proporcion_1Label = New System.Windows.Forms.Label
        Me.Es_Activar_Proporcion_9UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_8UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_7UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_6UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_5UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_4UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.Es_Activar_Proporcion_3UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.PVP5_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Es_Activar_Proporcion_2UltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.PVP5_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP5_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_1UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Label1 = New System.Windows.Forms.Label
        Me.PVP4_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_9UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Descripcion_Proporcion_8UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP5_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_7UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP4_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_6UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP5_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_5UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP4_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_4UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP5_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_3UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP4_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_2UltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.PVP5_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion_Proporcion_2Label = New System.Windows.Forms.Label
        Me.PVP3_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP4_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP1_Proporcion_2Label = New System.Windows.Forms.Label
        Me.PVP3_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.PVP2_Proporcion_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.PVP3_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.PVP2_Proporcion_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.PVP3_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_6UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_8UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP3_Proporcion_9UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.PVP2_Proporcion_7UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.UltraTabPageControl28 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Descripcion_CombinadoLabel = New System.Windows.Forms.Label
        Me.Descripcion_CombinadoUltraTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Es_CombinableUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.CAMaxi = New CapaUtil.TellaNoLabelAsociado
        Me.MtoMAxi = New CapaUtil.TellaNoBotonMto
        Me.MaxiBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.MtoDepto2 = New CapaUtil.TellaNoBotonMto
        Me.Depto2Buscar = New CapaUtil.TellaNoBotonBuscador
        Me.CADepto2 = New CapaUtil.TellaNoLabelAsociado
        Me.Tipo_Asociacion_CombinadoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_Depto_Asoc_CombinadoLabel = New System.Windows.Forms.Label
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Precio_Base_Combinado_1UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Base_Combinado_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Base_Combinado_1Label = New System.Windows.Forms.Label
        Me.Precio_Base_Combinado_5Label = New System.Windows.Forms.Label
        Me.Precio_Base_Combinado_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Base_Combinado_2Label = New System.Windows.Forms.Label
        Me.Precio_Base_Combinado_4Label = New System.Windows.Forms.Label
        Me.Precio_Base_Combinado_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Base_Combinado_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Base_Combinado_3Label = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Obligatoriedad_CombinadoUltraOptionSet = New CapaUtil.TellaNoEditorOption
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor = New CapaUtil.TellaNoEditorCheck
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Precio_Aux_Combinado_1Label = New System.Windows.Forms.Label
        Me.Precio_Aux_Combinado_1UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Aux_Combinado_2Label = New System.Windows.Forms.Label
        Me.Precio_Aux_Combinado_2UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Aux_Combinado_3Label = New System.Windows.Forms.Label
        Me.Precio_Aux_Combinado_3UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Aux_Combinado_4Label = New System.Windows.Forms.Label
        Me.Precio_Aux_Combinado_4UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.Precio_Aux_Combinado_5Label = New System.Windows.Forms.Label
        Me.Precio_Aux_Combinado_5UltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FlexAlternativos = New CapaUtil.TellaNoGrid
        Me.AlternativosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl19 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.MarcoTpv = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.EscandallosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltimosPreciosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CoeficientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreciosPactadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TarifasFacturBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlergiasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilSuplementosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TyCDefinicionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TyCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.CodigoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.DescripcionUltraMaskedEdit = New CapaUtil.TellaNoEditorTexto
        Me.tsInferior = New CapaUtil.TellaNoToolStrip
        Me.ToolStripSeparatorA = New System.Windows.Forms.ToolStripSeparator
        Me.BuscarArticulos = New System.Windows.Forms.ToolStripButton
        Me.ZDsConfiguracionDisenyo1 = New CapaUtil.zDsConfiguracionDisenyo
        Me.MarcoGeneral = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PerfilSuplementosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltimoCodigo = New System.Windows.Forms.Label
        Me.LblUltimaModificacion = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl25.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Color_LetraUltraColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Color_FondoUltraColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_GraficoUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_AbreviadaUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_Depto_VentaUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_TicketUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Graf_Lin_3UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_DisplayUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Graf_Lin_2UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_CocinaUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Graf_Lin_1UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PVP1UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Codigo_IVA_VentaUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Impresora_AuxEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl26.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        CType(Me.RegimenIVA_Forzado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Producto_ServicioDos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.Codigo_Perfil_ComentarioUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.UltraTabPageControl27.SuspendLayout()
        CType(Me.PVP5_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_1UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_9UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_8UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_7UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_6UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_5UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_4UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_3UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Proporcion_2UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP5_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP4_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP1_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP3_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVP2_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl28.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.Descripcion_CombinadoUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.Tipo_Asociacion_CombinadoUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Precio_Base_Combinado_1UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Base_Combinado_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Base_Combinado_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Base_Combinado_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Base_Combinado_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.Obligatoriedad_CombinadoUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.Precio_Aux_Combinado_1UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Aux_Combinado_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Aux_Combinado_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Aux_Combinado_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_Aux_Combinado_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.FlexAlternativos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlternativosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl19.SuspendLayout()
        CType(Me.MarcoTpv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MarcoTpv.SuspendLayout()
        CType(Me.EscandallosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltimosPreciosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoeficientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreciosPactadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TarifasFacturBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlergiasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilSuplementosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TyCDefinicionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TyCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsInferior.SuspendLayout()
        CType(Me.ZDsConfiguracionDisenyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcoGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MarcoGeneral.SuspendLayout()
        CType(Me.PerfilSuplementosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.UltimoCodigo)
        Me.PanelPpal.Controls.Add(Me.MarcoGeneral)
        Me.PanelPpal.Controls.Add(Me.tsInferior)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.Panel3)
        Me.PanelPpal.Size = New System.Drawing.Size(977, 674)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.tsInferior, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MarcoGeneral, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.UltimoCodigo, 0)
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl25.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl25.Controls.Add(Me.GroupBox10)
        Me.UltraTabPageControl25.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl25.Name = "UltraTabPageControl25"
        Me.UltraTabPageControl25.Size = New System.Drawing.Size(843, 488)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Color_LetraUltraColorPicker)
        Me.GroupBox7.Controls.Add(Me.Color_FondoUltraColorPicker)
        Me.GroupBox7.Controls.Add(Me.cmdBuscarGrafico)
        Me.GroupBox7.Controls.Add(Me.ZPLU1)
        Me.GroupBox7.Controls.Add(Me.Color_FondoLabel)
        Me.GroupBox7.Controls.Add(Me.MtoDepartamento)
        Me.GroupBox7.Controls.Add(Me.Color_LetraLabel)
        Me.GroupBox7.Controls.Add(Me.Ruta_GraficoLabel)
        Me.GroupBox7.Controls.Add(Me.DeptoBuscar)
        Me.GroupBox7.Controls.Add(Me.Ruta_GraficoUltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Descripcion_AbreviadaLabel)
        Me.GroupBox7.Controls.Add(Me.CADepartamento)
        Me.GroupBox7.Controls.Add(Me.Descripcion_AbreviadaUltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Cod_Depto_VentaUltraMaskedEdit)
        Me.GroupBox7.Controls.Add(Me.Descripcion_TicketLabel)
        Me.GroupBox7.Controls.Add(Me.Cod_Depto_VentaLabel)
        Me.GroupBox7.Controls.Add(Me.Descripcion_TicketUltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Descripcion_Graf_Lin_3UltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Descripcion_DisplayLabel)
        Me.GroupBox7.Controls.Add(Me.Descripcion_Graf_Lin_3Label)
        Me.GroupBox7.Controls.Add(Me.Descripcion_DisplayUltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Descripcion_Graf_Lin_2UltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Descripcion_CocinaLabel)
        Me.GroupBox7.Controls.Add(Me.Descripcion_Graf_Lin_2Label)
        Me.GroupBox7.Controls.Add(Me.Descripcion_CocinaUltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Descripcion_Graf_Lin_1UltraTextEditor)
        Me.GroupBox7.Controls.Add(Me.Descripcion_Graf_Lin_1Label)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(820, 316)
        Me.GroupBox7.TabIndex = 402
        Me.GroupBox7.TabStop = False
        '
        'Color_LetraUltraColorPicker
        '
        Me.Color_LetraUltraColorPicker.AllowTransparent = False
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Color_LetraUltraColorPicker.Appearance = Appearance1
        Me.Color_LetraUltraColorPicker.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Letra", True))
        Me.Color_LetraUltraColorPicker.Location = New System.Drawing.Point(572, 251)
        Me.Color_LetraUltraColorPicker.Name = "Color_LetraUltraColorPicker"
        Me.Color_LetraUltraColorPicker.Size = New System.Drawing.Size(146, 21)
        Me.Color_LetraUltraColorPicker.TabIndex = 428
        Me.Color_LetraUltraColorPicker.Text = "Control"
        '
        'ArticulosBindingSource
        '
        Me.ArticulosBindingSource.DataMember = "Articulos"
        Me.ArticulosBindingSource.DataSource = Me.DsArticulos
        '
        'DsArticulos
        '
        Me.DsArticulos.DataSetName = "DsArticulos"
        Me.DsArticulos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Color_FondoUltraColorPicker
        '
        Me.Color_FondoUltraColorPicker.AllowTransparent = False
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.Color_FondoUltraColorPicker.Appearance = Appearance2
        Me.Color_FondoUltraColorPicker.DataBindings.Add(New System.Windows.Forms.Binding("ColorOle", Me.ArticulosBindingSource, "Color_Fondo", True))
        Me.Color_FondoUltraColorPicker.Location = New System.Drawing.Point(572, 225)
        Me.Color_FondoUltraColorPicker.Name = "Color_FondoUltraColorPicker"
        Me.Color_FondoUltraColorPicker.Size = New System.Drawing.Size(146, 21)
        Me.Color_FondoUltraColorPicker.TabIndex = 427
        Me.Color_FondoUltraColorPicker.Text = "Control"
        '
        'cmdBuscarGrafico
        '
        Me.cmdBuscarGrafico.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmdBuscarGrafico.Location = New System.Drawing.Point(689, 69)
        Me.cmdBuscarGrafico.Name = "cmdBuscarGrafico"
        Me.cmdBuscarGrafico.Size = New System.Drawing.Size(29, 21)
        Me.cmdBuscarGrafico.TabIndex = 426
        Me.cmdBuscarGrafico.Text = "..."
        Me.cmdBuscarGrafico.UseVisualStyleBackColor = True
        '
        'ZPLU1
        '
        Me.ZPLU1.AltoImagen = 58
        Me.ZPLU1.AnchoImagen = 58
        Me.ZPLU1.Codigo = ""
        Me.ZPLU1.ColorBorde = System.Drawing.Color.Black
        Me.ZPLU1.ColorDegradado = False
        Me.ZPLU1.ColorFondo = System.Drawing.Color.Green
        Me.ZPLU1.ColorFondoOle = 16777215
        Me.ZPLU1.ColorLetra = System.Drawing.Color.White
        Me.ZPLU1.ColorLetraOle = 0
        Me.ZPLU1.ColorSubtitulo = System.Drawing.Color.Black
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("Foto", Me.ArticulosBindingSource, "Ruta_Grafico", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("ColorFondoOle", Me.ArticulosBindingSource, "Color_Fondo", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("ColorLetraOle", Me.ArticulosBindingSource, "Color_Letra", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea1", Me.ArticulosBindingSource, "Descripcion_Graf_Lin_1", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea2", Me.ArticulosBindingSource, "Descripcion_Graf_Lin_2", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoLinea3", Me.ArticulosBindingSource, "Descripcion_Graf_Lin_3", True))
        Me.ZPLU1.DataBindings.Add(New System.Windows.Forms.Binding("TextoSubtitulo", Me.ArticulosBindingSource, "Descripcion_Abreviada", True))
        Me.ZPLU1.Deshabilitado = False
        Me.ZPLU1.Enabled = False
        Me.ZPLU1.IndiceEnContenedor = -1
        Me.ZPLU1.Location = New System.Drawing.Point(642, 121)
        Me.ZPLU1.Name = "ZPLU1"
        Me.ZPLU1.RadioImgPorcentaje = 0
        Me.ZPLU1.Size = New System.Drawing.Size(58, 71)
        Me.ZPLU1.Subtitulo = True
        Me.ZPLU1.TabIndex = 0
        Me.ZPLU1.TabStop = False
        Me.ZPLU1.TamanyoBorde = 1
        Me.ZPLU1.Text = "ZPLU1"
        Me.ZPLU1.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'Color_FondoLabel
        '
        Me.Color_FondoLabel.AutoSize = True
        Me.Color_FondoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Color_FondoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color_FondoLabel.Location = New System.Drawing.Point(450, 228)
        Me.Color_FondoLabel.Name = "Color_FondoLabel"
        Me.Color_FondoLabel.Size = New System.Drawing.Size(74, 15)
        Me.Color_FondoLabel.TabIndex = 420
        Me.Color_FondoLabel.Text = "Color Fondo"
        '
        'MtoDepartamento
        '
        Me.MtoDepartamento.CausesValidation = False
        Me.MtoDepartamento.Cfg01_ControlEnlace = Nothing
        Me.MtoDepartamento.Cfg02_FormMto = Nothing
        Me.MtoDepartamento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoDepartamento.Location = New System.Drawing.Point(359, 43)
        Me.MtoDepartamento.Name = "MtoDepartamento"
        Me.MtoDepartamento.Size = New System.Drawing.Size(29, 21)
        Me.MtoDepartamento.TabIndex = 424
        Me.MtoDepartamento.TabStop = False
        Me.MtoDepartamento.Text = ">>"
        Me.MtoDepartamento.UseVisualStyleBackColor = True
        '
        'Color_LetraLabel
        '
        Me.Color_LetraLabel.AutoSize = True
        Me.Color_LetraLabel.BackColor = System.Drawing.Color.Transparent
        Me.Color_LetraLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color_LetraLabel.Location = New System.Drawing.Point(450, 254)
        Me.Color_LetraLabel.Name = "Color_LetraLabel"
        Me.Color_LetraLabel.Size = New System.Drawing.Size(70, 15)
        Me.Color_LetraLabel.TabIndex = 421
        Me.Color_LetraLabel.Text = "Color Letra"
        '
        'Ruta_GraficoLabel
        '
        Me.Ruta_GraficoLabel.AutoSize = True
        Me.Ruta_GraficoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Ruta_GraficoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruta_GraficoLabel.Location = New System.Drawing.Point(102, 72)
        Me.Ruta_GraficoLabel.Name = "Ruta_GraficoLabel"
        Me.Ruta_GraficoLabel.Size = New System.Drawing.Size(127, 15)
        Me.Ruta_GraficoLabel.TabIndex = 402
        Me.Ruta_GraficoLabel.Text = "Ubicación del Gráfico"
        '
        'DeptoBuscar
        '
        Me.DeptoBuscar.CausesValidation = False
        Me.DeptoBuscar.Cfg01_ControlEnlace = Nothing
        Me.DeptoBuscar.Cfg02_TablaSQL = Nothing
        Me.DeptoBuscar.Cfg03_ColumnasSQL = "*"
        Me.DeptoBuscar.Cfg04_WhereSQL = ""
        Me.DeptoBuscar.Cfg05_OrderBySQL = ""
        Me.DeptoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.DeptoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptoBuscar.Location = New System.Drawing.Point(331, 43)
        Me.DeptoBuscar.Name = "DeptoBuscar"
        Me.DeptoBuscar.Size = New System.Drawing.Size(25, 21)
        Me.DeptoBuscar.TabIndex = 423
        Me.DeptoBuscar.TabStop = False
        Me.DeptoBuscar.Text = "..."
        Me.DeptoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptoBuscar.UseVisualStyleBackColor = True
        '
        'Ruta_GraficoUltraTextEditor
        '
        Me.Ruta_GraficoUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Ruta_Grafico", True))
        Me.Ruta_GraficoUltraTextEditor.Location = New System.Drawing.Point(273, 69)
        Me.Ruta_GraficoUltraTextEditor.Name = "Ruta_GraficoUltraTextEditor"
        Me.Ruta_GraficoUltraTextEditor.Size = New System.Drawing.Size(413, 21)
        Me.Ruta_GraficoUltraTextEditor.TabIndex = 404
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(627, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 91)
        Me.Label14.TabIndex = 430
        '
        'Descripcion_AbreviadaLabel
        '
        Me.Descripcion_AbreviadaLabel.AutoSize = True
        Me.Descripcion_AbreviadaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_AbreviadaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_AbreviadaLabel.Location = New System.Drawing.Point(102, 98)
        Me.Descripcion_AbreviadaLabel.Name = "Descripcion_AbreviadaLabel"
        Me.Descripcion_AbreviadaLabel.Size = New System.Drawing.Size(135, 15)
        Me.Descripcion_AbreviadaLabel.TabIndex = 406
        Me.Descripcion_AbreviadaLabel.Text = "Descripción Abreviada"
        '
        'CADepartamento
        '
        Me.CADepartamento.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CADepartamento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CADepartamento.Cfg01_ControlEnlace = Nothing
        Me.CADepartamento.cfg02_TablaLectura = Nothing
        Me.CADepartamento.cfg03_ColumnaLectura = Nothing
        Me.CADepartamento.cfg04_ColumnaMostrar = Nothing
        Me.CADepartamento.Location = New System.Drawing.Point(394, 43)
        Me.CADepartamento.Name = "CADepartamento"
        Me.CADepartamento.Size = New System.Drawing.Size(322, 21)
        Me.CADepartamento.TabIndex = 422
        Me.CADepartamento.UseMnemonic = False
        '
        'Descripcion_AbreviadaUltraTextEditor
        '
        Me.Descripcion_AbreviadaUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Abreviada", True))
        Me.Descripcion_AbreviadaUltraTextEditor.Location = New System.Drawing.Point(273, 95)
        Me.Descripcion_AbreviadaUltraTextEditor.Name = "Descripcion_AbreviadaUltraTextEditor"
        Me.Descripcion_AbreviadaUltraTextEditor.Size = New System.Drawing.Size(120, 21)
        Me.Descripcion_AbreviadaUltraTextEditor.TabIndex = 407
        '
        'Cod_Depto_VentaUltraMaskedEdit
        '
        Me.Cod_Depto_VentaUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Cod_Depto_Venta", True))
        Me.Cod_Depto_VentaUltraMaskedEdit.Location = New System.Drawing.Point(273, 43)
        Me.Cod_Depto_VentaUltraMaskedEdit.Name = "Cod_Depto_VentaUltraMaskedEdit"
        Me.Cod_Depto_VentaUltraMaskedEdit.Size = New System.Drawing.Size(48, 21)
        Me.Cod_Depto_VentaUltraMaskedEdit.TabIndex = 405
        Me.Cod_Depto_VentaUltraMaskedEdit.Value = 0
        '
        'Descripcion_TicketLabel
        '
        Me.Descripcion_TicketLabel.AutoSize = True
        Me.Descripcion_TicketLabel.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_TicketLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_TicketLabel.Location = New System.Drawing.Point(102, 124)
        Me.Descripcion_TicketLabel.Name = "Descripcion_TicketLabel"
        Me.Descripcion_TicketLabel.Size = New System.Drawing.Size(113, 15)
        Me.Descripcion_TicketLabel.TabIndex = 408
        Me.Descripcion_TicketLabel.Text = "Descripción Ticket"
        '
        'Cod_Depto_VentaLabel
        '
        Me.Cod_Depto_VentaLabel.AutoSize = True
        Me.Cod_Depto_VentaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_Depto_VentaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_Depto_VentaLabel.Location = New System.Drawing.Point(102, 46)
        Me.Cod_Depto_VentaLabel.Name = "Cod_Depto_VentaLabel"
        Me.Cod_Depto_VentaLabel.Size = New System.Drawing.Size(130, 15)
        Me.Cod_Depto_VentaLabel.TabIndex = 403
        Me.Cod_Depto_VentaLabel.Text = "Código Departamento"
        '
        'Descripcion_TicketUltraTextEditor
        '
        Me.Descripcion_TicketUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Ticket", True))
        Me.Descripcion_TicketUltraTextEditor.Location = New System.Drawing.Point(273, 121)
        Me.Descripcion_TicketUltraTextEditor.Name = "Descripcion_TicketUltraTextEditor"
        Me.Descripcion_TicketUltraTextEditor.Size = New System.Drawing.Size(260, 21)
        Me.Descripcion_TicketUltraTextEditor.TabIndex = 409
        '
        'Descripcion_Graf_Lin_3UltraTextEditor
        '
        Me.Descripcion_Graf_Lin_3UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Graf_Lin_3", True))
        Me.Descripcion_Graf_Lin_3UltraTextEditor.Location = New System.Drawing.Point(273, 251)
        Me.Descripcion_Graf_Lin_3UltraTextEditor.Name = "Descripcion_Graf_Lin_3UltraTextEditor"
        Me.Descripcion_Graf_Lin_3UltraTextEditor.Size = New System.Drawing.Size(120, 21)
        Me.Descripcion_Graf_Lin_3UltraTextEditor.TabIndex = 419
        '
        'Descripcion_DisplayLabel
        '
        Me.Descripcion_DisplayLabel.AutoSize = True
        Me.Descripcion_DisplayLabel.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_DisplayLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_DisplayLabel.Location = New System.Drawing.Point(102, 150)
        Me.Descripcion_DisplayLabel.Name = "Descripcion_DisplayLabel"
        Me.Descripcion_DisplayLabel.Size = New System.Drawing.Size(119, 15)
        Me.Descripcion_DisplayLabel.TabIndex = 410
        Me.Descripcion_DisplayLabel.Text = "Descripción Display"
        '
        'Descripcion_Graf_Lin_3Label
        '
        Me.Descripcion_Graf_Lin_3Label.AutoSize = True
        Me.Descripcion_Graf_Lin_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_Graf_Lin_3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_Graf_Lin_3Label.Location = New System.Drawing.Point(102, 254)
        Me.Descripcion_Graf_Lin_3Label.Name = "Descripcion_Graf_Lin_3Label"
        Me.Descripcion_Graf_Lin_3Label.Size = New System.Drawing.Size(96, 15)
        Me.Descripcion_Graf_Lin_3Label.TabIndex = 418
        Me.Descripcion_Graf_Lin_3Label.Text = "Descr. Gráf. Lín."
        '
        'Descripcion_DisplayUltraTextEditor
        '
        Me.Descripcion_DisplayUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Display", True))
        Me.Descripcion_DisplayUltraTextEditor.Location = New System.Drawing.Point(273, 147)
        Me.Descripcion_DisplayUltraTextEditor.Name = "Descripcion_DisplayUltraTextEditor"
        Me.Descripcion_DisplayUltraTextEditor.Size = New System.Drawing.Size(260, 21)
        Me.Descripcion_DisplayUltraTextEditor.TabIndex = 411
        '
        'Descripcion_Graf_Lin_2UltraTextEditor
        '
        Me.Descripcion_Graf_Lin_2UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Graf_Lin_2", True))
        Me.Descripcion_Graf_Lin_2UltraTextEditor.Location = New System.Drawing.Point(273, 225)
        Me.Descripcion_Graf_Lin_2UltraTextEditor.Name = "Descripcion_Graf_Lin_2UltraTextEditor"
        Me.Descripcion_Graf_Lin_2UltraTextEditor.Size = New System.Drawing.Size(120, 21)
        Me.Descripcion_Graf_Lin_2UltraTextEditor.TabIndex = 417
        '
        'Descripcion_CocinaLabel
        '
        Me.Descripcion_CocinaLabel.AutoSize = True
        Me.Descripcion_CocinaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_CocinaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_CocinaLabel.Location = New System.Drawing.Point(102, 176)
        Me.Descripcion_CocinaLabel.Name = "Descripcion_CocinaLabel"
        Me.Descripcion_CocinaLabel.Size = New System.Drawing.Size(117, 15)
        Me.Descripcion_CocinaLabel.TabIndex = 412
        Me.Descripcion_CocinaLabel.Text = "Descripción Cocina"
        '
        'Descripcion_Graf_Lin_2Label
        '
        Me.Descripcion_Graf_Lin_2Label.AutoSize = True
        Me.Descripcion_Graf_Lin_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_Graf_Lin_2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_Graf_Lin_2Label.Location = New System.Drawing.Point(102, 228)
        Me.Descripcion_Graf_Lin_2Label.Name = "Descripcion_Graf_Lin_2Label"
        Me.Descripcion_Graf_Lin_2Label.Size = New System.Drawing.Size(96, 15)
        Me.Descripcion_Graf_Lin_2Label.TabIndex = 416
        Me.Descripcion_Graf_Lin_2Label.Text = "Descr. Gráf. Lín."
        '
        'Descripcion_CocinaUltraTextEditor
        '
        Me.Descripcion_CocinaUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Cocina", True))
        Me.Descripcion_CocinaUltraTextEditor.Location = New System.Drawing.Point(273, 173)
        Me.Descripcion_CocinaUltraTextEditor.Name = "Descripcion_CocinaUltraTextEditor"
        Me.Descripcion_CocinaUltraTextEditor.Size = New System.Drawing.Size(260, 21)
        Me.Descripcion_CocinaUltraTextEditor.TabIndex = 413
        '
        'Descripcion_Graf_Lin_1UltraTextEditor
        '
        Me.Descripcion_Graf_Lin_1UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Graf_Lin_1", True))
        Me.Descripcion_Graf_Lin_1UltraTextEditor.Location = New System.Drawing.Point(273, 199)
        Me.Descripcion_Graf_Lin_1UltraTextEditor.Name = "Descripcion_Graf_Lin_1UltraTextEditor"
        Me.Descripcion_Graf_Lin_1UltraTextEditor.Size = New System.Drawing.Size(120, 21)
        Me.Descripcion_Graf_Lin_1UltraTextEditor.TabIndex = 415
        '
        'Descripcion_Graf_Lin_1Label
        '
        Me.Descripcion_Graf_Lin_1Label.AutoSize = True
        Me.Descripcion_Graf_Lin_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_Graf_Lin_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_Graf_Lin_1Label.Location = New System.Drawing.Point(102, 202)
        Me.Descripcion_Graf_Lin_1Label.Name = "Descripcion_Graf_Lin_1Label"
        Me.Descripcion_Graf_Lin_1Label.Size = New System.Drawing.Size(96, 15)
        Me.Descripcion_Graf_Lin_1Label.TabIndex = 414
        Me.Descripcion_Graf_Lin_1Label.Text = "Descr. Gráf. Lín."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PVP1UltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.PVP5UltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.PVP1Label)
        Me.GroupBox1.Controls.Add(Me.PVP5Label)
        Me.GroupBox1.Controls.Add(Me.PVP4UltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.PVP2Label)
        Me.GroupBox1.Controls.Add(Me.PVP4Label)
        Me.GroupBox1.Controls.Add(Me.PVP2UltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.PVP3UltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.PVP3Label)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 317)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(371, 152)
        Me.GroupBox1.TabIndex = 435
        Me.GroupBox1.TabStop = False
        '
        'PVP1UltraMaskedEdit
        '
        Me.PVP1UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1", True))
        Me.PVP1UltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP1UltraMaskedEdit.Location = New System.Drawing.Point(177, 20)
        Me.PVP1UltraMaskedEdit.Name = "PVP1UltraMaskedEdit"
        Me.PVP1UltraMaskedEdit.Size = New System.Drawing.Size(72, 21)
        Me.PVP1UltraMaskedEdit.TabIndex = 155
        Me.PVP1UltraMaskedEdit.Value = 0
        '
        'PVP5UltraMaskedEdit
        '
        Me.PVP5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5", True))
        Me.PVP5UltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP5UltraMaskedEdit.Location = New System.Drawing.Point(177, 116)
        Me.PVP5UltraMaskedEdit.Name = "PVP5UltraMaskedEdit"
        Me.PVP5UltraMaskedEdit.Size = New System.Drawing.Size(72, 21)
        Me.PVP5UltraMaskedEdit.TabIndex = 163
        Me.PVP5UltraMaskedEdit.Value = 0
        '
        'PVP1Label
        '
        Me.PVP1Label.AutoSize = True
        Me.PVP1Label.BackColor = System.Drawing.Color.Transparent
        Me.PVP1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP1Label.Location = New System.Drawing.Point(102, 23)
        Me.PVP1Label.Name = "PVP1Label"
        Me.PVP1Label.Size = New System.Drawing.Size(44, 15)
        Me.PVP1Label.TabIndex = 154
        Me.PVP1Label.Text = "Precio"
        '
        'PVP5Label
        '
        Me.PVP5Label.AutoSize = True
        Me.PVP5Label.BackColor = System.Drawing.Color.Transparent
        Me.PVP5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP5Label.Location = New System.Drawing.Point(102, 119)
        Me.PVP5Label.Name = "PVP5Label"
        Me.PVP5Label.Size = New System.Drawing.Size(44, 15)
        Me.PVP5Label.TabIndex = 162
        Me.PVP5Label.Text = "Precio"
        '
        'PVP4UltraMaskedEdit
        '
        Me.PVP4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4", True))
        Me.PVP4UltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP4UltraMaskedEdit.Location = New System.Drawing.Point(177, 92)
        Me.PVP4UltraMaskedEdit.Name = "PVP4UltraMaskedEdit"
        Me.PVP4UltraMaskedEdit.Size = New System.Drawing.Size(72, 21)
        Me.PVP4UltraMaskedEdit.TabIndex = 161
        Me.PVP4UltraMaskedEdit.Value = 0
        '
        'PVP2Label
        '
        Me.PVP2Label.AutoSize = True
        Me.PVP2Label.BackColor = System.Drawing.Color.Transparent
        Me.PVP2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP2Label.Location = New System.Drawing.Point(102, 47)
        Me.PVP2Label.Name = "PVP2Label"
        Me.PVP2Label.Size = New System.Drawing.Size(44, 15)
        Me.PVP2Label.TabIndex = 156
        Me.PVP2Label.Text = "Precio"
        '
        'PVP4Label
        '
        Me.PVP4Label.AutoSize = True
        Me.PVP4Label.BackColor = System.Drawing.Color.Transparent
        Me.PVP4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP4Label.Location = New System.Drawing.Point(102, 95)
        Me.PVP4Label.Name = "PVP4Label"
        Me.PVP4Label.Size = New System.Drawing.Size(44, 15)
        Me.PVP4Label.TabIndex = 160
        Me.PVP4Label.Text = "Precio"
        '
        'PVP2UltraMaskedEdit
        '
        Me.PVP2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2", True))
        Me.PVP2UltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP2UltraMaskedEdit.Location = New System.Drawing.Point(177, 44)
        Me.PVP2UltraMaskedEdit.Name = "PVP2UltraMaskedEdit"
        Me.PVP2UltraMaskedEdit.Size = New System.Drawing.Size(72, 21)
        Me.PVP2UltraMaskedEdit.TabIndex = 157
        Me.PVP2UltraMaskedEdit.Value = 0
        '
        'PVP3UltraMaskedEdit
        '
        Me.PVP3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3", True))
        Me.PVP3UltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP3UltraMaskedEdit.Location = New System.Drawing.Point(177, 68)
        Me.PVP3UltraMaskedEdit.Name = "PVP3UltraMaskedEdit"
        Me.PVP3UltraMaskedEdit.Size = New System.Drawing.Size(72, 21)
        Me.PVP3UltraMaskedEdit.TabIndex = 159
        Me.PVP3UltraMaskedEdit.Value = 0
        '
        'PVP3Label
        '
        Me.PVP3Label.AutoSize = True
        Me.PVP3Label.BackColor = System.Drawing.Color.Transparent
        Me.PVP3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP3Label.Location = New System.Drawing.Point(102, 71)
        Me.PVP3Label.Name = "PVP3Label"
        Me.PVP3Label.Size = New System.Drawing.Size(44, 15)
        Me.PVP3Label.TabIndex = 158
        Me.PVP3Label.Text = "Precio"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.Codigo_IVA_VentaUltraMaskedEdit)
        Me.GroupBox10.Controls.Add(Me.Impresora_AuxLabel)
        Me.GroupBox10.Controls.Add(Me.IVAVBuscar)
        Me.GroupBox10.Controls.Add(Me.Impresora_AuxEditorTexto)
        Me.GroupBox10.Controls.Add(Me.MtoIVAV)
        Me.GroupBox10.Controls.Add(Me.Codigo_IVA_VentaLabel)
        Me.GroupBox10.Controls.Add(Me.CAIVAVenta)
        Me.GroupBox10.Location = New System.Drawing.Point(394, 318)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(433, 151)
        Me.GroupBox10.TabIndex = 443
        Me.GroupBox10.TabStop = False
        '
        'Codigo_IVA_VentaUltraMaskedEdit
        '
        Me.Codigo_IVA_VentaUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_IVA_Venta", True))
        Me.Codigo_IVA_VentaUltraMaskedEdit.Location = New System.Drawing.Point(181, 31)
        Me.Codigo_IVA_VentaUltraMaskedEdit.Name = "Codigo_IVA_VentaUltraMaskedEdit"
        Me.Codigo_IVA_VentaUltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.Codigo_IVA_VentaUltraMaskedEdit.TabIndex = 437
        Me.Codigo_IVA_VentaUltraMaskedEdit.Value = 0
        '
        'Impresora_AuxLabel
        '
        Me.Impresora_AuxLabel.AutoSize = True
        Me.Impresora_AuxLabel.BackColor = System.Drawing.Color.Transparent
        Me.Impresora_AuxLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Impresora_AuxLabel.Location = New System.Drawing.Point(64, 81)
        Me.Impresora_AuxLabel.Name = "Impresora_AuxLabel"
        Me.Impresora_AuxLabel.Size = New System.Drawing.Size(192, 15)
        Me.Impresora_AuxLabel.TabIndex = 441
        Me.Impresora_AuxLabel.Text = "Impresoras Auxiliares (0-9) (A-Z)"
        '
        'IVAVBuscar
        '
        Me.IVAVBuscar.CausesValidation = False
        Me.IVAVBuscar.Cfg01_ControlEnlace = Nothing
        Me.IVAVBuscar.Cfg02_TablaSQL = Nothing
        Me.IVAVBuscar.Cfg03_ColumnasSQL = "*"
        Me.IVAVBuscar.Cfg04_WhereSQL = ""
        Me.IVAVBuscar.Cfg05_OrderBySQL = ""
        Me.IVAVBuscar.Cfg06_Enlazado_A_Clave = False
        Me.IVAVBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVAVBuscar.Location = New System.Drawing.Point(239, 31)
        Me.IVAVBuscar.Name = "IVAVBuscar"
        Me.IVAVBuscar.Size = New System.Drawing.Size(29, 21)
        Me.IVAVBuscar.TabIndex = 439
        Me.IVAVBuscar.TabStop = False
        Me.IVAVBuscar.Text = "..."
        Me.IVAVBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.IVAVBuscar.UseVisualStyleBackColor = True
        '
        'Impresora_AuxEditorTexto
        '
        Me.Impresora_AuxEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Impresora_Aux", True))
        Me.Impresora_AuxEditorTexto.Location = New System.Drawing.Point(67, 99)
        Me.Impresora_AuxEditorTexto.Name = "Impresora_AuxEditorTexto"
        Me.Impresora_AuxEditorTexto.Size = New System.Drawing.Size(236, 21)
        Me.Impresora_AuxEditorTexto.TabIndex = 442
        '
        'MtoIVAV
        '
        Me.MtoIVAV.CausesValidation = False
        Me.MtoIVAV.Cfg01_ControlEnlace = Nothing
        Me.MtoIVAV.Cfg02_FormMto = Nothing
        Me.MtoIVAV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoIVAV.Location = New System.Drawing.Point(274, 31)
        Me.MtoIVAV.Name = "MtoIVAV"
        Me.MtoIVAV.Size = New System.Drawing.Size(29, 21)
        Me.MtoIVAV.TabIndex = 440
        Me.MtoIVAV.TabStop = False
        Me.MtoIVAV.Text = ">>"
        Me.MtoIVAV.UseVisualStyleBackColor = True
        '
        'Codigo_IVA_VentaLabel
        '
        Me.Codigo_IVA_VentaLabel.AutoSize = True
        Me.Codigo_IVA_VentaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Codigo_IVA_VentaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_IVA_VentaLabel.Location = New System.Drawing.Point(63, 34)
        Me.Codigo_IVA_VentaLabel.Name = "Codigo_IVA_VentaLabel"
        Me.Codigo_IVA_VentaLabel.Size = New System.Drawing.Size(102, 15)
        Me.Codigo_IVA_VentaLabel.TabIndex = 436
        Me.Codigo_IVA_VentaLabel.Text = "Código IVA Venta"
        '
        'CAIVAVenta
        '
        Me.CAIVAVenta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAIVAVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAIVAVenta.Cfg01_ControlEnlace = Nothing
        Me.CAIVAVenta.cfg02_TablaLectura = Nothing
        Me.CAIVAVenta.cfg03_ColumnaLectura = Nothing
        Me.CAIVAVenta.cfg04_ColumnaMostrar = Nothing
        Me.CAIVAVenta.Location = New System.Drawing.Point(310, 31)
        Me.CAIVAVenta.Name = "CAIVAVenta"
        Me.CAIVAVenta.Size = New System.Drawing.Size(59, 21)
        Me.CAIVAVenta.TabIndex = 438
        Me.CAIVAVenta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CAIVAVenta.UseMnemonic = False
        '
        'UltraTabPageControl26
        '
        Me.UltraTabPageControl26.Controls.Add(Me.GroupBox42)
        Me.UltraTabPageControl26.Controls.Add(Me.GroupBox13)
        Me.UltraTabPageControl26.Controls.Add(Me.GroupBox8)
        Me.UltraTabPageControl26.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl26.Name = "UltraTabPageControl26"
        Me.UltraTabPageControl26.Size = New System.Drawing.Size(843, 488)
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox42.Controls.Add(Me.LblRegimenIVA_Forzado)
        Me.GroupBox42.Controls.Add(Me.RegimenIVA_Forzado)
        Me.GroupBox42.Controls.Add(Me.Producto_ServicioDos)
        Me.GroupBox42.Location = New System.Drawing.Point(419, 260)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(400, 150)
        Me.GroupBox42.TabIndex = 444
        Me.GroupBox42.TabStop = False
        '
        'LblRegimenIVA_Forzado
        '
        Me.LblRegimenIVA_Forzado.AutoSize = True
        Me.LblRegimenIVA_Forzado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRegimenIVA_Forzado.Location = New System.Drawing.Point(5, 101)
        Me.LblRegimenIVA_Forzado.Name = "LblRegimenIVA_Forzado"
        Me.LblRegimenIVA_Forzado.Size = New System.Drawing.Size(124, 15)
        Me.LblRegimenIVA_Forzado.TabIndex = 450
        Me.LblRegimenIVA_Forzado.Text = "Regimen IVA forzado"
        '
        'RegimenIVA_Forzado
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.RegimenIVA_Forzado.Appearance = Appearance3
        Me.RegimenIVA_Forzado.BackColor = System.Drawing.Color.White
        Me.RegimenIVA_Forzado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "RegimenIvaForzado", True))
        Me.RegimenIVA_Forzado.Location = New System.Drawing.Point(7, 116)
        Me.RegimenIVA_Forzado.Name = "RegimenIVA_Forzado"
        Me.RegimenIVA_Forzado.Size = New System.Drawing.Size(373, 21)
        Me.RegimenIVA_Forzado.TabIndex = 449
        '
        'Producto_ServicioDos
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Producto_ServicioDos.Appearance = Appearance4
        Me.Producto_ServicioDos.BackColor = System.Drawing.Color.Transparent
        Me.Producto_ServicioDos.BloquearEdicion = False
        Me.Producto_ServicioDos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Producto_ServicioDos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Producto_Servicio", True))
        Me.Producto_ServicioDos.ItemAppearance = Appearance5
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Producto"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Servicio"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Producto con Régimen General forzado"
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Servicio con Régimen General forzado"
        Me.Producto_ServicioDos.Items.Add(ValueListItem1)
        Me.Producto_ServicioDos.Items.Add(ValueListItem2)
        Me.Producto_ServicioDos.Items.Add(ValueListItem3)
        Me.Producto_ServicioDos.Items.Add(ValueListItem4)
        Me.Producto_ServicioDos.ItemSpacingHorizontal = 2
        Me.Producto_ServicioDos.ItemSpacingVertical = 3
        Me.Producto_ServicioDos.Location = New System.Drawing.Point(7, 16)
        Me.Producto_ServicioDos.Name = "Producto_ServicioDos"
        Me.Producto_ServicioDos.Size = New System.Drawing.Size(309, 71)
        Me.Producto_ServicioDos.TabIndex = 444
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.ActivarComentAutoUltraCheckEditor)
        Me.GroupBox13.Controls.Add(Me.MtoComentario)
        Me.GroupBox13.Controls.Add(Me.ComentarioBuscar)
        Me.GroupBox13.Controls.Add(Me.CAComentario)
        Me.GroupBox13.Controls.Add(Me.Codigo_Perfil_ComentarioLabel)
        Me.GroupBox13.Controls.Add(Me.Codigo_Perfil_ComentarioUltraMaskedEdit)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(19, 259)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(390, 150)
        Me.GroupBox13.TabIndex = 441
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Comentarios"
        '
        'ActivarComentAutoUltraCheckEditor
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ActivarComentAutoUltraCheckEditor.Appearance = Appearance6
        Me.ActivarComentAutoUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.ActivarComentAutoUltraCheckEditor.BitAsociado = 0
        Me.ActivarComentAutoUltraCheckEditor.BloquearEdicion = False
        Me.ActivarComentAutoUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivarComentAutoUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "ActivarComentAuto", True))
        Me.ActivarComentAutoUltraCheckEditor.Location = New System.Drawing.Point(32, 80)
        Me.ActivarComentAutoUltraCheckEditor.Name = "ActivarComentAutoUltraCheckEditor"
        Me.ActivarComentAutoUltraCheckEditor.Size = New System.Drawing.Size(240, 20)
        Me.ActivarComentAutoUltraCheckEditor.TabIndex = 428
        Me.ActivarComentAutoUltraCheckEditor.Text = "Activar Comentario Automático"
        '
        'MtoComentario
        '
        Me.MtoComentario.CausesValidation = False
        Me.MtoComentario.Cfg01_ControlEnlace = Nothing
        Me.MtoComentario.Cfg02_FormMto = Nothing
        Me.MtoComentario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoComentario.Location = New System.Drawing.Point(337, 30)
        Me.MtoComentario.Name = "MtoComentario"
        Me.MtoComentario.Size = New System.Drawing.Size(29, 21)
        Me.MtoComentario.TabIndex = 427
        Me.MtoComentario.TabStop = False
        Me.MtoComentario.Text = ">>"
        Me.MtoComentario.UseVisualStyleBackColor = True
        '
        'ComentarioBuscar
        '
        Me.ComentarioBuscar.CausesValidation = False
        Me.ComentarioBuscar.Cfg01_ControlEnlace = Nothing
        Me.ComentarioBuscar.Cfg02_TablaSQL = Nothing
        Me.ComentarioBuscar.Cfg03_ColumnasSQL = "*"
        Me.ComentarioBuscar.Cfg04_WhereSQL = ""
        Me.ComentarioBuscar.Cfg05_OrderBySQL = ""
        Me.ComentarioBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ComentarioBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComentarioBuscar.Location = New System.Drawing.Point(300, 30)
        Me.ComentarioBuscar.Name = "ComentarioBuscar"
        Me.ComentarioBuscar.Size = New System.Drawing.Size(29, 21)
        Me.ComentarioBuscar.TabIndex = 426
        Me.ComentarioBuscar.TabStop = False
        Me.ComentarioBuscar.Text = "..."
        Me.ComentarioBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ComentarioBuscar.UseVisualStyleBackColor = True
        '
        'CAComentario
        '
        Me.CAComentario.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAComentario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAComentario.Cfg01_ControlEnlace = Nothing
        Me.CAComentario.cfg02_TablaLectura = Nothing
        Me.CAComentario.cfg03_ColumnaLectura = Nothing
        Me.CAComentario.cfg04_ColumnaMostrar = Nothing
        Me.CAComentario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAComentario.Location = New System.Drawing.Point(31, 58)
        Me.CAComentario.Name = "CAComentario"
        Me.CAComentario.Size = New System.Drawing.Size(334, 20)
        Me.CAComentario.TabIndex = 425
        Me.CAComentario.UseMnemonic = False
        '
        'Codigo_Perfil_ComentarioLabel
        '
        Me.Codigo_Perfil_ComentarioLabel.AutoSize = True
        Me.Codigo_Perfil_ComentarioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Perfil_ComentarioLabel.Location = New System.Drawing.Point(29, 33)
        Me.Codigo_Perfil_ComentarioLabel.Name = "Codigo_Perfil_ComentarioLabel"
        Me.Codigo_Perfil_ComentarioLabel.Size = New System.Drawing.Size(148, 15)
        Me.Codigo_Perfil_ComentarioLabel.TabIndex = 332
        Me.Codigo_Perfil_ComentarioLabel.Text = "Código Perfil Comentario"
        '
        'Codigo_Perfil_ComentarioUltraMaskedEdit
        '
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_Perfil_Comentario", True))
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.Location = New System.Drawing.Point(234, 30)
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.Name = "Codigo_Perfil_ComentarioUltraMaskedEdit"
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.Size = New System.Drawing.Size(59, 21)
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.TabIndex = 333
        Me.Codigo_Perfil_ComentarioUltraMaskedEdit.Value = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Precio_Modificable)
        Me.GroupBox8.Controls.Add(Me.Es_PesoUltraCheckEditor)
        Me.GroupBox8.Controls.Add(Me.Es_Confirmacion_PrecioUltraCheckEditor)
        Me.GroupBox8.Controls.Add(Me.Es_Descripcion_LibreUltraCheckEditor)
        Me.GroupBox8.Controls.Add(Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor)
        Me.GroupBox8.Location = New System.Drawing.Point(19, 72)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(800, 185)
        Me.GroupBox8.TabIndex = 428
        Me.GroupBox8.TabStop = False
        '
        'Precio_Modificable
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Precio_Modificable.Appearance = Appearance7
        Me.Precio_Modificable.BackColor = System.Drawing.Color.Transparent
        Me.Precio_Modificable.BitAsociado = 0
        Me.Precio_Modificable.BloquearEdicion = False
        Me.Precio_Modificable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Precio_Modificable.CheckedAppearance = Appearance8
        Me.Precio_Modificable.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Precio_Modificable", True))
        Me.Precio_Modificable.Location = New System.Drawing.Point(402, 75)
        Me.Precio_Modificable.Name = "Precio_Modificable"
        Me.Precio_Modificable.Size = New System.Drawing.Size(226, 20)
        Me.Precio_Modificable.TabIndex = 439
        Me.Precio_Modificable.Text = "Precio Modificable"
        '
        'Es_PesoUltraCheckEditor
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.Es_PesoUltraCheckEditor.Appearance = Appearance9
        Me.Es_PesoUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_PesoUltraCheckEditor.BitAsociado = 0
        Me.Es_PesoUltraCheckEditor.BloquearEdicion = False
        Me.Es_PesoUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_PesoUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Peso", True))
        Me.Es_PesoUltraCheckEditor.Location = New System.Drawing.Point(86, 101)
        Me.Es_PesoUltraCheckEditor.Name = "Es_PesoUltraCheckEditor"
        Me.Es_PesoUltraCheckEditor.Size = New System.Drawing.Size(226, 20)
        Me.Es_PesoUltraCheckEditor.TabIndex = 143
        Me.Es_PesoUltraCheckEditor.Text = "Artículo de Peso"
        '
        'Es_Confirmacion_PrecioUltraCheckEditor
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.Es_Confirmacion_PrecioUltraCheckEditor.Appearance = Appearance10
        Me.Es_Confirmacion_PrecioUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Confirmacion_PrecioUltraCheckEditor.BitAsociado = 0
        Me.Es_Confirmacion_PrecioUltraCheckEditor.BloquearEdicion = False
        Me.Es_Confirmacion_PrecioUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Confirmacion_PrecioUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Confirmacion_Precio", True))
        Me.Es_Confirmacion_PrecioUltraCheckEditor.Location = New System.Drawing.Point(86, 75)
        Me.Es_Confirmacion_PrecioUltraCheckEditor.Name = "Es_Confirmacion_PrecioUltraCheckEditor"
        Me.Es_Confirmacion_PrecioUltraCheckEditor.Size = New System.Drawing.Size(226, 20)
        Me.Es_Confirmacion_PrecioUltraCheckEditor.TabIndex = 141
        Me.Es_Confirmacion_PrecioUltraCheckEditor.Text = "Confirmación de Precio"
        '
        'Es_Descripcion_LibreUltraCheckEditor
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Es_Descripcion_LibreUltraCheckEditor.Appearance = Appearance11
        Me.Es_Descripcion_LibreUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Descripcion_LibreUltraCheckEditor.BitAsociado = 0
        Me.Es_Descripcion_LibreUltraCheckEditor.BloquearEdicion = False
        Me.Es_Descripcion_LibreUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Descripcion_LibreUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Descripcion_Libre", True))
        Me.Es_Descripcion_LibreUltraCheckEditor.Location = New System.Drawing.Point(86, 49)
        Me.Es_Descripcion_LibreUltraCheckEditor.Name = "Es_Descripcion_LibreUltraCheckEditor"
        Me.Es_Descripcion_LibreUltraCheckEditor.Size = New System.Drawing.Size(226, 20)
        Me.Es_Descripcion_LibreUltraCheckEditor.TabIndex = 139
        Me.Es_Descripcion_LibreUltraCheckEditor.Text = "Descripción Libre"
        '
        'Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.Appearance = Appearance12
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.BitAsociado = 0
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.BloquearEdicion = False
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_No_Avisar_Si_Precio_O_Uds_Cero", True))
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.Location = New System.Drawing.Point(402, 49)
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.Name = "Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor"
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.Size = New System.Drawing.Size(226, 20)
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.TabIndex = 151
        Me.Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor.Text = "No Avisar si Unidades o Precio 0"
        '
        'UltraTabPageControl27
        '
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_1Label)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_9UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_8UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_7UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_6UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_5UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_4UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_3UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_3UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Es_Activar_Proporcion_2UltraCheckEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_4UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_2UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_5UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_1UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Label1)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_3UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_9UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_8UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_6UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_7UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_4UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_6UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_7UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_5UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_2UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_4UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_8UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_3UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_5UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_2UltraTextEditor)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP5_Proporcion_9UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Descripcion_Proporcion_2Label)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_2UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_9UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_6UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_8UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_3UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_7UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_7UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_6UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_2UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_5UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_8UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_4UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_4UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_3UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP4_Proporcion_9UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_2UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_3UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP1_Proporcion_2Label)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_5UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Label2)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_4UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Label3)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_6UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Label4)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_5UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.Label5)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_7UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_9UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_6UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_8UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_8UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP3_Proporcion_9UltraMaskedEdit)
        Me.UltraTabPageControl27.Controls.Add(Me.PVP2_Proporcion_7UltraMaskedEdit)
        Me.UltraTabPageControl27.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl27.Name = "UltraTabPageControl27"
        Me.UltraTabPageControl27.Size = New System.Drawing.Size(843, 488)
        '
        'Descripcion_Proporcion_1Label
        '
        Me.Descripcion_Proporcion_1Label.AutoSize = True
        Me.Descripcion_Proporcion_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_Proporcion_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_Proporcion_1Label.Location = New System.Drawing.Point(157, 74)
        Me.Descripcion_Proporcion_1Label.Name = "Descripcion_Proporcion_1Label"
        Me.Descripcion_Proporcion_1Label.Size = New System.Drawing.Size(185, 15)
        Me.Descripcion_Proporcion_1Label.TabIndex = 184
        Me.Descripcion_Proporcion_1Label.Text = "Descripción de la 1ª Proporción"
        '
        'Es_Activar_Proporcion_9UltraCheckEditor
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Appearance = Appearance13
        Me.Es_Activar_Proporcion_9UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_9UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_9UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_9UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_9UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_9", True))
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Location = New System.Drawing.Point(103, 327)
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Name = "Es_Activar_Proporcion_9UltraCheckEditor"
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_9UltraCheckEditor.TabIndex = 201
        Me.Es_Activar_Proporcion_9UltraCheckEditor.Text = "Proporc."
        '
        'Es_Activar_Proporcion_8UltraCheckEditor
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Appearance = Appearance14
        Me.Es_Activar_Proporcion_8UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_8UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_8UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_8UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_8UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_8", True))
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Location = New System.Drawing.Point(103, 301)
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Name = "Es_Activar_Proporcion_8UltraCheckEditor"
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_8UltraCheckEditor.TabIndex = 199
        Me.Es_Activar_Proporcion_8UltraCheckEditor.Text = "Proporc."
        '
        'Es_Activar_Proporcion_7UltraCheckEditor
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Appearance = Appearance15
        Me.Es_Activar_Proporcion_7UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_7UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_7UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_7UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_7UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_7", True))
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Location = New System.Drawing.Point(103, 275)
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Name = "Es_Activar_Proporcion_7UltraCheckEditor"
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_7UltraCheckEditor.TabIndex = 197
        Me.Es_Activar_Proporcion_7UltraCheckEditor.Text = "Proporc."
        '
        'Es_Activar_Proporcion_6UltraCheckEditor
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Appearance = Appearance16
        Me.Es_Activar_Proporcion_6UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_6UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_6UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_6UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_6UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_6", True))
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Location = New System.Drawing.Point(103, 249)
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Name = "Es_Activar_Proporcion_6UltraCheckEditor"
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_6UltraCheckEditor.TabIndex = 195
        Me.Es_Activar_Proporcion_6UltraCheckEditor.Text = "Proporc."
        '
        'Es_Activar_Proporcion_5UltraCheckEditor
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Appearance = Appearance17
        Me.Es_Activar_Proporcion_5UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_5UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_5UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_5UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_5UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_5", True))
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Location = New System.Drawing.Point(103, 223)
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Name = "Es_Activar_Proporcion_5UltraCheckEditor"
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_5UltraCheckEditor.TabIndex = 193
        Me.Es_Activar_Proporcion_5UltraCheckEditor.Text = "Proporc."
        '
        'Es_Activar_Proporcion_4UltraCheckEditor
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Appearance = Appearance18
        Me.Es_Activar_Proporcion_4UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_4UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_4UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_4UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_4UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_4", True))
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Location = New System.Drawing.Point(103, 197)
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Name = "Es_Activar_Proporcion_4UltraCheckEditor"
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_4UltraCheckEditor.TabIndex = 191
        Me.Es_Activar_Proporcion_4UltraCheckEditor.Text = "Proporc."
        '
        'Es_Activar_Proporcion_3UltraCheckEditor
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Appearance = Appearance19
        Me.Es_Activar_Proporcion_3UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_3UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_3UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_3UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_3UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_3", True))
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Location = New System.Drawing.Point(103, 171)
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Name = "Es_Activar_Proporcion_3UltraCheckEditor"
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Size = New System.Drawing.Size(98, 20)
        Me.Es_Activar_Proporcion_3UltraCheckEditor.TabIndex = 189
        Me.Es_Activar_Proporcion_3UltraCheckEditor.Text = "Proporc."
        '
        'PVP5_Proporcion_3UltraMaskedEdit
        '
        Me.PVP5_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_3", True))
        Me.PVP5_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(661, 170)
        Me.PVP5_Proporcion_3UltraMaskedEdit.Name = "PVP5_Proporcion_3UltraMaskedEdit"
        Me.PVP5_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_3UltraMaskedEdit.TabIndex = 390
        Me.PVP5_Proporcion_3UltraMaskedEdit.Value = 0
        '
        'Es_Activar_Proporcion_2UltraCheckEditor
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Appearance = Appearance20
        Me.Es_Activar_Proporcion_2UltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Proporcion_2UltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Proporcion_2UltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Proporcion_2UltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Proporcion_2UltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Proporcion_2", True))
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Location = New System.Drawing.Point(103, 144)
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Name = "Es_Activar_Proporcion_2UltraCheckEditor"
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Size = New System.Drawing.Size(98, 21)
        Me.Es_Activar_Proporcion_2UltraCheckEditor.TabIndex = 187
        Me.Es_Activar_Proporcion_2UltraCheckEditor.Text = "Proporc."
        '
        'PVP5_Proporcion_4UltraMaskedEdit
        '
        Me.PVP5_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_4", True))
        Me.PVP5_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(661, 196)
        Me.PVP5_Proporcion_4UltraMaskedEdit.Name = "PVP5_Proporcion_4UltraMaskedEdit"
        Me.PVP5_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_4UltraMaskedEdit.TabIndex = 392
        Me.PVP5_Proporcion_4UltraMaskedEdit.Value = 0
        '
        'PVP5_Proporcion_2UltraMaskedEdit
        '
        Me.PVP5_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_2", True))
        Me.PVP5_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(661, 144)
        Me.PVP5_Proporcion_2UltraMaskedEdit.Name = "PVP5_Proporcion_2UltraMaskedEdit"
        Me.PVP5_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_2UltraMaskedEdit.TabIndex = 388
        Me.PVP5_Proporcion_2UltraMaskedEdit.Value = 0
        '
        'PVP5_Proporcion_5UltraMaskedEdit
        '
        Me.PVP5_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_5", True))
        Me.PVP5_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(661, 222)
        Me.PVP5_Proporcion_5UltraMaskedEdit.Name = "PVP5_Proporcion_5UltraMaskedEdit"
        Me.PVP5_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_5UltraMaskedEdit.TabIndex = 394
        Me.PVP5_Proporcion_5UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_1UltraTextEditor
        '
        Me.Descripcion_Proporcion_1UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_1", True))
        Me.Descripcion_Proporcion_1UltraTextEditor.Location = New System.Drawing.Point(357, 72)
        Me.Descripcion_Proporcion_1UltraTextEditor.Name = "Descripcion_Proporcion_1UltraTextEditor"
        Me.Descripcion_Proporcion_1UltraTextEditor.Size = New System.Drawing.Size(308, 21)
        Me.Descripcion_Proporcion_1UltraTextEditor.TabIndex = 185
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(154, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 15)
        Me.Label1.TabIndex = 202
        Me.Label1.Text = "Activar"
        '
        'PVP4_Proporcion_3UltraMaskedEdit
        '
        Me.PVP4_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_3", True))
        Me.PVP4_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(602, 170)
        Me.PVP4_Proporcion_3UltraMaskedEdit.Name = "PVP4_Proporcion_3UltraMaskedEdit"
        Me.PVP4_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_3UltraMaskedEdit.TabIndex = 390
        Me.PVP4_Proporcion_3UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_9UltraTextEditor
        '
        Me.Descripcion_Proporcion_9UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_9", True))
        Me.Descripcion_Proporcion_9UltraTextEditor.Location = New System.Drawing.Point(231, 326)
        Me.Descripcion_Proporcion_9UltraTextEditor.Name = "Descripcion_Proporcion_9UltraTextEditor"
        Me.Descripcion_Proporcion_9UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_9UltraTextEditor.TabIndex = 249
        '
        'Descripcion_Proporcion_8UltraTextEditor
        '
        Me.Descripcion_Proporcion_8UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_8", True))
        Me.Descripcion_Proporcion_8UltraTextEditor.Location = New System.Drawing.Point(231, 300)
        Me.Descripcion_Proporcion_8UltraTextEditor.Name = "Descripcion_Proporcion_8UltraTextEditor"
        Me.Descripcion_Proporcion_8UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_8UltraTextEditor.TabIndex = 247
        '
        'PVP5_Proporcion_6UltraMaskedEdit
        '
        Me.PVP5_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_6", True))
        Me.PVP5_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(661, 248)
        Me.PVP5_Proporcion_6UltraMaskedEdit.Name = "PVP5_Proporcion_6UltraMaskedEdit"
        Me.PVP5_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_6UltraMaskedEdit.TabIndex = 396
        Me.PVP5_Proporcion_6UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_7UltraTextEditor
        '
        Me.Descripcion_Proporcion_7UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_7", True))
        Me.Descripcion_Proporcion_7UltraTextEditor.Location = New System.Drawing.Point(231, 274)
        Me.Descripcion_Proporcion_7UltraTextEditor.Name = "Descripcion_Proporcion_7UltraTextEditor"
        Me.Descripcion_Proporcion_7UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_7UltraTextEditor.TabIndex = 245
        '
        'PVP4_Proporcion_4UltraMaskedEdit
        '
        Me.PVP4_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_4", True))
        Me.PVP4_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(602, 196)
        Me.PVP4_Proporcion_4UltraMaskedEdit.Name = "PVP4_Proporcion_4UltraMaskedEdit"
        Me.PVP4_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_4UltraMaskedEdit.TabIndex = 392
        Me.PVP4_Proporcion_4UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_6UltraTextEditor
        '
        Me.Descripcion_Proporcion_6UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_6", True))
        Me.Descripcion_Proporcion_6UltraTextEditor.Location = New System.Drawing.Point(231, 248)
        Me.Descripcion_Proporcion_6UltraTextEditor.Name = "Descripcion_Proporcion_6UltraTextEditor"
        Me.Descripcion_Proporcion_6UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_6UltraTextEditor.TabIndex = 243
        '
        'PVP5_Proporcion_7UltraMaskedEdit
        '
        Me.PVP5_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_7", True))
        Me.PVP5_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(661, 274)
        Me.PVP5_Proporcion_7UltraMaskedEdit.Name = "PVP5_Proporcion_7UltraMaskedEdit"
        Me.PVP5_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_7UltraMaskedEdit.TabIndex = 398
        Me.PVP5_Proporcion_7UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_5UltraTextEditor
        '
        Me.Descripcion_Proporcion_5UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_5", True))
        Me.Descripcion_Proporcion_5UltraTextEditor.Location = New System.Drawing.Point(231, 222)
        Me.Descripcion_Proporcion_5UltraTextEditor.Name = "Descripcion_Proporcion_5UltraTextEditor"
        Me.Descripcion_Proporcion_5UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_5UltraTextEditor.TabIndex = 241
        '
        'PVP4_Proporcion_2UltraMaskedEdit
        '
        Me.PVP4_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_2", True))
        Me.PVP4_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(602, 144)
        Me.PVP4_Proporcion_2UltraMaskedEdit.Name = "PVP4_Proporcion_2UltraMaskedEdit"
        Me.PVP4_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_2UltraMaskedEdit.TabIndex = 388
        Me.PVP4_Proporcion_2UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_4UltraTextEditor
        '
        Me.Descripcion_Proporcion_4UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_4", True))
        Me.Descripcion_Proporcion_4UltraTextEditor.Location = New System.Drawing.Point(231, 196)
        Me.Descripcion_Proporcion_4UltraTextEditor.Name = "Descripcion_Proporcion_4UltraTextEditor"
        Me.Descripcion_Proporcion_4UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_4UltraTextEditor.TabIndex = 239
        '
        'PVP5_Proporcion_8UltraMaskedEdit
        '
        Me.PVP5_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_8", True))
        Me.PVP5_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(661, 300)
        Me.PVP5_Proporcion_8UltraMaskedEdit.Name = "PVP5_Proporcion_8UltraMaskedEdit"
        Me.PVP5_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_8UltraMaskedEdit.TabIndex = 400
        Me.PVP5_Proporcion_8UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_3UltraTextEditor
        '
        Me.Descripcion_Proporcion_3UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_3", True))
        Me.Descripcion_Proporcion_3UltraTextEditor.Location = New System.Drawing.Point(231, 170)
        Me.Descripcion_Proporcion_3UltraTextEditor.Name = "Descripcion_Proporcion_3UltraTextEditor"
        Me.Descripcion_Proporcion_3UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_3UltraTextEditor.TabIndex = 237
        '
        'PVP4_Proporcion_5UltraMaskedEdit
        '
        Me.PVP4_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_5", True))
        Me.PVP4_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(602, 222)
        Me.PVP4_Proporcion_5UltraMaskedEdit.Name = "PVP4_Proporcion_5UltraMaskedEdit"
        Me.PVP4_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_5UltraMaskedEdit.TabIndex = 394
        Me.PVP4_Proporcion_5UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_2UltraTextEditor
        '
        Me.Descripcion_Proporcion_2UltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Proporcion_2", True))
        Me.Descripcion_Proporcion_2UltraTextEditor.Location = New System.Drawing.Point(231, 144)
        Me.Descripcion_Proporcion_2UltraTextEditor.Name = "Descripcion_Proporcion_2UltraTextEditor"
        Me.Descripcion_Proporcion_2UltraTextEditor.Size = New System.Drawing.Size(185, 21)
        Me.Descripcion_Proporcion_2UltraTextEditor.TabIndex = 235
        '
        'PVP5_Proporcion_9UltraMaskedEdit
        '
        Me.PVP5_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP5_Proporcion_9", True))
        Me.PVP5_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(661, 326)
        Me.PVP5_Proporcion_9UltraMaskedEdit.Name = "PVP5_Proporcion_9UltraMaskedEdit"
        Me.PVP5_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP5_Proporcion_9UltraMaskedEdit.TabIndex = 402
        Me.PVP5_Proporcion_9UltraMaskedEdit.Value = 0
        '
        'Descripcion_Proporcion_2Label
        '
        Me.Descripcion_Proporcion_2Label.AutoSize = True
        Me.Descripcion_Proporcion_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion_Proporcion_2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion_Proporcion_2Label.Location = New System.Drawing.Point(231, 127)
        Me.Descripcion_Proporcion_2Label.Name = "Descripcion_Proporcion_2Label"
        Me.Descripcion_Proporcion_2Label.Size = New System.Drawing.Size(75, 15)
        Me.Descripcion_Proporcion_2Label.TabIndex = 234
        Me.Descripcion_Proporcion_2Label.Text = "Descripción"
        '
        'PVP3_Proporcion_2UltraMaskedEdit
        '
        Me.PVP3_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_2", True))
        Me.PVP3_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(541, 144)
        Me.PVP3_Proporcion_2UltraMaskedEdit.Name = "PVP3_Proporcion_2UltraMaskedEdit"
        Me.PVP3_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_2UltraMaskedEdit.TabIndex = 388
        Me.PVP3_Proporcion_2UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_9UltraMaskedEdit
        '
        Me.PVP1_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_9", True))
        Me.PVP1_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(422, 326)
        Me.PVP1_Proporcion_9UltraMaskedEdit.Name = "PVP1_Proporcion_9UltraMaskedEdit"
        Me.PVP1_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_9UltraMaskedEdit.TabIndex = 265
        Me.PVP1_Proporcion_9UltraMaskedEdit.Value = 0
        '
        'PVP4_Proporcion_6UltraMaskedEdit
        '
        Me.PVP4_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_6", True))
        Me.PVP4_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(602, 248)
        Me.PVP4_Proporcion_6UltraMaskedEdit.Name = "PVP4_Proporcion_6UltraMaskedEdit"
        Me.PVP4_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_6UltraMaskedEdit.TabIndex = 396
        Me.PVP4_Proporcion_6UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_8UltraMaskedEdit
        '
        Me.PVP1_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_8", True))
        Me.PVP1_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(422, 300)
        Me.PVP1_Proporcion_8UltraMaskedEdit.Name = "PVP1_Proporcion_8UltraMaskedEdit"
        Me.PVP1_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_8UltraMaskedEdit.TabIndex = 263
        Me.PVP1_Proporcion_8UltraMaskedEdit.Value = 0
        '
        'PVP3_Proporcion_3UltraMaskedEdit
        '
        Me.PVP3_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_3", True))
        Me.PVP3_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(541, 170)
        Me.PVP3_Proporcion_3UltraMaskedEdit.Name = "PVP3_Proporcion_3UltraMaskedEdit"
        Me.PVP3_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_3UltraMaskedEdit.TabIndex = 390
        Me.PVP3_Proporcion_3UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_7UltraMaskedEdit
        '
        Me.PVP1_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_7", True))
        Me.PVP1_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(422, 274)
        Me.PVP1_Proporcion_7UltraMaskedEdit.Name = "PVP1_Proporcion_7UltraMaskedEdit"
        Me.PVP1_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_7UltraMaskedEdit.TabIndex = 261
        Me.PVP1_Proporcion_7UltraMaskedEdit.Value = 0
        '
        'PVP4_Proporcion_7UltraMaskedEdit
        '
        Me.PVP4_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_7", True))
        Me.PVP4_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(602, 274)
        Me.PVP4_Proporcion_7UltraMaskedEdit.Name = "PVP4_Proporcion_7UltraMaskedEdit"
        Me.PVP4_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_7UltraMaskedEdit.TabIndex = 398
        Me.PVP4_Proporcion_7UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_6UltraMaskedEdit
        '
        Me.PVP1_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_6", True))
        Me.PVP1_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(422, 248)
        Me.PVP1_Proporcion_6UltraMaskedEdit.Name = "PVP1_Proporcion_6UltraMaskedEdit"
        Me.PVP1_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_6UltraMaskedEdit.TabIndex = 259
        Me.PVP1_Proporcion_6UltraMaskedEdit.Value = 0
        '
        'PVP2_Proporcion_2UltraMaskedEdit
        '
        Me.PVP2_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_2", True))
        Me.PVP2_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(481, 144)
        Me.PVP2_Proporcion_2UltraMaskedEdit.Name = "PVP2_Proporcion_2UltraMaskedEdit"
        Me.PVP2_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_2UltraMaskedEdit.TabIndex = 271
        Me.PVP2_Proporcion_2UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_5UltraMaskedEdit
        '
        Me.PVP1_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_5", True))
        Me.PVP1_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(422, 222)
        Me.PVP1_Proporcion_5UltraMaskedEdit.Name = "PVP1_Proporcion_5UltraMaskedEdit"
        Me.PVP1_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_5UltraMaskedEdit.TabIndex = 257
        Me.PVP1_Proporcion_5UltraMaskedEdit.Value = 0
        '
        'PVP4_Proporcion_8UltraMaskedEdit
        '
        Me.PVP4_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_8", True))
        Me.PVP4_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(602, 300)
        Me.PVP4_Proporcion_8UltraMaskedEdit.Name = "PVP4_Proporcion_8UltraMaskedEdit"
        Me.PVP4_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_8UltraMaskedEdit.TabIndex = 400
        Me.PVP4_Proporcion_8UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_4UltraMaskedEdit
        '
        Me.PVP1_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_4", True))
        Me.PVP1_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(422, 196)
        Me.PVP1_Proporcion_4UltraMaskedEdit.Name = "PVP1_Proporcion_4UltraMaskedEdit"
        Me.PVP1_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_4UltraMaskedEdit.TabIndex = 255
        Me.PVP1_Proporcion_4UltraMaskedEdit.Value = 0
        '
        'PVP3_Proporcion_4UltraMaskedEdit
        '
        Me.PVP3_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_4", True))
        Me.PVP3_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(541, 196)
        Me.PVP3_Proporcion_4UltraMaskedEdit.Name = "PVP3_Proporcion_4UltraMaskedEdit"
        Me.PVP3_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_4UltraMaskedEdit.TabIndex = 392
        Me.PVP3_Proporcion_4UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_3UltraMaskedEdit
        '
        Me.PVP1_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_3", True))
        Me.PVP1_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(422, 170)
        Me.PVP1_Proporcion_3UltraMaskedEdit.Name = "PVP1_Proporcion_3UltraMaskedEdit"
        Me.PVP1_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_3UltraMaskedEdit.TabIndex = 253
        Me.PVP1_Proporcion_3UltraMaskedEdit.Value = 0
        '
        'PVP4_Proporcion_9UltraMaskedEdit
        '
        Me.PVP4_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP4_Proporcion_9", True))
        Me.PVP4_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(602, 326)
        Me.PVP4_Proporcion_9UltraMaskedEdit.Name = "PVP4_Proporcion_9UltraMaskedEdit"
        Me.PVP4_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP4_Proporcion_9UltraMaskedEdit.TabIndex = 402
        Me.PVP4_Proporcion_9UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_2UltraMaskedEdit
        '
        Me.PVP1_Proporcion_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP1_Proporcion_2", True))
        Me.PVP1_Proporcion_2UltraMaskedEdit.Location = New System.Drawing.Point(422, 144)
        Me.PVP1_Proporcion_2UltraMaskedEdit.Name = "PVP1_Proporcion_2UltraMaskedEdit"
        Me.PVP1_Proporcion_2UltraMaskedEdit.Size = New System.Drawing.Size(53, 21)
        Me.PVP1_Proporcion_2UltraMaskedEdit.TabIndex = 251
        Me.PVP1_Proporcion_2UltraMaskedEdit.Value = 0
        '
        'PVP2_Proporcion_3UltraMaskedEdit
        '
        Me.PVP2_Proporcion_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_3", True))
        Me.PVP2_Proporcion_3UltraMaskedEdit.Location = New System.Drawing.Point(481, 170)
        Me.PVP2_Proporcion_3UltraMaskedEdit.Name = "PVP2_Proporcion_3UltraMaskedEdit"
        Me.PVP2_Proporcion_3UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_3UltraMaskedEdit.TabIndex = 273
        Me.PVP2_Proporcion_3UltraMaskedEdit.Value = 0
        '
        'PVP1_Proporcion_2Label
        '
        Me.PVP1_Proporcion_2Label.AutoSize = True
        Me.PVP1_Proporcion_2Label.BackColor = System.Drawing.Color.Transparent
        Me.PVP1_Proporcion_2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PVP1_Proporcion_2Label.Location = New System.Drawing.Point(422, 128)
        Me.PVP1_Proporcion_2Label.Name = "PVP1_Proporcion_2Label"
        Me.PVP1_Proporcion_2Label.Size = New System.Drawing.Size(44, 15)
        Me.PVP1_Proporcion_2Label.TabIndex = 250
        Me.PVP1_Proporcion_2Label.Text = "Precio"
        '
        'PVP3_Proporcion_5UltraMaskedEdit
        '
        Me.PVP3_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_5", True))
        Me.PVP3_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(541, 222)
        Me.PVP3_Proporcion_5UltraMaskedEdit.Name = "PVP3_Proporcion_5UltraMaskedEdit"
        Me.PVP3_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_5UltraMaskedEdit.TabIndex = 394
        Me.PVP3_Proporcion_5UltraMaskedEdit.Value = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(482, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 15)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "Precio"
        '
        'PVP2_Proporcion_4UltraMaskedEdit
        '
        Me.PVP2_Proporcion_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_4", True))
        Me.PVP2_Proporcion_4UltraMaskedEdit.Location = New System.Drawing.Point(481, 196)
        Me.PVP2_Proporcion_4UltraMaskedEdit.Name = "PVP2_Proporcion_4UltraMaskedEdit"
        Me.PVP2_Proporcion_4UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_4UltraMaskedEdit.TabIndex = 275
        Me.PVP2_Proporcion_4UltraMaskedEdit.Value = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(542, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "Precio"
        '
        'PVP3_Proporcion_6UltraMaskedEdit
        '
        Me.PVP3_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_6", True))
        Me.PVP3_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(541, 248)
        Me.PVP3_Proporcion_6UltraMaskedEdit.Name = "PVP3_Proporcion_6UltraMaskedEdit"
        Me.PVP3_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_6UltraMaskedEdit.TabIndex = 396
        Me.PVP3_Proporcion_6UltraMaskedEdit.Value = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(602, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "Precio"
        '
        'PVP2_Proporcion_5UltraMaskedEdit
        '
        Me.PVP2_Proporcion_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_5", True))
        Me.PVP2_Proporcion_5UltraMaskedEdit.Location = New System.Drawing.Point(481, 222)
        Me.PVP2_Proporcion_5UltraMaskedEdit.Name = "PVP2_Proporcion_5UltraMaskedEdit"
        Me.PVP2_Proporcion_5UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_5UltraMaskedEdit.TabIndex = 277
        Me.PVP2_Proporcion_5UltraMaskedEdit.Value = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(662, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 269
        Me.Label5.Text = "Precio"
        '
        'PVP3_Proporcion_7UltraMaskedEdit
        '
        Me.PVP3_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_7", True))
        Me.PVP3_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(541, 274)
        Me.PVP3_Proporcion_7UltraMaskedEdit.Name = "PVP3_Proporcion_7UltraMaskedEdit"
        Me.PVP3_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_7UltraMaskedEdit.TabIndex = 398
        Me.PVP3_Proporcion_7UltraMaskedEdit.Value = 0
        '
        'PVP2_Proporcion_9UltraMaskedEdit
        '
        Me.PVP2_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_9", True))
        Me.PVP2_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(481, 326)
        Me.PVP2_Proporcion_9UltraMaskedEdit.Name = "PVP2_Proporcion_9UltraMaskedEdit"
        Me.PVP2_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_9UltraMaskedEdit.TabIndex = 285
        Me.PVP2_Proporcion_9UltraMaskedEdit.Value = 0
        '
        'PVP2_Proporcion_6UltraMaskedEdit
        '
        Me.PVP2_Proporcion_6UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_6", True))
        Me.PVP2_Proporcion_6UltraMaskedEdit.Location = New System.Drawing.Point(481, 248)
        Me.PVP2_Proporcion_6UltraMaskedEdit.Name = "PVP2_Proporcion_6UltraMaskedEdit"
        Me.PVP2_Proporcion_6UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_6UltraMaskedEdit.TabIndex = 279
        Me.PVP2_Proporcion_6UltraMaskedEdit.Value = 0
        '
        'PVP2_Proporcion_8UltraMaskedEdit
        '
        Me.PVP2_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_8", True))
        Me.PVP2_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(481, 300)
        Me.PVP2_Proporcion_8UltraMaskedEdit.Name = "PVP2_Proporcion_8UltraMaskedEdit"
        Me.PVP2_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_8UltraMaskedEdit.TabIndex = 283
        Me.PVP2_Proporcion_8UltraMaskedEdit.Value = 0
        '
        'PVP3_Proporcion_8UltraMaskedEdit
        '
        Me.PVP3_Proporcion_8UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_8", True))
        Me.PVP3_Proporcion_8UltraMaskedEdit.Location = New System.Drawing.Point(541, 300)
        Me.PVP3_Proporcion_8UltraMaskedEdit.Name = "PVP3_Proporcion_8UltraMaskedEdit"
        Me.PVP3_Proporcion_8UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_8UltraMaskedEdit.TabIndex = 400
        Me.PVP3_Proporcion_8UltraMaskedEdit.Value = 0
        '
        'PVP3_Proporcion_9UltraMaskedEdit
        '
        Me.PVP3_Proporcion_9UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP3_Proporcion_9", True))
        Me.PVP3_Proporcion_9UltraMaskedEdit.Location = New System.Drawing.Point(541, 326)
        Me.PVP3_Proporcion_9UltraMaskedEdit.Name = "PVP3_Proporcion_9UltraMaskedEdit"
        Me.PVP3_Proporcion_9UltraMaskedEdit.Size = New System.Drawing.Size(55, 21)
        Me.PVP3_Proporcion_9UltraMaskedEdit.TabIndex = 402
        Me.PVP3_Proporcion_9UltraMaskedEdit.Value = 0
        '
        'PVP2_Proporcion_7UltraMaskedEdit
        '
        Me.PVP2_Proporcion_7UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "PVP2_Proporcion_7", True))
        Me.PVP2_Proporcion_7UltraMaskedEdit.Location = New System.Drawing.Point(481, 274)
        Me.PVP2_Proporcion_7UltraMaskedEdit.Name = "PVP2_Proporcion_7UltraMaskedEdit"
        Me.PVP2_Proporcion_7UltraMaskedEdit.Size = New System.Drawing.Size(54, 21)
        Me.PVP2_Proporcion_7UltraMaskedEdit.TabIndex = 281
        Me.PVP2_Proporcion_7UltraMaskedEdit.Value = 0
        '
        'UltraTabPageControl28
        '
        Me.UltraTabPageControl28.Controls.Add(Me.GroupBox20)
        Me.UltraTabPageControl28.Controls.Add(Me.GroupBox17)
        Me.UltraTabPageControl28.Controls.Add(Me.GroupBox14)
        Me.UltraTabPageControl28.Controls.Add(Me.GroupBox16)
        Me.UltraTabPageControl28.Controls.Add(Me.GroupBox15)
        Me.UltraTabPageControl28.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl28.Name = "UltraTabPageControl28"
        Me.UltraTabPageControl28.Size = New System.Drawing.Size(843, 488)
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox20.Controls.Add(Me.Descripcion_CombinadoLabel)
        Me.GroupBox20.Controls.Add(Me.Descripcion_CombinadoUltraTextEditor)
        Me.GroupBox20.Controls.Add(Me.Es_CombinableUltraCheckEditor)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(46, 56)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(739, 55)
        Me.GroupBox20.TabIndex = 338
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Combinados"
        '
        'Descripcion_CombinadoLabel
        '
        Me.Descripcion_CombinadoLabel.AutoSize = True
        Me.Descripcion_CombinadoLabel.Location = New System.Drawing.Point(210, 23)
        Me.Descripcion_CombinadoLabel.Name = "Descripcion_CombinadoLabel"
        Me.Descripcion_CombinadoLabel.Size = New System.Drawing.Size(142, 15)
        Me.Descripcion_CombinadoLabel.TabIndex = 333
        Me.Descripcion_CombinadoLabel.Text = "Descripción Combinado"
        '
        'Descripcion_CombinadoUltraTextEditor
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorDisabled = System.Drawing.Color.White
        Appearance21.FontData.BoldAsString = "False"
        Appearance21.FontData.Name = "Microsoft Sans Serif"
        Appearance21.FontData.SizeInPoints = 8.25!
        Me.Descripcion_CombinadoUltraTextEditor.Appearance = Appearance21
        Me.Descripcion_CombinadoUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion_Combinado", True))
        Me.Descripcion_CombinadoUltraTextEditor.Location = New System.Drawing.Point(359, 20)
        Me.Descripcion_CombinadoUltraTextEditor.Name = "Descripcion_CombinadoUltraTextEditor"
        Me.Descripcion_CombinadoUltraTextEditor.Size = New System.Drawing.Size(315, 21)
        Me.Descripcion_CombinadoUltraTextEditor.TabIndex = 334
        '
        'Es_CombinableUltraCheckEditor
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Es_CombinableUltraCheckEditor.Appearance = Appearance22
        Me.Es_CombinableUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_CombinableUltraCheckEditor.BitAsociado = 0
        Me.Es_CombinableUltraCheckEditor.BloquearEdicion = False
        Me.Es_CombinableUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_CombinableUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Combinable", True))
        Me.Es_CombinableUltraCheckEditor.Location = New System.Drawing.Point(13, 20)
        Me.Es_CombinableUltraCheckEditor.Name = "Es_CombinableUltraCheckEditor"
        Me.Es_CombinableUltraCheckEditor.Size = New System.Drawing.Size(149, 20)
        Me.Es_CombinableUltraCheckEditor.TabIndex = 333
        Me.Es_CombinableUltraCheckEditor.Text = "Artículo Combinable"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.CAMaxi)
        Me.GroupBox17.Controls.Add(Me.MtoMAxi)
        Me.GroupBox17.Controls.Add(Me.MaxiBuscar)
        Me.GroupBox17.Controls.Add(Me.MtoDepto2)
        Me.GroupBox17.Controls.Add(Me.Depto2Buscar)
        Me.GroupBox17.Controls.Add(Me.CADepto2)
        Me.GroupBox17.Controls.Add(Me.Tipo_Asociacion_CombinadoUltraOptionSet)
        Me.GroupBox17.Controls.Add(Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit)
        Me.GroupBox17.Controls.Add(Me.Codigo_Depto_Asoc_CombinadoLabel)
        Me.GroupBox17.Controls.Add(Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit)
        Me.GroupBox17.Controls.Add(Me.Codigo_Maxipantalla_Asoc_CombinadoLabel)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(46, 308)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(739, 125)
        Me.GroupBox17.TabIndex = 337
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Departamentos Asociados al Combinado"
        '
        'CAMaxi
        '
        Me.CAMaxi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAMaxi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAMaxi.Cfg01_ControlEnlace = Nothing
        Me.CAMaxi.cfg02_TablaLectura = Nothing
        Me.CAMaxi.cfg03_ColumnaLectura = Nothing
        Me.CAMaxi.cfg04_ColumnaMostrar = Nothing
        Me.CAMaxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAMaxi.Location = New System.Drawing.Point(503, 62)
        Me.CAMaxi.Name = "CAMaxi"
        Me.CAMaxi.Size = New System.Drawing.Size(217, 21)
        Me.CAMaxi.TabIndex = 433
        Me.CAMaxi.UseMnemonic = False
        '
        'MtoMAxi
        '
        Me.MtoMAxi.CausesValidation = False
        Me.MtoMAxi.Cfg01_ControlEnlace = Nothing
        Me.MtoMAxi.Cfg02_FormMto = Nothing
        Me.MtoMAxi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoMAxi.Location = New System.Drawing.Point(468, 62)
        Me.MtoMAxi.Name = "MtoMAxi"
        Me.MtoMAxi.Size = New System.Drawing.Size(29, 21)
        Me.MtoMAxi.TabIndex = 432
        Me.MtoMAxi.TabStop = False
        Me.MtoMAxi.Text = ">>"
        Me.MtoMAxi.UseVisualStyleBackColor = True
        '
        'MaxiBuscar
        '
        Me.MaxiBuscar.CausesValidation = False
        Me.MaxiBuscar.Cfg01_ControlEnlace = Nothing
        Me.MaxiBuscar.Cfg02_TablaSQL = Nothing
        Me.MaxiBuscar.Cfg03_ColumnasSQL = "*"
        Me.MaxiBuscar.Cfg04_WhereSQL = ""
        Me.MaxiBuscar.Cfg05_OrderBySQL = ""
        Me.MaxiBuscar.Cfg06_Enlazado_A_Clave = False
        Me.MaxiBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxiBuscar.Location = New System.Drawing.Point(440, 62)
        Me.MaxiBuscar.Name = "MaxiBuscar"
        Me.MaxiBuscar.Size = New System.Drawing.Size(25, 21)
        Me.MaxiBuscar.TabIndex = 431
        Me.MaxiBuscar.TabStop = False
        Me.MaxiBuscar.Text = "..."
        Me.MaxiBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MaxiBuscar.UseVisualStyleBackColor = True
        '
        'MtoDepto2
        '
        Me.MtoDepto2.CausesValidation = False
        Me.MtoDepto2.Cfg01_ControlEnlace = Nothing
        Me.MtoDepto2.Cfg02_FormMto = Nothing
        Me.MtoDepto2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoDepto2.Location = New System.Drawing.Point(468, 26)
        Me.MtoDepto2.Name = "MtoDepto2"
        Me.MtoDepto2.Size = New System.Drawing.Size(29, 21)
        Me.MtoDepto2.TabIndex = 430
        Me.MtoDepto2.TabStop = False
        Me.MtoDepto2.Text = ">>"
        Me.MtoDepto2.UseVisualStyleBackColor = True
        '
        'Depto2Buscar
        '
        Me.Depto2Buscar.CausesValidation = False
        Me.Depto2Buscar.Cfg01_ControlEnlace = Nothing
        Me.Depto2Buscar.Cfg02_TablaSQL = Nothing
        Me.Depto2Buscar.Cfg03_ColumnasSQL = "*"
        Me.Depto2Buscar.Cfg04_WhereSQL = ""
        Me.Depto2Buscar.Cfg05_OrderBySQL = ""
        Me.Depto2Buscar.Cfg06_Enlazado_A_Clave = False
        Me.Depto2Buscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Depto2Buscar.Location = New System.Drawing.Point(440, 26)
        Me.Depto2Buscar.Name = "Depto2Buscar"
        Me.Depto2Buscar.Size = New System.Drawing.Size(25, 21)
        Me.Depto2Buscar.TabIndex = 429
        Me.Depto2Buscar.TabStop = False
        Me.Depto2Buscar.Text = "..."
        Me.Depto2Buscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Depto2Buscar.UseVisualStyleBackColor = True
        '
        'CADepto2
        '
        Me.CADepto2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CADepto2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CADepto2.Cfg01_ControlEnlace = Nothing
        Me.CADepto2.cfg02_TablaLectura = Nothing
        Me.CADepto2.cfg03_ColumnaLectura = Nothing
        Me.CADepto2.cfg04_ColumnaMostrar = Nothing
        Me.CADepto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CADepto2.Location = New System.Drawing.Point(503, 26)
        Me.CADepto2.Name = "CADepto2"
        Me.CADepto2.Size = New System.Drawing.Size(217, 21)
        Me.CADepto2.TabIndex = 428
        Me.CADepto2.UseMnemonic = False
        '
        'Tipo_Asociacion_CombinadoUltraOptionSet
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Appearance = Appearance23
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.BloquearEdicion = False
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Tipo_Asociacion_Combinado", True))
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.ItemAppearance = Appearance24
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "No Asociar"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Asociar a un Departamento"
        ValueListItem7.DataValue = 3
        ValueListItem7.DisplayText = "Asociar a una Maxi-Pantalla"
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items.Add(ValueListItem5)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items.Add(ValueListItem6)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Items.Add(ValueListItem7)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.ItemSpacingVertical = 5
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Location = New System.Drawing.Point(19, 27)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Name = "Tipo_Asociacion_CombinadoUltraOptionSet"
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.Size = New System.Drawing.Size(186, 70)
        Me.Tipo_Asociacion_CombinadoUltraOptionSet.TabIndex = 1
        '
        'Codigo_Depto_Asoc_CombinadoUltraMaskedEdit
        '
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_Depto_Asoc_Combinado", True))
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(363, 26)
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.Name = "Codigo_Depto_Asoc_CombinadoUltraMaskedEdit"
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(70, 21)
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.TabIndex = 361
        Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit.Value = 0
        '
        'Codigo_Depto_Asoc_CombinadoLabel
        '
        Me.Codigo_Depto_Asoc_CombinadoLabel.AutoSize = True
        Me.Codigo_Depto_Asoc_CombinadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Depto_Asoc_CombinadoLabel.Location = New System.Drawing.Point(228, 29)
        Me.Codigo_Depto_Asoc_CombinadoLabel.Name = "Codigo_Depto_Asoc_CombinadoLabel"
        Me.Codigo_Depto_Asoc_CombinadoLabel.Size = New System.Drawing.Size(130, 15)
        Me.Codigo_Depto_Asoc_CombinadoLabel.TabIndex = 360
        Me.Codigo_Depto_Asoc_CombinadoLabel.Text = "Código Departamento"
        '
        'Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit
        '
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo_Maxipantalla_Asoc_Combinado", True))
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.Location = New System.Drawing.Point(363, 62)
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.Name = "Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit"
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.Size = New System.Drawing.Size(70, 21)
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.TabIndex = 363
        Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit.Value = 0
        '
        'Codigo_Maxipantalla_Asoc_CombinadoLabel
        '
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.AutoSize = True
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.Location = New System.Drawing.Point(228, 65)
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.Name = "Codigo_Maxipantalla_Asoc_CombinadoLabel"
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.Size = New System.Drawing.Size(126, 15)
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.TabIndex = 362
        Me.Codigo_Maxipantalla_Asoc_CombinadoLabel.Text = "Código Maxi-Pantalla"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_1UltraMaskedEdit)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_5UltraMaskedEdit)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_1Label)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_5Label)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_4UltraMaskedEdit)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_2Label)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_4Label)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_2UltraMaskedEdit)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_3UltraMaskedEdit)
        Me.GroupBox14.Controls.Add(Me.Precio_Base_Combinado_3Label)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(46, 130)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(199, 166)
        Me.GroupBox14.TabIndex = 334
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Precio Base de Combinados"
        '
        'Precio_Base_Combinado_1UltraMaskedEdit
        '
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorDisabled = System.Drawing.Color.White
        Appearance25.FontData.BoldAsString = "False"
        Appearance25.FontData.Name = "Microsoft Sans Serif"
        Appearance25.FontData.SizeInPoints = 8.25!
        Me.Precio_Base_Combinado_1UltraMaskedEdit.Appearance = Appearance25
        Me.Precio_Base_Combinado_1UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Base_Combinado_1", True))
        Me.Precio_Base_Combinado_1UltraMaskedEdit.Location = New System.Drawing.Point(108, 28)
        Me.Precio_Base_Combinado_1UltraMaskedEdit.Name = "Precio_Base_Combinado_1UltraMaskedEdit"
        Me.Precio_Base_Combinado_1UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Base_Combinado_1UltraMaskedEdit.TabIndex = 335
        Me.Precio_Base_Combinado_1UltraMaskedEdit.Value = 0
        '
        'Precio_Base_Combinado_5UltraMaskedEdit
        '
        Appearance26.BackColor = System.Drawing.Color.White
        Appearance26.BackColorDisabled = System.Drawing.Color.White
        Appearance26.FontData.BoldAsString = "False"
        Appearance26.FontData.Name = "Microsoft Sans Serif"
        Appearance26.FontData.SizeInPoints = 8.25!
        Me.Precio_Base_Combinado_5UltraMaskedEdit.Appearance = Appearance26
        Me.Precio_Base_Combinado_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Base_Combinado_5", True))
        Me.Precio_Base_Combinado_5UltraMaskedEdit.Location = New System.Drawing.Point(108, 132)
        Me.Precio_Base_Combinado_5UltraMaskedEdit.Name = "Precio_Base_Combinado_5UltraMaskedEdit"
        Me.Precio_Base_Combinado_5UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Base_Combinado_5UltraMaskedEdit.TabIndex = 343
        Me.Precio_Base_Combinado_5UltraMaskedEdit.Value = 0
        '
        'Precio_Base_Combinado_1Label
        '
        Me.Precio_Base_Combinado_1Label.AutoSize = True
        Me.Precio_Base_Combinado_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Base_Combinado_1Label.Location = New System.Drawing.Point(8, 31)
        Me.Precio_Base_Combinado_1Label.Name = "Precio_Base_Combinado_1Label"
        Me.Precio_Base_Combinado_1Label.Size = New System.Drawing.Size(94, 15)
        Me.Precio_Base_Combinado_1Label.TabIndex = 334
        Me.Precio_Base_Combinado_1Label.Text = "Precio -1- Base"
        '
        'Precio_Base_Combinado_5Label
        '
        Me.Precio_Base_Combinado_5Label.AutoSize = True
        Me.Precio_Base_Combinado_5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Base_Combinado_5Label.Location = New System.Drawing.Point(8, 135)
        Me.Precio_Base_Combinado_5Label.Name = "Precio_Base_Combinado_5Label"
        Me.Precio_Base_Combinado_5Label.Size = New System.Drawing.Size(94, 15)
        Me.Precio_Base_Combinado_5Label.TabIndex = 342
        Me.Precio_Base_Combinado_5Label.Text = "Precio -5- Base"
        '
        'Precio_Base_Combinado_4UltraMaskedEdit
        '
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.BackColorDisabled = System.Drawing.Color.White
        Appearance27.FontData.BoldAsString = "False"
        Appearance27.FontData.Name = "Microsoft Sans Serif"
        Appearance27.FontData.SizeInPoints = 8.25!
        Me.Precio_Base_Combinado_4UltraMaskedEdit.Appearance = Appearance27
        Me.Precio_Base_Combinado_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Base_Combinado_4", True))
        Me.Precio_Base_Combinado_4UltraMaskedEdit.Location = New System.Drawing.Point(108, 106)
        Me.Precio_Base_Combinado_4UltraMaskedEdit.Name = "Precio_Base_Combinado_4UltraMaskedEdit"
        Me.Precio_Base_Combinado_4UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Base_Combinado_4UltraMaskedEdit.TabIndex = 341
        Me.Precio_Base_Combinado_4UltraMaskedEdit.Value = 0
        '
        'Precio_Base_Combinado_2Label
        '
        Me.Precio_Base_Combinado_2Label.AutoSize = True
        Me.Precio_Base_Combinado_2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Base_Combinado_2Label.Location = New System.Drawing.Point(8, 57)
        Me.Precio_Base_Combinado_2Label.Name = "Precio_Base_Combinado_2Label"
        Me.Precio_Base_Combinado_2Label.Size = New System.Drawing.Size(94, 15)
        Me.Precio_Base_Combinado_2Label.TabIndex = 336
        Me.Precio_Base_Combinado_2Label.Text = "Precio -2- Base"
        '
        'Precio_Base_Combinado_4Label
        '
        Me.Precio_Base_Combinado_4Label.AutoSize = True
        Me.Precio_Base_Combinado_4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Base_Combinado_4Label.Location = New System.Drawing.Point(8, 109)
        Me.Precio_Base_Combinado_4Label.Name = "Precio_Base_Combinado_4Label"
        Me.Precio_Base_Combinado_4Label.Size = New System.Drawing.Size(94, 15)
        Me.Precio_Base_Combinado_4Label.TabIndex = 340
        Me.Precio_Base_Combinado_4Label.Text = "Precio -4- Base"
        '
        'Precio_Base_Combinado_2UltraMaskedEdit
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColorDisabled = System.Drawing.Color.White
        Appearance28.FontData.BoldAsString = "False"
        Appearance28.FontData.Name = "Microsoft Sans Serif"
        Appearance28.FontData.SizeInPoints = 8.25!
        Me.Precio_Base_Combinado_2UltraMaskedEdit.Appearance = Appearance28
        Me.Precio_Base_Combinado_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Base_Combinado_2", True))
        Me.Precio_Base_Combinado_2UltraMaskedEdit.Location = New System.Drawing.Point(108, 54)
        Me.Precio_Base_Combinado_2UltraMaskedEdit.Name = "Precio_Base_Combinado_2UltraMaskedEdit"
        Me.Precio_Base_Combinado_2UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Base_Combinado_2UltraMaskedEdit.TabIndex = 337
        Me.Precio_Base_Combinado_2UltraMaskedEdit.Value = 0
        '
        'Precio_Base_Combinado_3UltraMaskedEdit
        '
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColorDisabled = System.Drawing.Color.White
        Appearance29.FontData.BoldAsString = "False"
        Appearance29.FontData.Name = "Microsoft Sans Serif"
        Appearance29.FontData.SizeInPoints = 8.25!
        Me.Precio_Base_Combinado_3UltraMaskedEdit.Appearance = Appearance29
        Me.Precio_Base_Combinado_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Base_Combinado_3", True))
        Me.Precio_Base_Combinado_3UltraMaskedEdit.Location = New System.Drawing.Point(108, 80)
        Me.Precio_Base_Combinado_3UltraMaskedEdit.Name = "Precio_Base_Combinado_3UltraMaskedEdit"
        Me.Precio_Base_Combinado_3UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Base_Combinado_3UltraMaskedEdit.TabIndex = 339
        Me.Precio_Base_Combinado_3UltraMaskedEdit.Value = 0
        '
        'Precio_Base_Combinado_3Label
        '
        Me.Precio_Base_Combinado_3Label.AutoSize = True
        Me.Precio_Base_Combinado_3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Base_Combinado_3Label.Location = New System.Drawing.Point(8, 83)
        Me.Precio_Base_Combinado_3Label.Name = "Precio_Base_Combinado_3Label"
        Me.Precio_Base_Combinado_3Label.Size = New System.Drawing.Size(94, 15)
        Me.Precio_Base_Combinado_3Label.TabIndex = 338
        Me.Precio_Base_Combinado_3Label.Text = "Precio -3- Base"
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.Obligatoriedad_CombinadoUltraOptionSet)
        Me.GroupBox16.Controls.Add(Me.Es_Activar_Siempre_CombinadoUltraCheckEditor)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(479, 130)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(306, 166)
        Me.GroupBox16.TabIndex = 336
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Obligatoriedad de Combinado"
        '
        'Obligatoriedad_CombinadoUltraOptionSet
        '
        Appearance30.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 9.0!
        Me.Obligatoriedad_CombinadoUltraOptionSet.Appearance = Appearance30
        Me.Obligatoriedad_CombinadoUltraOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.Obligatoriedad_CombinadoUltraOptionSet.BloquearEdicion = False
        Me.Obligatoriedad_CombinadoUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Obligatoriedad_CombinadoUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Obligatoriedad_Combinado", True))
        Me.Obligatoriedad_CombinadoUltraOptionSet.ItemAppearance = Appearance31
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "Obligatoriedad de Base"
        ValueListItem9.DataValue = 2
        ValueListItem9.DisplayText = "Obligatoriedad de Auxiliar"
        ValueListItem10.DataValue = 3
        ValueListItem10.DisplayText = "Indiferente"
        Me.Obligatoriedad_CombinadoUltraOptionSet.Items.Add(ValueListItem8)
        Me.Obligatoriedad_CombinadoUltraOptionSet.Items.Add(ValueListItem9)
        Me.Obligatoriedad_CombinadoUltraOptionSet.Items.Add(ValueListItem10)
        Me.Obligatoriedad_CombinadoUltraOptionSet.ItemSpacingVertical = 5
        Me.Obligatoriedad_CombinadoUltraOptionSet.Location = New System.Drawing.Point(9, 24)
        Me.Obligatoriedad_CombinadoUltraOptionSet.Name = "Obligatoriedad_CombinadoUltraOptionSet"
        Me.Obligatoriedad_CombinadoUltraOptionSet.Size = New System.Drawing.Size(174, 71)
        Me.Obligatoriedad_CombinadoUltraOptionSet.TabIndex = 357
        '
        'Es_Activar_Siempre_CombinadoUltraCheckEditor
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.Appearance = Appearance32
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.BackColor = System.Drawing.Color.Transparent
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.BitAsociado = 0
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.BloquearEdicion = False
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ArticulosBindingSource, "Es_Activar_Siempre_Combinado", True))
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.Location = New System.Drawing.Point(9, 129)
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.Name = "Es_Activar_Siempre_CombinadoUltraCheckEditor"
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.Size = New System.Drawing.Size(232, 20)
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.TabIndex = 355
        Me.Es_Activar_Siempre_CombinadoUltraCheckEditor.Text = "Activar Siempre Combinado"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_1Label)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_1UltraMaskedEdit)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_2Label)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_2UltraMaskedEdit)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_3Label)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_3UltraMaskedEdit)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_4Label)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_4UltraMaskedEdit)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_5Label)
        Me.GroupBox15.Controls.Add(Me.Precio_Aux_Combinado_5UltraMaskedEdit)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(251, 130)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(222, 166)
        Me.GroupBox15.TabIndex = 335
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Precio Auxiliar Combinados"
        '
        'Precio_Aux_Combinado_1Label
        '
        Me.Precio_Aux_Combinado_1Label.AutoSize = True
        Me.Precio_Aux_Combinado_1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Aux_Combinado_1Label.Location = New System.Drawing.Point(14, 28)
        Me.Precio_Aux_Combinado_1Label.Name = "Precio_Aux_Combinado_1Label"
        Me.Precio_Aux_Combinado_1Label.Size = New System.Drawing.Size(108, 15)
        Me.Precio_Aux_Combinado_1Label.TabIndex = 354
        Me.Precio_Aux_Combinado_1Label.Text = "Precio -1- Auxiliar"
        '
        'Precio_Aux_Combinado_1UltraMaskedEdit
        '
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BackColorDisabled = System.Drawing.Color.White
        Appearance33.FontData.BoldAsString = "False"
        Appearance33.FontData.Name = "Microsoft Sans Serif"
        Appearance33.FontData.SizeInPoints = 8.25!
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.Appearance = Appearance33
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Aux_Combinado_1", True))
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.Location = New System.Drawing.Point(128, 25)
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.Name = "Precio_Aux_Combinado_1UltraMaskedEdit"
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.TabIndex = 355
        Me.Precio_Aux_Combinado_1UltraMaskedEdit.Value = 0
        '
        'Precio_Aux_Combinado_2Label
        '
        Me.Precio_Aux_Combinado_2Label.AutoSize = True
        Me.Precio_Aux_Combinado_2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Aux_Combinado_2Label.Location = New System.Drawing.Point(14, 54)
        Me.Precio_Aux_Combinado_2Label.Name = "Precio_Aux_Combinado_2Label"
        Me.Precio_Aux_Combinado_2Label.Size = New System.Drawing.Size(108, 15)
        Me.Precio_Aux_Combinado_2Label.TabIndex = 356
        Me.Precio_Aux_Combinado_2Label.Text = "Precio -2- Auxiliar"
        '
        'Precio_Aux_Combinado_2UltraMaskedEdit
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColorDisabled = System.Drawing.Color.White
        Appearance34.FontData.BoldAsString = "False"
        Appearance34.FontData.Name = "Microsoft Sans Serif"
        Appearance34.FontData.SizeInPoints = 8.25!
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.Appearance = Appearance34
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Aux_Combinado_2", True))
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.Location = New System.Drawing.Point(128, 51)
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.Name = "Precio_Aux_Combinado_2UltraMaskedEdit"
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.TabIndex = 357
        Me.Precio_Aux_Combinado_2UltraMaskedEdit.Value = 0
        '
        'Precio_Aux_Combinado_3Label
        '
        Me.Precio_Aux_Combinado_3Label.AutoSize = True
        Me.Precio_Aux_Combinado_3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Aux_Combinado_3Label.Location = New System.Drawing.Point(14, 80)
        Me.Precio_Aux_Combinado_3Label.Name = "Precio_Aux_Combinado_3Label"
        Me.Precio_Aux_Combinado_3Label.Size = New System.Drawing.Size(108, 15)
        Me.Precio_Aux_Combinado_3Label.TabIndex = 358
        Me.Precio_Aux_Combinado_3Label.Text = "Precio -3- Auxiliar"
        '
        'Precio_Aux_Combinado_3UltraMaskedEdit
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorDisabled = System.Drawing.Color.White
        Appearance35.FontData.BoldAsString = "False"
        Appearance35.FontData.Name = "Microsoft Sans Serif"
        Appearance35.FontData.SizeInPoints = 8.25!
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.Appearance = Appearance35
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Aux_Combinado_3", True))
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.Location = New System.Drawing.Point(128, 77)
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.Name = "Precio_Aux_Combinado_3UltraMaskedEdit"
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.TabIndex = 359
        Me.Precio_Aux_Combinado_3UltraMaskedEdit.Value = 0
        '
        'Precio_Aux_Combinado_4Label
        '
        Me.Precio_Aux_Combinado_4Label.AutoSize = True
        Me.Precio_Aux_Combinado_4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Aux_Combinado_4Label.Location = New System.Drawing.Point(14, 106)
        Me.Precio_Aux_Combinado_4Label.Name = "Precio_Aux_Combinado_4Label"
        Me.Precio_Aux_Combinado_4Label.Size = New System.Drawing.Size(108, 15)
        Me.Precio_Aux_Combinado_4Label.TabIndex = 360
        Me.Precio_Aux_Combinado_4Label.Text = "Precio -4- Auxiliar"
        '
        'Precio_Aux_Combinado_4UltraMaskedEdit
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Appearance36.BackColorDisabled = System.Drawing.Color.White
        Appearance36.FontData.BoldAsString = "False"
        Appearance36.FontData.Name = "Microsoft Sans Serif"
        Appearance36.FontData.SizeInPoints = 8.25!
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.Appearance = Appearance36
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Aux_Combinado_4", True))
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.Location = New System.Drawing.Point(128, 103)
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.Name = "Precio_Aux_Combinado_4UltraMaskedEdit"
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.TabIndex = 361
        Me.Precio_Aux_Combinado_4UltraMaskedEdit.Value = 0
        '
        'Precio_Aux_Combinado_5Label
        '
        Me.Precio_Aux_Combinado_5Label.AutoSize = True
        Me.Precio_Aux_Combinado_5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Aux_Combinado_5Label.Location = New System.Drawing.Point(14, 132)
        Me.Precio_Aux_Combinado_5Label.Name = "Precio_Aux_Combinado_5Label"
        Me.Precio_Aux_Combinado_5Label.Size = New System.Drawing.Size(108, 15)
        Me.Precio_Aux_Combinado_5Label.TabIndex = 362
        Me.Precio_Aux_Combinado_5Label.Text = "Precio -5- Auxiliar"
        '
        'Precio_Aux_Combinado_5UltraMaskedEdit
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BackColorDisabled = System.Drawing.Color.White
        Appearance37.FontData.BoldAsString = "False"
        Appearance37.FontData.Name = "Microsoft Sans Serif"
        Appearance37.FontData.SizeInPoints = 8.25!
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.Appearance = Appearance37
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Precio_Aux_Combinado_5", True))
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.Location = New System.Drawing.Point(128, 129)
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.Name = "Precio_Aux_Combinado_5UltraMaskedEdit"
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.Size = New System.Drawing.Size(79, 21)
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.TabIndex = 363
        Me.Precio_Aux_Combinado_5UltraMaskedEdit.Value = 0
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.FlexAlternativos)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(843, 488)
        '
        'FlexAlternativos
        '
        Me.FlexAlternativos.ArribaAbajo = False
        Me.FlexAlternativos.AsignarLayoutEdicion = True
        Me.FlexAlternativos.AsignarLayoutLectura = False
        Me.FlexAlternativos.BloquearEdicion = False
        Me.FlexAlternativos.DataSource = Me.AlternativosBindingSource
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FlexAlternativos.DisplayLayout.Appearance = Appearance38
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 162
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.Caption = "Nombre Proveedor"
        UltraGridColumn7.Header.VisiblePosition = 4
        GridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.FlexAlternativos.DisplayLayout.BandsSerializer.Add(GridBand1)
        Me.FlexAlternativos.DisplayLayout.MaxColScrollRegions = 1
        Me.FlexAlternativos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance39.ForeColor = System.Drawing.Color.Black
        Me.FlexAlternativos.DisplayLayout.Override.ActiveRowAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.White
        Appearance40.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FlexAlternativos.DisplayLayout.Override.FixedRowAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.FlexAlternativos.DisplayLayout.Override.HeaderAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FlexAlternativos.DisplayLayout.Override.RowAlternateAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FlexAlternativos.DisplayLayout.Override.RowAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FlexAlternativos.DisplayLayout.Override.RowSelectorAppearance = Appearance44
        Appearance45.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance47
        Me.FlexAlternativos.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.FlexAlternativos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FlexAlternativos.Location = New System.Drawing.Point(11, 12)
        Me.FlexAlternativos.Name = "FlexAlternativos"
        Me.FlexAlternativos.Size = New System.Drawing.Size(821, 464)
        Me.FlexAlternativos.TabIndex = 1
        '
        'AlternativosBindingSource
        '
        Me.AlternativosBindingSource.DataMember = "FK_Articulos_Alternativos_Articulos"
        Me.AlternativosBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'UltraTabPageControl19
        '
        Me.UltraTabPageControl19.Controls.Add(Me.MarcoTpv)
        Me.UltraTabPageControl19.Location = New System.Drawing.Point(38, 1)
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Size = New System.Drawing.Size(911, 522)
        '
        'MarcoTpv
        '
        Appearance48.BackColor = System.Drawing.Color.White
        Me.MarcoTpv.ActiveTabAppearance = Appearance48
        Me.MarcoTpv.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance49.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance49.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance49.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance49.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance49.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MarcoTpv.Appearance = Appearance49
        Me.MarcoTpv.BackColor = System.Drawing.Color.White
        Appearance50.BackColor = System.Drawing.Color.White
        Appearance50.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance50.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance50.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance50.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance50.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MarcoTpv.ClientAreaAppearance = Appearance50
        Me.MarcoTpv.Controls.Add(Me.UltraTabSharedControlsPage4)
        Me.MarcoTpv.Controls.Add(Me.UltraTabPageControl25)
        Me.MarcoTpv.Controls.Add(Me.UltraTabPageControl26)
        Me.MarcoTpv.Controls.Add(Me.UltraTabPageControl27)
        Me.MarcoTpv.Controls.Add(Me.UltraTabPageControl28)
        Me.MarcoTpv.Controls.Add(Me.UltraTabPageControl1)
        Me.MarcoTpv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MarcoTpv.Location = New System.Drawing.Point(6, 6)
        Me.MarcoTpv.Name = "MarcoTpv"
        Me.MarcoTpv.SharedControlsPage = Me.UltraTabSharedControlsPage4
        Me.MarcoTpv.Size = New System.Drawing.Size(847, 514)
        Me.MarcoTpv.TabIndex = 32
        UltraTab1.Key = "Ventas-1"
        UltraTab1.TabPage = Me.UltraTabPageControl25
        UltraTab1.Text = "Ventas-1"
        UltraTab2.Key = "Ventas-2-HOS"
        UltraTab2.TabPage = Me.UltraTabPageControl26
        UltraTab2.Text = "Ventas-2"
        UltraTab3.Key = "Proporciones"
        UltraTab3.TabPage = Me.UltraTabPageControl27
        UltraTab3.Text = "Proporciones"
        UltraTab4.Key = "Combinados"
        UltraTab4.TabPage = Me.UltraTabPageControl28
        UltraTab4.Text = "Combinados"
        UltraTab5.Key = "Alternativo"
        UltraTab5.TabPage = Me.UltraTabPageControl1
        UltraTab5.Text = "Códigos Alternativos"
        Me.MarcoTpv.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.MarcoTpv.TabStop = False
        Me.MarcoTpv.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage4
        '
        Me.UltraTabSharedControlsPage4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage4.Name = "UltraTabSharedControlsPage4"
        Me.UltraTabSharedControlsPage4.Size = New System.Drawing.Size(843, 488)
        '
        'EscandallosBindingSource
        '
        Me.EscandallosBindingSource.DataMember = "FK_Articulos_Escandallos_Articulos"
        Me.EscandallosBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'UltimosPreciosBindingSource
        '
        Me.UltimosPreciosBindingSource.DataMember = "Articulos_Articulos_UltimosPrecios"
        Me.UltimosPreciosBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'CoeficientesBindingSource
        '
        Me.CoeficientesBindingSource.DataMember = "FK_Articulos_Coeficientes_Articulos"
        Me.CoeficientesBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'PreciosPactadosBindingSource
        '
        Me.PreciosPactadosBindingSource.DataMember = "FK_Articulos_PreciosPactados_Articulos"
        Me.PreciosPactadosBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'StockBindingSource
        '
        Me.StockBindingSource.DataMember = "FK_Articulos_Stock_Articulos"
        Me.StockBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'TarifasFacturBindingSource
        '
        Me.TarifasFacturBindingSource.DataMember = "FK_Articulos_TarifasFactur_Articulos"
        Me.TarifasFacturBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'AlergiasBindingSource
        '
        Me.AlergiasBindingSource.DataMember = "FK_Articulos_Alergias_Articulos"
        Me.AlergiasBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'PerfilSuplementosBindingSource
        '
        Me.PerfilSuplementosBindingSource.DataMember = "FK_Articulos_PerfilSuplementos_Articulos"
        Me.PerfilSuplementosBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'TyCDefinicionBindingSource
        '
        Me.TyCDefinicionBindingSource.DataMember = "FK_Articulos_TyC_Definicion_Articulos"
        Me.TyCDefinicionBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'TyCBindingSource
        '
        Me.TyCBindingSource.DataMember = "FK_Articulos_TyC_Articulos"
        Me.TyCBindingSource.DataSource = Me.ArticulosBindingSource
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LblUltimaModificacion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.CodigoUltraMaskedEdit)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Controls.Add(Me.DescripcionUltraMaskedEdit)
        Me.Panel1.Location = New System.Drawing.Point(13, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(951, 53)
        Me.Panel1.TabIndex = 386
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(222, 13)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 22)
        Me.CodigoBuscar.TabIndex = 396
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(12, 17)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 392
        Me.CodigoLabel.Text = "Código"
        '
        'CodigoUltraMaskedEdit
        '
        Me.CodigoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Codigo", True))
        Me.CodigoUltraMaskedEdit.Location = New System.Drawing.Point(63, 13)
        Me.CodigoUltraMaskedEdit.Name = "CodigoUltraMaskedEdit"
        Me.CodigoUltraMaskedEdit.Size = New System.Drawing.Size(153, 22)
        Me.CodigoUltraMaskedEdit.TabIndex = 393
        Me.CodigoUltraMaskedEdit.Value = 0
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(262, 17)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 394
        Me.DescripcionLabel.Text = "Descripción"
        '
        'DescripcionUltraMaskedEdit
        '
        Me.DescripcionUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ArticulosBindingSource, "Descripcion", True))
        Me.DescripcionUltraMaskedEdit.Location = New System.Drawing.Point(343, 13)
        Me.DescripcionUltraMaskedEdit.Name = "DescripcionUltraMaskedEdit"
        Me.DescripcionUltraMaskedEdit.Size = New System.Drawing.Size(426, 22)
        Me.DescripcionUltraMaskedEdit.TabIndex = 395
        '
        'tsInferior
        '
        Me.tsInferior.BackColor = System.Drawing.Color.Transparent
        Me.tsInferior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsInferior.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tsInferior.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsInferior.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparatorA, Me.BuscarArticulos})
        Me.tsInferior.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.tsInferior.Location = New System.Drawing.Point(0, 651)
        Me.tsInferior.Name = "tsInferior"
        Me.tsInferior.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.tsInferior.Size = New System.Drawing.Size(977, 23)
        Me.tsInferior.TabIndex = 387
        Me.tsInferior.Text = "ToolStrip1"
        '
        'ToolStripSeparatorA
        '
        Me.ToolStripSeparatorA.Name = "ToolStripSeparatorA"
        Me.ToolStripSeparatorA.Size = New System.Drawing.Size(6, 23)
        '
        'BuscarArticulos
        '
        Me.BuscarArticulos.Image = My.Resources.Resources.ypi
        Me.BuscarArticulos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BuscarArticulos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BuscarArticulos.Name = "BuscarArticulos"
        Me.BuscarArticulos.Size = New System.Drawing.Size(145, 20)
        Me.BuscarArticulos.Text = "Búsqueda de Artículos"
        '
        'ZDsConfiguracionDisenyo1
        '
        Me.ZDsConfiguracionDisenyo1.DataSetName = "zDsConfiguracionDisenyo"
        Me.ZDsConfiguracionDisenyo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MarcoGeneral
        '
        Appearance51.BackColor = System.Drawing.Color.White
        Me.MarcoGeneral.ActiveTabAppearance = Appearance51
        Me.MarcoGeneral.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance52.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance52.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance52.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance52.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance52.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MarcoGeneral.Appearance = Appearance52
        Me.MarcoGeneral.BackColor = System.Drawing.Color.White
        Appearance53.BackColor = System.Drawing.Color.White
        Appearance53.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance53.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance53.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance53.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance53.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MarcoGeneral.ClientAreaAppearance = Appearance53
        Me.MarcoGeneral.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.MarcoGeneral.Controls.Add(Me.UltraTabPageControl19)
        Me.MarcoGeneral.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarcoGeneral.Location = New System.Drawing.Point(13, 112)
        Me.MarcoGeneral.Name = "MarcoGeneral"
        Me.MarcoGeneral.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.MarcoGeneral.Size = New System.Drawing.Size(952, 526)
        Me.MarcoGeneral.TabIndex = 389
        Me.MarcoGeneral.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab6.Key = "Tpv"
        UltraTab6.TabPage = Me.UltraTabPageControl19
        UltraTab6.Text = "Tpv"
        Me.MarcoGeneral.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab6})
        Me.MarcoGeneral.TabStop = False
        Me.MarcoGeneral.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.MarcoGeneral.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(911, 522)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(6, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(964, 596)
        Me.Panel3.TabIndex = 397
        '
        'PerfilSuplementosBindingSource1
        '
        Me.PerfilSuplementosBindingSource1.DataMember = "FK_Articulos_PerfilSuplementos_Articulos"
        Me.PerfilSuplementosBindingSource1.DataSource = Me.ArticulosBindingSource
        '
        'UltimoCodigo
        '
        Me.UltimoCodigo.BackColor = System.Drawing.Color.Transparent
        Me.UltimoCodigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UltimoCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltimoCodigo.Location = New System.Drawing.Point(467, 10)
        Me.UltimoCodigo.Name = "UltimoCodigo"
        Me.UltimoCodigo.Size = New System.Drawing.Size(259, 22)
        Me.UltimoCodigo.TabIndex = 398
        Me.UltimoCodigo.Text = "Último Código Creado 12345999888888"
        Me.UltimoCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblUltimaModificacion
        '
        Me.LblUltimaModificacion.BackColor = System.Drawing.Color.White
        Me.LblUltimaModificacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblUltimaModificacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUltimaModificacion.Location = New System.Drawing.Point(786, 5)
        Me.LblUltimaModificacion.Name = "LblUltimaModificacion"
        Me.LblUltimaModificacion.Size = New System.Drawing.Size(151, 40)
        Me.LblUltimaModificacion.TabIndex = 400
        Me.LblUltimaModificacion.Text = "Fecha Últma Modificación 01/01/1900"
        Me.LblUltimaModificacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblUltimaModificacion.Visible = False
        '
        'Codigo_FamiliaUltraTextEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Codigo_FamiliaUltraTextEditor)
        Me.Codigo_FamiliaUltraTextEditor.Location = New System.Drawing.Point(8, 420)
        Me.Codigo_FamiliaUltraTextEditor.Name = "Codigo_FamiliaUltraTextEditor"
        Me.Codigo_FamiliaUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Codigo_SubfamiliaUltraTextEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Codigo_SubfamiliaUltraTextEditor)
        Me.Codigo_SubfamiliaUltraTextEditor.Location = New System.Drawing.Point(213, 420)
        Me.Codigo_SubfamiliaUltraTextEditor.Name = "Codigo_SubfamiliaUltraTextEditor"
        Me.Codigo_SubfamiliaUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Orden_CocinaUltraTextEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Orden_CocinaUltraTextEditor)
        Me.Orden_CocinaUltraTextEditor.Location = New System.Drawing.Point(418, 420)
        Me.Orden_CocinaUltraTextEditor.Name = "Orden_CocinaUltraTextEditor"
        Me.Orden_CocinaUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'TipoUltraOptionSet
        '
        Me.UltraTabPageControl25.Controls.Add(Me.TipoUltraOptionSet)
        Me.TipoUltraOptionSet.Location = New System.Drawing.Point(623, 420)
        Me.TipoUltraOptionSet.Name = "TipoUltraOptionSet"
        Me.TipoUltraOptionSet.Size = New System.Drawing.Size(200, 22)
        '
        'ReferenciaUltraTextEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.ReferenciaUltraTextEditor)
        Me.ReferenciaUltraTextEditor.Location = New System.Drawing.Point(8, 446)
        Me.ReferenciaUltraTextEditor.Name = "ReferenciaUltraTextEditor"
        Me.ReferenciaUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Es_Opcion_1UltraCheckEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Es_Opcion_1UltraCheckEditor)
        Me.Es_Opcion_1UltraCheckEditor.Location = New System.Drawing.Point(213, 446)
        Me.Es_Opcion_1UltraCheckEditor.Name = "Es_Opcion_1UltraCheckEditor"
        Me.Es_Opcion_1UltraCheckEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Es_Opcion_2UltraCheckEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Es_Opcion_2UltraCheckEditor)
        Me.Es_Opcion_2UltraCheckEditor.Location = New System.Drawing.Point(418, 446)
        Me.Es_Opcion_2UltraCheckEditor.Name = "Es_Opcion_2UltraCheckEditor"
        Me.Es_Opcion_2UltraCheckEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Es_Opcion_3UltraCheckEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Es_Opcion_3UltraCheckEditor)
        Me.Es_Opcion_3UltraCheckEditor.Location = New System.Drawing.Point(623, 446)
        Me.Es_Opcion_3UltraCheckEditor.Name = "Es_Opcion_3UltraCheckEditor"
        Me.Es_Opcion_3UltraCheckEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Es_Opcion_4UltraCheckEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Es_Opcion_4UltraCheckEditor)
        Me.Es_Opcion_4UltraCheckEditor.Location = New System.Drawing.Point(8, 472)
        Me.Es_Opcion_4UltraCheckEditor.Name = "Es_Opcion_4UltraCheckEditor"
        Me.Es_Opcion_4UltraCheckEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Codigo_GrupoUltraTextEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Codigo_GrupoUltraTextEditor)
        Me.Codigo_GrupoUltraTextEditor.Location = New System.Drawing.Point(213, 472)
        Me.Codigo_GrupoUltraTextEditor.Name = "Codigo_GrupoUltraTextEditor"
        Me.Codigo_GrupoUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Codigo_SeccionUltraTextEditor
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Codigo_SeccionUltraTextEditor)
        Me.Codigo_SeccionUltraTextEditor.Location = New System.Drawing.Point(418, 472)
        Me.Codigo_SeccionUltraTextEditor.Name = "Codigo_SeccionUltraTextEditor"
        Me.Codigo_SeccionUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Tipo_RecetaUltraOptionSet
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Tipo_RecetaUltraOptionSet)
        Me.Tipo_RecetaUltraOptionSet.Location = New System.Drawing.Point(623, 472)
        Me.Tipo_RecetaUltraOptionSet.Name = "Tipo_RecetaUltraOptionSet"
        Me.Tipo_RecetaUltraOptionSet.Size = New System.Drawing.Size(200, 22)
        '
        'Tipo_PedidoUltraOptionSet
        '
        Me.UltraTabPageControl25.Controls.Add(Me.Tipo_PedidoUltraOptionSet)
        Me.Tipo_PedidoUltraOptionSet.Location = New System.Drawing.Point(8, 498)
        Me.Tipo_PedidoUltraOptionSet.Name = "Tipo_PedidoUltraOptionSet"
        Me.Tipo_PedidoUltraOptionSet.Size = New System.Drawing.Size(200, 22)
        '
        'Es_Modificable_CombinadoUltraCheckEditor
        '
        Me.UltraTabPageControl28.Controls.Add(Me.Es_Modificable_CombinadoUltraCheckEditor)
        Me.Es_Modificable_CombinadoUltraCheckEditor.Location = New System.Drawing.Point(8, 420)
        Me.Es_Modificable_CombinadoUltraCheckEditor.Name = "Es_Modificable_CombinadoUltraCheckEditor"
        Me.Es_Modificable_CombinadoUltraCheckEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Codigo_Asociacion_CombinadoUltraTextEditor
        '
        Me.UltraTabPageControl28.Controls.Add(Me.Codigo_Asociacion_CombinadoUltraTextEditor)
        Me.Codigo_Asociacion_CombinadoUltraTextEditor.Location = New System.Drawing.Point(213, 420)
        Me.Codigo_Asociacion_CombinadoUltraTextEditor.Name = "Codigo_Asociacion_CombinadoUltraTextEditor"
        Me.Codigo_Asociacion_CombinadoUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Descripcion_Asociacion_CombinadoUltraTextEditor
        '
        Me.UltraTabPageControl28.Controls.Add(Me.Descripcion_Asociacion_CombinadoUltraTextEditor)
        Me.Descripcion_Asociacion_CombinadoUltraTextEditor.Location = New System.Drawing.Point(418, 420)
        Me.Descripcion_Asociacion_CombinadoUltraTextEditor.Name = "Descripcion_Asociacion_CombinadoUltraTextEditor"
        Me.Descripcion_Asociacion_CombinadoUltraTextEditor.Size = New System.Drawing.Size(200, 22)
        '
        'Lineas_CombinadoUltraGrid
        '
        Me.UltraTabPageControl28.Controls.Add(Me.Lineas_CombinadoUltraGrid)
        Me.Lineas_CombinadoUltraGrid.Location = New System.Drawing.Point(8, 300)
        Me.Lineas_CombinadoUltraGrid.Name = "Lineas_CombinadoUltraGrid"
        Me.Lineas_CombinadoUltraGrid.Size = New System.Drawing.Size(820, 180)
        '
        'FormArticulosLite
        '
        Me.ClientSize = New System.Drawing.Size(977, 674)
        Me.Name = "FormArticulosLite"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl25.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Color_LetraUltraColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Color_FondoUltraColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_GraficoUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_AbreviadaUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_Depto_VentaUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_TicketUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Graf_Lin_3UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_DisplayUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Graf_Lin_2UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_CocinaUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Graf_Lin_1UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PVP1UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.Codigo_IVA_VentaUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Impresora_AuxEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl26.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.RegimenIVA_Forzado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Producto_ServicioDos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.Codigo_Perfil_ComentarioUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.UltraTabPageControl27.ResumeLayout(False)
        Me.UltraTabPageControl27.PerformLayout()
        CType(Me.PVP5_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_1UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_9UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_8UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_7UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_6UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_5UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_4UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_3UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Proporcion_2UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP5_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP4_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP1_Proporcion_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_6UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_8UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP3_Proporcion_9UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVP2_Proporcion_7UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl28.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.Descripcion_CombinadoUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.Tipo_Asociacion_CombinadoUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Depto_Asoc_CombinadoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.Precio_Base_Combinado_1UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Base_Combinado_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Base_Combinado_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Base_Combinado_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Base_Combinado_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.Obligatoriedad_CombinadoUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.Precio_Aux_Combinado_1UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Aux_Combinado_2UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Aux_Combinado_3UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Aux_Combinado_4UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_Aux_Combinado_5UltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.FlexAlternativos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlternativosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl19.ResumeLayout(False)
        CType(Me.MarcoTpv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MarcoTpv.ResumeLayout(False)
        CType(Me.EscandallosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltimosPreciosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoeficientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreciosPactadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TarifasFacturBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlergiasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfilSuplementosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TyCDefinicionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TyCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsInferior.ResumeLayout(False)
        Me.tsInferior.PerformLayout()
        CType(Me.ZDsConfiguracionDisenyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcoGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MarcoGeneral.ResumeLayout(False)
        CType(Me.PerfilSuplementosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents UltraTabPageControl25 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Color_LetraUltraColorPicker As CapaUtil.TellaNoEditorColor
    Friend WithEvents ArticulosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsArticulos As CapaDatos.DsArticulos
    Friend WithEvents Color_FondoUltraColorPicker As CapaUtil.TellaNoEditorColor
    Friend WithEvents cmdBuscarGrafico As System.Windows.Forms.Button
    Friend WithEvents ZPLU1 As CapaUtil.zPLU
    Friend WithEvents Color_FondoLabel As System.Windows.Forms.Label
    Friend WithEvents MtoDepartamento As CapaUtil.TellaNoBotonMto
    Friend WithEvents Color_LetraLabel As System.Windows.Forms.Label
    Friend WithEvents Ruta_GraficoLabel As System.Windows.Forms.Label
    Friend WithEvents DeptoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Ruta_GraficoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Descripcion_AbreviadaLabel As System.Windows.Forms.Label
    Friend WithEvents CADepartamento As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Descripcion_AbreviadaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cod_Depto_VentaUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_TicketLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_Depto_VentaLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_TicketUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Graf_Lin_3UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_DisplayLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Graf_Lin_3Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_DisplayUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Graf_Lin_2UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_CocinaLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_Graf_Lin_2Label As System.Windows.Forms.Label
    Friend WithEvents Descripcion_CocinaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Graf_Lin_1UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Graf_Lin_1Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PVP1UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1Label As System.Windows.Forms.Label
    Friend WithEvents PVP5Label As System.Windows.Forms.Label
    Friend WithEvents PVP4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2Label As System.Windows.Forms.Label
    Friend WithEvents PVP4Label As System.Windows.Forms.Label
    Friend WithEvents PVP2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo_IVA_VentaUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Impresora_AuxLabel As System.Windows.Forms.Label
    Friend WithEvents IVAVBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Impresora_AuxEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MtoIVAV As CapaUtil.TellaNoBotonMto
    Friend WithEvents Codigo_IVA_VentaLabel As System.Windows.Forms.Label
    Friend WithEvents CAIVAVenta As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents UltraTabPageControl26 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents LblRegimenIVA_Forzado As System.Windows.Forms.Label
    Friend WithEvents RegimenIVA_Forzado As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Producto_ServicioDos As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ActivarComentAutoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MtoComentario As CapaUtil.TellaNoBotonMto
    Friend WithEvents ComentarioBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAComentario As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Perfil_ComentarioLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_Perfil_ComentarioUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Precio_Modificable As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_PesoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Confirmacion_PrecioUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Descripcion_LibreUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_No_Avisar_Si_Precio_O_Uds_CeroUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UltraTabPageControl27 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Descripcion_Proporcion_1Label As System.Windows.Forms.Label
    Friend WithEvents Es_Activar_Proporcion_9UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_8UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_7UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_6UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_5UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_4UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Activar_Proporcion_3UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PVP5_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Es_Activar_Proporcion_2UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PVP5_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP5_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_1UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PVP4_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_9UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Proporcion_8UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP5_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_7UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP4_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_6UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP5_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_5UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP4_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_4UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP5_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_3UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP4_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_2UltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PVP5_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Descripcion_Proporcion_2Label As System.Windows.Forms.Label
    Friend WithEvents PVP3_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP4_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP1_Proporcion_2Label As System.Windows.Forms.Label
    Friend WithEvents PVP3_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PVP2_Proporcion_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PVP3_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PVP2_Proporcion_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PVP3_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_6UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_8UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP3_Proporcion_9UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PVP2_Proporcion_7UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraTabPageControl28 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Descripcion_CombinadoLabel As System.Windows.Forms.Label
    Friend WithEvents Descripcion_CombinadoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Es_CombinableUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CAMaxi As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MtoMAxi As CapaUtil.TellaNoBotonMto
    Friend WithEvents MaxiBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoDepto2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents Depto2Buscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CADepto2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Tipo_Asociacion_CombinadoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Codigo_Depto_Asoc_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Depto_Asoc_CombinadoLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_Maxipantalla_Asoc_CombinadoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Maxipantalla_Asoc_CombinadoLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Precio_Base_Combinado_1UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Base_Combinado_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Base_Combinado_1Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Base_Combinado_5Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Base_Combinado_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Base_Combinado_2Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Base_Combinado_4Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Base_Combinado_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Base_Combinado_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Base_Combinado_3Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Obligatoriedad_CombinadoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Es_Activar_Siempre_CombinadoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Precio_Aux_Combinado_1Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Aux_Combinado_1UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Aux_Combinado_2Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Aux_Combinado_2UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Aux_Combinado_3Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Aux_Combinado_3UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Aux_Combinado_4Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Aux_Combinado_4UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Precio_Aux_Combinado_5Label As System.Windows.Forms.Label
    Friend WithEvents Precio_Aux_Combinado_5UltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FlexAlternativos As CapaUtil.TellaNoGrid
    Friend WithEvents AlternativosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraTabPageControl19 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MarcoTpv As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage4 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents EscandallosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltimosPreciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CoeficientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreciosPactadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TarifasFacturBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlergiasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerfilSuplementosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TyCDefinicionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TyCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionUltraMaskedEdit As CapaUtil.TellaNoEditorTexto
    Friend WithEvents tsInferior As CapaUtil.TellaNoToolStrip
    Friend WithEvents ToolStripSeparatorA As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuscarArticulos As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZDsConfiguracionDisenyo1 As CapaUtil.zDsConfiguracionDisenyo
    Friend WithEvents MarcoGeneral As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PerfilSuplementosBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents UltimoCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo_FamiliaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_SubfamiliaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Orden_CocinaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TipoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ReferenciaUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Es_Opcion_1UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Opcion_2UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Opcion_3UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Es_Opcion_4UltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Codigo_GrupoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_SeccionUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tipo_RecetaUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Tipo_PedidoUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Es_Modificable_CombinadoUltraCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Codigo_Asociacion_CombinadoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion_Asociacion_CombinadoUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Lineas_CombinadoUltraGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LblUltimaModificacion As System.Windows.Forms.Label

End Class
