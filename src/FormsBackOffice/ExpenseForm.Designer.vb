<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExpenseForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Transferencia")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_pago")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioPago")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transferencia")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Bancaria")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Zfiltrogridfecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Importe_Iva = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Importe_Base = New CapaUtil.TellaNoEditorNumerico()
        Me.TotalVtosLabel = New System.Windows.Forms.Label()
        Me.TotalReceiptsValue = New CapaUtil.TellaNoLabelFormat()
        Me.TotalPendingLabel = New System.Windows.Forms.Label()
        Me.Total_Pendiente = New CapaUtil.TellaNoLabelFormat()
        Me.TotalPaidLabel = New System.Windows.Forms.Label()
        Me.TotalPaidValue = New CapaUtil.TellaNoLabelFormat()
        Me.GridLineas = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Persona = New CapaUtil.TellaNoEditorNumerico()
        Me.PersonaNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PersonaSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Proveedor_Empleado = New CapaUtil.TellaNoEditorOption()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Importe_Gasto = New CapaUtil.TellaNoEditorNumerico()
        Me.Fecha = New CapaUtil.TellaNoEditorFecha()
        Me.FechaLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblDesc = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Opcion_Gastos = New CapaUtil.TellaNoEditorOption()
        Me.Tipo_Gasto = New CapaUtil.TellaNoEditorNumerico()
        Me.TipoGastoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTipoGasto = New CapaUtil.TellaNoBotonBuscador()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.LocalSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LocalNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LblCodigo_Local = New System.Windows.Forms.Label()
        Me.Codigo_Local = New CapaUtil.TellaNoEditorNumerico()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseDataSet = New CapaDatos.DsGastos()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Importe_Iva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Importe_Base, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Persona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proveedor_Empleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Importe_Gasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opcion_Gastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Gasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.Codigo_Local, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(865, 686)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(846, 599)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.LocalSearchButton)
        Me.GroupBox1.Controls.Add(Me.LocalNameLabel)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Local)
        Me.GroupBox1.Controls.Add(Me.Codigo_Local)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Importe_Iva)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Importe_Base)
        Me.GroupBox1.Controls.Add(Me.TotalVtosLabel)
        Me.GroupBox1.Controls.Add(Me.TotalReceiptsValue)
        Me.GroupBox1.Controls.Add(Me.TotalPendingLabel)
        Me.GroupBox1.Controls.Add(Me.Total_Pendiente)
        Me.GroupBox1.Controls.Add(Me.TotalPaidLabel)
        Me.GroupBox1.Controls.Add(Me.TotalPaidValue)
        Me.GroupBox1.Controls.Add(Me.GridLineas)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Persona)
        Me.GroupBox1.Controls.Add(Me.PersonaNameLabel)
        Me.GroupBox1.Controls.Add(Me.PersonaSearchButton)
        Me.GroupBox1.Controls.Add(Me.Proveedor_Empleado)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Importe_Gasto)
        Me.GroupBox1.Controls.Add(Me.Fecha)
        Me.GroupBox1.Controls.Add(Me.FechaLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LblDesc)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.Opcion_Gastos)
        Me.GroupBox1.Controls.Add(Me.Tipo_Gasto)
        Me.GroupBox1.Controls.Add(Me.TipoGastoLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTipoGasto)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 570)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(462, 237)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 15)
        Me.Label5.TabIndex = 525
        Me.Label5.Text = "Imp. Iva"
        '
        'Importe_Iva
        '
        Me.Importe_Iva.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Iva", True))
        Me.Importe_Iva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_Iva.Location = New System.Drawing.Point(518, 234)
        Me.Importe_Iva.Name = "Importe_Iva"
        Me.Importe_Iva.Size = New System.Drawing.Size(87, 21)
        Me.Importe_Iva.TabIndex = 524
        Me.Importe_Iva.Value = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(268, 237)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 15)
        Me.Label4.TabIndex = 523
        Me.Label4.Text = "Imp. Base"
        '
        'Importe_Base
        '
        Me.Importe_Base.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Base", True))
        Me.Importe_Base.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_Base.Location = New System.Drawing.Point(351, 234)
        Me.Importe_Base.Name = "Importe_Base"
        Me.Importe_Base.Size = New System.Drawing.Size(87, 21)
        Me.Importe_Base.TabIndex = 522
        Me.Importe_Base.Value = 0
        '
        'TotalVtosLabel
        '
        Me.TotalVtosLabel.AutoSize = True
        Me.TotalVtosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalVtosLabel.Location = New System.Drawing.Point(10, 528)
        Me.TotalVtosLabel.Name = "Label20"
        Me.TotalVtosLabel.Size = New System.Drawing.Size(66, 15)
        Me.TotalVtosLabel.TabIndex = 521
        Me.TotalVtosLabel.Text = "Total Vtos."
        '
        'TotalReceiptsValue
        '
        Me.TotalReceiptsValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalReceiptsValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalReceiptsValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalReceiptsValue.Location = New System.Drawing.Point(108, 525)
        Me.TotalReceiptsValue.Name = "TotalRecibos"
        Me.TotalReceiptsValue.Size = New System.Drawing.Size(97, 22)
        Me.TotalReceiptsValue.TabIndex = 520
        Me.TotalReceiptsValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalReceiptsValue.Value = Nothing
        Me.TotalReceiptsValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalReceiptsValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalReceiptsValue.VerMoneda = True
        '
        'TotalPendingLabel
        '
        Me.TotalPendingLabel.AutoSize = True
        Me.TotalPendingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPendingLabel.Location = New System.Drawing.Point(597, 528)
        Me.TotalPendingLabel.Name = "Total_PendienteLabel"
        Me.TotalPendingLabel.Size = New System.Drawing.Size(94, 15)
        Me.TotalPendingLabel.TabIndex = 518
        Me.TotalPendingLabel.Text = "Total Pendiente"
        '
        'Total_Pendiente
        '
        Me.Total_Pendiente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Pendiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Pendiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Total_Pendiente.Location = New System.Drawing.Point(716, 525)
        Me.Total_Pendiente.Name = "Total_Pendiente"
        Me.Total_Pendiente.Size = New System.Drawing.Size(97, 22)
        Me.Total_Pendiente.TabIndex = 519
        Me.Total_Pendiente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Pendiente.Value = Nothing
        Me.Total_Pendiente.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Pendiente.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Pendiente.VerMoneda = True
        '
        'TotalPaidLabel
        '
        Me.TotalPaidLabel.AutoSize = True
        Me.TotalPaidLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPaidLabel.Location = New System.Drawing.Point(251, 528)
        Me.TotalPaidLabel.Name = "Total_PagadoLabel"
        Me.TotalPaidLabel.Size = New System.Drawing.Size(80, 15)
        Me.TotalPaidLabel.TabIndex = 516
        Me.TotalPaidLabel.Text = "Total Pagado"
        '
        'TotalPaidValue
        '
        Me.TotalPaidValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPaidValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPaidValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalPaidValue.Location = New System.Drawing.Point(338, 525)
        Me.TotalPaidValue.Name = "Total_Pagado"
        Me.TotalPaidValue.Size = New System.Drawing.Size(97, 22)
        Me.TotalPaidValue.TabIndex = 517
        Me.TotalPaidValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPaidValue.Value = Nothing
        Me.TotalPaidValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalPaidValue.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalPaidValue.VerMoneda = True
        '
        'GridLineas
        '
        Me.GridLineas.ArribaAbajo = False
        Me.GridLineas.AsignarLayoutEdicion = True
        Me.GridLineas.AsignarLayoutLectura = False
        Me.GridLineas.BloquearEdicion = False
        Me.GridLineas.DataSource = Me.LinesBindingSource
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridLineas.DisplayLayout.Appearance = Appearance14
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.GridLineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridLineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridLineas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.GridLineas.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridLineas.DisplayLayout.Override.FixedRowAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridLineas.DisplayLayout.Override.HeaderAppearance = Appearance2
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridLineas.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridLineas.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridLineas.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.GridLineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridLineas.Location = New System.Drawing.Point(8, 278)
        Me.GridLineas.Name = "GridLineas"
        Me.GridLineas.Size = New System.Drawing.Size(814, 231)
        Me.GridLineas.TabIndex = 515
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Gastos_Lineas_Gastos_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(268, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 514
        '
        'Persona
        '
        Me.Persona.AutoSize = False
        Me.Persona.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Persona", True))
        Me.Persona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Persona.Location = New System.Drawing.Point(351, 178)
        Me.Persona.Name = "Persona"
        Me.Persona.Size = New System.Drawing.Size(87, 21)
        Me.Persona.TabIndex = 513
        Me.Persona.Value = Nothing
        '
        'PersonaNameLabel
        '
        Me.PersonaNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PersonaNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PersonaNameLabel.Cfg01_ControlEnlace = Nothing
        Me.PersonaNameLabel.cfg02_TablaLectura = Nothing
        Me.PersonaNameLabel.cfg03_ColumnaLectura = Nothing
        Me.PersonaNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.PersonaNameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "Nombre", True))
        Me.PersonaNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PersonaNameLabel.Location = New System.Drawing.Point(485, 178)
        Me.PersonaNameLabel.Name = "LblNombre"
        Me.PersonaNameLabel.Size = New System.Drawing.Size(312, 20)
        Me.PersonaNameLabel.TabIndex = 512
        Me.PersonaNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PersonaNameLabel.UseMnemonic = False
        '
        'PersonaSearchButton
        '
        Me.PersonaSearchButton.CausesValidation = False
        Me.PersonaSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PersonaSearchButton.Cfg02_TablaSQL = Nothing
        Me.PersonaSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PersonaSearchButton.Cfg04_WhereSQL = ""
        Me.PersonaSearchButton.Cfg05_OrderBySQL = ""
        Me.PersonaSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PersonaSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PersonaSearchButton.Location = New System.Drawing.Point(444, 178)
        Me.PersonaSearchButton.Name = "BuscarPersona"
        Me.PersonaSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.PersonaSearchButton.TabIndex = 511
        Me.PersonaSearchButton.TabStop = False
        Me.PersonaSearchButton.Text = "..."
        Me.PersonaSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PersonaSearchButton.UseVisualStyleBackColor = True
        '
        'Proveedor_Empleado
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Proveedor_Empleado.Appearance = Appearance12
        Me.Proveedor_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Proveedor_Empleado.BloquearEdicion = False
        Me.Proveedor_Empleado.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Proveedor_Empleado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Proveedor_Empleado", True))
        Me.Proveedor_Empleado.ItemAppearance = Appearance13
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Proveedor"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Empleado"
        Me.Proveedor_Empleado.Items.Add(ValueListItem1)
        Me.Proveedor_Empleado.Items.Add(ValueListItem2)
        Me.Proveedor_Empleado.ItemSpacingVertical = 2
        Me.Proveedor_Empleado.Location = New System.Drawing.Point(104, 171)
        Me.Proveedor_Empleado.Name = "Proveedor_Empleado"
        Me.Proveedor_Empleado.Size = New System.Drawing.Size(105, 38)
        Me.Proveedor_Empleado.TabIndex = 510
        Me.Proveedor_Empleado.TextIndentation = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(657, 237)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 509
        Me.Label3.Text = "TOTAL"
        '
        'Importe_Gasto
        '
        Me.Importe_Gasto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Importe_Gasto", True))
        Me.Importe_Gasto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importe_Gasto.Location = New System.Drawing.Point(710, 234)
        Me.Importe_Gasto.Name = "Importe_Gasto"
        Me.Importe_Gasto.Size = New System.Drawing.Size(87, 21)
        Me.Importe_Gasto.TabIndex = 508
        Me.Importe_Gasto.Value = 0
        '
        'Fecha
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha.Appearance = Appearance15
        Me.Fecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Fecha", True))
        Me.Fecha.DataFilter = Zfiltrogridfecha1
        Me.Fecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha.Location = New System.Drawing.Point(104, 237)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(104, 21)
        Me.Fecha.TabIndex = 507
        '
        'FechaLabel
        '
        Me.FechaLabel.AutoSize = True
        Me.FechaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaLabel.Location = New System.Drawing.Point(50, 240)
        Me.FechaLabel.Name = "LblFecha"
        Me.FechaLabel.Size = New System.Drawing.Size(41, 15)
        Me.FechaLabel.TabIndex = 506
        Me.FechaLabel.Text = "Fecha"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(268, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 464
        Me.Label1.Text = "Tipo Gasto"
        '
        'LblDesc
        '
        Me.LblDesc.AutoSize = True
        Me.LblDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDesc.Location = New System.Drawing.Point(268, 35)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(75, 15)
        Me.LblDesc.TabIndex = 463
        Me.LblDesc.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.AutoSize = False
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.Descripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Descripcion.Location = New System.Drawing.Point(351, 33)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(446, 21)
        Me.Descripcion.TabIndex = 462
        '
        'Opcion_Gastos
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.Opcion_Gastos.Appearance = Appearance16
        Me.Opcion_Gastos.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Gastos.BloquearEdicion = False
        Me.Opcion_Gastos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Gastos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Opcion_Gastos", True))
        Me.Opcion_Gastos.ItemAppearance = Appearance17
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Compras"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Gastos"
        ValueListItem5.DataValue = 3
        ValueListItem5.DisplayText = "Nóminas"
        Me.Opcion_Gastos.Items.Add(ValueListItem3)
        Me.Opcion_Gastos.Items.Add(ValueListItem4)
        Me.Opcion_Gastos.Items.Add(ValueListItem5)
        Me.Opcion_Gastos.ItemSpacingVertical = 2
        Me.Opcion_Gastos.Location = New System.Drawing.Point(104, 100)
        Me.Opcion_Gastos.Name = "Opcion_Gastos"
        Me.Opcion_Gastos.Size = New System.Drawing.Size(148, 52)
        Me.Opcion_Gastos.TabIndex = 461
        Me.Opcion_Gastos.TextIndentation = 2
        '
        'Tipo_Gasto
        '
        Me.Tipo_Gasto.AutoSize = False
        Me.Tipo_Gasto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Tipo_Gasto", True))
        Me.Tipo_Gasto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Tipo_Gasto.Location = New System.Drawing.Point(351, 114)
        Me.Tipo_Gasto.Name = "Tipo_Gasto"
        Me.Tipo_Gasto.Size = New System.Drawing.Size(49, 21)
        Me.Tipo_Gasto.TabIndex = 460
        Me.Tipo_Gasto.Value = Nothing
        '
        'TipoGastoLabel
        '
        Me.TipoGastoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TipoGastoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipoGastoLabel.Cfg01_ControlEnlace = Nothing
        Me.TipoGastoLabel.cfg02_TablaLectura = Nothing
        Me.TipoGastoLabel.cfg03_ColumnaLectura = Nothing
        Me.TipoGastoLabel.cfg04_ColumnaMostrar = Nothing
        Me.TipoGastoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TipoGastoLabel.Location = New System.Drawing.Point(447, 115)
        Me.TipoGastoLabel.Name = "LblTipoGasto"
        Me.TipoGastoLabel.Size = New System.Drawing.Size(350, 20)
        Me.TipoGastoLabel.TabIndex = 459
        Me.TipoGastoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TipoGastoLabel.UseMnemonic = False
        '
        'BuscarTipoGasto
        '
        Me.BuscarTipoGasto.CausesValidation = False
        Me.BuscarTipoGasto.Cfg01_ControlEnlace = Nothing
        Me.BuscarTipoGasto.Cfg02_TablaSQL = Nothing
        Me.BuscarTipoGasto.Cfg03_ColumnasSQL = "*"
        Me.BuscarTipoGasto.Cfg04_WhereSQL = ""
        Me.BuscarTipoGasto.Cfg05_OrderBySQL = ""
        Me.BuscarTipoGasto.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTipoGasto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTipoGasto.Location = New System.Drawing.Point(406, 115)
        Me.BuscarTipoGasto.Name = "BuscarTipoGasto"
        Me.BuscarTipoGasto.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTipoGasto.TabIndex = 458
        Me.BuscarTipoGasto.TabStop = False
        Me.BuscarTipoGasto.Text = "..."
        Me.BuscarTipoGasto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTipoGasto.UseVisualStyleBackColor = True
        '
        'Codigo
        '
        Me.Codigo.AutoSize = False
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo.Location = New System.Drawing.Point(104, 32)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(76, 21)
        Me.Codigo.TabIndex = 440
        Me.Codigo.Value = Nothing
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(186, 32)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 21)
        Me.CodigoBuscar.TabIndex = 439
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(50, 35)
        Me.CodigoLabel.Name = "CodigoLbl"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 438
        Me.CodigoLabel.Text = "Código"
        '
        'MainTabControl
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance18
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Off]
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance20
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(8, 49)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(850, 625)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(846, 599)
        '
        'LocalSearchButton
        '
        Me.LocalSearchButton.CausesValidation = False
        Me.LocalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.LocalSearchButton.Cfg02_TablaSQL = Nothing
        Me.LocalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.LocalSearchButton.Cfg04_WhereSQL = ""
        Me.LocalSearchButton.Cfg05_OrderBySQL = ""
        Me.LocalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.LocalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalSearchButton.Location = New System.Drawing.Point(406, 69)
        Me.LocalSearchButton.Name = "BuscarLocal"
        Me.LocalSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.LocalSearchButton.TabIndex = 529
        Me.LocalSearchButton.TabStop = False
        Me.LocalSearchButton.Text = "..."
        Me.LocalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LocalSearchButton.UseVisualStyleBackColor = True
        '
        'LocalNameLabel
        '
        Me.LocalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LocalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocalNameLabel.Cfg01_ControlEnlace = Nothing
        Me.LocalNameLabel.cfg02_TablaLectura = Nothing
        Me.LocalNameLabel.cfg03_ColumnaLectura = Nothing
        Me.LocalNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.LocalNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalNameLabel.Location = New System.Drawing.Point(447, 68)
        Me.LocalNameLabel.Name = "LblLocal"
        Me.LocalNameLabel.Size = New System.Drawing.Size(350, 20)
        Me.LocalNameLabel.TabIndex = 528
        Me.LocalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LocalNameLabel.UseMnemonic = False
        '
        'LblCodigo_Local
        '
        Me.LblCodigo_Local.AutoSize = True
        Me.LblCodigo_Local.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Local.Location = New System.Drawing.Point(268, 71)
        Me.LblCodigo_Local.Name = "LblCodigo_Local"
        Me.LblCodigo_Local.Size = New System.Drawing.Size(66, 15)
        Me.LblCodigo_Local.TabIndex = 526
        Me.LblCodigo_Local.Text = "Cód. Local"
        '
        'Codigo_Local
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.SizeInPoints = 8.0!
        Me.Codigo_Local.Appearance = Appearance3
        Me.Codigo_Local.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo_Local", True))
        Me.Codigo_Local.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Local.Location = New System.Drawing.Point(351, 68)
        Me.Codigo_Local.Name = "Codigo_Local"
        Me.Codigo_Local.Size = New System.Drawing.Size(49, 21)
        Me.Codigo_Local.TabIndex = 527
        Me.Codigo_Local.Value = 0
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Gastos_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ExpenseDataSet
        '
        'ExpenseDataSet
        '
        Me.ExpenseDataSet.DataSetName = "DsGastos"
        Me.ExpenseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormGastos
        '
        Me.ClientSize = New System.Drawing.Size(865, 686)
        Me.Name = "FormGastos"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Importe_Iva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Importe_Base, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Persona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proveedor_Empleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Importe_Gasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opcion_Gastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Gasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.Codigo_Local, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Gasto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TipoGastoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTipoGasto As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Opcion_Gastos As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblDesc As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Persona As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PersonaNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PersonaSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Proveedor_Empleado As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Importe_Gasto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GridLineas As CapaUtil.TellaNoGrid
    Friend WithEvents ExpenseDataSet As CapaDatos.DsGastos
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalVtosLabel As System.Windows.Forms.Label
    Friend WithEvents TotalReceiptsValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalPendingLabel As System.Windows.Forms.Label
    Friend WithEvents Total_Pendiente As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalPaidLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPaidValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Importe_Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Importe_Base As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LocalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LocalNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblCodigo_Local As System.Windows.Forms.Label
    Friend WithEvents Codigo_Local As CapaUtil.TellaNoEditorNumerico
End Class
