<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FacturasSustitutivasForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_FacturaSustituida")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_FacturaSustituida")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Con_Propina")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendedorNIF")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.Serie = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubstituteInvoiceData = New CapaDatos.DsFacturasSustitutivas()
        Me.ClienteMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.ClienteSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.NumeroSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LabelCodigoCliente = New System.Windows.Forms.Label()
        Me.Codigo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.LabelFecha = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoEditorFecha()
        Me.LabelNumero = New System.Windows.Forms.Label()
        Me.Numero = New CapaUtil.TellaNoEditorNumerico()
        Me.LabelSerie = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SeriesNumberGroupBox = New System.Windows.Forms.GroupBox()
        Me.TotalsGroupBox = New System.Windows.Forms.GroupBox()
        Me.TipAmount = New CapaUtil.TellaNoLabelFormat()
        Me.LabelPropina = New System.Windows.Forms.Label()
        Me.TotalAmount = New CapaUtil.TellaNoLabelFormat()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.TotalWithTip = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Ivas = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Bases = New CapaUtil.TellaNoLabelFormat()
        Me.VatAmount5 = New CapaUtil.TellaNoLabelFormat()
        Me.VatAmount4 = New CapaUtil.TellaNoLabelFormat()
        Me.VatAmount3 = New CapaUtil.TellaNoLabelFormat()
        Me.VatAmount2 = New CapaUtil.TellaNoLabelFormat()
        Me.VatAmount1 = New CapaUtil.TellaNoLabelFormat()
        Me.VatPercent5 = New CapaUtil.TellaNoLabelFormat()
        Me.VatPercent4 = New CapaUtil.TellaNoLabelFormat()
        Me.VatPercent3 = New CapaUtil.TellaNoLabelFormat()
        Me.VatPercent2 = New CapaUtil.TellaNoLabelFormat()
        Me.VatPercent1 = New CapaUtil.TellaNoLabelFormat()
        Me.Base5 = New CapaUtil.TellaNoLabelFormat()
        Me.Base4 = New CapaUtil.TellaNoLabelFormat()
        Me.Base3 = New CapaUtil.TellaNoLabelFormat()
        Me.Base2 = New CapaUtil.TellaNoLabelFormat()
        Me.Base1 = New CapaUtil.TellaNoLabelFormat()
        Me.LabelTotalConPropina = New System.Windows.Forms.Label()
        Me.LabelTotalIva = New System.Windows.Forms.Label()
        Me.LabelTotalBases = New System.Windows.Forms.Label()
        Me.LabelImporteIva = New System.Windows.Forms.Label()
        Me.LabelPctIva = New System.Windows.Forms.Label()
        Me.LabelBase = New System.Windows.Forms.Label()
        Me.SubstitutedInvoicesGroupBox = New System.Windows.Forms.GroupBox()
        Me.DefaultSeriesSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DefaultSeries = New CapaUtil.TellaNoEditorTexto()
        Me.LabelSeriePorDefecto = New System.Windows.Forms.Label()
        Me.GridFacturasSustitutivas_Lineas = New CapaUtil.TellaNoGrid()
        Me.InvoiceLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.LblAviso = New System.Windows.Forms.Label()
        Me.Email = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelPais = New System.Windows.Forms.Label()
        Me.Nombre_Cliente = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.LabelFiscalName = New System.Windows.Forms.Label()
        Me.LabelTipoDocumento = New System.Windows.Forms.Label()
        Me.Direccion_Cliente = New CapaUtil.TellaNoEditorTexto()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.LabelAddress = New System.Windows.Forms.Label()
        Me.PoblacionMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.CP_Cliente = New CapaUtil.TellaNoEditorTexto()
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LabelPostalCode = New System.Windows.Forms.Label()
        Me.LabelNIF = New System.Windows.Forms.Label()
        Me.Poblacion_Cliente = New CapaUtil.TellaNoEditorTexto()
        Me.NIF_Cliente = New CapaUtil.TellaNoEditorTexto()
        Me.LabelPoblacion = New System.Windows.Forms.Label()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PrintDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PrintInvoiceMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneratePdfMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneratePdfAndEmailMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultDocsButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InvoiceHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubstituteInvoiceData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SeriesNumberGroupBox.SuspendLayout()
        Me.TotalsGroupBox.SuspendLayout()
        Me.SubstitutedInvoicesGroupBox.SuspendLayout()
        CType(Me.DefaultSeries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridFacturasSustitutivas_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientGroupBox.SuspendLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NIF_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(986, 703)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(136, 21)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(35, 20)
        Me.BuscarSerie.TabIndex = 429
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = "..."
        Me.BuscarSerie.UseVisualStyleBackColor = True
        '
        'Serie
        '
        Me.Serie.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Serie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Serie", True))
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(65, 21)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(65, 20)
        Me.Serie.TabIndex = 428
        Me.Serie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Serie.Value = Nothing
        Me.Serie.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceHeaderBindingSource
        '
        Me.InvoiceHeaderBindingSource.DataMember = "FacturasSustitutivas_Cabecera"
        Me.InvoiceHeaderBindingSource.DataSource = Me.SubstituteInvoiceData
        '
        'SubstituteInvoiceData
        '
        Me.SubstituteInvoiceData.DataSetName = "DsFacturasSustitutivas"
        Me.SubstituteInvoiceData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClienteMaintenanceButton
        '
        Me.ClienteMaintenanceButton.CausesValidation = False
        Me.ClienteMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteMaintenanceButton.Cfg02_FormMto = Nothing
        Me.ClienteMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteMaintenanceButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClienteMaintenanceButton.Location = New System.Drawing.Point(238, 22)
        Me.ClienteMaintenanceButton.Name = "MtoCliente"
        Me.ClienteMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.ClienteMaintenanceButton.TabIndex = 427
        Me.ClienteMaintenanceButton.TabStop = False
        Me.ClienteMaintenanceButton.Text = ">>"
        Me.ClienteMaintenanceButton.UseVisualStyleBackColor = True
        '
        'ClienteSearchButton
        '
        Me.ClienteSearchButton.CausesValidation = False
        Me.ClienteSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClienteSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClienteSearchButton.Cfg04_WhereSQL = ""
        Me.ClienteSearchButton.Cfg05_OrderBySQL = ""
        Me.ClienteSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClienteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteSearchButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClienteSearchButton.Location = New System.Drawing.Point(198, 21)
        Me.ClienteSearchButton.Name = "BuscarCliente"
        Me.ClienteSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.ClienteSearchButton.TabIndex = 418
        Me.ClienteSearchButton.TabStop = False
        Me.ClienteSearchButton.Text = "..."
        Me.ClienteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClienteSearchButton.UseVisualStyleBackColor = True
        '
        'NumeroSearchButton
        '
        Me.NumeroSearchButton.CausesValidation = False
        Me.NumeroSearchButton.Cfg01_ControlEnlace = Nothing
        Me.NumeroSearchButton.Cfg02_TablaSQL = Nothing
        Me.NumeroSearchButton.Cfg03_ColumnasSQL = "*"
        Me.NumeroSearchButton.Cfg04_WhereSQL = ""
        Me.NumeroSearchButton.Cfg05_OrderBySQL = ""
        Me.NumeroSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.NumeroSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroSearchButton.Location = New System.Drawing.Point(328, 20)
        Me.NumeroSearchButton.Name = "BuscarNumero"
        Me.NumeroSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.NumeroSearchButton.TabIndex = 411
        Me.NumeroSearchButton.TabStop = False
        Me.NumeroSearchButton.Text = "..."
        Me.NumeroSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NumeroSearchButton.UseVisualStyleBackColor = True
        '
        'LabelCodigoCliente
        '
        Me.LabelCodigoCliente.AutoSize = True
        Me.LabelCodigoCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCodigoCliente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCodigoCliente.Location = New System.Drawing.Point(6, 24)
        Me.LabelCodigoCliente.Name = "LabelCodigoCliente"
        Me.LabelCodigoCliente.Size = New System.Drawing.Size(47, 15)
        Me.LabelCodigoCliente.TabIndex = 12
        Me.LabelCodigoCliente.Text = "Codigo"
        '
        'Codigo_Cliente
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Appearance18.FontData.BoldAsString = "False"
        Me.Codigo_Cliente.Appearance = Appearance18
        Me.Codigo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Codigo_Cliente", True))
        Me.Codigo_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Cliente.Location = New System.Drawing.Point(125, 21)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(67, 21)
        Me.Codigo_Cliente.TabIndex = 13
        Me.Codigo_Cliente.Value = Nothing
        '
        'LabelFecha
        '
        Me.LabelFecha.AutoSize = True
        Me.LabelFecha.Location = New System.Drawing.Point(469, 24)
        Me.LabelFecha.Name = "LabelFecha"
        Me.LabelFecha.Size = New System.Drawing.Size(41, 15)
        Me.LabelFecha.TabIndex = 4
        Me.LabelFecha.Text = "Fecha"
        '
        'Fecha
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha.Appearance = Appearance19
        Me.Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Fecha", True))
        Me.Fecha.DataFilter = ZFiltroGridFecha3
        Me.Fecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha.Location = New System.Drawing.Point(528, 21)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(104, 21)
        Me.Fecha.TabIndex = 5
        '
        'LabelNumero
        '
        Me.LabelNumero.AutoSize = True
        Me.LabelNumero.Location = New System.Drawing.Point(199, 23)
        Me.LabelNumero.Name = "LabelNumero"
        Me.LabelNumero.Size = New System.Drawing.Size(52, 15)
        Me.LabelNumero.TabIndex = 2
        Me.LabelNumero.Text = "Número"
        '
        'Numero
        '
        Me.Numero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Numero", True))
        Me.Numero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Numero.Location = New System.Drawing.Point(257, 20)
        Me.Numero.Name = "Numero"
        Me.Numero.Size = New System.Drawing.Size(65, 21)
        Me.Numero.TabIndex = 3
        Me.Numero.Value = Nothing
        '
        'LabelSerie
        '
        Me.LabelSerie.AutoSize = True
        Me.LabelSerie.Location = New System.Drawing.Point(6, 24)
        Me.LabelSerie.Name = "LabelSerie"
        Me.LabelSerie.Size = New System.Drawing.Size(36, 15)
        Me.LabelSerie.TabIndex = 0
        Me.LabelSerie.Text = "Serie"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SeriesNumberGroupBox)
        Me.Panel1.Controls.Add(Me.TotalsGroupBox)
        Me.Panel1.Controls.Add(Me.SubstitutedInvoicesGroupBox)
        Me.Panel1.Controls.Add(Me.ClientGroupBox)
        Me.Panel1.Location = New System.Drawing.Point(10, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(970, 621)
        Me.Panel1.TabIndex = 33
        '
        'SeriesNumberGroupBox
        '
        Me.SeriesNumberGroupBox.Controls.Add(Me.Serie)
        Me.SeriesNumberGroupBox.Controls.Add(Me.Fecha)
        Me.SeriesNumberGroupBox.Controls.Add(Me.LabelNumero)
        Me.SeriesNumberGroupBox.Controls.Add(Me.LabelFecha)
        Me.SeriesNumberGroupBox.Controls.Add(Me.Numero)
        Me.SeriesNumberGroupBox.Controls.Add(Me.LabelSerie)
        Me.SeriesNumberGroupBox.Controls.Add(Me.NumeroSearchButton)
        Me.SeriesNumberGroupBox.Controls.Add(Me.BuscarSerie)
        Me.SeriesNumberGroupBox.Location = New System.Drawing.Point(13, 3)
        Me.SeriesNumberGroupBox.Name = "GroupBoxSerieNumero"
        Me.SeriesNumberGroupBox.Size = New System.Drawing.Size(943, 56)
        Me.SeriesNumberGroupBox.TabIndex = 551
        Me.SeriesNumberGroupBox.TabStop = False
        '
        'TotalsGroupBox
        '
        Me.TotalsGroupBox.Controls.Add(Me.TipAmount)
        Me.TotalsGroupBox.Controls.Add(Me.LabelPropina)
        Me.TotalsGroupBox.Controls.Add(Me.TotalAmount)
        Me.TotalsGroupBox.Controls.Add(Me.LabelTotal)
        Me.TotalsGroupBox.Controls.Add(Me.TotalWithTip)
        Me.TotalsGroupBox.Controls.Add(Me.Total_Ivas)
        Me.TotalsGroupBox.Controls.Add(Me.Total_Bases)
        Me.TotalsGroupBox.Controls.Add(Me.VatAmount5)
        Me.TotalsGroupBox.Controls.Add(Me.VatAmount4)
        Me.TotalsGroupBox.Controls.Add(Me.VatAmount3)
        Me.TotalsGroupBox.Controls.Add(Me.VatAmount2)
        Me.TotalsGroupBox.Controls.Add(Me.VatAmount1)
        Me.TotalsGroupBox.Controls.Add(Me.VatPercent5)
        Me.TotalsGroupBox.Controls.Add(Me.VatPercent4)
        Me.TotalsGroupBox.Controls.Add(Me.VatPercent3)
        Me.TotalsGroupBox.Controls.Add(Me.VatPercent2)
        Me.TotalsGroupBox.Controls.Add(Me.VatPercent1)
        Me.TotalsGroupBox.Controls.Add(Me.Base5)
        Me.TotalsGroupBox.Controls.Add(Me.Base4)
        Me.TotalsGroupBox.Controls.Add(Me.Base3)
        Me.TotalsGroupBox.Controls.Add(Me.Base2)
        Me.TotalsGroupBox.Controls.Add(Me.Base1)
        Me.TotalsGroupBox.Controls.Add(Me.LabelTotalConPropina)
        Me.TotalsGroupBox.Controls.Add(Me.LabelTotalIva)
        Me.TotalsGroupBox.Controls.Add(Me.LabelTotalBases)
        Me.TotalsGroupBox.Controls.Add(Me.LabelImporteIva)
        Me.TotalsGroupBox.Controls.Add(Me.LabelPctIva)
        Me.TotalsGroupBox.Controls.Add(Me.LabelBase)
        Me.TotalsGroupBox.Location = New System.Drawing.Point(490, 343)
        Me.TotalsGroupBox.Name = "GroupBoxTotales"
        Me.TotalsGroupBox.Size = New System.Drawing.Size(466, 258)
        Me.TotalsGroupBox.TabIndex = 550
        Me.TotalsGroupBox.TabStop = False
        '
        'TipAmount
        '
        Me.TipAmount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TipAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TipAmount.Location = New System.Drawing.Point(352, 168)
        Me.TipAmount.Name = "Propina"
        Me.TipAmount.Size = New System.Drawing.Size(107, 22)
        Me.TipAmount.TabIndex = 559
        Me.TipAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TipAmount.Value = Nothing
        Me.TipAmount.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TipAmount.VerFechaLimite = New Date(CType(0, Long))
        Me.TipAmount.VerMoneda = True
        '
        'LabelPropina
        '
        Me.LabelPropina.AutoSize = True
        Me.LabelPropina.Location = New System.Drawing.Point(245, 172)
        Me.LabelPropina.Name = "LabelPropina"
        Me.LabelPropina.Size = New System.Drawing.Size(50, 15)
        Me.LabelPropina.TabIndex = 558
        Me.LabelPropina.Text = "Propina"
        '
        'TotalAmount
        '
        Me.TotalAmount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TotalAmount.Location = New System.Drawing.Point(352, 142)
        Me.TotalAmount.Name = "Total"
        Me.TotalAmount.Size = New System.Drawing.Size(107, 22)
        Me.TotalAmount.TabIndex = 557
        Me.TotalAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalAmount.Value = Nothing
        Me.TotalAmount.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalAmount.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalAmount.VerMoneda = True
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(245, 146)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(33, 15)
        Me.LabelTotal.TabIndex = 556
        Me.LabelTotal.Text = "Total"
        '
        'TotalWithTip
        '
        Me.TotalWithTip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalWithTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalWithTip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalWithTip.Location = New System.Drawing.Point(352, 194)
        Me.TotalWithTip.Name = "TotalConPropina"
        Me.TotalWithTip.Size = New System.Drawing.Size(107, 22)
        Me.TotalWithTip.TabIndex = 555
        Me.TotalWithTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalWithTip.Value = Nothing
        Me.TotalWithTip.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalWithTip.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalWithTip.VerMoneda = True
        '
        'Total_Ivas
        '
        Me.Total_Ivas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Ivas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Ivas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Ivas.Location = New System.Drawing.Point(352, 116)
        Me.Total_Ivas.Name = "Total_Ivas"
        Me.Total_Ivas.Size = New System.Drawing.Size(107, 22)
        Me.Total_Ivas.TabIndex = 554
        Me.Total_Ivas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Ivas.Value = Nothing
        Me.Total_Ivas.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Ivas.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Ivas.VerMoneda = True
        '
        'Total_Bases
        '
        Me.Total_Bases.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Bases.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Bases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Total_Bases.Location = New System.Drawing.Point(352, 90)
        Me.Total_Bases.Name = "Total_Bases"
        Me.Total_Bases.Size = New System.Drawing.Size(107, 22)
        Me.Total_Bases.TabIndex = 553
        Me.Total_Bases.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Bases.Value = Nothing
        Me.Total_Bases.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Bases.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Bases.VerMoneda = True
        '
        'VatAmount5
        '
        Me.VatAmount5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatAmount5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatAmount5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatAmount5.Location = New System.Drawing.Point(149, 196)
        Me.VatAmount5.Name = "ImporteIva5"
        Me.VatAmount5.Size = New System.Drawing.Size(78, 22)
        Me.VatAmount5.TabIndex = 552
        Me.VatAmount5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatAmount5.Value = Nothing
        Me.VatAmount5.VerCeros = False
        Me.VatAmount5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.VatAmount5.VerFechaLimite = New Date(CType(0, Long))
        Me.VatAmount5.VerMoneda = True
        Me.VatAmount5.Visible = False
        '
        'VatAmount4
        '
        Me.VatAmount4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatAmount4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatAmount4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatAmount4.Location = New System.Drawing.Point(149, 170)
        Me.VatAmount4.Name = "ImporteIva4"
        Me.VatAmount4.Size = New System.Drawing.Size(78, 22)
        Me.VatAmount4.TabIndex = 551
        Me.VatAmount4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatAmount4.Value = Nothing
        Me.VatAmount4.VerCeros = False
        Me.VatAmount4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.VatAmount4.VerFechaLimite = New Date(CType(0, Long))
        Me.VatAmount4.VerMoneda = True
        Me.VatAmount4.Visible = False
        '
        'VatAmount3
        '
        Me.VatAmount3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatAmount3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatAmount3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatAmount3.Location = New System.Drawing.Point(149, 144)
        Me.VatAmount3.Name = "ImporteIva3"
        Me.VatAmount3.Size = New System.Drawing.Size(78, 22)
        Me.VatAmount3.TabIndex = 550
        Me.VatAmount3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatAmount3.Value = Nothing
        Me.VatAmount3.VerCeros = False
        Me.VatAmount3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.VatAmount3.VerFechaLimite = New Date(CType(0, Long))
        Me.VatAmount3.VerMoneda = True
        Me.VatAmount3.Visible = False
        '
        'VatAmount2
        '
        Me.VatAmount2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatAmount2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatAmount2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatAmount2.Location = New System.Drawing.Point(149, 118)
        Me.VatAmount2.Name = "ImporteIva2"
        Me.VatAmount2.Size = New System.Drawing.Size(78, 22)
        Me.VatAmount2.TabIndex = 549
        Me.VatAmount2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatAmount2.Value = Nothing
        Me.VatAmount2.VerCeros = False
        Me.VatAmount2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.VatAmount2.VerFechaLimite = New Date(CType(0, Long))
        Me.VatAmount2.VerMoneda = True
        Me.VatAmount2.Visible = False
        '
        'VatAmount1
        '
        Me.VatAmount1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatAmount1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatAmount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatAmount1.Location = New System.Drawing.Point(149, 92)
        Me.VatAmount1.Name = "ImporteIva1"
        Me.VatAmount1.Size = New System.Drawing.Size(78, 22)
        Me.VatAmount1.TabIndex = 548
        Me.VatAmount1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatAmount1.Value = Nothing
        Me.VatAmount1.VerCeros = False
        Me.VatAmount1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.VatAmount1.VerFechaLimite = New Date(CType(0, Long))
        Me.VatAmount1.VerMoneda = True
        '
        'VatPercent5
        '
        Me.VatPercent5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatPercent5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatPercent5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatPercent5.Location = New System.Drawing.Point(92, 196)
        Me.VatPercent5.Name = "PctIva5"
        Me.VatPercent5.Size = New System.Drawing.Size(51, 22)
        Me.VatPercent5.TabIndex = 547
        Me.VatPercent5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatPercent5.Value = Nothing
        Me.VatPercent5.VerCeros = False
        Me.VatPercent5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.VatPercent5.VerFechaLimite = New Date(CType(0, Long))
        Me.VatPercent5.Visible = False
        '
        'VatPercent4
        '
        Me.VatPercent4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatPercent4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatPercent4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatPercent4.Location = New System.Drawing.Point(92, 170)
        Me.VatPercent4.Name = "PctIva4"
        Me.VatPercent4.Size = New System.Drawing.Size(51, 22)
        Me.VatPercent4.TabIndex = 546
        Me.VatPercent4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatPercent4.Value = Nothing
        Me.VatPercent4.VerCeros = False
        Me.VatPercent4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.VatPercent4.VerFechaLimite = New Date(CType(0, Long))
        Me.VatPercent4.Visible = False
        '
        'VatPercent3
        '
        Me.VatPercent3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatPercent3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatPercent3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatPercent3.Location = New System.Drawing.Point(92, 144)
        Me.VatPercent3.Name = "PctIva3"
        Me.VatPercent3.Size = New System.Drawing.Size(51, 22)
        Me.VatPercent3.TabIndex = 545
        Me.VatPercent3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatPercent3.Value = Nothing
        Me.VatPercent3.VerCeros = False
        Me.VatPercent3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.VatPercent3.VerFechaLimite = New Date(CType(0, Long))
        Me.VatPercent3.Visible = False
        '
        'VatPercent2
        '
        Me.VatPercent2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatPercent2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatPercent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatPercent2.Location = New System.Drawing.Point(92, 118)
        Me.VatPercent2.Name = "PctIva2"
        Me.VatPercent2.Size = New System.Drawing.Size(51, 22)
        Me.VatPercent2.TabIndex = 544
        Me.VatPercent2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatPercent2.Value = Nothing
        Me.VatPercent2.VerCeros = False
        Me.VatPercent2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.VatPercent2.VerFechaLimite = New Date(CType(0, Long))
        Me.VatPercent2.Visible = False
        '
        'VatPercent1
        '
        Me.VatPercent1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatPercent1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatPercent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.VatPercent1.Location = New System.Drawing.Point(92, 92)
        Me.VatPercent1.Name = "PctIva1"
        Me.VatPercent1.Size = New System.Drawing.Size(51, 22)
        Me.VatPercent1.TabIndex = 543
        Me.VatPercent1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatPercent1.Value = Nothing
        Me.VatPercent1.VerCeros = False
        Me.VatPercent1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.VatPercent1.VerFechaLimite = New Date(CType(0, Long))
        '
        'Base5
        '
        Me.Base5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base5.Location = New System.Drawing.Point(8, 196)
        Me.Base5.Name = "Base5"
        Me.Base5.Size = New System.Drawing.Size(78, 22)
        Me.Base5.TabIndex = 542
        Me.Base5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base5.Value = Nothing
        Me.Base5.VerCeros = False
        Me.Base5.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base5.VerFechaLimite = New Date(CType(0, Long))
        Me.Base5.VerMoneda = True
        Me.Base5.Visible = False
        '
        'Base4
        '
        Me.Base4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base4.Location = New System.Drawing.Point(8, 170)
        Me.Base4.Name = "Base4"
        Me.Base4.Size = New System.Drawing.Size(78, 22)
        Me.Base4.TabIndex = 541
        Me.Base4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base4.Value = Nothing
        Me.Base4.VerCeros = False
        Me.Base4.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base4.VerFechaLimite = New Date(CType(0, Long))
        Me.Base4.VerMoneda = True
        Me.Base4.Visible = False
        '
        'Base3
        '
        Me.Base3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base3.Location = New System.Drawing.Point(8, 144)
        Me.Base3.Name = "Base3"
        Me.Base3.Size = New System.Drawing.Size(78, 22)
        Me.Base3.TabIndex = 540
        Me.Base3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base3.Value = Nothing
        Me.Base3.VerCeros = False
        Me.Base3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base3.VerFechaLimite = New Date(CType(0, Long))
        Me.Base3.VerMoneda = True
        Me.Base3.Visible = False
        '
        'Base2
        '
        Me.Base2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base2.Location = New System.Drawing.Point(8, 118)
        Me.Base2.Name = "Base2"
        Me.Base2.Size = New System.Drawing.Size(78, 22)
        Me.Base2.TabIndex = 539
        Me.Base2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base2.Value = Nothing
        Me.Base2.VerCeros = False
        Me.Base2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base2.VerFechaLimite = New Date(CType(0, Long))
        Me.Base2.VerMoneda = True
        Me.Base2.Visible = False
        '
        'Base1
        '
        Me.Base1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Base1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Base1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Base1.Location = New System.Drawing.Point(8, 92)
        Me.Base1.Name = "Base1"
        Me.Base1.Size = New System.Drawing.Size(78, 22)
        Me.Base1.TabIndex = 538
        Me.Base1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Base1.Value = Nothing
        Me.Base1.VerCeros = False
        Me.Base1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Base1.VerFechaLimite = New Date(CType(0, Long))
        Me.Base1.VerMoneda = True
        '
        'LabelTotalConPropina
        '
        Me.LabelTotalConPropina.AutoSize = True
        Me.LabelTotalConPropina.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalConPropina.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTotalConPropina.Location = New System.Drawing.Point(245, 198)
        Me.LabelTotalConPropina.Name = "LabelTotalConPropina"
        Me.LabelTotalConPropina.Size = New System.Drawing.Size(99, 15)
        Me.LabelTotalConPropina.TabIndex = 537
        Me.LabelTotalConPropina.Text = "TOTAL FACTURA"
        '
        'LabelTotalIva
        '
        Me.LabelTotalIva.AutoSize = True
        Me.LabelTotalIva.Location = New System.Drawing.Point(245, 120)
        Me.LabelTotalIva.Name = "LabelTotalIva"
        Me.LabelTotalIva.Size = New System.Drawing.Size(51, 15)
        Me.LabelTotalIva.TabIndex = 536
        Me.LabelTotalIva.Text = "Total Iva"
        '
        'LabelTotalBases
        '
        Me.LabelTotalBases.AutoSize = True
        Me.LabelTotalBases.Location = New System.Drawing.Point(245, 94)
        Me.LabelTotalBases.Name = "LabelTotalBases"
        Me.LabelTotalBases.Size = New System.Drawing.Size(72, 15)
        Me.LabelTotalBases.TabIndex = 535
        Me.LabelTotalBases.Text = "Total Bases"
        '
        'LabelImporteIva
        '
        Me.LabelImporteIva.AutoSize = True
        Me.LabelImporteIva.Location = New System.Drawing.Point(157, 74)
        Me.LabelImporteIva.Name = "LabelImporteIva"
        Me.LabelImporteIva.Size = New System.Drawing.Size(67, 15)
        Me.LabelImporteIva.TabIndex = 534
        Me.LabelImporteIva.Text = "Importe Iva"
        '
        'LabelPctIva
        '
        Me.LabelPctIva.AutoSize = True
        Me.LabelPctIva.Location = New System.Drawing.Point(98, 74)
        Me.LabelPctIva.Name = "LabelPctIva"
        Me.LabelPctIva.Size = New System.Drawing.Size(36, 15)
        Me.LabelPctIva.TabIndex = 533
        Me.LabelPctIva.Text = "% Iva"
        '
        'LabelBase
        '
        Me.LabelBase.AutoSize = True
        Me.LabelBase.Location = New System.Drawing.Point(31, 74)
        Me.LabelBase.Name = "LabelBase"
        Me.LabelBase.Size = New System.Drawing.Size(36, 15)
        Me.LabelBase.TabIndex = 532
        Me.LabelBase.Text = "Base"
        '
        'SubstitutedInvoicesGroupBox
        '
        Me.SubstitutedInvoicesGroupBox.Controls.Add(Me.DefaultSeriesSearchButton)
        Me.SubstitutedInvoicesGroupBox.Controls.Add(Me.DefaultSeries)
        Me.SubstitutedInvoicesGroupBox.Controls.Add(Me.LabelSeriePorDefecto)
        Me.SubstitutedInvoicesGroupBox.Controls.Add(Me.GridFacturasSustitutivas_Lineas)
        Me.SubstitutedInvoicesGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubstitutedInvoicesGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.SubstitutedInvoicesGroupBox.Location = New System.Drawing.Point(13, 343)
        Me.SubstitutedInvoicesGroupBox.Name = "GroupBoxFrasSustituidas"
        Me.SubstitutedInvoicesGroupBox.Size = New System.Drawing.Size(468, 258)
        Me.SubstitutedInvoicesGroupBox.TabIndex = 549
        Me.SubstitutedInvoicesGroupBox.TabStop = False
        Me.SubstitutedInvoicesGroupBox.Text = "Facturas sustituidas"
        '
        'DefaultSeriesSearchButton
        '
        Me.DefaultSeriesSearchButton.CausesValidation = False
        Me.DefaultSeriesSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DefaultSeriesSearchButton.Cfg02_TablaSQL = Nothing
        Me.DefaultSeriesSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DefaultSeriesSearchButton.Cfg04_WhereSQL = ""
        Me.DefaultSeriesSearchButton.Cfg05_OrderBySQL = ""
        Me.DefaultSeriesSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DefaultSeriesSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultSeriesSearchButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DefaultSeriesSearchButton.Location = New System.Drawing.Point(107, 52)
        Me.DefaultSeriesSearchButton.Name = "BuscarSeriePorDefecto"
        Me.DefaultSeriesSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.DefaultSeriesSearchButton.TabIndex = 539
        Me.DefaultSeriesSearchButton.TabStop = False
        Me.DefaultSeriesSearchButton.Text = "..."
        Me.DefaultSeriesSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DefaultSeriesSearchButton.UseVisualStyleBackColor = True
        '
        'DefaultSeries
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorDisabled = System.Drawing.Color.White
        Appearance20.FontData.BoldAsString = "False"
        Me.DefaultSeries.Appearance = Appearance20
        Me.DefaultSeries.Location = New System.Drawing.Point(13, 52)
        Me.DefaultSeries.Name = "SeriePorDefecto"
        Me.DefaultSeries.Size = New System.Drawing.Size(92, 22)
        Me.DefaultSeries.TabIndex = 538
        '
        'LabelSeriePorDefecto
        '
        Me.LabelSeriePorDefecto.AutoSize = True
        Me.LabelSeriePorDefecto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeriePorDefecto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSeriePorDefecto.Location = New System.Drawing.Point(10, 34)
        Me.LabelSeriePorDefecto.Name = "LabelSeriePorDefecto"
        Me.LabelSeriePorDefecto.Size = New System.Drawing.Size(100, 15)
        Me.LabelSeriePorDefecto.TabIndex = 13
        Me.LabelSeriePorDefecto.Text = "Serie por defecto"
        '
        'GridFacturasSustitutivas_Lineas
        '
        Me.GridFacturasSustitutivas_Lineas.ArribaAbajo = False
        Me.GridFacturasSustitutivas_Lineas.AsignarLayoutEdicion = True
        Me.GridFacturasSustitutivas_Lineas.AsignarLayoutLectura = False
        Me.GridFacturasSustitutivas_Lineas.BloquearEdicion = False
        Me.GridFacturasSustitutivas_Lineas.DataSource = Me.InvoiceLinesBindingSource
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Appearance = Appearance21
        UltraGridColumn31.Header.VisiblePosition = 0
        UltraGridColumn32.Header.VisiblePosition = 1
        UltraGridColumn33.Header.VisiblePosition = 2
        UltraGridColumn1.Header.VisiblePosition = 3
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn3.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn7, UltraGridColumn4})
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance22.ForeColor = System.Drawing.Color.Black
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.RowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance27
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance3
        Me.GridFacturasSustitutivas_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridFacturasSustitutivas_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridFacturasSustitutivas_Lineas.Location = New System.Drawing.Point(13, 80)
        Me.GridFacturasSustitutivas_Lineas.Name = "GridFacturasSustitutivas_Lineas"
        Me.GridFacturasSustitutivas_Lineas.Size = New System.Drawing.Size(439, 161)
        Me.GridFacturasSustitutivas_Lineas.TabIndex = 0
        '
        'InvoiceLinesBindingSource
        '
        Me.InvoiceLinesBindingSource.DataMember = "FK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera"
        Me.InvoiceLinesBindingSource.DataSource = Me.InvoiceHeaderBindingSource
        '
        'ClientGroupBox
        '
        Me.ClientGroupBox.Controls.Add(Me.Label8)
        Me.ClientGroupBox.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.ClientGroupBox.Controls.Add(Me.LblAviso)
        Me.ClientGroupBox.Controls.Add(Me.Email)
        Me.ClientGroupBox.Controls.Add(Me.Label1)
        Me.ClientGroupBox.Controls.Add(Me.LabelCodigoCliente)
        Me.ClientGroupBox.Controls.Add(Me.Codigo_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.ClienteSearchButton)
        Me.ClientGroupBox.Controls.Add(Me.ClienteMaintenanceButton)
        Me.ClientGroupBox.Controls.Add(Me.LabelPais)
        Me.ClientGroupBox.Controls.Add(Me.Nombre_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.LabelFiscalName)
        Me.ClientGroupBox.Controls.Add(Me.LabelTipoDocumento)
        Me.ClientGroupBox.Controls.Add(Me.Direccion_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.TipoDocumento_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.LabelAddress)
        Me.ClientGroupBox.Controls.Add(Me.PoblacionMaintenanceButton)
        Me.ClientGroupBox.Controls.Add(Me.CP_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.PostalCodeSearchButton)
        Me.ClientGroupBox.Controls.Add(Me.LabelPostalCode)
        Me.ClientGroupBox.Controls.Add(Me.LabelNIF)
        Me.ClientGroupBox.Controls.Add(Me.Poblacion_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.NIF_Cliente)
        Me.ClientGroupBox.Controls.Add(Me.LabelPoblacion)
        Me.ClientGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientGroupBox.ForeColor = System.Drawing.Color.Navy
        Me.ClientGroupBox.Location = New System.Drawing.Point(13, 66)
        Me.ClientGroupBox.Name = "GroupBoxCliente"
        Me.ClientGroupBox.Size = New System.Drawing.Size(943, 271)
        Me.ClientGroupBox.TabIndex = 548
        Me.ClientGroupBox.TabStop = False
        Me.ClientGroupBox.Text = "Cliente"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(653, 15)
        Me.Label8.TabIndex = 551
        Me.Label8.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" & _
    "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(9, 237)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(925, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 552
        '
        'LblAviso
        '
        Me.LblAviso.AutoSize = True
        Me.LblAviso.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAviso.ForeColor = System.Drawing.Color.Red
        Me.LblAviso.Location = New System.Drawing.Point(294, 19)
        Me.LblAviso.Name = "LblAviso"
        Me.LblAviso.Size = New System.Drawing.Size(333, 22)
        Me.LblAviso.TabIndex = 550
        Me.LblAviso.Text = "DOCUMENTO SIN VALIDEZ LEGAL."
        Me.LblAviso.Visible = False
        '
        'Email
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "False"
        Me.Email.Appearance = Appearance4
        Me.Email.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Email", True))
        Me.Email.Location = New System.Drawing.Point(125, 186)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(507, 22)
        Me.Email.TabIndex = 549
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 548
        Me.Label1.Text = "E-Mail"
        '
        'LabelPais
        '
        Me.LabelPais.AutoSize = True
        Me.LabelPais.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPais.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPais.Location = New System.Drawing.Point(6, 135)
        Me.LabelPais.Name = "LabelPais"
        Me.LabelPais.Size = New System.Drawing.Size(115, 15)
        Me.LabelPais.TabIndex = 547
        Me.LabelPais.Text = "País de Residencia"
        '
        'Nombre_Cliente
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "False"
        Me.Nombre_Cliente.Appearance = Appearance5
        Me.Nombre_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Nombre_Cliente", True))
        Me.Nombre_Cliente.Location = New System.Drawing.Point(125, 48)
        Me.Nombre_Cliente.Name = "Nombre_Cliente"
        Me.Nombre_Cliente.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Cliente.TabIndex = 533
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance6
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(125, 132)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(163, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 546
        '
        'LabelFiscalName
        '
        Me.LabelFiscalName.AutoSize = True
        Me.LabelFiscalName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFiscalName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFiscalName.Location = New System.Drawing.Point(6, 51)
        Me.LabelFiscalName.Name = "LabelNombreFiscal"
        Me.LabelFiscalName.Size = New System.Drawing.Size(88, 15)
        Me.LabelFiscalName.TabIndex = 532
        Me.LabelFiscalName.Text = "Nombre Fiscal"
        '
        'LabelTipoDocumento
        '
        Me.LabelTipoDocumento.AutoSize = True
        Me.LabelTipoDocumento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTipoDocumento.Location = New System.Drawing.Point(6, 162)
        Me.LabelTipoDocumento.Name = "LabelTipoDocumento"
        Me.LabelTipoDocumento.Size = New System.Drawing.Size(98, 15)
        Me.LabelTipoDocumento.TabIndex = 545
        Me.LabelTipoDocumento.Text = "Tipo Documento"
        '
        'Direccion_Cliente
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "False"
        Me.Direccion_Cliente.Appearance = Appearance7
        Me.Direccion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Direccion_Cliente", True))
        Me.Direccion_Cliente.Location = New System.Drawing.Point(125, 76)
        Me.Direccion_Cliente.Name = "Direccion_Cliente"
        Me.Direccion_Cliente.Size = New System.Drawing.Size(507, 22)
        Me.Direccion_Cliente.TabIndex = 535
        '
        'TipoDocumento_Cliente
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Appearance8.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance8
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(125, 159)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(163, 21)
        Me.TipoDocumento_Cliente.TabIndex = 544
        '
        'LabelAddress
        '
        Me.LabelAddress.AutoSize = True
        Me.LabelAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAddress.Location = New System.Drawing.Point(6, 79)
        Me.LabelAddress.Name = "LabelDireccion"
        Me.LabelAddress.Size = New System.Drawing.Size(59, 15)
        Me.LabelAddress.TabIndex = 534
        Me.LabelAddress.Text = "Dirección"
        '
        'PoblacionMaintenanceButton
        '
        Me.PoblacionMaintenanceButton.CausesValidation = False
        Me.PoblacionMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PoblacionMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PoblacionMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionMaintenanceButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PoblacionMaintenanceButton.Location = New System.Drawing.Point(244, 104)
        Me.PoblacionMaintenanceButton.Name = "MtoPoblaciones"
        Me.PoblacionMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.PoblacionMaintenanceButton.TabIndex = 543
        Me.PoblacionMaintenanceButton.TabStop = False
        Me.PoblacionMaintenanceButton.Text = ">>"
        Me.PoblacionMaintenanceButton.UseVisualStyleBackColor = True
        '
        'CP_Cliente
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.FontData.BoldAsString = "False"
        Me.CP_Cliente.Appearance = Appearance9
        Me.CP_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "CP_Cliente", True))
        Me.CP_Cliente.Location = New System.Drawing.Point(125, 104)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(78, 22)
        Me.CP_Cliente.TabIndex = 537
        '
        'PostalCodeSearchButton
        '
        Me.PostalCodeSearchButton.CausesValidation = False
        Me.PostalCodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PostalCodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.PostalCodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PostalCodeSearchButton.Cfg04_WhereSQL = ""
        Me.PostalCodeSearchButton.Cfg05_OrderBySQL = ""
        Me.PostalCodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PostalCodeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeSearchButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(207, 104)
        Me.PostalCodeSearchButton.Name = "BuscarCP"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.PostalCodeSearchButton.TabIndex = 542
        Me.PostalCodeSearchButton.TabStop = False
        Me.PostalCodeSearchButton.Text = "..."
        Me.PostalCodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PostalCodeSearchButton.UseVisualStyleBackColor = True
        '
        'LabelPostalCode
        '
        Me.LabelPostalCode.AutoSize = True
        Me.LabelPostalCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPostalCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPostalCode.Location = New System.Drawing.Point(6, 107)
        Me.LabelPostalCode.Name = "LabelCP"
        Me.LabelPostalCode.Size = New System.Drawing.Size(85, 15)
        Me.LabelPostalCode.TabIndex = 536
        Me.LabelPostalCode.Text = "Código Postal"
        '
        'LabelNIF
        '
        Me.LabelNIF.AutoSize = True
        Me.LabelNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNIF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelNIF.Location = New System.Drawing.Point(296, 162)
        Me.LabelNIF.Name = "LabelNIF"
        Me.LabelNIF.Size = New System.Drawing.Size(156, 15)
        Me.LabelNIF.TabIndex = 540
        Me.LabelNIF.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'Poblacion_Cliente
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Appearance10.FontData.BoldAsString = "False"
        Me.Poblacion_Cliente.Appearance = Appearance10
        Me.Poblacion_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "Poblacion_Cliente", True))
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(364, 104)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(268, 22)
        Me.Poblacion_Cliente.TabIndex = 539
        '
        'NIF_Cliente
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.FontData.BoldAsString = "False"
        Me.NIF_Cliente.Appearance = Appearance11
        Me.NIF_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceHeaderBindingSource, "NIF_Cliente", True))
        Me.NIF_Cliente.Location = New System.Drawing.Point(458, 159)
        Me.NIF_Cliente.Name = "NIF_Cliente"
        Me.NIF_Cliente.Size = New System.Drawing.Size(174, 22)
        Me.NIF_Cliente.TabIndex = 541
        '
        'LabelPoblacion
        '
        Me.LabelPoblacion.AutoSize = True
        Me.LabelPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPoblacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPoblacion.Location = New System.Drawing.Point(296, 107)
        Me.LabelPoblacion.Name = "LabelPoblacion"
        Me.LabelPoblacion.Size = New System.Drawing.Size(62, 15)
        Me.LabelPoblacion.TabIndex = 538
        Me.LabelPoblacion.Text = "Población"
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintDropDownButton, Me.ConsultDocsButton})
        Me.MainToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 675)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.Padding = New System.Windows.Forms.Padding(0, 0, 1, 5)
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.MainToolStrip.Size = New System.Drawing.Size(986, 28)
        Me.MainToolStrip.TabIndex = 33
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'PrintDropDownButton
        '
        Me.PrintDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintInvoiceMenuItem, Me.GeneratePdfMenuItem, Me.GeneratePdfAndEmailMenuItem})
        Me.PrintDropDownButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintDropDownButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintDropDownButton.Name = "tsDrpdwnImprimirFactura"
        Me.PrintDropDownButton.Size = New System.Drawing.Size(82, 20)
        Me.PrintDropDownButton.Text = "Imprimir"
        '
        'PrintInvoiceMenuItem
        '
        Me.PrintInvoiceMenuItem.Name = "tsBtnImprimirFactura"
        Me.PrintInvoiceMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.PrintInvoiceMenuItem.Text = "Imprimir Factura"
        '
        'GeneratePdfMenuItem
        '
        Me.GeneratePdfMenuItem.Name = "tsBtnGenerarPDF"
        Me.GeneratePdfMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.GeneratePdfMenuItem.Text = "Generar PDF"
        '
        'GeneratePdfAndEmailMenuItem
        '
        Me.GeneratePdfAndEmailMenuItem.Name = "tsBtnGenerarPDFYEnviarPorEmail"
        Me.GeneratePdfAndEmailMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.GeneratePdfAndEmailMenuItem.Text = "Generar PDF y Enviar por e-mail"
        '
        'ConsultDocsButton
        '
        Me.ConsultDocsButton.Image = My.Resources.Resources.ImageResource13
        Me.ConsultDocsButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConsultDocsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConsultDocsButton.Name = "tsBtnConsultaDocs"
        Me.ConsultDocsButton.Size = New System.Drawing.Size(142, 20)
        Me.ConsultDocsButton.Text = "Consulta Documentos"
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'FacturasSustitutivasForm
        '
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(986, 703)
        Me.Name = "FormFacturasSustitutivas"
        Me.Text = "FACTURAS SUSTITUTIVAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.InvoiceHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubstituteInvoiceData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.SeriesNumberGroupBox.ResumeLayout(False)
        Me.SeriesNumberGroupBox.PerformLayout()
        Me.TotalsGroupBox.ResumeLayout(False)
        Me.TotalsGroupBox.PerformLayout()
        Me.SubstitutedInvoicesGroupBox.ResumeLayout(False)
        Me.SubstitutedInvoicesGroupBox.PerformLayout()
        CType(Me.DefaultSeries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridFacturasSustitutivas_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientGroupBox.ResumeLayout(False)
        Me.ClientGroupBox.PerformLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NIF_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Numero As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NumeroSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClienteSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClienteMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PrintInvoiceMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneratePdfMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneratePdfAndEmailMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private LabelCodigoCliente As System.Windows.Forms.Label
    Private LabelFecha As System.Windows.Forms.Label
    Private LabelNumero As System.Windows.Forms.Label
    Private LabelSerie As System.Windows.Forms.Label
    Private WithEvents LabelPais As System.Windows.Forms.Label
    Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
    Private WithEvents LabelTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents PoblacionMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LabelNIF As System.Windows.Forms.Label
    Friend WithEvents NIF_Cliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelPoblacion As System.Windows.Forms.Label
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelPostalCode As System.Windows.Forms.Label
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelAddress As System.Windows.Forms.Label
    Friend WithEvents Direccion_Cliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LabelFiscalName As System.Windows.Forms.Label
    Friend WithEvents Nombre_Cliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ClientGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SeriesNumberGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TotalsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TipAmount As CapaUtil.TellaNoLabelFormat
    Private WithEvents LabelPropina As System.Windows.Forms.Label
    Friend WithEvents TotalAmount As CapaUtil.TellaNoLabelFormat
    Private WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents TotalWithTip As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Ivas As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Bases As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatPercent5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatPercent4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatPercent3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatPercent2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatPercent1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base5 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base4 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base1 As CapaUtil.TellaNoLabelFormat
    Private WithEvents LabelTotalConPropina As System.Windows.Forms.Label
    Private WithEvents LabelTotalIva As System.Windows.Forms.Label
    Private WithEvents LabelTotalBases As System.Windows.Forms.Label
    Private WithEvents LabelImporteIva As System.Windows.Forms.Label
    Private WithEvents LabelPctIva As System.Windows.Forms.Label
    Private WithEvents LabelBase As System.Windows.Forms.Label
    Friend WithEvents SubstitutedInvoicesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ConsultDocsButton As System.Windows.Forms.ToolStripButton
    Private WithEvents LabelSeriePorDefecto As System.Windows.Forms.Label
    Friend WithEvents Email As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SubstituteInvoiceData As CapaDatos.DsFacturasSustitutivas
    Friend WithEvents InvoiceHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DefaultSeriesSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DefaultSeries As CapaUtil.TellaNoEditorTexto
    Private WithEvents LblAviso As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GridFacturasSustitutivas_Lineas As CapaUtil.TellaNoGrid
End Class
