<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTerminalesImpAux
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Impresora")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Diseno")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Monitor_Cocina")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Impresora")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Diseno")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Monitor_Cocina")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Impresora")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Diseno")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Monitor_Cocina")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.BarTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.BarGroupBox = New System.Windows.Forms.GroupBox()
        Me.InitBarButton = New CapaUtil.TellaNoBotonClick()
        Me.BarGrid = New CapaUtil.TellaNoGrid()
        Me.PrinterRelationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTerminales = New CapaDatos.DsTerminales()
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy = New CapaUtil.TellaNoEditorCheck()
        Me.SalonTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SalonGroupBox = New System.Windows.Forms.GroupBox()
        Me.SalonOptionsPanel = New System.Windows.Forms.Panel()
        Me.SalonLabel = New System.Windows.Forms.Label()
        Me.InitSalonButton = New CapaUtil.TellaNoBotonClick()
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys = New CapaUtil.TellaNoEditorCheck()
        Me.SalonNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.SalonDescriptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SalonSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SalonGrid = New CapaUtil.TellaNoGrid()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.HandyGroupBox = New System.Windows.Forms.GroupBox()
        Me.InitHandyButton = New CapaUtil.TellaNoBotonClick()
        Me.HandyNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.HandySearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.HandyDescriptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.HandySalonLabel = New System.Windows.Forms.Label()
        Me.HandyGrid = New CapaUtil.TellaNoGrid()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DesignPanel = New System.Windows.Forms.Panel()
        Me.LblImpresora_Comprobante_Tic = New System.Windows.Forms.Label()
        Me.Diseno_Avisos_Cocina = New CapaUtil.TellaNoLabelAsociado()
        Me.KitchenNoticeSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.KitchenNoticeDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.TransferNoticeDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.ImpAux_Diseno_Aviso_Traspaso = New CapaUtil.TellaNoLabelAsociado()
        Me.TransferNoticeSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SortingGroupBox = New System.Windows.Forms.GroupBox()
        Me.TipoOrdenacion_ImpAux = New CapaUtil.TellaNoEditorOption()
        Me.MonitorNoticeGroupBox = New System.Windows.Forms.GroupBox()
        Me.MonitorNoticeOption = New CapaUtil.TellaNoEditorOption()
        Me.PrintFastFoodBaseCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PrintTransferNoticeCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RecalcUnitsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.GroupArticlesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Impresion_Cocina_En_Todas_Las_Impresoras = New CapaUtil.TellaNoEditorCheck()
        Me.Destacar_Articulos_En_Cocina = New CapaUtil.TellaNoEditorCheck()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.Impresora_Auxiliar = New CapaUtil.TellaNoEditorCheck()
        Me.PrinterTabs = New CapaUtil.TellaNoPestanya()
        Me.SharedTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.CancelConfigButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolButton = New System.Windows.Forms.ToolStripButton()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPpal.SuspendLayout()
        Me.BarTabPage.SuspendLayout()
        Me.BarGroupBox.SuspendLayout()
        CType(Me.BarGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterRelationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SalonTabPage.SuspendLayout()
        Me.SalonGroupBox.SuspendLayout()
        Me.SalonOptionsPanel.SuspendLayout()
        CType(Me.SalonNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.HandyGroupBox.SuspendLayout()
        CType(Me.HandyNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.DesignPanel.SuspendLayout()
        Me.SortingGroupBox.SuspendLayout()
        CType(Me.TipoOrdenacion_ImpAux, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonitorNoticeGroupBox.SuspendLayout()
        CType(Me.MonitorNoticeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrinterTabs.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.PrinterTabs)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(827, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PrinterTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'BarTabPage
        '
        Me.BarTabPage.Controls.Add(Me.BarGroupBox)
        Me.BarTabPage.Location = New System.Drawing.Point(1, 23)
        Me.BarTabPage.Name = "UltraTabPageControl3"
        Me.BarTabPage.Size = New System.Drawing.Size(809, 365)
        '
        'BarGroupBox
        '
        Me.BarGroupBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BarGroupBox.BackColor = System.Drawing.Color.White
        Me.BarGroupBox.Controls.Add(Me.InitBarButton)
        Me.BarGroupBox.Controls.Add(Me.BarGrid)
        Me.BarGroupBox.Controls.Add(Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy)
        Me.BarGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarGroupBox.Location = New System.Drawing.Point(32, 9)
        Me.BarGroupBox.Name = "GroupBoxImpAuxBarra"
        Me.BarGroupBox.Size = New System.Drawing.Size(750, 350)
        Me.BarGroupBox.TabIndex = 0
        Me.BarGroupBox.TabStop = False
        Me.BarGroupBox.Text = "Barra en TPV"
        '
        'InitBarButton
        '
        Me.InitBarButton.CausesValidation = False
        Me.InitBarButton.Location = New System.Drawing.Point(505, 38)
        Me.InitBarButton.Name = "InicializarBarra"
        Me.InitBarButton.Size = New System.Drawing.Size(228, 32)
        Me.InitBarButton.TabIndex = 7
        Me.InitBarButton.TabStop = False
        Me.InitBarButton.Text = "Inicializar Impresoras de Barra"
        Me.InitBarButton.UseVisualStyleBackColor = True
        '
        'BarGrid
        '
        Me.BarGrid.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BarGrid.ArribaAbajo = False
        Me.BarGrid.AsignarLayoutEdicion = True
        Me.BarGrid.AsignarLayoutLectura = False
        Me.BarGrid.BloquearEdicion = False
        Me.BarGrid.DataSource = Me.PrinterRelationBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.BarGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 125
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 62
        UltraGridColumn7.AutoEdit = False
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 120
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 376
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.BarGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.BarGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.BarGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.BarGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BarGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BarGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.BarGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.BarGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.BarGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.BarGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.BarGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarGrid.Location = New System.Drawing.Point(12, 98)
        Me.BarGrid.Name = "Terminales_Impresoras_AuxiliaresBarra"
        Me.BarGrid.Size = New System.Drawing.Size(727, 240)
        Me.BarGrid.TabIndex = 1
        '
        'PrinterRelationBindingSource
        '
        Me.PrinterRelationBindingSource.DataMember = "FK_Terminales_Impresoras_Auxiliares_Terminales"
        Me.PrinterRelationBindingSource.DataSource = Me.TerminalBindingSource
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminales"
        Me.TerminalBindingSource.DataSource = Me.DsTerminales
        '
        'DsTerminales
        '
        Me.DsTerminales.DataSetName = "DsTerminales"
        Me.DsTerminales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.Appearance = Appearance11
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.BackColor = System.Drawing.Color.Transparent
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.BitAsociado = 0
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.BloquearEdicion = False
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.CheckedAppearance = Appearance12
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", True))
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.Location = New System.Drawing.Point(17, 45)
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.Name = "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy"
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.Size = New System.Drawing.Size(355, 20)
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.TabIndex = 1
        Me.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.Text = "Utilizar este Apartado en Salones y Handys"
        '
        'SalonTabPage
        '
        Me.SalonTabPage.Controls.Add(Me.SalonGroupBox)
        Me.SalonTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SalonTabPage.Name = "UltraTabPageControl4"
        Me.SalonTabPage.Size = New System.Drawing.Size(809, 365)
        '
        'SalonGroupBox
        '
        Me.SalonGroupBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.SalonGroupBox.BackColor = System.Drawing.Color.White
        Me.SalonGroupBox.Controls.Add(Me.SalonOptionsPanel)
        Me.SalonGroupBox.Controls.Add(Me.SalonGrid)
        Me.SalonGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonGroupBox.Location = New System.Drawing.Point(32, 9)
        Me.SalonGroupBox.Name = "GroupBoxImpAuxSalones"
        Me.SalonGroupBox.Size = New System.Drawing.Size(750, 350)
        Me.SalonGroupBox.TabIndex = 1
        Me.SalonGroupBox.TabStop = False
        Me.SalonGroupBox.Text = "Salones en TPV"
        '
        'SalonOptionsPanel
        '
        Me.SalonOptionsPanel.Controls.Add(Me.SalonLabel)
        Me.SalonOptionsPanel.Controls.Add(Me.InitSalonButton)
        Me.SalonOptionsPanel.Controls.Add(Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys)
        Me.SalonOptionsPanel.Controls.Add(Me.SalonNumeric)
        Me.SalonOptionsPanel.Controls.Add(Me.SalonDescriptionLabel)
        Me.SalonOptionsPanel.Controls.Add(Me.SalonSearchButton)
        Me.SalonOptionsPanel.Location = New System.Drawing.Point(16, 19)
        Me.SalonOptionsPanel.Name = "PanelOpcionesSalones"
        Me.SalonOptionsPanel.Size = New System.Drawing.Size(718, 70)
        Me.SalonOptionsPanel.TabIndex = 87
        '
        'SalonLabel
        '
        Me.SalonLabel.AutoSize = True
        Me.SalonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonLabel.Location = New System.Drawing.Point(17, 42)
        Me.SalonLabel.Name = "LblSalon"
        Me.SalonLabel.Size = New System.Drawing.Size(44, 15)
        Me.SalonLabel.TabIndex = 3
        Me.SalonLabel.Text = "Salón"
        '
        'InitSalonButton
        '
        Me.InitSalonButton.CausesValidation = False
        Me.InitSalonButton.Location = New System.Drawing.Point(492, 37)
        Me.InitSalonButton.Name = "InicializarSalon"
        Me.InitSalonButton.Size = New System.Drawing.Size(210, 25)
        Me.InitSalonButton.TabIndex = 86
        Me.InitSalonButton.TabStop = False
        Me.InitSalonButton.Text = "Inicializar Impresoras de Salones"
        Me.InitSalonButton.UseVisualStyleBackColor = True
        '
        'Utilizar_Conf_ImpAux_DeSalones_Para_Handys
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.Appearance = Appearance13
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.BackColor = System.Drawing.Color.Transparent
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.BitAsociado = 0
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.BloquearEdicion = False
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Utilizar_Conf_ImpAux_DeSalones_Para_Handys", True))
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.Location = New System.Drawing.Point(199, 3)
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.Name = "Utilizar_Conf_ImpAux_DeSalones_Para_Handys"
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.Size = New System.Drawing.Size(321, 31)
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.TabIndex = 2
        Me.Utilizar_Conf_ImpAux_DeSalones_Para_Handys.Text = "Utilizar Este Apartado en  Handys"
        '
        'SalonNumeric
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.FontData.BoldAsString = "False"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 8.0!
        Me.SalonNumeric.Appearance = Appearance14
        Me.SalonNumeric.Location = New System.Drawing.Point(67, 39)
        Me.SalonNumeric.Name = "Salon1"
        Me.SalonNumeric.Size = New System.Drawing.Size(47, 21)
        Me.SalonNumeric.TabIndex = 84
        Me.SalonNumeric.Value = 0
        '
        'SalonDescriptionLabel
        '
        Me.SalonDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SalonDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalonDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.SalonDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.SalonDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.SalonDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.SalonDescriptionLabel.Location = New System.Drawing.Point(161, 39)
        Me.SalonDescriptionLabel.Name = "LblDescripcionSalon"
        Me.SalonDescriptionLabel.Size = New System.Drawing.Size(321, 21)
        Me.SalonDescriptionLabel.TabIndex = 5
        Me.SalonDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalonDescriptionLabel.UseMnemonic = False
        '
        'SalonSearchButton
        '
        Me.SalonSearchButton.CausesValidation = False
        Me.SalonSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SalonSearchButton.Cfg02_TablaSQL = Nothing
        Me.SalonSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SalonSearchButton.Cfg04_WhereSQL = ""
        Me.SalonSearchButton.Cfg05_OrderBySQL = ""
        Me.SalonSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SalonSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonSearchButton.Location = New System.Drawing.Point(120, 40)
        Me.SalonSearchButton.Name = "SalonBuscar"
        Me.SalonSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.SalonSearchButton.TabIndex = 83
        Me.SalonSearchButton.TabStop = False
        Me.SalonSearchButton.Text = "..."
        Me.SalonSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalonSearchButton.UseVisualStyleBackColor = True
        '
        'SalonGrid
        '
        Me.SalonGrid.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.SalonGrid.ArribaAbajo = False
        Me.SalonGrid.AsignarLayoutEdicion = True
        Me.SalonGrid.AsignarLayoutLectura = False
        Me.SalonGrid.BloquearEdicion = False
        Me.SalonGrid.DataSource = Me.PrinterRelationBindingSource
        Appearance15.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.SalonGrid.DisplayLayout.Appearance = Appearance15
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn14.Header.VisiblePosition = 5
        UltraGridColumn15.Header.VisiblePosition = 6
        UltraGridColumn16.Header.VisiblePosition = 7
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.SalonGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.SalonGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SalonGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance16.ForeColor = System.Drawing.Color.Black
        Me.SalonGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonGrid.DisplayLayout.Override.FixedRowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.SalonGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.SalonGrid.DisplayLayout.Override.RowAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.SalonGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook2.ThumbAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook2.TrackAppearance = Appearance24
        Me.SalonGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.SalonGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonGrid.Location = New System.Drawing.Point(12, 98)
        Me.SalonGrid.Name = "Terminales_Impresoras_AuxiliaresSalon"
        Me.SalonGrid.Size = New System.Drawing.Size(727, 240)
        Me.SalonGrid.TabIndex = 3
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.HandyGroupBox)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(809, 365)
        '
        'HandyGroupBox
        '
        Me.HandyGroupBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.HandyGroupBox.BackColor = System.Drawing.Color.White
        Me.HandyGroupBox.Controls.Add(Me.InitHandyButton)
        Me.HandyGroupBox.Controls.Add(Me.HandyNumeric)
        Me.HandyGroupBox.Controls.Add(Me.HandySearchButton)
        Me.HandyGroupBox.Controls.Add(Me.HandyDescriptionLabel)
        Me.HandyGroupBox.Controls.Add(Me.HandySalonLabel)
        Me.HandyGroupBox.Controls.Add(Me.HandyGrid)
        Me.HandyGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandyGroupBox.Location = New System.Drawing.Point(32, 9)
        Me.HandyGroupBox.Name = "GroupBoxImpAuxHandys"
        Me.HandyGroupBox.Size = New System.Drawing.Size(750, 350)
        Me.HandyGroupBox.TabIndex = 2
        Me.HandyGroupBox.TabStop = False
        Me.HandyGroupBox.Text = "Salones en TPV"
        '
        'InitHandyButton
        '
        Me.InitHandyButton.CausesValidation = False
        Me.InitHandyButton.Location = New System.Drawing.Point(504, 33)
        Me.InitHandyButton.Name = "InicializarHandy"
        Me.InitHandyButton.Size = New System.Drawing.Size(215, 23)
        Me.InitHandyButton.TabIndex = 87
        Me.InitHandyButton.TabStop = False
        Me.InitHandyButton.Text = "Inicializar Impresoras Handys"
        Me.InitHandyButton.UseVisualStyleBackColor = True
        '
        'HandyNumeric
        '
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.FontData.BoldAsString = "False"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 8.0!
        Me.HandyNumeric.Appearance = Appearance25
        Me.HandyNumeric.Location = New System.Drawing.Point(81, 34)
        Me.HandyNumeric.Name = "Salon2"
        Me.HandyNumeric.Size = New System.Drawing.Size(47, 21)
        Me.HandyNumeric.TabIndex = 85
        Me.HandyNumeric.Value = 0
        '
        'HandySearchButton
        '
        Me.HandySearchButton.CausesValidation = False
        Me.HandySearchButton.Cfg01_ControlEnlace = Nothing
        Me.HandySearchButton.Cfg02_TablaSQL = Nothing
        Me.HandySearchButton.Cfg03_ColumnasSQL = "*"
        Me.HandySearchButton.Cfg04_WhereSQL = ""
        Me.HandySearchButton.Cfg05_OrderBySQL = ""
        Me.HandySearchButton.Cfg06_Enlazado_A_Clave = False
        Me.HandySearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandySearchButton.Location = New System.Drawing.Point(136, 34)
        Me.HandySearchButton.Name = "SalonBuscar2"
        Me.HandySearchButton.Size = New System.Drawing.Size(35, 20)
        Me.HandySearchButton.TabIndex = 83
        Me.HandySearchButton.TabStop = False
        Me.HandySearchButton.Text = "..."
        Me.HandySearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.HandySearchButton.UseVisualStyleBackColor = True
        '
        'HandyDescriptionLabel
        '
        Me.HandyDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HandyDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HandyDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.HandyDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.HandyDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.HandyDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.HandyDescriptionLabel.Location = New System.Drawing.Point(177, 34)
        Me.HandyDescriptionLabel.Name = "LblDescripcionSalon2"
        Me.HandyDescriptionLabel.Size = New System.Drawing.Size(321, 21)
        Me.HandyDescriptionLabel.TabIndex = 5
        Me.HandyDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandyDescriptionLabel.UseMnemonic = False
        '
        'HandySalonLabel
        '
        Me.HandySalonLabel.AutoSize = True
        Me.HandySalonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandySalonLabel.Location = New System.Drawing.Point(31, 35)
        Me.HandySalonLabel.Name = "LblSalon2"
        Me.HandySalonLabel.Size = New System.Drawing.Size(44, 15)
        Me.HandySalonLabel.TabIndex = 3
        Me.HandySalonLabel.Text = "Salón"
        '
        'HandyGrid
        '
        Me.HandyGrid.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.HandyGrid.ArribaAbajo = False
        Me.HandyGrid.AsignarLayoutEdicion = True
        Me.HandyGrid.AsignarLayoutLectura = False
        Me.HandyGrid.BloquearEdicion = False
        Me.HandyGrid.DataSource = Me.PrinterRelationBindingSource
        Appearance26.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.HandyGrid.DisplayLayout.Appearance = Appearance26
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn23.Header.VisiblePosition = 6
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.HandyGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.HandyGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HandyGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.Color.FromArgb(255, 216, 138)
        Appearance27.ForeColor = System.Drawing.Color.Black
        Me.HandyGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.HandyGrid.DisplayLayout.Override.FixedRowAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(212, 207, 197)
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.HandyGrid.DisplayLayout.Override.HeaderAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(255, 237, 199)
        Me.HandyGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.HandyGrid.DisplayLayout.Override.RowAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(255, 245, 224)
        Me.HandyGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance32
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(212, 207, 197)
        ScrollBarLook3.ThumbAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(230, 230, 230)
        ScrollBarLook3.TrackAppearance = Appearance35
        Me.HandyGrid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.HandyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandyGrid.Location = New System.Drawing.Point(12, 98)
        Me.HandyGrid.Name = "Terminales_Impresoras_AuxiliaresHandy"
        Me.HandyGrid.Size = New System.Drawing.Size(727, 240)
        Me.HandyGrid.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.DesignPanel)
        Me.GroupBox4.Controls.Add(Me.SortingGroupBox)
        Me.GroupBox4.Controls.Add(Me.MonitorNoticeGroupBox)
        Me.GroupBox4.Controls.Add(Me.PrintFastFoodBaseCheck)
        Me.GroupBox4.Controls.Add(Me.PrintTransferNoticeCheck)
        Me.GroupBox4.Controls.Add(Me.RecalcUnitsCheck)
        Me.GroupBox4.Controls.Add(Me.GroupArticlesCheck)
        Me.GroupBox4.Controls.Add(Me.Impresion_Cocina_En_Todas_Las_Impresoras)
        Me.GroupBox4.Controls.Add(Me.Destacar_Articulos_En_Cocina)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(9, 53)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(793, 185)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Generalidades"
        '
        'DesignPanel
        '
        Me.DesignPanel.Controls.Add(Me.LblImpresora_Comprobante_Tic)
        Me.DesignPanel.Controls.Add(Me.Diseno_Avisos_Cocina)
        Me.DesignPanel.Controls.Add(Me.KitchenNoticeSearchButton)
        Me.DesignPanel.Controls.Add(Me.KitchenNoticeDeleteButton)
        Me.DesignPanel.Controls.Add(Me.TransferNoticeDeleteButton)
        Me.DesignPanel.Controls.Add(Me.ImpAux_Diseno_Aviso_Traspaso)
        Me.DesignPanel.Controls.Add(Me.TransferNoticeSearchButton)
        Me.DesignPanel.Controls.Add(Me.Label1)
        Me.DesignPanel.Location = New System.Drawing.Point(350, 125)
        Me.DesignPanel.Name = "PanelDisenyos"
        Me.DesignPanel.Size = New System.Drawing.Size(436, 55)
        Me.DesignPanel.TabIndex = 430
        '
        'LblImpresora_Comprobante_Tic
        '
        Me.LblImpresora_Comprobante_Tic.AutoSize = True
        Me.LblImpresora_Comprobante_Tic.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImpresora_Comprobante_Tic.Location = New System.Drawing.Point(3, 7)
        Me.LblImpresora_Comprobante_Tic.Name = "LblImpresora_Comprobante_Tic"
        Me.LblImpresora_Comprobante_Tic.Size = New System.Drawing.Size(146, 15)
        Me.LblImpresora_Comprobante_Tic.TabIndex = 11
        Me.LblImpresora_Comprobante_Tic.Text = "Diseño Avisos de Cocina"
        '
        'Diseno_Avisos_Cocina
        '
        Me.Diseno_Avisos_Cocina.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Avisos_Cocina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Avisos_Cocina.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Avisos_Cocina.cfg02_TablaLectura = Nothing
        Me.Diseno_Avisos_Cocina.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Avisos_Cocina.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Avisos_Cocina.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TerminalBindingSource, "Diseno_Avisos_Cocina", True))
        Me.Diseno_Avisos_Cocina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diseno_Avisos_Cocina.Location = New System.Drawing.Point(171, 6)
        Me.Diseno_Avisos_Cocina.Name = "Diseno_Avisos_Cocina"
        Me.Diseno_Avisos_Cocina.Size = New System.Drawing.Size(178, 19)
        Me.Diseno_Avisos_Cocina.TabIndex = 10
        Me.Diseno_Avisos_Cocina.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Diseno_Avisos_Cocina.UseMnemonic = False
        '
        'KitchenNoticeSearchButton
        '
        Me.KitchenNoticeSearchButton.CausesValidation = False
        Me.KitchenNoticeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KitchenNoticeSearchButton.Location = New System.Drawing.Point(355, 5)
        Me.KitchenNoticeSearchButton.Name = "DisAvisoBuscar"
        Me.KitchenNoticeSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.KitchenNoticeSearchButton.TabIndex = 418
        Me.KitchenNoticeSearchButton.TabStop = False
        Me.KitchenNoticeSearchButton.Text = "..."
        Me.KitchenNoticeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.KitchenNoticeSearchButton.UseVisualStyleBackColor = True
        '
        'KitchenNoticeDeleteButton
        '
        Me.KitchenNoticeDeleteButton.CausesValidation = False
        Me.KitchenNoticeDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KitchenNoticeDeleteButton.Image = My.Resources.yvf
        Me.KitchenNoticeDeleteButton.Location = New System.Drawing.Point(396, 5)
        Me.KitchenNoticeDeleteButton.Name = "DisAvisoBorrar"
        Me.KitchenNoticeDeleteButton.Size = New System.Drawing.Size(36, 21)
        Me.KitchenNoticeDeleteButton.TabIndex = 419
        Me.KitchenNoticeDeleteButton.TabStop = False
        Me.KitchenNoticeDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.KitchenNoticeDeleteButton.UseVisualStyleBackColor = True
        '
        'TransferNoticeDeleteButton
        '
        Me.TransferNoticeDeleteButton.CausesValidation = False
        Me.TransferNoticeDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferNoticeDeleteButton.Image = My.Resources.yvf
        Me.TransferNoticeDeleteButton.Location = New System.Drawing.Point(395, 32)
        Me.TransferNoticeDeleteButton.Name = "DisAvisoTraspasoBorrar"
        Me.TransferNoticeDeleteButton.Size = New System.Drawing.Size(36, 21)
        Me.TransferNoticeDeleteButton.TabIndex = 424
        Me.TransferNoticeDeleteButton.TabStop = False
        Me.TransferNoticeDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TransferNoticeDeleteButton.UseVisualStyleBackColor = True
        '
        'ImpAux_Diseno_Aviso_Traspaso
        '
        Me.ImpAux_Diseno_Aviso_Traspaso.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImpAux_Diseno_Aviso_Traspaso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImpAux_Diseno_Aviso_Traspaso.Cfg01_ControlEnlace = Nothing
        Me.ImpAux_Diseno_Aviso_Traspaso.cfg02_TablaLectura = Nothing
        Me.ImpAux_Diseno_Aviso_Traspaso.cfg03_ColumnaLectura = Nothing
        Me.ImpAux_Diseno_Aviso_Traspaso.cfg04_ColumnaMostrar = Nothing
        Me.ImpAux_Diseno_Aviso_Traspaso.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TerminalBindingSource, "ImpAux_Diseno_Aviso_Traspaso", True))
        Me.ImpAux_Diseno_Aviso_Traspaso.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpAux_Diseno_Aviso_Traspaso.Location = New System.Drawing.Point(171, 32)
        Me.ImpAux_Diseno_Aviso_Traspaso.Name = "ImpAux_Diseno_Aviso_Traspaso"
        Me.ImpAux_Diseno_Aviso_Traspaso.Size = New System.Drawing.Size(178, 19)
        Me.ImpAux_Diseno_Aviso_Traspaso.TabIndex = 421
        Me.ImpAux_Diseno_Aviso_Traspaso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImpAux_Diseno_Aviso_Traspaso.UseMnemonic = False
        '
        'TransferNoticeSearchButton
        '
        Me.TransferNoticeSearchButton.CausesValidation = False
        Me.TransferNoticeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferNoticeSearchButton.Location = New System.Drawing.Point(355, 32)
        Me.TransferNoticeSearchButton.Name = "DisAvisoTraspasoBuscar"
        Me.TransferNoticeSearchButton.Size = New System.Drawing.Size(35, 21)
        Me.TransferNoticeSearchButton.TabIndex = 423
        Me.TransferNoticeSearchButton.TabStop = False
        Me.TransferNoticeSearchButton.Text = "..."
        Me.TransferNoticeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TransferNoticeSearchButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 15)
        Me.Label1.TabIndex = 422
        Me.Label1.Text = "Diseño Avisos de Traspaso "
        '
        'SortingGroupBox
        '
        Me.SortingGroupBox.Controls.Add(Me.TipoOrdenacion_ImpAux)
        Me.SortingGroupBox.Location = New System.Drawing.Point(350, 17)
        Me.SortingGroupBox.Name = "OrdenacionEnImpresorasGroupBox"
        Me.SortingGroupBox.Size = New System.Drawing.Size(200, 103)
        Me.SortingGroupBox.TabIndex = 428
        Me.SortingGroupBox.TabStop = False
        Me.SortingGroupBox.Text = "Ordenación en Impresoras"
        '
        'TipoOrdenacion_ImpAux
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        Me.TipoOrdenacion_ImpAux.Appearance = Appearance36
        Me.TipoOrdenacion_ImpAux.BackColor = System.Drawing.Color.Transparent
        Me.TipoOrdenacion_ImpAux.BloquearEdicion = False
        Me.TipoOrdenacion_ImpAux.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoOrdenacion_ImpAux.CheckedIndex = 0
        Me.TipoOrdenacion_ImpAux.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalBindingSource, "TipoOrdenacion_ImpAux", True))
        Me.TipoOrdenacion_ImpAux.ItemAppearance = Appearance37
        Appearance38.FontData.BoldAsString = "True"
        Appearance38.FontData.Name = "Arial"
        Appearance38.FontData.SizeInPoints = 9.0!
        ValueListItem1.Appearance = Appearance38
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Línea Comanda"
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        ValueListItem2.Appearance = Appearance39
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Código"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Descripción"
        Me.TipoOrdenacion_ImpAux.Items.Add(ValueListItem1)
        Me.TipoOrdenacion_ImpAux.Items.Add(ValueListItem2)
        Me.TipoOrdenacion_ImpAux.Items.Add(ValueListItem3)
        Me.TipoOrdenacion_ImpAux.ItemSpacingVertical = 4
        Me.TipoOrdenacion_ImpAux.Location = New System.Drawing.Point(18, 20)
        Me.TipoOrdenacion_ImpAux.Name = "TipoOrdenacion_ImpAux"
        Me.TipoOrdenacion_ImpAux.Size = New System.Drawing.Size(160, 60)
        Me.TipoOrdenacion_ImpAux.TabIndex = 426
        Me.TipoOrdenacion_ImpAux.Text = "Línea Comanda"
        Me.TipoOrdenacion_ImpAux.TextIndentation = 2
        '
        'MonitorNoticeGroupBox
        '
        Me.MonitorNoticeGroupBox.BackColor = System.Drawing.Color.White
        Me.MonitorNoticeGroupBox.Controls.Add(Me.MonitorNoticeOption)
        Me.MonitorNoticeGroupBox.Location = New System.Drawing.Point(568, 14)
        Me.MonitorNoticeGroupBox.Name = "TipoAvisoMonitorGroupBox"
        Me.MonitorNoticeGroupBox.Size = New System.Drawing.Size(207, 107)
        Me.MonitorNoticeGroupBox.TabIndex = 429
        Me.MonitorNoticeGroupBox.TabStop = False
        Me.MonitorNoticeGroupBox.Text = "Avisos de monitor de cocina"
        '
        'MonitorNoticeOption
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance40.FontData.BoldAsString = "True"
        Appearance40.FontData.Name = "Arial"
        Appearance40.FontData.SizeInPoints = 9.0!
        Me.MonitorNoticeOption.Appearance = Appearance40
        Me.MonitorNoticeOption.BackColor = System.Drawing.Color.Transparent
        Me.MonitorNoticeOption.BloquearEdicion = False
        Me.MonitorNoticeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MonitorNoticeOption.CheckedIndex = 0
        Me.MonitorNoticeOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalBindingSource, "ImpAux_TipoRecepcionAvisosMonitor", True))
        Me.MonitorNoticeOption.ItemAppearance = Appearance41
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance42
        ValueListItem4.DataValue = 0
        ValueListItem4.DisplayText = "No recibir"
        Appearance43.FontData.BoldAsString = "True"
        Appearance43.FontData.Name = "Arial"
        Appearance43.FontData.SizeInPoints = 9.0!
        ValueListItem5.Appearance = Appearance43
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Recibir en TPV"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Recibir en handys"
        ValueListItem7.DataValue = 3
        ValueListItem7.DisplayText = "Recibir en TPV y handys"
        Me.MonitorNoticeOption.Items.Add(ValueListItem4)
        Me.MonitorNoticeOption.Items.Add(ValueListItem5)
        Me.MonitorNoticeOption.Items.Add(ValueListItem6)
        Me.MonitorNoticeOption.Items.Add(ValueListItem7)
        Me.MonitorNoticeOption.ItemSpacingVertical = 4
        Me.MonitorNoticeOption.Location = New System.Drawing.Point(9, 19)
        Me.MonitorNoticeOption.Name = "RecepcionAvisosMonitorTellaNoEditorOption"
        Me.MonitorNoticeOption.Size = New System.Drawing.Size(189, 82)
        Me.MonitorNoticeOption.TabIndex = 427
        Me.MonitorNoticeOption.Text = "No recibir"
        Me.MonitorNoticeOption.TextIndentation = 2
        '
        'PrintFastFoodBaseCheck
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PrintFastFoodBaseCheck.Appearance = Appearance44
        Me.PrintFastFoodBaseCheck.BackColor = System.Drawing.Color.Transparent
        Me.PrintFastFoodBaseCheck.BitAsociado = 0
        Me.PrintFastFoodBaseCheck.BloquearEdicion = False
        Me.PrintFastFoodBaseCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintFastFoodBaseCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "ImpAux_Imprimir_BaseFF", True))
        Me.PrintFastFoodBaseCheck.Location = New System.Drawing.Point(23, 130)
        Me.PrintFastFoodBaseCheck.Name = "ImpAux_Imprimir_BaseFFCMtoEditorCheck"
        Me.PrintFastFoodBaseCheck.Size = New System.Drawing.Size(305, 20)
        Me.PrintFastFoodBaseCheck.TabIndex = 425
        Me.PrintFastFoodBaseCheck.Text = "Imprimir ingredientes Base de Fast-Food"
        '
        'PrintTransferNoticeCheck
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PrintTransferNoticeCheck.Appearance = Appearance45
        Me.PrintTransferNoticeCheck.BackColor = System.Drawing.Color.Transparent
        Me.PrintTransferNoticeCheck.BitAsociado = 0
        Me.PrintTransferNoticeCheck.BloquearEdicion = False
        Me.PrintTransferNoticeCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintTransferNoticeCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "ImpAux_Imprimir_Aviso_Traspaso", True))
        Me.PrintTransferNoticeCheck.Location = New System.Drawing.Point(23, 158)
        Me.PrintTransferNoticeCheck.Name = "ImpAux_Imprimir_Aviso_TraspasoTellaNoEditorCheck"
        Me.PrintTransferNoticeCheck.Size = New System.Drawing.Size(305, 20)
        Me.PrintTransferNoticeCheck.TabIndex = 420
        Me.PrintTransferNoticeCheck.Text = "Aviso de Traspaso"
        '
        'RecalcUnitsCheck
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance46.FontData.BoldAsString = "True"
        Appearance46.FontData.Name = "Arial"
        Appearance46.FontData.SizeInPoints = 9.0!
        Me.RecalcUnitsCheck.Appearance = Appearance46
        Me.RecalcUnitsCheck.BackColor = System.Drawing.Color.Transparent
        Me.RecalcUnitsCheck.BitAsociado = 0
        Me.RecalcUnitsCheck.BloquearEdicion = False
        Me.RecalcUnitsCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RecalcUnitsCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Imp_Aux_GenerarCambioAlModificarUnidades", True))
        Me.RecalcUnitsCheck.Location = New System.Drawing.Point(23, 74)
        Me.RecalcUnitsCheck.Name = "Imp_Aux_GenerarCambioAlModificarUnidadesTellaNoEditorCheck"
        Me.RecalcUnitsCheck.Size = New System.Drawing.Size(305, 20)
        Me.RecalcUnitsCheck.TabIndex = 9
        Me.RecalcUnitsCheck.Text = "NO Generar Cambio al Modificar Unidades"
        '
        'GroupArticlesCheck
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 9.0!
        Me.GroupArticlesCheck.Appearance = Appearance47
        Me.GroupArticlesCheck.BackColor = System.Drawing.Color.Transparent
        Me.GroupArticlesCheck.BitAsociado = 0
        Me.GroupArticlesCheck.BloquearEdicion = False
        Me.GroupArticlesCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupArticlesCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Imp_Aux_AgruparPLUS", True))
        Me.GroupArticlesCheck.Location = New System.Drawing.Point(23, 102)
        Me.GroupArticlesCheck.Name = "Imp_Aux_AgruparPLUSCMtoEditorCheck"
        Me.GroupArticlesCheck.Size = New System.Drawing.Size(305, 20)
        Me.GroupArticlesCheck.TabIndex = 8
        Me.GroupArticlesCheck.Text = "Agrupar Artículos"
        '
        'Impresion_Cocina_En_Todas_Las_Impresoras
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance48.FontData.BoldAsString = "True"
        Appearance48.FontData.Name = "Arial"
        Appearance48.FontData.SizeInPoints = 9.0!
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.Appearance = Appearance48
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.BackColor = System.Drawing.Color.Transparent
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.BitAsociado = 0
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.BloquearEdicion = False
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Impresion_Cocina_En_Todas_Las_Impresoras", True))
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.Location = New System.Drawing.Point(23, 18)
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.Name = "Impresion_Cocina_En_Todas_Las_Impresoras"
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.Size = New System.Drawing.Size(305, 20)
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.TabIndex = 4
        Me.Impresion_Cocina_En_Todas_Las_Impresoras.Text = "Impresión en Todas las Impresoras"
        '
        'Destacar_Articulos_En_Cocina
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance49.FontData.BoldAsString = "True"
        Appearance49.FontData.Name = "Arial"
        Appearance49.FontData.SizeInPoints = 9.0!
        Me.Destacar_Articulos_En_Cocina.Appearance = Appearance49
        Me.Destacar_Articulos_En_Cocina.BackColor = System.Drawing.Color.Transparent
        Me.Destacar_Articulos_En_Cocina.BitAsociado = 0
        Me.Destacar_Articulos_En_Cocina.BloquearEdicion = False
        Me.Destacar_Articulos_En_Cocina.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Destacar_Articulos_En_Cocina.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Destacar_Articulos_En_Cocina", True))
        Me.Destacar_Articulos_En_Cocina.Location = New System.Drawing.Point(23, 46)
        Me.Destacar_Articulos_En_Cocina.Name = "Destacar_Articulos_En_Cocina"
        Me.Destacar_Articulos_En_Cocina.Size = New System.Drawing.Size(305, 20)
        Me.Destacar_Articulos_En_Cocina.TabIndex = 5
        Me.Destacar_Articulos_En_Cocina.Text = "Destacar Artículos de Impresora Propia"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Location = New System.Drawing.Point(6, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(813, 244)
        Me.Panel1.TabIndex = 33
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LblCodigo)
        Me.Panel2.Controls.Add(Me.CodigoBuscar)
        Me.Panel2.Controls.Add(Me.Descripcion)
        Me.Panel2.Controls.Add(Me.Codigo)
        Me.Panel2.Controls.Add(Me.Impresora_Auxiliar)
        Me.Panel2.Location = New System.Drawing.Point(9, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(793, 40)
        Me.Panel2.TabIndex = 89
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(12, 11)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(56, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Terminal"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(148, 8)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 85
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TerminalBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(189, 8)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(320, 21)
        Me.Descripcion.TabIndex = 88
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TerminalBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(75, 8)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(67, 22)
        Me.Codigo.TabIndex = 87
        Me.Codigo.Value = 0
        '
        'Impresora_Auxiliar
        '
        Appearance50.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance50.FontData.BoldAsString = "True"
        Appearance50.FontData.Name = "Arial"
        Appearance50.FontData.SizeInPoints = 9.0!
        Me.Impresora_Auxiliar.Appearance = Appearance50
        Me.Impresora_Auxiliar.BackColor = System.Drawing.Color.Transparent
        Me.Impresora_Auxiliar.BitAsociado = 0
        Me.Impresora_Auxiliar.BloquearEdicion = False
        Me.Impresora_Auxiliar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impresora_Auxiliar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.TerminalBindingSource, "Impresora_Auxiliar", True))
        Me.Impresora_Auxiliar.Location = New System.Drawing.Point(530, 10)
        Me.Impresora_Auxiliar.Name = "Impresora_Auxiliar"
        Me.Impresora_Auxiliar.Size = New System.Drawing.Size(244, 20)
        Me.Impresora_Auxiliar.TabIndex = 3
        Me.Impresora_Auxiliar.Text = "Impresoras Auxiliares Activas"
        '
        'PrinterTabs
        '
        Appearance51.BackColor = System.Drawing.Color.White
        Me.PrinterTabs.ActiveTabAppearance = Appearance51
        Me.PrinterTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance52.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance52.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance52.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance52.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance52.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PrinterTabs.Appearance = Appearance52
        Appearance53.BackColor = System.Drawing.Color.White
        Appearance53.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance53.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance53.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance53.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance53.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PrinterTabs.ClientAreaAppearance = Appearance53
        Me.PrinterTabs.Controls.Add(Me.SharedTabPage)
        Me.PrinterTabs.Controls.Add(Me.BarTabPage)
        Me.PrinterTabs.Controls.Add(Me.SalonTabPage)
        Me.PrinterTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.PrinterTabs.Location = New System.Drawing.Point(6, 291)
        Me.PrinterTabs.Name = "ImpUltraTabControl"
        Me.PrinterTabs.SharedControlsPage = Me.SharedTabPage
        Me.PrinterTabs.Size = New System.Drawing.Size(813, 391)
        Me.PrinterTabs.TabIndex = 34
        UltraTab1.TabPage = Me.BarTabPage
        UltraTab1.Text = "Impresoras Auxiliares BARRA"
        UltraTab2.TabPage = Me.SalonTabPage
        UltraTab2.Text = "Impresoras Auxiliares SALONES"
        UltraTab3.Key = "SALONES_HANDYS"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Impresoras Auxiliares SALONES HANDYS"
        Me.PrinterTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.PrinterTabs.TabStop = False
        Me.PrinterTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'SharedTabPage
        '
        Me.SharedTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SharedTabPage.Name = "UltraTabSharedControlsPage2"
        Me.SharedTabPage.Size = New System.Drawing.Size(809, 365)
        '
        'ActionToolStrip
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelConfigButton, Me.SaveToolButton})
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(827, 25)
        Me.ActionToolStrip.TabIndex = 35
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'CancelConfigButton
        '
        Me.CancelConfigButton.Image = My.Resources.yve
        Me.CancelConfigButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CancelConfigButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CancelConfigButton.Name = "tsbAnularConf"
        Me.CancelConfigButton.Size = New System.Drawing.Size(136, 22)
        Me.CancelConfigButton.Text = "Anular Configuración"
        '
        'SaveToolButton
        '
        Me.SaveToolButton.Image = My.Resources.ypy
        Me.SaveToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolButton.Name = "CopiarConfiguracion"
        Me.SaveToolButton.Size = New System.Drawing.Size(141, 22)
        Me.SaveToolButton.Text = "Copiar Configuración"
        '
        'FormTerminalesImpAux
        '
        Me.ClientSize = New System.Drawing.Size(827, 704)
        Me.Name = "FormTerminalesImpAux"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.BarTabPage.ResumeLayout(False)
        Me.BarGroupBox.ResumeLayout(False)
        CType(Me.BarGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterRelationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTerminales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SalonTabPage.ResumeLayout(False)
        Me.SalonGroupBox.ResumeLayout(False)
        Me.SalonOptionsPanel.ResumeLayout(False)
        Me.SalonOptionsPanel.PerformLayout()
        CType(Me.SalonNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.HandyGroupBox.ResumeLayout(False)
        Me.HandyGroupBox.PerformLayout()
        CType(Me.HandyNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.DesignPanel.ResumeLayout(False)
        Me.DesignPanel.PerformLayout()
        Me.SortingGroupBox.ResumeLayout(False)
        CType(Me.TipoOrdenacion_ImpAux, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonitorNoticeGroupBox.ResumeLayout(False)
        CType(Me.MonitorNoticeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrinterTabs.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTerminales As CapaDatos.DsTerminales
    Friend WithEvents PrinterTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents BarTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SalonTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BarGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PrinterRelationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SalonGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SalonGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Utilizar_Conf_ImpAux_DeSalones_Para_Handys As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SalonDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SalonSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents HandyGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents HandySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents HandyDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents HandyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SalonLabel As System.Windows.Forms.Label
    Friend WithEvents HandySalonLabel As System.Windows.Forms.Label
    Friend WithEvents Impresion_Cocina_En_Todas_Las_Impresoras As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Destacar_Articulos_En_Cocina As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SalonNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HandyNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitBarButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitSalonButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitHandyButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents CancelConfigButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupArticlesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RecalcUnitsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Diseno_Avisos_Cocina As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblImpresora_Comprobante_Tic As System.Windows.Forms.Label
    Friend WithEvents KitchenNoticeDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents KitchenNoticeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TransferNoticeDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TransferNoticeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImpAux_Diseno_Aviso_Traspaso As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PrintTransferNoticeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PrintFastFoodBaseCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TipoOrdenacion_ImpAux As CapaUtil.TellaNoEditorOption
    Friend WithEvents MonitorNoticeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SortingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Impresora_Auxiliar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MonitorNoticeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents SaveToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DesignPanel As System.Windows.Forms.Panel
    Friend WithEvents SalonOptionsPanel As System.Windows.Forms.Panel
End Class
