<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemesasHosteleriaSepaForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Remesas_Lineas_SEPA", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Recibo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado_Recibo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN_Anterior")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente_Anterior")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Cta")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BIC")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Banco")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ref_Mandato")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Mandato")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Mandato")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pais")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Recibo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Cliente")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Agrupado")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Manual")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Remesas_SubLineas_SEPA_Remesas_Lineas_SEPA")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Remesas_SubLineas_SEPA_Remesas_Lineas_SEPA", 0)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Serie")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Recibo")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado_Recibo")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_IBAN_Anterior")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cta_Cliente_Anterior")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Cta")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BIC")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Banco")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ref_Mandato")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Mandato")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notificar_Cambio_Mandato")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pais")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto_Recibo")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Cliente")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apunte_Manual")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Remesa_Emitida = New CapaUtil.TellaNoEditorCheck()
        Me.RemesaHeaderSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRemesasSEPA = New CapaDatos_Gestion.DsRemesasSEPA()
        Me.Fecha_Y_Hora_Emision = New CapaUtil.TellaNoLabelFormat()
        Me.Total_Remesa = New CapaUtil.TellaNoLabelFormat()
        Me.IssueDateLabel = New System.Windows.Forms.Label()
        Me.GridRemesas_Lineas = New CapaUtil.TellaNoGrid()
        Me.RemesaLinesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemesaTotalLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cabecera_Remesa_3 = New CapaUtil.TellaNoEditorTexto()
        Me.Cabecera_Remesa_2 = New CapaUtil.TellaNoEditorTexto()
        Me.Cabecera_Remesa_1 = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Identificacion_Mensaje = New CapaUtil.TellaNoEditorTexto()
        Me.Medio_Cobro = New CapaUtil.TellaNoEditorNumerico()
        Me.Num_Remesa = New CapaUtil.TellaNoEditorNumerico()
        Me.Desc_Medio_Cobro = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Fichero = New CapaUtil.TellaNoEditorTexto()
        Me.Fecha_Cargo = New CapaUtil.TellaNoEditorFecha()
        Me.Recibo_Papel_Fichero = New CapaUtil.TellaNoEditorOption()
        Me.Fecha_Y_Hora_Confeccion = New CapaUtil.TellaNoEditorFecha()
        Me.VerDatosButton = New CapaUtil.TellaNoBotonClick()
        Me.FileSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.MedioBuscarButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.ChargeDateLabel = New System.Windows.Forms.Label()
        Me.PreparationDateLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodLabel = New System.Windows.Forms.Label()
        Me.RemesaNumberLabel = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ActionToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.RemoveLineButton = New System.Windows.Forms.ToolStripButton()
        Me.IssueRemesaButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintFileButton = New System.Windows.Forms.ToolStripButton()
        Me.ManualSelectButton = New System.Windows.Forms.ToolStripButton()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PrintSettingsDialog = New System.Windows.Forms.PrintDialog()
        Me.RemesaPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.RemesaHeaderSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRemesasSEPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRemesas_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemesaLinesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Cabecera_Remesa_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecera_Remesa_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecera_Remesa_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Identificacion_Mensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Medio_Cobro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Remesa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fichero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Cargo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Recibo_Papel_Fichero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Y_Hora_Confeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.ActionToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(974, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.GeneralTabPage.Controls.Add(Me.Remesa_Emitida)
        Me.GeneralTabPage.Controls.Add(Me.Fecha_Y_Hora_Emision)
        Me.GeneralTabPage.Controls.Add(Me.Total_Remesa)
        Me.GeneralTabPage.Controls.Add(Me.IssueDateLabel)
        Me.GeneralTabPage.Controls.Add(Me.GridRemesas_Lineas)
        Me.GeneralTabPage.Controls.Add(Me.RemesaTotalLabel)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(947, 604)
        '
        'Remesa_Emitida
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Remesa_Emitida.Appearance = Appearance2
        Me.Remesa_Emitida.BackColor = System.Drawing.Color.Transparent
        Me.Remesa_Emitida.BitAsociado = 0
        Me.Remesa_Emitida.BloquearEdicion = False
        Me.Remesa_Emitida.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Remesa_Emitida.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.RemesaHeaderSource, "Remesa_Emitida", True))
        Me.Remesa_Emitida.Location = New System.Drawing.Point(28, 571)
        Me.Remesa_Emitida.Name = "Remesa_Emitida"
        Me.Remesa_Emitida.Size = New System.Drawing.Size(120, 20)
        Me.Remesa_Emitida.TabIndex = 5
        Me.Remesa_Emitida.Text = "Remesa Emitida"
        '
        'Remesas_Cabecera_SEPABindingSource
        '
        Me.RemesaHeaderSource.DataMember = "Remesas_Cabecera_SEPA"
        Me.RemesaHeaderSource.DataSource = Me.DsRemesasSEPA
        '
        'DsRemesasSEPA
        '
        Me.DsRemesasSEPA.DataSetName = "DsRemesasSEPA"
        Me.DsRemesasSEPA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fecha_Y_Hora_Emision
        '
        Me.Fecha_Y_Hora_Emision.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha_Y_Hora_Emision.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha_Y_Hora_Emision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Fecha_Y_Hora_Emision", True))
        Me.Fecha_Y_Hora_Emision.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Y_Hora_Emision.Location = New System.Drawing.Point(302, 571)
        Me.Fecha_Y_Hora_Emision.Name = "Fecha_Y_Hora_Emision"
        Me.Fecha_Y_Hora_Emision.Size = New System.Drawing.Size(130, 21)
        Me.Fecha_Y_Hora_Emision.TabIndex = 5
        Me.Fecha_Y_Hora_Emision.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha_Y_Hora_Emision.Value = Nothing
        Me.Fecha_Y_Hora_Emision.VerCeros = False
        Me.Fecha_Y_Hora_Emision.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.Larga
        Me.Fecha_Y_Hora_Emision.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Total_Remesa
        '
        Me.Total_Remesa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Remesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Remesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Total_Remesa", True))
        Me.Total_Remesa.Location = New System.Drawing.Point(797, 571)
        Me.Total_Remesa.Name = "Total_Remesa"
        Me.Total_Remesa.Size = New System.Drawing.Size(120, 21)
        Me.Total_Remesa.TabIndex = 4
        Me.Total_Remesa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Total_Remesa.Value = Nothing
        Me.Total_Remesa.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Remesa.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha_EmisionLabel
        '
        Me.IssueDateLabel.AutoSize = True
        Me.IssueDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IssueDateLabel.Location = New System.Drawing.Point(197, 574)
        Me.IssueDateLabel.Name = "Fecha_EmisionLabel"
        Me.IssueDateLabel.Size = New System.Drawing.Size(89, 15)
        Me.IssueDateLabel.TabIndex = 2
        Me.IssueDateLabel.Text = "Fecha Emisión"
        '
        'GridRemesas_Lineas
        '
        Me.GridRemesas_Lineas.ArribaAbajo = False
        Me.GridRemesas_Lineas.AsignarLayoutEdicion = True
        Me.GridRemesas_Lineas.AsignarLayoutLectura = False
        Me.GridRemesas_Lineas.BloquearEdicion = False
        Me.GridRemesas_Lineas.DataSource = Me.RemesaLinesSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRemesas_Lineas.DisplayLayout.Appearance = Appearance1
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn14.Header.VisiblePosition = 12
        UltraGridColumn15.Header.VisiblePosition = 13
        UltraGridColumn16.Header.VisiblePosition = 14
        UltraGridColumn17.Header.VisiblePosition = 15
        UltraGridColumn18.Header.VisiblePosition = 16
        UltraGridColumn19.Header.VisiblePosition = 17
        UltraGridColumn20.Header.VisiblePosition = 18
        UltraGridColumn21.Header.VisiblePosition = 19
        UltraGridColumn22.Header.VisiblePosition = 20
        UltraGridColumn23.Header.VisiblePosition = 21
        UltraGridColumn24.Header.VisiblePosition = 22
        UltraGridColumn25.Header.VisiblePosition = 23
        UltraGridColumn26.Header.VisiblePosition = 24
        UltraGridColumn27.Header.VisiblePosition = 25
        UltraGridColumn28.Header.VisiblePosition = 26
        UltraGridColumn29.Header.VisiblePosition = 27
        UltraGridColumn30.Header.VisiblePosition = 28
        UltraGridColumn31.Header.VisiblePosition = 29
        UltraGridColumn32.Header.VisiblePosition = 30
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn35.Header.VisiblePosition = 2
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn37.Header.VisiblePosition = 4
        UltraGridColumn38.Header.VisiblePosition = 5
        UltraGridColumn39.Header.VisiblePosition = 6
        UltraGridColumn40.Header.VisiblePosition = 7
        UltraGridColumn41.Header.VisiblePosition = 8
        UltraGridColumn42.Header.VisiblePosition = 9
        UltraGridColumn43.Header.VisiblePosition = 10
        UltraGridColumn44.Header.VisiblePosition = 11
        UltraGridColumn45.Header.VisiblePosition = 12
        UltraGridColumn46.Header.VisiblePosition = 13
        UltraGridColumn47.Header.VisiblePosition = 14
        UltraGridColumn48.Header.VisiblePosition = 15
        UltraGridColumn49.Header.VisiblePosition = 16
        UltraGridColumn50.Header.VisiblePosition = 17
        UltraGridColumn51.Header.VisiblePosition = 18
        UltraGridColumn52.Header.VisiblePosition = 19
        UltraGridColumn53.Header.VisiblePosition = 20
        UltraGridColumn54.Header.VisiblePosition = 21
        UltraGridColumn55.Header.VisiblePosition = 22
        UltraGridColumn56.Header.VisiblePosition = 23
        UltraGridColumn57.Header.VisiblePosition = 24
        UltraGridColumn58.Header.VisiblePosition = 25
        UltraGridColumn59.Header.VisiblePosition = 26
        UltraGridColumn60.Header.VisiblePosition = 27
        UltraGridColumn61.Header.VisiblePosition = 28
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61})
        Me.GridRemesas_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridRemesas_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridRemesas_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridRemesas_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridRemesas_Lineas.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.GridRemesas_Lineas.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.GridRemesas_Lineas.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Me.GridRemesas_Lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRemesas_Lineas.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRemesas_Lineas.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridRemesas_Lineas.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRemesas_Lineas.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridRemesas_Lineas.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance6
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance5
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance7
        Me.GridRemesas_Lineas.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridRemesas_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridRemesas_Lineas.Location = New System.Drawing.Point(8, 208)
        Me.GridRemesas_Lineas.Name = "GridRemesas_Lineas"
        Me.GridRemesas_Lineas.Size = New System.Drawing.Size(931, 352)
        Me.GridRemesas_Lineas.TabIndex = 3
        '
        'Remesas_Lineas_SEPABindingSource
        '
        Me.RemesaLinesSource.DataMember = "Remesas_Lineas_SEPA"
        Me.RemesaLinesSource.DataSource = Me.DsRemesasSEPA
        '
        'Total_RemesaLabel
        '
        Me.RemesaTotalLabel.AutoSize = True
        Me.RemesaTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.RemesaTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemesaTotalLabel.Location = New System.Drawing.Point(695, 574)
        Me.RemesaTotalLabel.Name = "Total_RemesaLabel"
        Me.RemesaTotalLabel.Size = New System.Drawing.Size(84, 15)
        Me.RemesaTotalLabel.TabIndex = 1
        Me.RemesaTotalLabel.Text = "Total Remesa"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Cabecera_Remesa_3)
        Me.GroupBox1.Controls.Add(Me.Cabecera_Remesa_2)
        Me.GroupBox1.Controls.Add(Me.Cabecera_Remesa_1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Identificacion_Mensaje)
        Me.GroupBox1.Controls.Add(Me.Medio_Cobro)
        Me.GroupBox1.Controls.Add(Me.Num_Remesa)
        Me.GroupBox1.Controls.Add(Me.Desc_Medio_Cobro)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fichero)
        Me.GroupBox1.Controls.Add(Me.Fecha_Cargo)
        Me.GroupBox1.Controls.Add(Me.Recibo_Papel_Fichero)
        Me.GroupBox1.Controls.Add(Me.Fecha_Y_Hora_Confeccion)
        Me.GroupBox1.Controls.Add(Me.VerDatosButton)
        Me.GroupBox1.Controls.Add(Me.FileSearchButton)
        Me.GroupBox1.Controls.Add(Me.MedioBuscarButton)
        Me.GroupBox1.Controls.Add(Me.FileNameLabel)
        Me.GroupBox1.Controls.Add(Me.ChargeDateLabel)
        Me.GroupBox1.Controls.Add(Me.PreparationDateLabel)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodLabel)
        Me.GroupBox1.Controls.Add(Me.RemesaNumberLabel)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(931, 189)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(309, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 15)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Cabecera Último Recibo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(309, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 15)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Cabecera Recibo Recurrente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(309, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 15)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "Cabecera Primer Recibo"
        '
        'Cabecera_Remesa_3
        '
        Me.Cabecera_Remesa_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Cabecera_Remesa_3", True))
        Me.Cabecera_Remesa_3.Location = New System.Drawing.Point(490, 155)
        Me.Cabecera_Remesa_3.Name = "Cabecera_Remesa_3"
        Me.Cabecera_Remesa_3.Size = New System.Drawing.Size(427, 22)
        Me.Cabecera_Remesa_3.TabIndex = 96
        '
        'Cabecera_Remesa_2
        '
        Me.Cabecera_Remesa_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Cabecera_Remesa_2", True))
        Me.Cabecera_Remesa_2.Location = New System.Drawing.Point(490, 128)
        Me.Cabecera_Remesa_2.Name = "Cabecera_Remesa_2"
        Me.Cabecera_Remesa_2.Size = New System.Drawing.Size(427, 22)
        Me.Cabecera_Remesa_2.TabIndex = 95
        '
        'Cabecera_Remesa_1
        '
        Me.Cabecera_Remesa_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Cabecera_Remesa_1", True))
        Me.Cabecera_Remesa_1.Location = New System.Drawing.Point(490, 101)
        Me.Cabecera_Remesa_1.Name = "Cabecera_Remesa_1"
        Me.Cabecera_Remesa_1.Size = New System.Drawing.Size(427, 22)
        Me.Cabecera_Remesa_1.TabIndex = 94
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(309, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Identificación Mensaje"
        '
        'Identificacion_Mensaje
        '
        Me.Identificacion_Mensaje.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Identificacion_Mensaje", True))
        Me.Identificacion_Mensaje.Location = New System.Drawing.Point(490, 74)
        Me.Identificacion_Mensaje.Name = "Identificacion_Mensaje"
        Me.Identificacion_Mensaje.Size = New System.Drawing.Size(427, 22)
        Me.Identificacion_Mensaje.TabIndex = 92
        '
        'Medio_Cobro
        '
        Me.Medio_Cobro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Medio_Cobro", True))
        Me.Medio_Cobro.Location = New System.Drawing.Point(490, 20)
        Me.Medio_Cobro.Name = "Medio_Cobro"
        Me.Medio_Cobro.Size = New System.Drawing.Size(70, 22)
        Me.Medio_Cobro.TabIndex = 5
        Me.Medio_Cobro.Value = Nothing
        '
        'Num_Remesa
        '
        Me.Num_Remesa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Num_Remesa", True))
        Me.Num_Remesa.Location = New System.Drawing.Point(170, 18)
        Me.Num_Remesa.Name = "Num_Remesa"
        Me.Num_Remesa.Size = New System.Drawing.Size(82, 22)
        Me.Num_Remesa.TabIndex = 5
        Me.Num_Remesa.Value = Nothing
        '
        'Desc_Medio_Cobro
        '
        Me.Desc_Medio_Cobro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Desc_Medio_Cobro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Desc_Medio_Cobro.Cfg01_ControlEnlace = Nothing
        Me.Desc_Medio_Cobro.cfg02_TablaLectura = Nothing
        Me.Desc_Medio_Cobro.cfg03_ColumnaLectura = Nothing
        Me.Desc_Medio_Cobro.cfg04_ColumnaMostrar = Nothing
        Me.Desc_Medio_Cobro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemesaHeaderSource, "Desc_Medio_Cobro", True))
        Me.Desc_Medio_Cobro.Location = New System.Drawing.Point(650, 20)
        Me.Desc_Medio_Cobro.Name = "Desc_Medio_Cobro"
        Me.Desc_Medio_Cobro.Size = New System.Drawing.Size(267, 22)
        Me.Desc_Medio_Cobro.TabIndex = 5
        Me.Desc_Medio_Cobro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Desc_Medio_Cobro.UseMnemonic = False
        '
        'Nombre_Fichero
        '
        Me.Nombre_Fichero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Nombre_Fichero", True))
        Me.Nombre_Fichero.Location = New System.Drawing.Point(490, 47)
        Me.Nombre_Fichero.Name = "Nombre_Fichero"
        Me.Nombre_Fichero.Size = New System.Drawing.Size(386, 22)
        Me.Nombre_Fichero.TabIndex = 5
        '
        'Fecha_Cargo
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Cargo.Appearance = Appearance17
        Me.Fecha_Cargo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Fecha_Cargo", True))
        Me.Fecha_Cargo.DataFilter = FiltroGridFecha2
        Me.Fecha_Cargo.Location = New System.Drawing.Point(170, 72)
        Me.Fecha_Cargo.Name = "Fecha_Cargo"
        Me.Fecha_Cargo.Size = New System.Drawing.Size(97, 22)
        Me.Fecha_Cargo.TabIndex = 5
        '
        'Recibo_Papel_Fichero
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.Recibo_Papel_Fichero.Appearance = Appearance18
        Me.Recibo_Papel_Fichero.BackColor = System.Drawing.Color.Transparent
        Me.Recibo_Papel_Fichero.BloquearEdicion = False
        Me.Recibo_Papel_Fichero.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Recibo_Papel_Fichero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Recibo_Papel_Fichero", True))
        Me.Recibo_Papel_Fichero.ItemAppearance = Appearance19
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Recibo Papel"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Recibo Fichero"
        Me.Recibo_Papel_Fichero.Items.Add(ValueListItem3)
        Me.Recibo_Papel_Fichero.Items.Add(ValueListItem4)
        Me.Recibo_Papel_Fichero.ItemSpacingHorizontal = 2
        Me.Recibo_Papel_Fichero.ItemSpacingVertical = 2
        Me.Recibo_Papel_Fichero.Location = New System.Drawing.Point(20, 130)
        Me.Recibo_Papel_Fichero.Name = "Recibo_Papel_Fichero"
        Me.Recibo_Papel_Fichero.Size = New System.Drawing.Size(144, 32)
        Me.Recibo_Papel_Fichero.TabIndex = 5
        '
        'Fecha_Y_Hora_Confeccion
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Y_Hora_Confeccion.Appearance = Appearance21
        Me.Fecha_Y_Hora_Confeccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RemesaHeaderSource, "Fecha_Y_Hora_Confeccion", True))
        Me.Fecha_Y_Hora_Confeccion.DataFilter = FiltroGridFecha1
        Me.Fecha_Y_Hora_Confeccion.Location = New System.Drawing.Point(170, 45)
        Me.Fecha_Y_Hora_Confeccion.Name = "Fecha_Y_Hora_Confeccion"
        Me.Fecha_Y_Hora_Confeccion.Size = New System.Drawing.Size(123, 22)
        Me.Fecha_Y_Hora_Confeccion.TabIndex = 5
        '
        'VerDatos
        '
        Me.VerDatosButton.CausesValidation = False
        Me.VerDatosButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerDatosButton.Image = My.Resources.Resources.ImageResource03
        Me.VerDatosButton.Location = New System.Drawing.Point(608, 19)
        Me.VerDatosButton.Name = "VerDatos"
        Me.VerDatosButton.Size = New System.Drawing.Size(35, 24)
        Me.VerDatosButton.TabIndex = 91
        Me.VerDatosButton.TabStop = False
        Me.VerDatosButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VerDatosButton.UseVisualStyleBackColor = True
        '
        'FicheroBuscar
        '
        Me.FileSearchButton.CausesValidation = False
        Me.FileSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileSearchButton.Location = New System.Drawing.Point(882, 48)
        Me.FileSearchButton.Name = "FicheroBuscar"
        Me.FileSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.FileSearchButton.TabIndex = 90
        Me.FileSearchButton.TabStop = False
        Me.FileSearchButton.Text = "..."
        Me.FileSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FileSearchButton.UseVisualStyleBackColor = True
        '
        'MedioBuscar
        '
        Me.MedioBuscarButton.CausesValidation = False
        Me.MedioBuscarButton.Cfg01_ControlEnlace = Nothing
        Me.MedioBuscarButton.Cfg02_TablaSQL = Nothing
        Me.MedioBuscarButton.Cfg03_ColumnasSQL = "*"
        Me.MedioBuscarButton.Cfg04_WhereSQL = ""
        Me.MedioBuscarButton.Cfg05_OrderBySQL = ""
        Me.MedioBuscarButton.Cfg06_Enlazado_A_Clave = False
        Me.MedioBuscarButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedioBuscarButton.Location = New System.Drawing.Point(567, 19)
        Me.MedioBuscarButton.Name = "MedioBuscar"
        Me.MedioBuscarButton.Size = New System.Drawing.Size(35, 24)
        Me.MedioBuscarButton.TabIndex = 89
        Me.MedioBuscarButton.TabStop = False
        Me.MedioBuscarButton.Text = "..."
        Me.MedioBuscarButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MedioBuscarButton.UseVisualStyleBackColor = True
        '
        'Nombre_FicheroLabel
        '
        Me.FileNameLabel.AutoSize = True
        Me.FileNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.Location = New System.Drawing.Point(309, 49)
        Me.FileNameLabel.Name = "Nombre_FicheroLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(97, 15)
        Me.FileNameLabel.TabIndex = 86
        Me.FileNameLabel.Text = "Nombre Fichero"
        '
        'Fecha_CargoLabel
        '
        Me.ChargeDateLabel.AutoSize = True
        Me.ChargeDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeDateLabel.Location = New System.Drawing.Point(17, 75)
        Me.ChargeDateLabel.Name = "Fecha_CargoLabel"
        Me.ChargeDateLabel.Size = New System.Drawing.Size(78, 15)
        Me.ChargeDateLabel.TabIndex = 85
        Me.ChargeDateLabel.Text = "Fecha Cargo"
        '
        'Fecha_ConfeccionLabel
        '
        Me.PreparationDateLabel.AutoSize = True
        Me.PreparationDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreparationDateLabel.Location = New System.Drawing.Point(17, 48)
        Me.PreparationDateLabel.Name = "Fecha_ConfeccionLabel"
        Me.PreparationDateLabel.Size = New System.Drawing.Size(147, 15)
        Me.PreparationDateLabel.TabIndex = 84
        Me.PreparationDateLabel.Text = "Fecha y Hora Confección"
        '
        'Medio_CobroLabel
        '
        Me.PaymentMethodLabel.AutoSize = True
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(309, 22)
        Me.PaymentMethodLabel.Name = "Medio_CobroLabel"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(95, 15)
        Me.PaymentMethodLabel.TabIndex = 82
        Me.PaymentMethodLabel.Text = "Medio de Cobro"
        '
        'Num_RemesaLabel
        '
        Me.RemesaNumberLabel.AutoSize = True
        Me.RemesaNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemesaNumberLabel.Location = New System.Drawing.Point(17, 23)
        Me.RemesaNumberLabel.Name = "Num_RemesaLabel"
        Me.RemesaNumberLabel.Size = New System.Drawing.Size(69, 15)
        Me.RemesaNumberLabel.TabIndex = 80
        Me.RemesaNumberLabel.Text = "Nº Remesa"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(258, 18)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 80
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'TellaNoPestanya1
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance20
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance3
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance14
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(11, 48)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(951, 630)
        Me.MainTabControl.TabIndex = 33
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
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(947, 604)
        '
        'ToolStrip1
        '
        Me.ActionToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveLineButton, Me.IssueRemesaButton, Me.PrintFileButton, Me.ManualSelectButton})
        Me.ActionToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ActionToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.ActionToolStrip.Name = "ToolStrip1"
        Me.ActionToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionToolStrip.Size = New System.Drawing.Size(974, 25)
        Me.ActionToolStrip.TabIndex = 34
        Me.ActionToolStrip.Text = "ToolStrip1"
        '
        'EliminarLinea
        '
        Me.RemoveLineButton.Image = My.Resources.Resources.ImageResource01
        Me.RemoveLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RemoveLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RemoveLineButton.Name = "EliminarLinea"
        Me.RemoveLineButton.Size = New System.Drawing.Size(101, 22)
        Me.RemoveLineButton.Text = "Eliminar Línea"
        '
        'EmitirRemesa
        '
        Me.IssueRemesaButton.Image = My.Resources.Resources.ImageResource15
        Me.IssueRemesaButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IssueRemesaButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IssueRemesaButton.Name = "EmitirRemesa"
        Me.IssueRemesaButton.Size = New System.Drawing.Size(99, 22)
        Me.IssueRemesaButton.Text = "Emitir Remesa"
        '
        'ImprimirFichero
        '
        Me.PrintFileButton.Image = My.Resources.Resources.ImageResource05
        Me.PrintFileButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintFileButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintFileButton.Name = "ImprimirFichero"
        Me.PrintFileButton.Size = New System.Drawing.Size(159, 22)
        Me.PrintFileButton.Text = "Imprimir Fichero Remesa"
        '
        'SeleccionManual
        '
        Me.ManualSelectButton.Image = My.Resources.Resources.ImageResource06
        Me.ManualSelectButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ManualSelectButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ManualSelectButton.Name = "SeleccionManual"
        Me.ManualSelectButton.Size = New System.Drawing.Size(129, 22)
        Me.ManualSelectButton.Text = "Seleccionar Factura"
        '
        'PrintDialog1
        '
        Me.PrintSettingsDialog.UseEXDialog = True
        '
        'FormRemesasHosteleriaSEPA
        '
        Me.ClientSize = New System.Drawing.Size(974, 704)
        Me.Name = "FormRemesasHosteleriaSEPA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        CType(Me.RemesaHeaderSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRemesasSEPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRemesas_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemesaLinesSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Cabecera_Remesa_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecera_Remesa_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecera_Remesa_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Identificacion_Mensaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Medio_Cobro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Remesa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fichero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Cargo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Recibo_Papel_Fichero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Y_Hora_Confeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ActionToolStrip.ResumeLayout(False)
        Me.ActionToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MedioBuscarButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FileSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ActionToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents RemoveLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents IssueRemesaButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintFileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents VerDatosButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PrintSettingsDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents RemesaPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents ManualSelectButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents IssueDateLabel As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents ChargeDateLabel As System.Windows.Forms.Label
    Friend WithEvents PreparationDateLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend WithEvents RemesaNumberLabel As System.Windows.Forms.Label
    Friend WithEvents RemesaTotalLabel As System.Windows.Forms.Label
    Friend WithEvents RemesaLinesSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRemesasSEPA As CapaDatos_Gestion.DsRemesasSEPA
    Friend WithEvents RemesaHeaderSource As System.Windows.Forms.BindingSource
    Friend WithEvents Recibo_Papel_Fichero As CapaUtil.TellaNoEditorOption
    Friend WithEvents Fecha_Y_Hora_Confeccion As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Nombre_Fichero As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fecha_Cargo As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Total_Remesa As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Desc_Medio_Cobro As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Remesa_Emitida As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Num_Remesa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Medio_Cobro As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Fecha_Y_Hora_Emision As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Identificacion_Mensaje As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cabecera_Remesa_3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cabecera_Remesa_2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cabecera_Remesa_1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GridRemesas_Lineas As CapaUtil.TellaNoGrid
End Class
