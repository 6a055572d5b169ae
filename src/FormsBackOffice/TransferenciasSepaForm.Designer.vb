<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferenciasSepaForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transferencia")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Recibo")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Proveedor")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Proveedor")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado_Transferencia")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Bancaria")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BIC")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Transferencia")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Manual")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Transferencia_Nomina")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook10 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceScrollBar30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceScrollBar31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceGroup2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceTab2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Transferencia_Emitida = New CapaUtil.TellaNoEditorCheck()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTransferenciasSEPA = New CapaDatos.DsTransferenciasSEPA()
        Me.Fecha_Y_Hora_Emision = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Transferencia = New CapaUtil.TellaNoLabelFormat()
        Me.EmissionDateLabel = New System.Windows.Forms.Label()
        Me.Datos_Lineas = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Identificacion_Mensaje = New CapaUtil.TellaNoEditorTexto()
        Me.Medio_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.Num_Transferencia = New CapaUtil.TellaNoEditorNumerico()
        Me.Desc_Medio_Pago = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Fichero = New CapaUtil.TellaNoEditorTexto()
        Me.Fecha_Cargo = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_Y_Hora_Confeccion = New CapaUtil.TellaNoEditorFecha()
        Me.ViewDataButton = New CapaUtil.TellaNoBotonClick()
        Me.FicheroSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.MedioSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.ExecutionDateLabel = New System.Windows.Forms.Label()
        Me.ConfectionDateLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodLabel = New System.Windows.Forms.Label()
        Me.TransferNumberLabel = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton()
        Me.GenerateTransferButton = New System.Windows.Forms.ToolStripButton()
        Me.EmitTransferButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintFileButton = New System.Windows.Forms.ToolStripButton()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.ManualSelectionButton = New System.Windows.Forms.ToolStripButton()
        Me.CreateManualButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintScreenButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTransferenciasSEPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datos_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Identificacion_Mensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Medio_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Transferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fichero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Cargo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Y_Hora_Confeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        'PanelPpal
        Me.PanelPpal.Controls.Add(Me.ToolStrip)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(974, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ToolStrip, 0)
        'GeneralTabPage
        Me.GeneralTabPage.Controls.Add(Me.Transferencia_Emitida)
        Me.GeneralTabPage.Controls.Add(Me.Fecha_Y_Hora_Emision)
        Me.GeneralTabPage.Controls.Add(Me.Total_Transferencia)
        Me.GeneralTabPage.Controls.Add(Me.EmissionDateLabel)
        Me.GeneralTabPage.Controls.Add(Me.Datos_Lineas)
        Me.GeneralTabPage.Controls.Add(Me.TotalLabel)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(947, 604)
        'Transferencia_Emitida
        Appearance56.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance56.FontData.BoldAsString = "True"
        Appearance56.FontData.Name = "Arial"
        Appearance56.FontData.SizeInPoints = 9.0!
        Me.Transferencia_Emitida.Appearance = Appearance56
        Me.Transferencia_Emitida.BackColor = System.Drawing.Color.Transparent
        Me.Transferencia_Emitida.BitAsociado = 0
        Me.Transferencia_Emitida.BloquearEdicion = False
        Me.Transferencia_Emitida.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Transferencia_Emitida.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderBindingSource, "Transferencia_Emitida", True))
        Me.Transferencia_Emitida.Location = New System.Drawing.Point(28, 571)
        Me.Transferencia_Emitida.Name = "Transferencia_Emitida"
        Me.Transferencia_Emitida.Size = New System.Drawing.Size(193, 20)
        Me.Transferencia_Emitida.TabIndex = 5
        Me.Transferencia_Emitida.Text = "Transferencia Emitida"
        'HeaderBindingSource
        Me.HeaderBindingSource.DataMember = "Transferencias_Cabecera_SEPA"
        Me.HeaderBindingSource.DataSource = Me.DsTransferenciasSEPA
        'DsTransferenciasSEPA
        Me.DsTransferenciasSEPA.DataSetName = "DsTransferenciasSEPA"
        Me.DsTransferenciasSEPA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Fecha_Y_Hora_Emision
        Me.Fecha_Y_Hora_Emision.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha_Y_Hora_Emision.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha_Y_Hora_Emision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Y_Hora_Emision", True))
        Me.Fecha_Y_Hora_Emision.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Y_Hora_Emision.Location = New System.Drawing.Point(361, 571)
        Me.Fecha_Y_Hora_Emision.Name = "Fecha_Y_Hora_Emision"
        Me.Fecha_Y_Hora_Emision.Size = New System.Drawing.Size(130, 21)
        Me.Fecha_Y_Hora_Emision.TabIndex = 5
        Me.Fecha_Y_Hora_Emision.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha_Y_Hora_Emision.Value = Nothing
        Me.Fecha_Y_Hora_Emision.VerCeros = False
        Me.Fecha_Y_Hora_Emision.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.Larga
        Me.Fecha_Y_Hora_Emision.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        'Total_Transferencia
        Me.Total_Transferencia.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Transferencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Transferencia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Total_Transferencia", True))
        Me.Total_Transferencia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Total_Transferencia.Location = New System.Drawing.Point(797, 571)
        Me.Total_Transferencia.Name = "Total_Transferencia"
        Me.Total_Transferencia.Size = New System.Drawing.Size(120, 21)
        Me.Total_Transferencia.TabIndex = 4
        Me.Total_Transferencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Transferencia.Value = Nothing
        Me.Total_Transferencia.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Transferencia.VerFechaLimite = New Date(CType(0, Long))
        'EmissionDateLabel
        Me.EmissionDateLabel.AutoSize = True
        Me.EmissionDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.EmissionDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmissionDateLabel.Location = New System.Drawing.Point(256, 574)
        Me.EmissionDateLabel.Name = "Fecha_EmisionLabel"
        Me.EmissionDateLabel.Size = New System.Drawing.Size(89, 15)
        Me.EmissionDateLabel.TabIndex = 2
        Me.EmissionDateLabel.Text = "Fecha Emisión"
        'Datos_Lineas
        Me.Datos_Lineas.ArribaAbajo = False
        Me.Datos_Lineas.AsignarLayoutEdicion = True
        Me.Datos_Lineas.AsignarLayoutLectura = False
        Me.Datos_Lineas.BloquearEdicion = False
        Me.Datos_Lineas.DataSource = Me.LinesBindingSource
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Datos_Lineas.DisplayLayout.Appearance = Appearance61
        UltraGridColumn77.Header.VisiblePosition = 0
        UltraGridColumn78.Header.VisiblePosition = 1
        UltraGridColumn79.Header.VisiblePosition = 2
        UltraGridColumn80.Header.VisiblePosition = 3
        UltraGridColumn81.Header.VisiblePosition = 4
        UltraGridColumn82.Header.VisiblePosition = 5
        UltraGridColumn83.Header.VisiblePosition = 6
        UltraGridColumn84.Header.VisiblePosition = 7
        UltraGridColumn85.Header.VisiblePosition = 8
        UltraGridColumn86.Header.VisiblePosition = 9
        UltraGridColumn87.Header.VisiblePosition = 10
        UltraGridColumn88.Header.VisiblePosition = 11
        UltraGridColumn89.Header.VisiblePosition = 12
        UltraGridColumn90.Header.VisiblePosition = 13
        UltraGridColumn91.Header.VisiblePosition = 14
        UltraGridColumn92.Header.VisiblePosition = 15
        UltraGridColumn93.Header.VisiblePosition = 16
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93})
        Me.Datos_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Datos_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.Datos_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Me.Datos_Lineas.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.Datos_Lineas.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance62.ForeColor = System.Drawing.Color.Black
        Me.Datos_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance62
        Me.Datos_Lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.[Free]
        Appearance63.BackColor = System.Drawing.Color.White
        Appearance63.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Datos_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.White
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Datos_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance64
        Me.Datos_Lineas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Datos_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Datos_Lineas.DisplayLayout.Override.RowAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Datos_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance67
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Datos_Lineas.DisplayLayout.Override.SelectedCellAppearance = Appearance68
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Datos_Lineas.DisplayLayout.Override.SelectedRowAppearance = Appearance69
        Me.Datos_Lineas.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        AppearanceScrollBar30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook10.Appearance = AppearanceScrollBar30
        AppearanceScrollBar31.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook10.ThumbAppearance = AppearanceScrollBar31
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook10.TrackAppearance = Appearance70
        Me.Datos_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook10
        Me.Datos_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datos_Lineas.Location = New System.Drawing.Point(8, 145)
        Me.Datos_Lineas.Name = "GridTransferencias_Lineas"
        Me.Datos_Lineas.Size = New System.Drawing.Size(931, 415)
        Me.Datos_Lineas.TabIndex = 3
        'LinesBindingSource
        Me.LinesBindingSource.DataMember = "FK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        'TotalLabel
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(660, 574)
        Me.TotalLabel.Name = "Total_RemesaLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(123, 15)
        Me.TotalLabel.TabIndex = 1
        Me.TotalLabel.Text = "Total Transferencias"
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Identificacion_Mensaje)
        Me.GroupBox1.Controls.Add(Me.Medio_Pago)
        Me.GroupBox1.Controls.Add(Me.Num_Transferencia)
        Me.GroupBox1.Controls.Add(Me.Desc_Medio_Pago)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fichero)
        Me.GroupBox1.Controls.Add(Me.Fecha_Cargo)
        Me.GroupBox1.Controls.Add(Me.Fecha_Y_Hora_Confeccion)
        Me.GroupBox1.Controls.Add(Me.ViewDataButton)
        Me.GroupBox1.Controls.Add(Me.FicheroSearchButton)
        Me.GroupBox1.Controls.Add(Me.MedioSearchButton)
        Me.GroupBox1.Controls.Add(Me.FileNameLabel)
        Me.GroupBox1.Controls.Add(Me.ExecutionDateLabel)
        Me.GroupBox1.Controls.Add(Me.ConfectionDateLabel)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodLabel)
        Me.GroupBox1.Controls.Add(Me.TransferNumberLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(937, 350)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(312, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Identificación Mensaje"
        'Identificacion_Mensaje
        Me.Identificacion_Mensaje.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Identificacion_Mensaje", True))
        Me.Identificacion_Mensaje.Location = New System.Drawing.Point(490, 73)
        Me.Identificacion_Mensaje.Name = "Identificacion_Mensaje"
        Me.Identificacion_Mensaje.Size = New System.Drawing.Size(427, 22)
        Me.Identificacion_Mensaje.TabIndex = 92
        'Medio_Pago
        Me.Medio_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Medio_Pago", True))
        Me.Medio_Pago.Location = New System.Drawing.Point(490, 20)
        Me.Medio_Pago.Name = "Medio_Pago"
        Me.Medio_Pago.Size = New System.Drawing.Size(70, 22)
        Me.Medio_Pago.TabIndex = 5
        Me.Medio_Pago.Value = Nothing
        'Num_Transferencia
        Me.Num_Transferencia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Num_Transferencia", True))
        Me.Num_Transferencia.Location = New System.Drawing.Point(170, 18)
        Me.Num_Transferencia.Name = "Num_Transferencia"
        Me.Num_Transferencia.Size = New System.Drawing.Size(82, 22)
        Me.Num_Transferencia.TabIndex = 5
        Me.Num_Transferencia.Value = Nothing
        'Desc_Medio_Pago
        Me.Desc_Medio_Pago.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Desc_Medio_Pago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Desc_Medio_Pago.Cfg01_ControlEnlace = Nothing
        Me.Desc_Medio_Pago.cfg02_TablaLectura = Nothing
        Me.Desc_Medio_Pago.cfg03_ColumnaLectura = Nothing
        Me.Desc_Medio_Pago.cfg04_ColumnaMostrar = Nothing
        Me.Desc_Medio_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "Desc_Medio_Pago", True))
        Me.Desc_Medio_Pago.Location = New System.Drawing.Point(654, 21)
        Me.Desc_Medio_Pago.Name = "Desc_Medio_Pago"
        Me.Desc_Medio_Pago.Size = New System.Drawing.Size(263, 21)
        Me.Desc_Medio_Pago.TabIndex = 5
        Me.Desc_Medio_Pago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Desc_Medio_Pago.UseMnemonic = False
        'Nombre_Fichero
        Me.Nombre_Fichero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Nombre_Fichero", True))
        Me.Nombre_Fichero.Location = New System.Drawing.Point(490, 47)
        Me.Nombre_Fichero.Name = "Nombre_Fichero"
        Me.Nombre_Fichero.Size = New System.Drawing.Size(386, 22)
        Me.Nombre_Fichero.TabIndex = 5
        'Fecha_Cargo
        Appearance71.BackColor = System.Drawing.Color.White
        Appearance71.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Cargo.Appearance = Appearance71
        Me.Fecha_Cargo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Ejecucion", True))
        Me.Fecha_Cargo.DataFilter = zFiltroGridFecha3
        Me.Fecha_Cargo.Location = New System.Drawing.Point(170, 72)
        Me.Fecha_Cargo.Name = "Fecha_Cargo"
        Me.Fecha_Cargo.Size = New System.Drawing.Size(97, 22)
        Me.Fecha_Cargo.TabIndex = 5
        'Fecha_Y_Hora_Confeccion
        AppearanceGroup2.BackColor = System.Drawing.Color.White
        AppearanceGroup2.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Y_Hora_Confeccion.Appearance = AppearanceGroup2
        Me.Fecha_Y_Hora_Confeccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha_Y_Hora_Confeccion", True))
        Me.Fecha_Y_Hora_Confeccion.DataFilter = zFiltroGridFecha4
        Me.Fecha_Y_Hora_Confeccion.Location = New System.Drawing.Point(170, 45)
        Me.Fecha_Y_Hora_Confeccion.Name = "Fecha_Y_Hora_Confeccion"
        Me.Fecha_Y_Hora_Confeccion.Size = New System.Drawing.Size(123, 22)
        Me.Fecha_Y_Hora_Confeccion.TabIndex = 5
        'ViewDataButton
        Me.ViewDataButton.CausesValidation = False
        Me.ViewDataButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewDataButton.Image = My.Resources.Resources.ImageResource03
        Me.ViewDataButton.Location = New System.Drawing.Point(608, 19)
        Me.ViewDataButton.Name = "VerDatos"
        Me.ViewDataButton.Size = New System.Drawing.Size(35, 24)
        Me.ViewDataButton.TabIndex = 91
        Me.ViewDataButton.TabStop = False
        Me.ViewDataButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ViewDataButton.UseVisualStyleBackColor = True
        'FicheroSearchButton
        Me.FicheroSearchButton.CausesValidation = False
        Me.FicheroSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FicheroSearchButton.Location = New System.Drawing.Point(882, 48)
        Me.FicheroSearchButton.Name = "FicheroBuscar"
        Me.FicheroSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.FicheroSearchButton.TabIndex = 90
        Me.FicheroSearchButton.TabStop = False
        Me.FicheroSearchButton.Text = "..."
        Me.FicheroSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FicheroSearchButton.UseVisualStyleBackColor = True
        'MedioSearchButton
        Me.MedioSearchButton.CausesValidation = False
        Me.MedioSearchButton.Cfg01_ControlEnlace = Nothing
        Me.MedioSearchButton.Cfg02_TablaSQL = Nothing
        Me.MedioSearchButton.Cfg03_ColumnasSQL = "*"
        Me.MedioSearchButton.Cfg04_WhereSQL = ""
        Me.MedioSearchButton.Cfg05_OrderBySQL = ""
        Me.MedioSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.MedioSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedioSearchButton.Location = New System.Drawing.Point(567, 21)
        Me.MedioSearchButton.Name = "MedioBuscar"
        Me.MedioSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.MedioSearchButton.TabIndex = 89
        Me.MedioSearchButton.TabStop = False
        Me.MedioSearchButton.Text = "..."
        Me.MedioSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MedioSearchButton.UseVisualStyleBackColor = True
        'FileNameLabel
        Me.FileNameLabel.AutoSize = True
        Me.FileNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.Location = New System.Drawing.Point(312, 51)
        Me.FileNameLabel.Name = "Nombre_FicheroLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(97, 15)
        Me.FileNameLabel.TabIndex = 86
        Me.FileNameLabel.Text = "Nombre Fichero"
        'ExecutionDateLabel
        Me.ExecutionDateLabel.AutoSize = True
        Me.ExecutionDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExecutionDateLabel.Location = New System.Drawing.Point(17, 75)
        Me.ExecutionDateLabel.Name = "Fecha_CargoLabel"
        Me.ExecutionDateLabel.Size = New System.Drawing.Size(99, 15)
        Me.ExecutionDateLabel.TabIndex = 85
        Me.ExecutionDateLabel.Text = "Fecha Ejecución"
        'ConfectionDateLabel
        Me.ConfectionDateLabel.AutoSize = True
        Me.ConfectionDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfectionDateLabel.Location = New System.Drawing.Point(17, 48)
        Me.ConfectionDateLabel.Name = "Fecha_ConfeccionLabel"
        Me.ConfectionDateLabel.Size = New System.Drawing.Size(147, 15)
        Me.ConfectionDateLabel.TabIndex = 84
        Me.ConfectionDateLabel.Text = "Fecha y Hora Confección"
        'PaymentMethodLabel
        Me.PaymentMethodLabel.AutoSize = True
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(312, 22)
        Me.PaymentMethodLabel.Name = "Medio_CobroLabel"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(90, 15)
        Me.PaymentMethodLabel.TabIndex = 82
        Me.PaymentMethodLabel.Text = "Medio de Pago"
        'TransferNumberLabel
        Me.TransferNumberLabel.AutoSize = True
        Me.TransferNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferNumberLabel.Location = New System.Drawing.Point(17, 23)
        Me.TransferNumberLabel.Name = "Num_RemesaLabel"
        Me.TransferNumberLabel.Size = New System.Drawing.Size(101, 15)
        Me.TransferNumberLabel.TabIndex = 80
        Me.TransferNumberLabel.Text = "Nº Transferencia"
        'CodigoBuscar
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(258, 18)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 80
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        'TabControl
        Appearance72.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance72
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance73.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance73.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance73.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance73.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance73.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance73
        AppearanceTab2.BackColor = System.Drawing.Color.White
        AppearanceTab2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        AppearanceTab2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        AppearanceTab2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        AppearanceTab2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        AppearanceTab2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = AppearanceTab2
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.GeneralTabPage)
        Me.TabControl.Location = New System.Drawing.Point(11, 48)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(951, 630)
        Me.TabControl.TabIndex = 33
        UltraTab2.TabPage = Me.GeneralTabPage
        UltraTab2.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        'UltraTabSharedControlsPage1
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(947, 604)
        'ToolStrip
        Me.ToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteLineButton, Me.GenerateTransferButton, Me.EmitTransferButton, Me.PrintFileButton, Me.ManualSelectionButton, Me.CreateManualButton, Me.PrintScreenButton})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.ToolStrip.Name = "ToolStrip1"
        Me.ToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStrip.Size = New System.Drawing.Size(974, 25)
        Me.ToolStrip.TabIndex = 34
        Me.ToolStrip.Text = "ToolStrip1"
        'DeleteLineButton
        Me.DeleteLineButton.Image = My.Resources.Resources.ImageResource01
        Me.DeleteLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "EliminarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(101, 22)
        Me.DeleteLineButton.Text = "Eliminar Línea"
        'GenerateTransferButton
        Me.GenerateTransferButton.Image = My.Resources.Resources.ImageResource39
        Me.GenerateTransferButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GenerateTransferButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GenerateTransferButton.Name = "GenerarTransferencia"
        Me.GenerateTransferButton.Size = New System.Drawing.Size(131, 22)
        Me.GenerateTransferButton.Text = "Generar Transferencia"
        'EmitTransferButton
        Me.EmitTransferButton.Image = My.Resources.Resources.ImageResource15
        Me.EmitTransferButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmitTransferButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmitTransferButton.Name = "EmitirTransferencia"
        Me.EmitTransferButton.Size = New System.Drawing.Size(127, 22)
        Me.EmitTransferButton.Text = "Emitir Transferencia"
        'PrintFileButton
        Me.PrintFileButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintFileButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintFileButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintFileButton.Name = "ImprimirFichero"
        Me.PrintFileButton.Size = New System.Drawing.Size(93, 22)
        Me.PrintFileButton.Text = "Imp. Fichero"
        'PrintDialog
        Me.PrintDialog.UseEXDialog = True
        'ManualSelectionButton
        Me.ManualSelectionButton.Image = My.Resources.Resources.ImageResource06
        Me.ManualSelectionButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ManualSelectionButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ManualSelectionButton.Name = "SeleccionManual"
        Me.ManualSelectionButton.Size = New System.Drawing.Size(153, 22)
        Me.ManualSelectionButton.Text = "Selección Manual Trans."
        'CreateManualButton
        Me.CreateManualButton.Image = My.Resources.Resources.ImageResource39
        Me.CreateManualButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CreateManualButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CreateManualButton.Name = "ProcesoManual"
        Me.CreateManualButton.Size = New System.Drawing.Size(161, 22)
        Me.CreateManualButton.Text = "Crear Transferencia Manual"
        'PrintScreenButton
        Me.PrintScreenButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintScreenButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintScreenButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintScreenButton.Name = "ImprimirPantalla"
        Me.PrintScreenButton.Size = New System.Drawing.Size(96, 22)
        Me.PrintScreenButton.Text = "Imp. Pantalla"
        'TransferenciasSepaForm
        Me.ClientSize = New System.Drawing.Size(974, 704)
        Me.Name = "FormTransferenciasSEPA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTransferenciasSEPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datos_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Identificacion_Mensaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Medio_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Transferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fichero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Cargo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Y_Hora_Confeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MedioSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FicheroSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents DeleteLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GenerateTransferButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmitTransferButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintFileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViewDataButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents ManualSelectionButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents ExecutionDateLabel As System.Windows.Forms.Label
    Friend WithEvents ConfectionDateLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend WithEvents TransferNumberLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Y_Hora_Confeccion As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Nombre_Fichero As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fecha_Cargo As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Total_Transferencia As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Desc_Medio_Pago As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EmissionDateLabel As System.Windows.Forms.Label
    Friend WithEvents Transferencia_Emitida As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Num_Transferencia As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Datos_Lineas As CapaUtil.TellaNoGrid
    Friend WithEvents Medio_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Fecha_Y_Hora_Emision As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Identificacion_Mensaje As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CreateManualButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintScreenButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTransferenciasSEPA As CapaDatos.DsTransferenciasSEPA
End Class
