<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SeriesTpvForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Tipo_Documento_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim IvaGeneral_IvaArticulo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Separado_Agrupado_ItemAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CtaProveeGeneral_Propia_ItemAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recargo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Ventas")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Recargo_Ventas")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Ventas_Iva_Con_Recargo")
        Dim GridIva_DisplayLayout_Override_ActiveRowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_Override_FixedRowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_Override_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_Override_RowAlternateAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_Override_RowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_Override_RowSelectorAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_ScrollBarLook As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim GridIva_DisplayLayout_ScrollBarLook_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_ScrollBarLook_ThumbAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GridIva_DisplayLayout_ScrollBarLook_TrackAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Documento = New CapaUtil.TellaNoEditorOption()
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesDataSet = New CapaDatos.DsSeriesTpv()
        Me.TicketRegaloDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.TicketRegaloButton = New CapaUtil.TellaNoBotonClick()
        Me.Diseno_Ticket_Regalo = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DisSdoDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.DisSdoButton = New CapaUtil.TellaNoBotonClick()
        Me.Diseno_SDO = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComprobanteDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.FacturaOpcionalDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.ComprobanteButton = New CapaUtil.TellaNoBotonClick()
        Me.FacturaOpcionalButton = New CapaUtil.TellaNoBotonClick()
        Me.Diseno_Comprobantes = New CapaUtil.TellaNoLabelAsociado()
        Me.DisenoFacturasOpcionalBox = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Descripcion_Abreviada = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FacturasDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.AlbaranesDeleteButton = New CapaUtil.TellaNoBotonClick()
        Me.ModifContadores = New CapaUtil.TellaNoBotonMto()
        Me.ContadorDocumentosFormat = New CapaUtil.TellaNoLabelFormat()
        Me.IvaGroupBox = New System.Windows.Forms.GroupBox()
        Me.BuscarIva = New CapaUtil.TellaNoBotonBuscador()
        Me.Tipo_Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.IvaLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.CodIvaLabel = New System.Windows.Forms.Label()
        Me.Iva_Incluido = New CapaUtil.TellaNoEditorCheck()
        Me.IvaGeneral_IvaArticulo = New CapaUtil.TellaNoEditorOption()
        Me.FacturasButton = New CapaUtil.TellaNoBotonClick()
        Me.AlbaranesButton = New CapaUtil.TellaNoBotonClick()
        Me.Diseno_Facturas = New CapaUtil.TellaNoLabelAsociado()
        Me.Diseno_Albaranes = New CapaUtil.TellaNoLabelAsociado()
        Me.DisFacturaLabel = New System.Windows.Forms.Label()
        Me.DisAlbaranesLabel = New System.Windows.Forms.Label()
        Me.NumeroDocumentoLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Contador_TicketsAgrupados = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AgruparCantidad = New CapaUtil.TellaNoEditorNumerico()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RupturaCliente = New CapaUtil.TellaNoEditorCheck()
        Me.TB_Cta_ClientesLabel = New System.Windows.Forms.Label()
        Me.Cta_Clientes = New CapaUtil.TellaNoEditorTexto()
        Me.Separado_Agrupado = New CapaUtil.TellaNoEditorOption()
        Me.CtaClienteGeneral_Propia = New CapaUtil.TellaNoEditorOption()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AplicarCtaPorArticulo = New CapaUtil.TellaNoEditorCheck()
        Me.SerieContaplus = New CapaUtil.TellaNoEditorTexto()
        Me.Cta_Propinas = New CapaUtil.TellaNoEditorTexto()
        Me.Cta_Ventas = New CapaUtil.TellaNoEditorTexto()
        Me.SerieTextLabel = New System.Windows.Forms.Label()
        Me.CtaPropinasLabel = New System.Windows.Forms.Label()
        Me.CtaVentasLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.IvaGrid = New CapaUtil.TellaNoGrid()
        Me.IvaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerieLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Serie = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Serie_Inactiva = New CapaUtil.TellaNoEditorCheck()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.NifForzadoBox = New CapaUtil.TellaNoEditorTexto()
        Me.NifForzadoLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Documento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion_Abreviada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IvaGroupBox.SuspendLayout()
        CType(Me.Tipo_Iva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaGeneral_IvaArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Contador_TicketsAgrupados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgruparCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Clientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Separado_Agrupado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CtaClienteGeneral_Propia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieContaplus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Propinas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NifForzadoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(958, 634)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(927, 466)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.NifForzadoBox)
        Me.GroupBox1.Controls.Add(Me.NifForzadoLabel)
        Me.GroupBox1.Controls.Add(Me.Tipo_Documento)
        Me.GroupBox1.Controls.Add(Me.TicketRegaloDeleteButton)
        Me.GroupBox1.Controls.Add(Me.TicketRegaloButton)
        Me.GroupBox1.Controls.Add(Me.Diseno_Ticket_Regalo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DisSdoDeleteButton)
        Me.GroupBox1.Controls.Add(Me.DisSdoButton)
        Me.GroupBox1.Controls.Add(Me.Diseno_SDO)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComprobanteDeleteButton)
        Me.GroupBox1.Controls.Add(Me.FacturaOpcionalDeleteButton)
        Me.GroupBox1.Controls.Add(Me.ComprobanteButton)
        Me.GroupBox1.Controls.Add(Me.FacturaOpcionalButton)
        Me.GroupBox1.Controls.Add(Me.Diseno_Comprobantes)
        Me.GroupBox1.Controls.Add(Me.DisenoFacturasOpcionalBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Descripcion_Abreviada)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FacturasDeleteButton)
        Me.GroupBox1.Controls.Add(Me.AlbaranesDeleteButton)
        Me.GroupBox1.Controls.Add(Me.ModifContadores)
        Me.GroupBox1.Controls.Add(Me.ContadorDocumentosFormat)
        Me.GroupBox1.Controls.Add(Me.IvaGroupBox)
        Me.GroupBox1.Controls.Add(Me.FacturasButton)
        Me.GroupBox1.Controls.Add(Me.AlbaranesButton)
        Me.GroupBox1.Controls.Add(Me.Diseno_Facturas)
        Me.GroupBox1.Controls.Add(Me.Diseno_Albaranes)
        Me.GroupBox1.Controls.Add(Me.DisFacturaLabel)
        Me.GroupBox1.Controls.Add(Me.DisAlbaranesLabel)
        Me.GroupBox1.Controls.Add(Me.NumeroDocumentoLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(908, 398)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Tipo_Documento
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Tipo_Documento.Appearance = Appearance2
        Me.Tipo_Documento.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Documento.BloquearEdicion = False
        Me.Tipo_Documento.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Documento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Tipo_Documento", True))
        Me.Tipo_Documento.ItemAppearance = Tipo_Documento_Appearance
        Me.Tipo_Documento.ItemSpacingHorizontal = 5
        Me.Tipo_Documento.ItemSpacingVertical = 3
        Me.Tipo_Documento.Location = New System.Drawing.Point(483, 21)
        Me.Tipo_Documento.Name = "Tipo_Documento"
        Me.Tipo_Documento.Size = New System.Drawing.Size(412, 154)
        Me.Tipo_Documento.TabIndex = 506
        Me.Tipo_Documento.TextIndentation = 2
        '
        'SeriesBindingSource
        '
        Me.SeriesBindingSource.DataMember = "SeriesTpv"
        Me.SeriesBindingSource.DataSource = Me.SeriesDataSet
        '
        'SeriesDataSet
        '
        Me.SeriesDataSet.DataSetName = "DsSeriesTpv"
        Me.SeriesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TicketRegaloDeleteButton
        '
        Me.TicketRegaloDeleteButton.CausesValidation = False
        Me.TicketRegaloDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketRegaloDeleteButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.TicketRegaloDeleteButton.Location = New System.Drawing.Point(865, 353)
        Me.TicketRegaloDeleteButton.Name = "DisTicRegaloBorrar"
        Me.TicketRegaloDeleteButton.Size = New System.Drawing.Size(30, 21)
        Me.TicketRegaloDeleteButton.TabIndex = 505
        Me.TicketRegaloDeleteButton.TabStop = False
        Me.TicketRegaloDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TicketRegaloDeleteButton.UseVisualStyleBackColor = True
        '
        'TicketRegaloButton
        '
        Me.TicketRegaloButton.CausesValidation = False
        Me.TicketRegaloButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketRegaloButton.Location = New System.Drawing.Point(830, 353)
        Me.TicketRegaloButton.Name = "DisTicketRegalo"
        Me.TicketRegaloButton.Size = New System.Drawing.Size(33, 21)
        Me.TicketRegaloButton.TabIndex = 504
        Me.TicketRegaloButton.TabStop = False
        Me.TicketRegaloButton.Text = "..."
        Me.TicketRegaloButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TicketRegaloButton.UseVisualStyleBackColor = True
        '
        'Diseno_Ticket_Regalo
        '
        Me.Diseno_Ticket_Regalo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Ticket_Regalo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Ticket_Regalo.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Ticket_Regalo.cfg02_TablaLectura = Nothing
        Me.Diseno_Ticket_Regalo.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Ticket_Regalo.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Ticket_Regalo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Diseno_Ticket_Regalo", True))
        Me.Diseno_Ticket_Regalo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Diseno_Ticket_Regalo.Location = New System.Drawing.Point(654, 353)
        Me.Diseno_Ticket_Regalo.Name = "Diseno_Ticket_Regalo"
        Me.Diseno_Ticket_Regalo.Size = New System.Drawing.Size(170, 21)
        Me.Diseno_Ticket_Regalo.TabIndex = 503
        Me.Diseno_Ticket_Regalo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Diseno_Ticket_Regalo.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(480, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 15)
        Me.Label5.TabIndex = 502
        Me.Label5.Text = "Diseño Ticket Regalo"
        '
        'DisSdoDeleteButton
        '
        Me.DisSdoDeleteButton.CausesValidation = False
        Me.DisSdoDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisSdoDeleteButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.DisSdoDeleteButton.Location = New System.Drawing.Point(865, 323)
        Me.DisSdoDeleteButton.Name = "DisSDOBorrar"
        Me.DisSdoDeleteButton.Size = New System.Drawing.Size(30, 21)
        Me.DisSdoDeleteButton.TabIndex = 501
        Me.DisSdoDeleteButton.TabStop = False
        Me.DisSdoDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DisSdoDeleteButton.UseVisualStyleBackColor = True
        '
        'DisSdoButton
        '
        Me.DisSdoButton.CausesValidation = False
        Me.DisSdoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisSdoButton.Location = New System.Drawing.Point(830, 323)
        Me.DisSdoButton.Name = "DisSDO"
        Me.DisSdoButton.Size = New System.Drawing.Size(33, 21)
        Me.DisSdoButton.TabIndex = 500
        Me.DisSdoButton.TabStop = False
        Me.DisSdoButton.Text = "..."
        Me.DisSdoButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DisSdoButton.UseVisualStyleBackColor = True
        '
        'Diseno_SDO
        '
        Me.Diseno_SDO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_SDO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_SDO.Cfg01_ControlEnlace = Nothing
        Me.Diseno_SDO.cfg02_TablaLectura = Nothing
        Me.Diseno_SDO.cfg03_ColumnaLectura = Nothing
        Me.Diseno_SDO.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_SDO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Diseno_SDO", True))
        Me.Diseno_SDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Diseno_SDO.Location = New System.Drawing.Point(654, 323)
        Me.Diseno_SDO.Name = "Diseno_SDO"
        Me.Diseno_SDO.Size = New System.Drawing.Size(170, 21)
        Me.Diseno_SDO.TabIndex = 499
        Me.Diseno_SDO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Diseno_SDO.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(480, 326)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 15)
        Me.Label4.TabIndex = 498
        Me.Label4.Text = "Diseño SDO"
        '
        'ComprobanteDeleteButton
        '
        Me.ComprobanteDeleteButton.CausesValidation = False
        Me.ComprobanteDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComprobanteDeleteButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.ComprobanteDeleteButton.Location = New System.Drawing.Point(865, 290)
        Me.ComprobanteDeleteButton.Name = "DisComproabanteBorrar"
        Me.ComprobanteDeleteButton.Size = New System.Drawing.Size(30, 21)
        Me.ComprobanteDeleteButton.TabIndex = 497
        Me.ComprobanteDeleteButton.TabStop = False
        Me.ComprobanteDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ComprobanteDeleteButton.UseVisualStyleBackColor = True
        '
        'FacturaOpcionalDeleteButton
        '
        Me.FacturaOpcionalDeleteButton.CausesValidation = False
        Me.FacturaOpcionalDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacturaOpcionalDeleteButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.FacturaOpcionalDeleteButton.Location = New System.Drawing.Point(865, 257)
        Me.FacturaOpcionalDeleteButton.Name = "DisFacturasOpcionalBorrar"
        Me.FacturaOpcionalDeleteButton.Size = New System.Drawing.Size(30, 21)
        Me.FacturaOpcionalDeleteButton.TabIndex = 496
        Me.FacturaOpcionalDeleteButton.TabStop = False
        Me.FacturaOpcionalDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FacturaOpcionalDeleteButton.UseVisualStyleBackColor = True
        '
        'ComprobanteButton
        '
        Me.ComprobanteButton.CausesValidation = False
        Me.ComprobanteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComprobanteButton.Location = New System.Drawing.Point(830, 290)
        Me.ComprobanteButton.Name = "DisComprobante"
        Me.ComprobanteButton.Size = New System.Drawing.Size(33, 21)
        Me.ComprobanteButton.TabIndex = 495
        Me.ComprobanteButton.TabStop = False
        Me.ComprobanteButton.Text = "..."
        Me.ComprobanteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ComprobanteButton.UseVisualStyleBackColor = True
        '
        'FacturaOpcionalButton
        '
        Me.FacturaOpcionalButton.CausesValidation = False
        Me.FacturaOpcionalButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacturaOpcionalButton.Location = New System.Drawing.Point(830, 257)
        Me.FacturaOpcionalButton.Name = "DisFacturaOpcional"
        Me.FacturaOpcionalButton.Size = New System.Drawing.Size(33, 21)
        Me.FacturaOpcionalButton.TabIndex = 494
        Me.FacturaOpcionalButton.TabStop = False
        Me.FacturaOpcionalButton.Text = "..."
        Me.FacturaOpcionalButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FacturaOpcionalButton.UseVisualStyleBackColor = True
        '
        'Diseno_Comprobantes
        '
        Me.Diseno_Comprobantes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Comprobantes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Comprobantes.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Comprobantes.cfg02_TablaLectura = Nothing
        Me.Diseno_Comprobantes.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Comprobantes.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Comprobantes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Diseno_Comprobantes", True))
        Me.Diseno_Comprobantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Diseno_Comprobantes.Location = New System.Drawing.Point(654, 290)
        Me.Diseno_Comprobantes.Name = "Diseno_Comprobantes"
        Me.Diseno_Comprobantes.Size = New System.Drawing.Size(170, 21)
        Me.Diseno_Comprobantes.TabIndex = 493
        Me.Diseno_Comprobantes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Diseno_Comprobantes.UseMnemonic = False
        '
        'DisenoFacturasOpcionalBox
        '
        Me.DisenoFacturasOpcionalBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DisenoFacturasOpcionalBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DisenoFacturasOpcionalBox.Cfg01_ControlEnlace = Nothing
        Me.DisenoFacturasOpcionalBox.cfg02_TablaLectura = Nothing
        Me.DisenoFacturasOpcionalBox.cfg03_ColumnaLectura = Nothing
        Me.DisenoFacturasOpcionalBox.cfg04_ColumnaMostrar = Nothing
        Me.DisenoFacturasOpcionalBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Diseno_Facturas_Opcional", True))
        Me.DisenoFacturasOpcionalBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DisenoFacturasOpcionalBox.Location = New System.Drawing.Point(654, 257)
        Me.DisenoFacturasOpcionalBox.Name = "TellaNoLabelAsociado2"
        Me.DisenoFacturasOpcionalBox.Size = New System.Drawing.Size(170, 21)
        Me.DisenoFacturasOpcionalBox.TabIndex = 492
        Me.DisenoFacturasOpcionalBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DisenoFacturasOpcionalBox.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(480, 293)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 15)
        Me.Label2.TabIndex = 491
        Me.Label2.Text = "Diseño Comprobante"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(480, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 15)
        Me.Label3.TabIndex = 490
        Me.Label3.Text = "Diseño Facturas (Opcional)"
        '
        'Descripcion_Abreviada
        '
        Me.Descripcion_Abreviada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Descripcion_Abreviada", True))
        Me.Descripcion_Abreviada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Descripcion_Abreviada.Location = New System.Drawing.Point(186, 36)
        Me.Descripcion_Abreviada.Name = "Descripcion_Abreviada"
        Me.Descripcion_Abreviada.Size = New System.Drawing.Size(158, 21)
        Me.Descripcion_Abreviada.TabIndex = 488
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(45, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 15)
        Me.Label1.TabIndex = 486
        Me.Label1.Text = "Descripción Abreviada"
        '
        'FacturasDeleteButton
        '
        Me.FacturasDeleteButton.CausesValidation = False
        Me.FacturasDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacturasDeleteButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.FacturasDeleteButton.Location = New System.Drawing.Point(865, 223)
        Me.FacturasDeleteButton.Name = "DisFacturasBorrar"
        Me.FacturasDeleteButton.Size = New System.Drawing.Size(30, 21)
        Me.FacturasDeleteButton.TabIndex = 471
        Me.FacturasDeleteButton.TabStop = False
        Me.FacturasDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FacturasDeleteButton.UseVisualStyleBackColor = True
        '
        'AlbaranesDeleteButton
        '
        Me.AlbaranesDeleteButton.CausesValidation = False
        Me.AlbaranesDeleteButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaranesDeleteButton.Image = Global.FormsBasicos.My.Resources.Resources.yvf
        Me.AlbaranesDeleteButton.Location = New System.Drawing.Point(865, 190)
        Me.AlbaranesDeleteButton.Name = "DisAlbaranesBorrar"
        Me.AlbaranesDeleteButton.Size = New System.Drawing.Size(30, 21)
        Me.AlbaranesDeleteButton.TabIndex = 470
        Me.AlbaranesDeleteButton.TabStop = False
        Me.AlbaranesDeleteButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlbaranesDeleteButton.UseVisualStyleBackColor = True
        '
        'ModifContadores
        '
        Me.ModifContadores.CausesValidation = False
        Me.ModifContadores.Cfg01_ControlEnlace = Nothing
        Me.ModifContadores.Cfg02_FormMto = Nothing
        Me.ModifContadores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifContadores.Location = New System.Drawing.Point(48, 136)
        Me.ModifContadores.Name = "ModifContadores"
        Me.ModifContadores.Size = New System.Drawing.Size(215, 26)
        Me.ModifContadores.TabIndex = 461
        Me.ModifContadores.TabStop = False
        Me.ModifContadores.Text = "Modificar Contador"
        Me.ModifContadores.UseVisualStyleBackColor = True
        '
        'ContadorDocumentosFormat
        '
        Me.ContadorDocumentosFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContadorDocumentosFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contador_Documentos", True))
        Me.ContadorDocumentosFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ContadorDocumentosFormat.Location = New System.Drawing.Point(186, 99)
        Me.ContadorDocumentosFormat.Name = "Contador_Facturas"
        Me.ContadorDocumentosFormat.Size = New System.Drawing.Size(77, 21)
        Me.ContadorDocumentosFormat.TabIndex = 432
        Me.ContadorDocumentosFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ContadorDocumentosFormat.Value = Nothing
        Me.ContadorDocumentosFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'IvaGroupBox
        '
        Me.IvaGroupBox.Controls.Add(Me.BuscarIva)
        Me.IvaGroupBox.Controls.Add(Me.Tipo_Iva)
        Me.IvaGroupBox.Controls.Add(Me.IvaLabel)
        Me.IvaGroupBox.Controls.Add(Me.CodIvaLabel)
        Me.IvaGroupBox.Controls.Add(Me.Iva_Incluido)
        Me.IvaGroupBox.Controls.Add(Me.IvaGeneral_IvaArticulo)
        Me.IvaGroupBox.Location = New System.Drawing.Point(6, 278)
        Me.IvaGroupBox.Name = "GroupBoxIVA"
        Me.IvaGroupBox.Size = New System.Drawing.Size(445, 96)
        Me.IvaGroupBox.TabIndex = 427
        Me.IvaGroupBox.TabStop = False
        '
        'BuscarIva
        '
        Me.BuscarIva.CausesValidation = False
        Me.BuscarIva.Cfg01_ControlEnlace = Nothing
        Me.BuscarIva.Cfg02_TablaSQL = Nothing
        Me.BuscarIva.Cfg03_ColumnasSQL = "*"
        Me.BuscarIva.Cfg04_WhereSQL = ""
        Me.BuscarIva.Cfg05_OrderBySQL = ""
        Me.BuscarIva.Cfg06_Enlazado_A_Clave = False
        Me.BuscarIva.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarIva.Location = New System.Drawing.Point(280, 64)
        Me.BuscarIva.Name = "BuscarIva"
        Me.BuscarIva.Size = New System.Drawing.Size(35, 21)
        Me.BuscarIva.TabIndex = 474
        Me.BuscarIva.TabStop = False
        Me.BuscarIva.Text = "..."
        Me.BuscarIva.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarIva.UseVisualStyleBackColor = True
        '
        'Tipo_Iva
        '
        Me.Tipo_Iva.AutoSize = False
        Me.Tipo_Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Tipo_Iva", True))
        Me.Tipo_Iva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tipo_Iva.Location = New System.Drawing.Point(236, 64)
        Me.Tipo_Iva.Name = "Tipo_Iva"
        Me.Tipo_Iva.Size = New System.Drawing.Size(38, 21)
        Me.Tipo_Iva.TabIndex = 474
        Me.Tipo_Iva.Value = Nothing
        '
        'IvaLabel
        '
        Me.IvaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IvaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IvaLabel.Cfg01_ControlEnlace = Nothing
        Me.IvaLabel.cfg02_TablaLectura = Nothing
        Me.IvaLabel.cfg03_ColumnaLectura = Nothing
        Me.IvaLabel.cfg04_ColumnaMostrar = Nothing
        Me.IvaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.IvaLabel.Location = New System.Drawing.Point(319, 64)
        Me.IvaLabel.Name = "LblIva"
        Me.IvaLabel.Size = New System.Drawing.Size(105, 21)
        Me.IvaLabel.TabIndex = 468
        Me.IvaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IvaLabel.UseMnemonic = False
        '
        'CodIvaLabel
        '
        Me.CodIvaLabel.AutoSize = True
        Me.CodIvaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodIvaLabel.Location = New System.Drawing.Point(165, 67)
        Me.CodIvaLabel.Name = "LblCodIva"
        Me.CodIvaLabel.Size = New System.Drawing.Size(65, 15)
        Me.CodIvaLabel.TabIndex = 416
        Me.CodIvaLabel.Text = "Código Iva"
        '
        'Iva_Incluido
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Iva_Incluido.Appearance = Appearance1
        Me.Iva_Incluido.BackColor = System.Drawing.Color.Transparent
        Me.Iva_Incluido.BitAsociado = 0
        Me.Iva_Incluido.BloquearEdicion = False
        Me.Iva_Incluido.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Iva_Incluido.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Iva_Incluido", True))
        Me.Iva_Incluido.Location = New System.Drawing.Point(27, 21)
        Me.Iva_Incluido.Name = "Iva_Incluido"
        Me.Iva_Incluido.Size = New System.Drawing.Size(118, 20)
        Me.Iva_Incluido.TabIndex = 9
        Me.Iva_Incluido.Text = "IVA Incluido"
        '
        'IvaGeneral_IvaArticulo
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.IvaGeneral_IvaArticulo.Appearance = Appearance3
        Me.IvaGeneral_IvaArticulo.BackColor = System.Drawing.Color.Transparent
        Me.IvaGeneral_IvaArticulo.BloquearEdicion = False
        Me.IvaGeneral_IvaArticulo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.IvaGeneral_IvaArticulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "IvaGeneral_IvaArticulo", True))
        Me.IvaGeneral_IvaArticulo.ItemAppearance = IvaGeneral_IvaArticulo_Appearance
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "IVA por Artículo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "IVA General"
        Me.IvaGeneral_IvaArticulo.Items.Add(ValueListItem1)
        Me.IvaGeneral_IvaArticulo.Items.Add(ValueListItem2)
        Me.IvaGeneral_IvaArticulo.ItemSpacingHorizontal = 2
        Me.IvaGeneral_IvaArticulo.ItemSpacingVertical = 2
        Me.IvaGeneral_IvaArticulo.Location = New System.Drawing.Point(27, 47)
        Me.IvaGeneral_IvaArticulo.Name = "IvaGeneral_IvaArticulo"
        Me.IvaGeneral_IvaArticulo.Size = New System.Drawing.Size(132, 35)
        Me.IvaGeneral_IvaArticulo.TabIndex = 11
        Me.IvaGeneral_IvaArticulo.TextIndentation = 2
        '
        'FacturasButton
        '
        Me.FacturasButton.CausesValidation = False
        Me.FacturasButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacturasButton.Location = New System.Drawing.Point(830, 223)
        Me.FacturasButton.Name = "DisFacturas"
        Me.FacturasButton.Size = New System.Drawing.Size(33, 21)
        Me.FacturasButton.TabIndex = 411
        Me.FacturasButton.TabStop = False
        Me.FacturasButton.Text = "..."
        Me.FacturasButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FacturasButton.UseVisualStyleBackColor = True
        '
        'AlbaranesButton
        '
        Me.AlbaranesButton.CausesValidation = False
        Me.AlbaranesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlbaranesButton.Location = New System.Drawing.Point(830, 190)
        Me.AlbaranesButton.Name = "DisAlbaranes"
        Me.AlbaranesButton.Size = New System.Drawing.Size(33, 21)
        Me.AlbaranesButton.TabIndex = 410
        Me.AlbaranesButton.TabStop = False
        Me.AlbaranesButton.Text = "..."
        Me.AlbaranesButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlbaranesButton.UseVisualStyleBackColor = True
        '
        'Diseno_Facturas
        '
        Me.Diseno_Facturas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Facturas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Facturas.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Facturas.cfg02_TablaLectura = Nothing
        Me.Diseno_Facturas.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Facturas.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Facturas.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Diseno_Facturas", True))
        Me.Diseno_Facturas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Diseno_Facturas.Location = New System.Drawing.Point(654, 223)
        Me.Diseno_Facturas.Name = "Diseno_Facturas"
        Me.Diseno_Facturas.Size = New System.Drawing.Size(170, 21)
        Me.Diseno_Facturas.TabIndex = 408
        Me.Diseno_Facturas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Diseno_Facturas.UseMnemonic = False
        '
        'Diseno_Albaranes
        '
        Me.Diseno_Albaranes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Albaranes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Albaranes.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Albaranes.cfg02_TablaLectura = Nothing
        Me.Diseno_Albaranes.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Albaranes.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Albaranes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeriesBindingSource, "Diseno_Albaranes", True))
        Me.Diseno_Albaranes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Diseno_Albaranes.Location = New System.Drawing.Point(654, 190)
        Me.Diseno_Albaranes.Name = "Diseno_Albaranes"
        Me.Diseno_Albaranes.Size = New System.Drawing.Size(170, 21)
        Me.Diseno_Albaranes.TabIndex = 407
        Me.Diseno_Albaranes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Diseno_Albaranes.UseMnemonic = False
        '
        'DisFacturaLabel
        '
        Me.DisFacturaLabel.AutoSize = True
        Me.DisFacturaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisFacturaLabel.Location = New System.Drawing.Point(480, 226)
        Me.DisFacturaLabel.Name = "DisfacturaLabel"
        Me.DisFacturaLabel.Size = New System.Drawing.Size(99, 15)
        Me.DisFacturaLabel.TabIndex = 18
        Me.DisFacturaLabel.Text = "Diseño Facturas"
        '
        'DisAlbaranesLabel
        '
        Me.DisAlbaranesLabel.AutoSize = True
        Me.DisAlbaranesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisAlbaranesLabel.Location = New System.Drawing.Point(480, 193)
        Me.DisAlbaranesLabel.Name = "DisAlbaLabel"
        Me.DisAlbaranesLabel.Size = New System.Drawing.Size(107, 15)
        Me.DisAlbaranesLabel.TabIndex = 16
        Me.DisAlbaranesLabel.Text = "Diseño Albaranes"
        '
        'NumeroDocumentoLabel
        '
        Me.NumeroDocumentoLabel.AutoSize = True
        Me.NumeroDocumentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroDocumentoLabel.Location = New System.Drawing.Point(45, 102)
        Me.NumeroDocumentoLabel.Name = "Numfacturalabel"
        Me.NumeroDocumentoLabel.Size = New System.Drawing.Size(137, 15)
        Me.NumeroDocumentoLabel.TabIndex = 6
        Me.NumeroDocumentoLabel.Text = "Número de Documento"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.Label6)
        Me.UltraTabPageControl1.Controls.Add(Me.IvaGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(927, 466)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.AplicarCtaPorArticulo)
        Me.GroupBox2.Controls.Add(Me.SerieContaplus)
        Me.GroupBox2.Controls.Add(Me.Cta_Propinas)
        Me.GroupBox2.Controls.Add(Me.Cta_Ventas)
        Me.GroupBox2.Controls.Add(Me.SerieTextLabel)
        Me.GroupBox2.Controls.Add(Me.CtaPropinasLabel)
        Me.GroupBox2.Controls.Add(Me.CtaVentasLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(921, 257)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(517, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 14)
        Me.Label8.TabIndex = 464
        Me.Label8.Text = "(Contaplus / Sage50)"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Contador_TicketsAgrupados)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.AgruparCantidad)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.RupturaCliente)
        Me.GroupBox3.Controls.Add(Me.TB_Cta_ClientesLabel)
        Me.GroupBox3.Controls.Add(Me.Cta_Clientes)
        Me.GroupBox3.Controls.Add(Me.Separado_Agrupado)
        Me.GroupBox3.Controls.Add(Me.CtaClienteGeneral_Propia)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(18, 83)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(883, 160)
        Me.GroupBox3.TabIndex = 98
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Opciones para Facturas Simplificadas"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(499, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 14)
        Me.Label9.TabIndex = 464
        Me.Label9.Text = "(Sage50 / Sage200)"
        '
        'Contador_TicketsAgrupados
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.FontData.BoldAsString = "False"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 8.0!
        Me.Contador_TicketsAgrupados.Appearance = Appearance9
        Me.Contador_TicketsAgrupados.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Contador_TicketsAgrupados", True))
        Me.Contador_TicketsAgrupados.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contador_TicketsAgrupados.Location = New System.Drawing.Point(700, 100)
        Me.Contador_TicketsAgrupados.Name = "Contador_TicketsAgrupados"
        Me.Contador_TicketsAgrupados.Size = New System.Drawing.Size(100, 21)
        Me.Contador_TicketsAgrupados.TabIndex = 97
        Me.Contador_TicketsAgrupados.Value = Nothing
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(498, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(178, 18)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Contador Asientos Agrupados"
        '
        'AgruparCantidad
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.FontData.BoldAsString = "False"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Me.AgruparCantidad.Appearance = Appearance10
        Me.AgruparCantidad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "AgruparCantidad", True))
        Me.AgruparCantidad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgruparCantidad.Location = New System.Drawing.Point(287, 123)
        Me.AgruparCantidad.Name = "AgruparCantidad"
        Me.AgruparCantidad.Size = New System.Drawing.Size(100, 21)
        Me.AgruparCantidad.TabIndex = 92
        Me.AgruparCantidad.Value = Nothing
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(123, 121)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(126, 34)
        Me.Label25.TabIndex = 91
        Me.Label25.Text = "Agrupar en Cantidad Inferior o Igual a"
        '
        'RupturaCliente
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.RupturaCliente.Appearance = Appearance4
        Me.RupturaCliente.BackColor = System.Drawing.Color.Transparent
        Me.RupturaCliente.BitAsociado = 0
        Me.RupturaCliente.BloquearEdicion = False
        Me.RupturaCliente.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RupturaCliente.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "RupturaCliente", True))
        Me.RupturaCliente.Location = New System.Drawing.Point(123, 98)
        Me.RupturaCliente.Name = "RupturaCliente"
        Me.RupturaCliente.Size = New System.Drawing.Size(177, 20)
        Me.RupturaCliente.TabIndex = 93
        Me.RupturaCliente.Text = "Ruptura por Cliente"
        '
        'TB_Cta_ClientesLabel
        '
        Me.TB_Cta_ClientesLabel.ForeColor = System.Drawing.Color.Black
        Me.TB_Cta_ClientesLabel.Location = New System.Drawing.Point(84, 20)
        Me.TB_Cta_ClientesLabel.Name = "TB_Cta_ClientesLabel"
        Me.TB_Cta_ClientesLabel.Size = New System.Drawing.Size(180, 31)
        Me.TB_Cta_ClientesLabel.TabIndex = 0
        Me.TB_Cta_ClientesLabel.Text = "Cta. Puente para Ventas (Sustitución de Cta. Cliente)"
        '
        'Cta_Clientes
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.FontData.SizeInPoints = 8.0!
        Me.Cta_Clientes.Appearance = Appearance7
        Me.Cta_Clientes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Cta_Clientes", True))
        Me.Cta_Clientes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Clientes.Location = New System.Drawing.Point(287, 25)
        Me.Cta_Clientes.Name = "Cta_Clientes"
        Me.Cta_Clientes.Size = New System.Drawing.Size(132, 21)
        Me.Cta_Clientes.TabIndex = 91
        '
        'Separado_Agrupado
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Separado_Agrupado.Appearance = Appearance8
        Me.Separado_Agrupado.BackColor = System.Drawing.Color.Transparent
        Me.Separado_Agrupado.BloquearEdicion = False
        Me.Separado_Agrupado.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Separado_Agrupado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Separado_Agrupado", True))
        Me.Separado_Agrupado.ItemAppearance = Separado_Agrupado_ItemAppearance
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        ValueListItem3.Appearance = Appearance17
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Traspasar Asientos Separados"
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance16
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Traspasar Asientos Agrupados"
        Me.Separado_Agrupado.Items.Add(ValueListItem3)
        Me.Separado_Agrupado.Items.Add(ValueListItem4)
        Me.Separado_Agrupado.ItemSpacingHorizontal = 2
        Me.Separado_Agrupado.ItemSpacingVertical = 2
        Me.Separado_Agrupado.Location = New System.Drawing.Point(87, 63)
        Me.Separado_Agrupado.Name = "Separado_Agrupado"
        Me.Separado_Agrupado.Size = New System.Drawing.Size(213, 32)
        Me.Separado_Agrupado.TabIndex = 91
        Me.Separado_Agrupado.TextIndentation = 2
        '
        'CtaClienteGeneral_Propia
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CtaClienteGeneral_Propia.Appearance = Appearance5
        Me.CtaClienteGeneral_Propia.BackColor = System.Drawing.Color.Transparent
        Me.CtaClienteGeneral_Propia.BloquearEdicion = False
        Me.CtaClienteGeneral_Propia.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CtaClienteGeneral_Propia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "CtaClienteGeneral_Propia", True))
        Me.CtaClienteGeneral_Propia.ItemAppearance = CtaProveeGeneral_Propia_ItemAppearance
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Cuenta General"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Cuenta Propia del Cliente"
        Me.CtaClienteGeneral_Propia.Items.Add(ValueListItem5)
        Me.CtaClienteGeneral_Propia.Items.Add(ValueListItem6)
        Me.CtaClienteGeneral_Propia.Location = New System.Drawing.Point(501, 38)
        Me.CtaClienteGeneral_Propia.Name = "CtaClienteGeneral_Propia"
        Me.CtaClienteGeneral_Propia.Size = New System.Drawing.Size(190, 32)
        Me.CtaClienteGeneral_Propia.TabIndex = 95
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(499, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 15)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = "Para Documentos con Cliente Asignado..."
        '
        'AplicarCtaPorArticulo
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.AplicarCtaPorArticulo.Appearance = Appearance6
        Me.AplicarCtaPorArticulo.BackColor = System.Drawing.Color.Transparent
        Me.AplicarCtaPorArticulo.BitAsociado = 0
        Me.AplicarCtaPorArticulo.BloquearEdicion = False
        Me.AplicarCtaPorArticulo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.AplicarCtaPorArticulo.CheckedAppearance = Appearance12
        Me.AplicarCtaPorArticulo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "AplicarCtaPorArticulo", True))
        Me.AplicarCtaPorArticulo.Location = New System.Drawing.Point(520, 52)
        Me.AplicarCtaPorArticulo.Name = "AplicarCtaPorArticulo"
        Me.AplicarCtaPorArticulo.Size = New System.Drawing.Size(247, 16)
        Me.AplicarCtaPorArticulo.TabIndex = 97
        Me.AplicarCtaPorArticulo.Text = "Aplicar Cuenta de Ventas Por Artículo"
        '
        'SerieContaplus
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.FontData.BoldAsString = "False"
        Appearance11.FontData.SizeInPoints = 8.0!
        Me.SerieContaplus.Appearance = Appearance11
        Me.SerieContaplus.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "SerieContaplus", True))
        Me.SerieContaplus.Location = New System.Drawing.Point(718, 20)
        Me.SerieContaplus.Name = "SerieContaplus"
        Me.SerieContaplus.Size = New System.Drawing.Size(49, 21)
        Me.SerieContaplus.TabIndex = 91
        '
        'Cta_Propinas
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Appearance13.FontData.BoldAsString = "False"
        Appearance13.FontData.SizeInPoints = 8.0!
        Me.Cta_Propinas.Appearance = Appearance13
        Me.Cta_Propinas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Cta_Propinas", True))
        Me.Cta_Propinas.Location = New System.Drawing.Point(303, 47)
        Me.Cta_Propinas.Name = "Cta_Propinas"
        Me.Cta_Propinas.Size = New System.Drawing.Size(132, 21)
        Me.Cta_Propinas.TabIndex = 91
        '
        'Cta_Ventas
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Appearance15.FontData.BoldAsString = "False"
        Appearance15.FontData.SizeInPoints = 8.0!
        Me.Cta_Ventas.Appearance = Appearance15
        Me.Cta_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Cta_Ventas", True))
        Me.Cta_Ventas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Ventas.Location = New System.Drawing.Point(303, 20)
        Me.Cta_Ventas.Name = "Cta_Ventas"
        Me.Cta_Ventas.Size = New System.Drawing.Size(132, 21)
        Me.Cta_Ventas.TabIndex = 91
        '
        'SerieTextLabel
        '
        Me.SerieTextLabel.ForeColor = System.Drawing.Color.Black
        Me.SerieTextLabel.Location = New System.Drawing.Point(517, 22)
        Me.SerieTextLabel.Name = "TB_SerieLabel"
        Me.SerieTextLabel.Size = New System.Drawing.Size(162, 20)
        Me.SerieTextLabel.TabIndex = 6
        Me.SerieTextLabel.Text = "Número de Serie"
        '
        'CtaPropinasLabel
        '
        Me.CtaPropinasLabel.AutoSize = True
        Me.CtaPropinasLabel.ForeColor = System.Drawing.Color.Black
        Me.CtaPropinasLabel.Location = New System.Drawing.Point(102, 49)
        Me.CtaPropinasLabel.Name = "TB_Cta_PropinasLabel"
        Me.CtaPropinasLabel.Size = New System.Drawing.Size(162, 15)
        Me.CtaPropinasLabel.TabIndex = 4
        Me.CtaPropinasLabel.Text = "Cta. al Haber para Propinas"
        '
        'CtaVentasLabel
        '
        Me.CtaVentasLabel.AutoSize = True
        Me.CtaVentasLabel.ForeColor = System.Drawing.Color.Black
        Me.CtaVentasLabel.Location = New System.Drawing.Point(102, 22)
        Me.CtaVentasLabel.Name = "TB_Cta_VentasLabel"
        Me.CtaVentasLabel.Size = New System.Drawing.Size(106, 15)
        Me.CtaVentasLabel.TabIndex = 2
        Me.CtaVentasLabel.Text = "Cuenta de Ventas"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(72, 276)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Tablas de Iva"
        '
        'IvaGrid
        '
        Me.IvaGrid.ArribaAbajo = False
        Me.IvaGrid.AsignarLayoutEdicion = True
        Me.IvaGrid.AsignarLayoutLectura = False
        Me.IvaGrid.BloquearEdicion = False
        Me.IvaGrid.DataSource = Me.IvaBindingSource
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Appearance = Appearance43
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.IvaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.IvaGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.IvaGrid.DisplayLayout.MaxRowScrollRegions = 1
        GridIva_DisplayLayout_Override_ActiveRowAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        GridIva_DisplayLayout_Override_ActiveRowAppearance.ForeColor = System.Drawing.Color.Black
        Me.IvaGrid.DisplayLayout.Override.ActiveRowAppearance = GridIva_DisplayLayout_Override_ActiveRowAppearance
        GridIva_DisplayLayout_Override_FixedRowAppearance.BackColor = System.Drawing.Color.White
        GridIva_DisplayLayout_Override_FixedRowAppearance.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.IvaGrid.DisplayLayout.Override.FixedRowAppearance = GridIva_DisplayLayout_Override_FixedRowAppearance
        GridIva_DisplayLayout_Override_HeaderAppearance.BackColor = System.Drawing.Color.White
        GridIva_DisplayLayout_Override_HeaderAppearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        GridIva_DisplayLayout_Override_HeaderAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        GridIva_DisplayLayout_Override_HeaderAppearance.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.IvaGrid.DisplayLayout.Override.HeaderAppearance = GridIva_DisplayLayout_Override_HeaderAppearance
        GridIva_DisplayLayout_Override_RowAlternateAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Override.RowAlternateAppearance = GridIva_DisplayLayout_Override_RowAlternateAppearance
        GridIva_DisplayLayout_Override_RowAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Override.RowAppearance = GridIva_DisplayLayout_Override_RowAppearance
        GridIva_DisplayLayout_Override_RowSelectorAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IvaGrid.DisplayLayout.Override.RowSelectorAppearance = GridIva_DisplayLayout_Override_RowSelectorAppearance
        GridIva_DisplayLayout_ScrollBarLook_Appearance.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        GridIva_DisplayLayout_ScrollBarLook.Appearance = GridIva_DisplayLayout_ScrollBarLook_Appearance
        GridIva_DisplayLayout_ScrollBarLook_ThumbAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        GridIva_DisplayLayout_ScrollBarLook.ThumbAppearance = GridIva_DisplayLayout_ScrollBarLook_ThumbAppearance
        GridIva_DisplayLayout_ScrollBarLook_TrackAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        GridIva_DisplayLayout_ScrollBarLook.TrackAppearance = GridIva_DisplayLayout_ScrollBarLook_TrackAppearance
        Me.IvaGrid.DisplayLayout.ScrollBarLook = GridIva_DisplayLayout_ScrollBarLook
        Me.IvaGrid.Location = New System.Drawing.Point(39, 292)
        Me.IvaGrid.Name = "GridIva"
        Me.IvaGrid.Size = New System.Drawing.Size(843, 164)
        Me.IvaGrid.TabIndex = 4
        '
        'IvaBindingSource
        '
        Me.IvaBindingSource.DataMember = "FK_SeriesTpv_IvasPGC_SeriesTpv"
        Me.IvaBindingSource.DataSource = Me.SeriesBindingSource
        '
        'SerieLabel
        '
        Me.SerieLabel.AutoSize = True
        Me.SerieLabel.BackColor = System.Drawing.Color.Transparent
        Me.SerieLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieLabel.Location = New System.Drawing.Point(14, 17)
        Me.SerieLabel.Name = "SerieLabel"
        Me.SerieLabel.Size = New System.Drawing.Size(102, 15)
        Me.SerieLabel.TabIndex = 2
        Me.SerieLabel.Text = "Número de Serie"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(306, 17)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 4
        Me.DescripcionLabel.Text = "Descripción"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(256, 13)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 81
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(387, 13)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(338, 22)
        Me.Descripcion.TabIndex = 5
        '
        'Serie
        '
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(122, 13)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(128, 22)
        Me.Serie.TabIndex = 3
        '
        'MainTabs
        '
        Appearance58.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance58
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance59.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance59.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance59.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance59.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance59.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance59
        Appearance60.BackColor = System.Drawing.Color.White
        Appearance60.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance60.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance60.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance60.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance60.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance60
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(9, 66)
        Me.MainTabs.Name = "Marco"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(931, 492)
        Me.MainTabs.TabIndex = 33
        UltraTab1.Key = "Ventas"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Configuración Traspaso Contable"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(927, 466)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Serie_Inactiva)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.SerieLabel)
        Me.Panel1.Controls.Add(Me.Serie)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Location = New System.Drawing.Point(9, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 51)
        Me.Panel1.TabIndex = 34
        '
        'Serie_Inactiva
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.Serie_Inactiva.Appearance = Appearance14
        Me.Serie_Inactiva.BackColor = System.Drawing.Color.Transparent
        Me.Serie_Inactiva.BitAsociado = 0
        Me.Serie_Inactiva.BloquearEdicion = False
        Me.Serie_Inactiva.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Serie_Inactiva.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SeriesBindingSource, "Serie_Inactiva", True))
        Me.Serie_Inactiva.Location = New System.Drawing.Point(731, 15)
        Me.Serie_Inactiva.Name = "Serie_Inactiva"
        Me.Serie_Inactiva.Size = New System.Drawing.Size(185, 20)
        Me.Serie_Inactiva.TabIndex = 83
        Me.Serie_Inactiva.Text = "Serie Oculta en Búsquedas"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.MainTabs)
        Me.Panel2.Location = New System.Drawing.Point(7, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(948, 576)
        Me.Panel2.TabIndex = 35
        '
        'NifForzadoBox
        '
        Me.NifForzadoBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SeriesBindingSource, "VendedorNIF", True))
        Me.NifForzadoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NifForzadoBox.Location = New System.Drawing.Point(200, 188)
        Me.NifForzadoBox.Name = "NIF_ForzadoVendedor"
        Me.NifForzadoBox.Size = New System.Drawing.Size(158, 21)
        Me.NifForzadoBox.TabIndex = 508
        '
        'NifForzadoLabel
        '
        Me.NifForzadoLabel.AutoSize = True
        Me.NifForzadoLabel.BackColor = System.Drawing.Color.Transparent
        Me.NifForzadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifForzadoLabel.Location = New System.Drawing.Point(45, 191)
        Me.NifForzadoLabel.Name = "lblNIF_ForzadoVendedor"
        Me.NifForzadoLabel.Size = New System.Drawing.Size(143, 15)
        Me.NifForzadoLabel.TabIndex = 507
        Me.NifForzadoLabel.Text = "NIF forzado de vendedor"
        '
        'SeriesTpvForm
        '
        Me.ClientSize = New System.Drawing.Size(958, 634)
        Me.Name = "FormSeriesTpv"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo_Documento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion_Abreviada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IvaGroupBox.ResumeLayout(False)
        Me.IvaGroupBox.PerformLayout()
        CType(Me.Tipo_Iva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaGeneral_IvaArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Contador_TicketsAgrupados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgruparCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Clientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Separado_Agrupado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CtaClienteGeneral_Propia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieContaplus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Propinas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IvaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.NifForzadoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Serie As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FacturasButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AlbaranesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_Facturas As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Diseno_Albaranes As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents IvaGeneral_IvaArticulo As CapaUtil.TellaNoEditorOption
    Friend WithEvents Iva_Incluido As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents IvaGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ContadorDocumentosFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ModifContadores As CapaUtil.TellaNoBotonMto
    Friend WithEvents NumeroDocumentoLabel As System.Windows.Forms.Label
    Friend WithEvents DisAlbaranesLabel As System.Windows.Forms.Label
    Friend WithEvents FacturasDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AlbaranesDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents DisFacturaLabel As System.Windows.Forms.Label
    Friend WithEvents IvaLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CodIvaLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarIva As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SeriesBindingSource As BindingSource
    Friend WithEvents SeriesDataSet As CapaDatos.DsSeriesTpv
    Friend WithEvents Label1 As Label
    Friend WithEvents Descripcion_Abreviada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DisSdoDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DisSdoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_SDO As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As Label
    Friend WithEvents ComprobanteDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FacturaOpcionalDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ComprobanteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FacturaOpcionalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_Comprobantes As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DisenoFacturasOpcionalBox As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TicketRegaloDeleteButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TicketRegaloButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Diseno_Ticket_Regalo As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As Label
    Friend WithEvents Tipo_Documento As CapaUtil.TellaNoEditorOption
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents AplicarCtaPorArticulo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RupturaCliente As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AgruparCantidad As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label25 As Label
    Friend WithEvents CtaClienteGeneral_Propia As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label11 As Label
    Friend WithEvents Separado_Agrupado As CapaUtil.TellaNoEditorOption
    Friend WithEvents SerieContaplus As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cta_Propinas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cta_Ventas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cta_Clientes As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SerieTextLabel As Label
    Friend WithEvents CtaPropinasLabel As Label
    Friend WithEvents CtaVentasLabel As Label
    Friend WithEvents TB_Cta_ClientesLabel As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents IvaGrid As CapaUtil.TellaNoGrid
    Friend WithEvents IvaBindingSource As BindingSource
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Contador_TicketsAgrupados As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Serie_Inactiva As CapaUtil.TellaNoEditorCheck
    Friend WithEvents NifForzadoBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NifForzadoLabel As Label
End Class
